Imports Npgsql
Imports NpgsqlTypes
Imports TelviZo.BusinessEntities

Namespace TelviZo.BusinessLogic

    Friend NotInheritable Class Datos

        ''' <summary>
        ''' Runs a SELECT on General.Conexion and returns its rows as a table of the given name.
        ''' </summary>
        Friend Shared Function Tabla(nombre As String, sql As String, ParamArray parametros As NpgsqlParameter()) As DataTable
            Dim tb As New DataTable(nombre)
            Using cn As New NpgsqlConnection(General.Conexion), da As New NpgsqlDataAdapter(sql, cn)
                da.SelectCommand.Parameters.AddRange(parametros)
                da.Fill(tb)
            End Using
            Return tb
        End Function

    End Class

    Public NotInheritable Class UsuarioBL

        ''' <summary>
        ''' True only when usuario_acceso holds a row granting General.Usuario this access to the
        ''' program.
        ''' </summary>
        Public Shared Function EsAccesible(programa As ePrograma, tipoAcceso As eTipoAcceso) As Boolean
            Return Datos.Tabla("acceso", "SELECT 1 FROM usuario_acceso WHERE usuario = @usuario AND codigo_programa = @programa AND tipo_acceso = @tipo_acceso",
                New NpgsqlParameter("usuario", NpgsqlDbType.Varchar) With {.Value = If(CObj(General.Usuario), DBNull.Value)},
                New NpgsqlParameter("programa", CInt(programa)),
                New NpgsqlParameter("tipo_acceso", CInt(tipoAcceso))).Rows.Count > 0
        End Function

    End Class

    Public NotInheritable Class Chequera_BL

        ''' <summary>
        ''' The bank accounts to choose from: indice, codigo_banco, cuenta_banco and descripcion
        ''' (bank, account and currency as one text).
        ''' </summary>
        Public Shared Function Lista_CB_Cabecera() As DataTable
            Return Datos.Tabla("TB_BANCO_CUENTA",
                "SELECT c.indice, c.codigo_banco, c.cuenta_banco, b.nombre || ' - ' || c.cuenta_banco || ' (' || c.moneda || ')' AS descripcion " &
                "FROM banco_cuenta c JOIN banco b ON b.codigo_banco = c.codigo_banco ORDER BY b.nombre, c.cuenta_banco")
        End Function

    End Class

    Public NotInheritable Class Rpt_Cuenta_Por_Pagar_BL

        ''' <summary>
        ''' The cheques, aliased a, that match the filter (SQL written by the screen), as table
        ''' TB_CHEQUES.
        ''' </summary>
        Public Shared Function Listar_Cheques(filtro As String) As DataSet
            Dim ds As New DataSet
            ds.Tables.Add(Datos.Tabla("TB_CHEQUES",
                "SELECT a.secuencia, a.codigo_banco, b.nombre AS banco, a.cuenta_banco, c.moneda, a.numero_cheque, a.beneficiario, a.importe, " &
                "a.codigo_estado, e.descripcion AS estado, a.fecha_emision, a.fecha_firma, a.fecha_entrega, a.fecha_cobro " &
                "FROM cheque a JOIN banco_cuenta c ON c.codigo_banco = a.codigo_banco AND c.cuenta_banco = a.cuenta_banco " &
                "JOIN banco b ON b.codigo_banco = a.codigo_banco LEFT JOIN estado e ON e.codigo_estado = a.codigo_estado " &
                "WHERE " & filtro & " ORDER BY b.nombre, a.cuenta_banco, a.numero_cheque"))
            Return ds
        End Function

        ''' <summary>
        ''' Totals of the same cheques by currency, as table TB_CHEQUES_RESUMEN.
        ''' </summary>
        Public Shared Function Listar_Cheques_Resumen(filtro As String) As DataSet
            Dim ds As New DataSet
            ds.Tables.Add(Datos.Tabla("TB_CHEQUES_RESUMEN",
                "SELECT COALESCE(SUM(CASE WHEN c.moneda = 'PEN' THEN a.importe END), 0) AS importe_soles, " &
                "COALESCE(SUM(CASE WHEN c.moneda = 'USD' THEN a.importe END), 0) AS importe_dolares " &
                "FROM cheque a JOIN banco_cuenta c ON c.codigo_banco = a.codigo_banco AND c.cuenta_banco = a.cuenta_banco " &
                "WHERE " & filtro))
            Return ds
        End Function

    End Class

End Namespace

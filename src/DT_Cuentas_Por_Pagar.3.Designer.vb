Option Strict Off
Option Explicit On

Partial Public Class DT_Cuentas_Por_Pagar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TB_CHEQUES_RESUMENRow
        Inherits Global.System.Data.DataRow
        
        Private tableTB_CHEQUES_RESUMEN As TB_CHEQUES_RESUMENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setimporte_solesNull()
            Me(Me.tableTB_CHEQUES_RESUMEN.importe_solesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isimporte_dolaresNull() As Boolean
            Return Me.IsNull(Me.tableTB_CHEQUES_RESUMEN.importe_dolaresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setimporte_dolaresNull()
            Me(Me.tableTB_CHEQUES_RESUMEN.importe_dolaresColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TB_PROGRAMACION_PAGOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableTB_PROGRAMACION_PAGOS As TB_PROGRAMACION_PAGOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTB_PROGRAMACION_PAGOS = CType(Me.Table,TB_PROGRAMACION_PAGOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property empresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.empresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'empresa' in table 'TB_PROGRAMACION_PAGOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.empresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ruc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.rucColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ruc' in table 'TB_PROGRAMACION_PAGOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.rucColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property proyecto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.proyectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proyecto' in table 'TB_PROGRAMACION_PAGOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.proyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property responsable_proyecto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.responsable_proyectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'responsable_proyecto' in table 'TB_PROGRAMACION_PAGOS' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.responsable_proyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property semana_proyecto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.semana_proyectoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'semana_proyecto' in table 'TB_PROGRAMACION_PAGOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.semana_proyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property semana_anio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.semana_anioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'semana_anio' in table 'TB_PROGRAMACION_PAGOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.semana_anioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha_entrega() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.fecha_entregaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fecha_entrega' in table 'TB_PROGRAMACION_PAGOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.fecha_entregaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha_pago() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.fecha_pagoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fecha_pago' in table 'TB_PROGRAMACION_PAGOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.fecha_pagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property doc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.docColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'doc' in table 'TB_PROGRAMACION_PAGOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.docColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property proveedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.proveedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proveedor' in table 'TB_PROGRAMACION_PAGOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.proveedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property partida() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.partidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'partida' in table 'TB_PROGRAMACION_PAGOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.partidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property obs_partida() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.obs_partidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'obs_partida' in table 'TB_PROGRAMACION_PAGOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.obs_partidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property moneda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.monedaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'moneda' in table 'TB_PROGRAMACION_PAGOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.monedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property concepto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.conceptoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'concepto' in table 'TB_PROGRAMACION_PAGOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.conceptoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aprueba_proyecto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.aprueba_proyectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aprueba_proyecto' in table 'TB_PROGRAMACION_PAGOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.aprueba_proyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property entrega_proyecto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.entrega_proyectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'entrega_proyecto' in table 'TB_PROGRAMACION_PAGOS' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.entrega_proyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numeracion_proyecto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.numeracion_proyectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numeracion_proyecto' in table 'TB_PROGRAMACION_PAGOS' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.numeracion_proyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property recibe_proyecto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.recibe_proyectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'recibe_proyecto' in table 'TB_PROGRAMACION_PAGOS' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.recibe_proyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property item() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.itemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'item' in table 'TB_PROGRAMACION_PAGOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_soles() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.total_solesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_soles' in table 'TB_PROGRAMACION_PAGOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.total_solesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_dolares() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.total_dolaresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_dolares' in table 'TB_PROGRAMACION_PAGOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.total_dolaresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property neto_pagar_soles() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.neto_pagar_solesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'neto_pagar_soles' in table 'TB_PROGRAMACION_PAGOS' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.neto_pagar_solesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property neto_pagar_dolares() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.neto_pagar_dolaresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'neto_pagar_dolares' in table 'TB_PROGRAMACION_PAGOS' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.neto_pagar_dolaresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fondo_garantia_soles() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.fondo_garantia_solesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fondo_garantia_soles' in table 'TB_PROGRAMACION_PAGOS' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.fondo_garantia_solesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fondo_garantia_dolares() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.fondo_garantia_dolaresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fondo_garantia_dolares' in table 'TB_PROGRAMACION_PAGOS' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.fondo_garantia_dolaresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property detraccion_soles() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.detraccion_solesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detraccion_soles' in table 'TB_PROGRAMACION_PAGOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.detraccion_solesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property detraccion_dolares() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.detraccion_dolaresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detraccion_dolares' in table 'TB_PROGRAMACION_PAGOS' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.detraccion_dolaresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property partida_nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PROGRAMACION_PAGOS.partida_nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'partida_nombre' in table 'TB_PROGRAMACION_PAGOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PROGRAMACION_PAGOS.partida_nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsempresaNull() As Boolean
            Return Me.IsNull(Me.tableTB_PROGRAMACION_PAGOS.empresaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetempresaNull()
            Me(Me.tableTB_PROGRAMACION_PAGOS.empresaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrucNull() As Boolean
            Return Me.IsNull(Me.tableTB_PROGRAMACION_PAGOS.rucColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrucNull()
            Me(Me.tableTB_PROGRAMACION_PAGOS.rucColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsproyectoNull() As Boolean
            Return Me.IsNull(Me.tableTB_PROGRAMACION_PAGOS.proyectoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetproyectoNull()
            Me(Me.tableTB_PROGRAMACION_PAGOS.proyectoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isresponsable_proyectoNull() As Boolean
            Return Me.IsNull(Me.tableTB_PROGRAMACION_PAGOS.responsable_proyectoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setresponsable_proyectoNull()
            Me(Me.tableTB_PROGRAMACION_PAGOS.responsable_proyectoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issemana_proyectoNull() As Boolean
            Return Me.IsNull(Me.tableTB_PROGRAMACION_PAGOS.semana_proyectoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsemana_proyectoNull()
            Me(Me.tableTB_PROGRAMACION_PAGOS.semana_proyectoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issemana_anioNull() As Boolean
            Return Me.IsNull(Me.tableTB_PROGRAMACION_PAGOS.semana_anioColumn)
        End Function
        
    End Class
    
End Class

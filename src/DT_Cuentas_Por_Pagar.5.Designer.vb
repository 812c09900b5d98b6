Option Strict Off
Option Explicit On

Partial Public Class DT_Cuentas_Por_Pagar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TB_REGISTRO_DOCUMENTOSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property proyecto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.proyectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proyecto' in table 'TB_REGISTRO_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.proyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idpersona() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.idpersonaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idpersona' in table 'TB_REGISTRO_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.idpersonaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property persona() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.personaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'persona' in table 'TB_REGISTRO_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.personaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mon() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.monColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mon' in table 'TB_REGISTRO_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.monColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numeracion_proyecto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.numeracion_proyectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numeracion_proyecto' in table 'TB_REGISTRO_DOCUMENTOS' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.numeracion_proyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property empresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.empresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'empresa' in table 'TB_REGISTRO_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.empresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ruc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.rucColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ruc' in table 'TB_REGISTRO_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.rucColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.fechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fecha' in table 'TB_REGISTRO_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property estado() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.estadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'estado' in table 'TB_REGISTRO_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.estadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total' in table 'TB_REGISTRO_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property neto_pagar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.neto_pagarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'neto_pagar' in table 'TB_REGISTRO_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.neto_pagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property detraccion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.detraccionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detraccion' in table 'TB_REGISTRO_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.detraccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fondo_garantia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.fondo_garantiaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fondo_garantia' in table 'TB_REGISTRO_DOCUMENTOS' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.fondo_garantiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property acuenta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.acuentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acuenta' in table 'TB_REGISTRO_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.acuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property saldo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.saldoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saldo' in table 'TB_REGISTRO_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.saldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codigo_moneda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.codigo_monedaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigo_moneda' in table 'TB_REGISTRO_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.codigo_monedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_soles() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.total_solesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_soles' in table 'TB_REGISTRO_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.total_solesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_dolares() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.total_dolaresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_dolares' in table 'TB_REGISTRO_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.total_dolaresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property neto_pagar_soles() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.neto_pagar_solesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'neto_pagar_soles' in table 'TB_REGISTRO_DOCUMENTOS' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.neto_pagar_solesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property neto_pagar_dolares() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.neto_pagar_dolaresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'neto_pagar_dolares' in table 'TB_REGISTRO_DOCUMENTOS' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.neto_pagar_dolaresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property detraccion_soles() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.detraccion_solesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detraccion_soles' in table 'TB_REGISTRO_DOCUMENTOS' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.detraccion_solesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property detraccion_dolares() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.detraccion_dolaresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detraccion_dolares' in table 'TB_REGISTRO_DOCUMENTOS' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.detraccion_dolaresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fondo_garantia_soles() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.fondo_garantia_solesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fondo_garantia_soles' in table 'TB_REGISTRO_DOCUMENTOS' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.fondo_garantia_solesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fondo_garantia_dolares() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.fondo_garantia_dolaresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fondo_garantia_dolares' in table 'TB_REGISTRO_DOCUMENTOS' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.fondo_garantia_dolaresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property acuenta_soles() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.acuenta_solesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acuenta_soles' in table 'TB_REGISTRO_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.acuenta_solesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property acuenta_dolares() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.acuenta_dolaresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acuenta_dolares' in table 'TB_REGISTRO_DOCUMENTOS' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.acuenta_dolaresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property saldo_soles() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.saldo_solesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saldo_soles' in table 'TB_REGISTRO_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.saldo_solesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property saldo_dolares() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_REGISTRO_DOCUMENTOS.saldo_dolaresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saldo_dolares' in table 'TB_REGISTRO_DOCUMENTOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_REGISTRO_DOCUMENTOS.saldo_dolaresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdocNull() As Boolean
            Return Me.IsNull(Me.tableTB_REGISTRO_DOCUMENTOS.docColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdocNull()
            Me(Me.tableTB_REGISTRO_DOCUMENTOS.docColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsprogramacionNull() As Boolean
            Return Me.IsNull(Me.tableTB_REGISTRO_DOCUMENTOS.programacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetprogramacionNull()
            Me(Me.tableTB_REGISTRO_DOCUMENTOS.programacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsidproyectoNull() As Boolean
            Return Me.IsNull(Me.tableTB_REGISTRO_DOCUMENTOS.idproyectoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetidproyectoNull()
            Me(Me.tableTB_REGISTRO_DOCUMENTOS.idproyectoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsproyectoNull() As Boolean
            Return Me.IsNull(Me.tableTB_REGISTRO_DOCUMENTOS.proyectoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetproyectoNull()
            Me(Me.tableTB_REGISTRO_DOCUMENTOS.proyectoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsidpersonaNull() As Boolean
            Return Me.IsNull(Me.tableTB_REGISTRO_DOCUMENTOS.idpersonaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetidpersonaNull()
            Me(Me.tableTB_REGISTRO_DOCUMENTOS.idpersonaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspersonaNull() As Boolean
            Return Me.IsNull(Me.tableTB_REGISTRO_DOCUMENTOS.personaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpersonaNull()
            Me(Me.tableTB_REGISTRO_DOCUMENTOS.personaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmonNull() As Boolean
            Return Me.IsNull(Me.tableTB_REGISTRO_DOCUMENTOS.monColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmonNull()
            Me(Me.tableTB_REGISTRO_DOCUMENTOS.monColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnumeracion_proyectoNull() As Boolean
            Return Me.IsNull(Me.tableTB_REGISTRO_DOCUMENTOS.numeracion_proyectoColumn)
        End Function
        
    End Class
    
End Class

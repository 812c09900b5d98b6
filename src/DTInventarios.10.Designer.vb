Option Strict Off
Option Explicit On

Partial Public Class DTInventarios
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TB_PARTERow
        Inherits Global.System.Data.DataRow
        
        Private tableTB_PARTE As TB_PARTEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipo_cambio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.tipo_cambioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipo_cambio' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.tipo_cambioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property moneda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.monedaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'moneda' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.monedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property documento_factura() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.documento_facturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'documento_factura' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.documento_facturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property documento_referencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.documento_referenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'documento_referencia' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.documento_referenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codigo_producto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.codigo_productoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigo_producto' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.codigo_productoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property producto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.productoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'producto' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.productoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property um() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.umColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'um' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.umColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cantidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.cantidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cantidad' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.cantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property partida() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.partidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'partida' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.partidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property item() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.itemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'item' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pu_soles() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.pu_solesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pu_soles' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.pu_solesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pu_dolares() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.pu_dolaresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pu_dolares' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.pu_dolaresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_soles() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.total_solesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_soles' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.total_solesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_dolares() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.total_dolaresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_dolares' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.total_dolaresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ruc_auxiliar() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.ruc_auxiliarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ruc_auxiliar' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.ruc_auxiliarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property orden_compra() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.orden_compraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'orden_compra' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.orden_compraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property entregado() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.entregadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'entregado' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.entregadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property recibido() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.recibidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'recibido' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.recibidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codigo_referencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.codigo_referenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigo_referencia' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.codigo_referenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property maquinaria() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.maquinariaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'maquinaria' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.maquinariaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aux() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.auxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aux' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.auxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property importe_impuesto_dolares() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.importe_impuesto_dolaresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'importe_impuesto_dolares' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.importe_impuesto_dolaresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property importe_impuesto_soles() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.importe_impuesto_solesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'importe_impuesto_soles' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.importe_impuesto_solesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property importe_total_dolares() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.importe_total_dolaresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'importe_total_dolares' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.importe_total_dolaresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property importe_total_soles() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.importe_total_solesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'importe_total_soles' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.importe_total_solesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property imagen_firma() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.imagen_firmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'imagen_firma' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.imagen_firmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property usuario_referencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.usuario_referenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'usuario_referencia' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.usuario_referenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property importe_descuento_global_dolares() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.importe_descuento_global_dolaresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'importe_descuento_global_dolares' in table 'TB_PARTE' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.importe_descuento_global_dolaresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property importe_descuento_global_soles() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.importe_descuento_global_solesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'importe_descuento_global_soles' in table 'TB_PARTE' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.importe_descuento_global_solesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property importe_subtotal_dolares() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.importe_subtotal_dolaresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'importe_subtotal_dolares' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.importe_subtotal_dolaresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property importe_subtotal_soles() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_PARTE.importe_subtotal_solesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'importe_subtotal_soles' in table 'TB_PARTE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_PARTE.importe_subtotal_solesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsempresaNull() As Boolean
            Return Me.IsNull(Me.tableTB_PARTE.empresaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetempresaNull()
            Me(Me.tableTB_PARTE.empresaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrucNull() As Boolean
            Return Me.IsNull(Me.tableTB_PARTE.rucColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrucNull()
            Me(Me.tableTB_PARTE.rucColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmovimientoNull() As Boolean
            Return Me.IsNull(Me.tableTB_PARTE.movimientoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmovimientoNull()
            Me(Me.tableTB_PARTE.movimientoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdocumentoNull() As Boolean
            Return Me.IsNull(Me.tableTB_PARTE.documentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdocumentoNull()
            Me(Me.tableTB_PARTE.documentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsalmacenNull() As Boolean
            Return Me.IsNull(Me.tableTB_PARTE.almacenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetalmacenNull()
            Me(Me.tableTB_PARTE.almacenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfechaNull() As Boolean
            Return Me.IsNull(Me.tableTB_PARTE.fechaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfechaNull()
            Me(Me.tableTB_PARTE.fechaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsglosaNull() As Boolean
            Return Me.IsNull(Me.tableTB_PARTE.glosaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetglosaNull()
            Me(Me.tableTB_PARTE.glosaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Israzon_socialNull() As Boolean
            Return Me.IsNull(Me.tableTB_PARTE.razon_socialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setrazon_socialNull()
            Me(Me.tableTB_PARTE.razon_socialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istipo_cambioNull() As Boolean
            Return Me.IsNull(Me.tableTB_PARTE.tipo_cambioColumn)
        End Function
        
    End Class
    
End Class

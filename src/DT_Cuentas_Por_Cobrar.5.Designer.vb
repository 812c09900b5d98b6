Partial Public Class DT_Cuentas_Por_Cobrar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TB_DOCUMENTO_VENTARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_letras() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.total_letrasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_letras' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.total_letrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nro_documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.nro_documentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nro_documento' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.nro_documentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property porc_dscto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.porc_dsctoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'porc_dscto' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.porc_dsctoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codigo_producto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.codigo_productoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigo_producto' in table 'TB_DOCUMENTO_VENTA' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.codigo_productoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property producto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.productoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'producto' in table 'TB_DOCUMENTO_VENTA' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.productoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cliente_contacto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.cliente_contactoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliente_contacto' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.cliente_contactoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cliente_telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.cliente_telefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliente_telefono' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.cliente_telefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cliente_distrito() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.cliente_distritoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliente_distrito' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.cliente_distritoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_detalle() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.total_detalleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_detalle' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.total_detalleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_descuento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.total_descuentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_descuento' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.total_descuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property importe_subtotal_item() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.importe_subtotal_itemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'importe_subtotal_item' in table 'TB_DOCUMENTO_VENTA' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.importe_subtotal_itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cliente_ciudad() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.cliente_ciudadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliente_ciudad' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.cliente_ciudadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idpersona() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.idpersonaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idpersona' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.idpersonaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idvendedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.idvendedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idvendedor' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.idvendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vendedor_nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.vendedor_nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vendedor_nombre' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.vendedor_nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property documento_referencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.documento_referenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'documento_referencia' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.documento_referenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property importe_transporte() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.importe_transporteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'importe_transporte' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.importe_transporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unidad_medida() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.unidad_medidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unidad_medida' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.unidad_medidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property simbolo_moneda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.simbolo_monedaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'simbolo_moneda' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.simbolo_monedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property porcentaje_igv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.porcentaje_igvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'porcentaje_igv' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.porcentaje_igvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pu_con_descuento() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.pu_con_descuentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pu_con_descuento' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.pu_con_descuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property porc_dscto_negativo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.porc_dscto_negativoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'porc_dscto_negativo' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.porc_dscto_negativoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfechaNull() As Boolean
            Return Me.IsNull(Me.tableTB_DOCUMENTO_VENTA.fechaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfechaNull()
            Me(Me.tableTB_DOCUMENTO_VENTA.fechaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsclienteNull() As Boolean
            Return Me.IsNull(Me.tableTB_DOCUMENTO_VENTA.clienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetclienteNull()
            Me(Me.tableTB_DOCUMENTO_VENTA.clienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscliente_direccionNull() As Boolean
            Return Me.IsNull(Me.tableTB_DOCUMENTO_VENTA.cliente_direccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcliente_direccionNull()
            Me(Me.tableTB_DOCUMENTO_VENTA.cliente_direccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscliente_rucNull() As Boolean
            Return Me.IsNull(Me.tableTB_DOCUMENTO_VENTA.cliente_rucColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcliente_rucNull()
            Me(Me.tableTB_DOCUMENTO_VENTA.cliente_rucColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscantidadNull() As Boolean
            Return Me.IsNull(Me.tableTB_DOCUMENTO_VENTA.cantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcantidadNull()
            Me(Me.tableTB_DOCUMENTO_VENTA.cantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescripcionNull() As Boolean
            Return Me.IsNull(Me.tableTB_DOCUMENTO_VENTA.descripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescripcionNull()
            Me(Me.tableTB_DOCUMENTO_VENTA.descripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspuNull() As Boolean
            Return Me.IsNull(Me.tableTB_DOCUMENTO_VENTA.puColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpuNull()
            Me(Me.tableTB_DOCUMENTO_VENTA.puColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsimporteNull() As Boolean
            Return Me.IsNull(Me.tableTB_DOCUMENTO_VENTA.importeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetimporteNull()
            Me(Me.tableTB_DOCUMENTO_VENTA.importeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istotal_inafectoNull() As Boolean
            Return Me.IsNull(Me.tableTB_DOCUMENTO_VENTA.total_inafectoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settotal_inafectoNull()
            Me(Me.tableTB_DOCUMENTO_VENTA.total_inafectoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istotal_afectoNull() As Boolean
            Return Me.IsNull(Me.tableTB_DOCUMENTO_VENTA.total_afectoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settotal_afectoNull()
            Me(Me.tableTB_DOCUMENTO_VENTA.total_afectoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istotal_igvNull() As Boolean
            Return Me.IsNull(Me.tableTB_DOCUMENTO_VENTA.total_igvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settotal_igvNull()
            Me(Me.tableTB_DOCUMENTO_VENTA.total_igvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstotalNull() As Boolean
            Return Me.IsNull(Me.tableTB_DOCUMENTO_VENTA.totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettotalNull()
            Me(Me.tableTB_DOCUMENTO_VENTA.totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istotal_letrasNull() As Boolean
            Return Me.IsNull(Me.tableTB_DOCUMENTO_VENTA.total_letrasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settotal_letrasNull()
            Me(Me.tableTB_DOCUMENTO_VENTA.total_letrasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isnro_documentoNull() As Boolean
            Return Me.IsNull(Me.tableTB_DOCUMENTO_VENTA.nro_documentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setnro_documentoNull()
            Me(Me.tableTB_DOCUMENTO_VENTA.nro_documentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isporc_dsctoNull() As Boolean
            Return Me.IsNull(Me.tableTB_DOCUMENTO_VENTA.porc_dsctoColumn)
        End Function
        
    End Class
    
End Class

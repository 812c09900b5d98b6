Partial Public Class DT_Logistica
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TB_PARTERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istotal_dolaresNull() As Boolean
            Return Me.IsNull(Me.tableTB_PARTE.total_dolaresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settotal_dolaresNull()
            Me(Me.tableTB_PARTE.total_dolaresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isempresa_logoNull() As Boolean
            Return Me.IsNull(Me.tableTB_PARTE.empresa_logoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setempresa_logoNull()
            Me(Me.tableTB_PARTE.empresa_logoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TB_ORDEN_COMPRARow
        Inherits Global.System.Data.DataRow
        
        Private tableTB_ORDEN_COMPRA As TB_ORDEN_COMPRADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTB_ORDEN_COMPRA = CType(Me.Table,TB_ORDEN_COMPRADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property empresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.empresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'empresa' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.empresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ruc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.rucColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ruc' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.rucColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.documentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'documento' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.documentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property proyecto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.proyectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proyecto' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.proyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.fechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fecha' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha_entrega_item() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.fecha_entrega_itemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fecha_entrega_item' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.fecha_entrega_itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property proyecto_direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.proyecto_direccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proyecto_direccion' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.proyecto_direccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property responsable_proyecto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.responsable_proyectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'responsable_proyecto' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.responsable_proyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property proveedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.proveedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proveedor' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.proveedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property proveedor_representante_legal() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.proveedor_representante_legalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proveedor_representante_legal' in table 'TB_ORDEN_COMPRA' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.proveedor_representante_legalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property proveedor_representante_ruc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.proveedor_representante_rucColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proveedor_representante_ruc' in table 'TB_ORDEN_COMPRA' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.proveedor_representante_rucColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property proveedor_direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.proveedor_direccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proveedor_direccion' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.proveedor_direccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property proveedor_telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.proveedor_telefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proveedor_telefono' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.proveedor_telefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property proveedor_email() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.proveedor_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proveedor_email' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.proveedor_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property proveedor_contacto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.proveedor_contactoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proveedor_contacto' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.proveedor_contactoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property proveedor_celular() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.proveedor_celularColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proveedor_celular' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.proveedor_celularColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha_entrega() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.fecha_entregaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fecha_entrega' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.fecha_entregaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property centro_costos() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.centro_costosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'centro_costos' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.centro_costosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipo_compra() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.tipo_compraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipo_compra' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.tipo_compraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property comprador() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.compradorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comprador' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.compradorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property forma_pago() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.forma_pagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'forma_pago' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.forma_pagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property condicion_pago() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.condicion_pagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'condicion_pago' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.condicion_pagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property item() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.itemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'item' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codigo_producto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.codigo_productoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigo_producto' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.codigo_productoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property producto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.productoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'producto' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.productoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property um() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.umColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'um' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.umColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cantidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.cantidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cantidad' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.cantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property obs_det() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.obs_detColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'obs_det' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.obs_detColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property partida_nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.partida_nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'partida_nombre' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.partida_nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property precio_unitario() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.precio_unitarioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'precio_unitario' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.precio_unitarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property det_porc_descuento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.det_porc_descuentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'det_porc_descuento' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.det_porc_descuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property porc_impuesto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.porc_impuestoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'porc_impuesto' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.porc_impuestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property det_importe_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.det_importe_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'det_importe_total' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.det_importe_totalColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

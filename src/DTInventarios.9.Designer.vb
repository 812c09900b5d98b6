Option Strict Off
Option Explicit On

Partial Public Class DTInventarios
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TB_ORDEN_COMPRARow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cab_importe_subtotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.cab_importe_subtotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cab_importe_subtotal' in table 'TB_ORDEN_COMPRA' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.cab_importe_subtotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cab_importe_descuento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.cab_importe_descuentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cab_importe_descuento' in table 'TB_ORDEN_COMPRA' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.cab_importe_descuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cab_importe_neto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.cab_importe_netoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cab_importe_neto' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.cab_importe_netoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cab_importe_impuesto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.cab_importe_impuestoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cab_importe_impuesto' in table 'TB_ORDEN_COMPRA' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.cab_importe_impuestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cab_importe_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.cab_importe_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cab_importe_total' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.cab_importe_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numeros_letras() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.numeros_letrasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numeros_letras' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.numeros_letrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cab_observacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.cab_observacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cab_observacion' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.cab_observacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha_vencimiento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.fecha_vencimientoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fecha_vencimiento' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.fecha_vencimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property proveedor_cuenta() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.proveedor_cuentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proveedor_cuenta' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.proveedor_cuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property importe_subtotal_item() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.importe_subtotal_itemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'importe_subtotal_item' in table 'TB_ORDEN_COMPRA' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.importe_subtotal_itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property almacen_abreviado() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.almacen_abreviadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'almacen_abreviado' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.almacen_abreviadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property referencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.referenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'referencia' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.referenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property proveedor_cuenta_moneda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.proveedor_cuenta_monedaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proveedor_cuenta_moneda' in table 'TB_ORDEN_COMPRA' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.proveedor_cuenta_monedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property proveedor_cuenta_banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.proveedor_cuenta_bancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proveedor_cuenta_banco' in table 'TB_ORDEN_COMPRA' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.proveedor_cuenta_bancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property criterios_exterior() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.criterios_exteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'criterios_exterior' in table 'TB_ORDEN_COMPRA' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.criterios_exteriorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsempresaNull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_COMPRA.empresaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetempresaNull()
            Me(Me.tableTB_ORDEN_COMPRA.empresaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrucNull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_COMPRA.rucColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrucNull()
            Me(Me.tableTB_ORDEN_COMPRA.rucColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdocumentoNull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_COMPRA.documentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdocumentoNull()
            Me(Me.tableTB_ORDEN_COMPRA.documentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsproyectoNull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_COMPRA.proyectoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetproyectoNull()
            Me(Me.tableTB_ORDEN_COMPRA.proyectoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfechaNull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_COMPRA.fechaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfechaNull()
            Me(Me.tableTB_ORDEN_COMPRA.fechaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfecha_entrega_itemNull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_COMPRA.fecha_entrega_itemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfecha_entrega_itemNull()
            Me(Me.tableTB_ORDEN_COMPRA.fecha_entrega_itemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isproyecto_direccionNull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_COMPRA.proyecto_direccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setproyecto_direccionNull()
            Me(Me.tableTB_ORDEN_COMPRA.proyecto_direccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isresponsable_proyectoNull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_COMPRA.responsable_proyectoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setresponsable_proyectoNull()
            Me(Me.tableTB_ORDEN_COMPRA.responsable_proyectoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsproveedorNull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_COMPRA.proveedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetproveedorNull()
            Me(Me.tableTB_ORDEN_COMPRA.proveedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isproveedor_representante_legalNull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_COMPRA.proveedor_representante_legalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setproveedor_representante_legalNull()
            Me(Me.tableTB_ORDEN_COMPRA.proveedor_representante_legalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isproveedor_representante_rucNull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_COMPRA.proveedor_representante_rucColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setproveedor_representante_rucNull()
            Me(Me.tableTB_ORDEN_COMPRA.proveedor_representante_rucColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isproveedor_direccionNull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_COMPRA.proveedor_direccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setproveedor_direccionNull()
            Me(Me.tableTB_ORDEN_COMPRA.proveedor_direccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isproveedor_telefonoNull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_COMPRA.proveedor_telefonoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setproveedor_telefonoNull()
            Me(Me.tableTB_ORDEN_COMPRA.proveedor_telefonoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isproveedor_emailNull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_COMPRA.proveedor_emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setproveedor_emailNull()
            Me(Me.tableTB_ORDEN_COMPRA.proveedor_emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isproveedor_contactoNull() As Boolean
            Return Me.IsNull(Me.tableTB_ORDEN_COMPRA.proveedor_contactoColumn)
        End Function
        
    End Class
    
End Class

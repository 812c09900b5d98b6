Option Strict Off
Option Explicit On

Partial Public Class DT_Logistica
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TB_ORDEN_COMPRARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cab_importe_subtotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.cab_importe_subtotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cab_importe_subtotal' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cab_importe_descuento' in table 'TB_ORDEN_COMPRA' is DBNu"& _ 
                            "ll.", e)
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
        Public Property titulo_uso() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.titulo_usoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'titulo_uso' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.titulo_usoColumn) = value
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proveedor_cuenta_moneda' in table 'TB_ORDEN_COMPRA' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.proveedor_cuenta_monedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lista_almacenes() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.lista_almacenesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lista_almacenes' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.lista_almacenesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property proveedor_cuenta_banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.proveedor_cuenta_bancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'proveedor_cuenta_banco' in table 'TB_ORDEN_COMPRA' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.proveedor_cuenta_bancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipo_cambio() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.tipo_cambioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipo_cambio' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.tipo_cambioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property usuario_aprobador() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.usuario_aprobadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'usuario_aprobador' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.usuario_aprobadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property moneda_oc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.moneda_ocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'moneda_oc' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.moneda_ocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property empresa_telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.empresa_telefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'empresa_telefono' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.empresa_telefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property empresa_direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.empresa_direccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'empresa_direccion' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.empresa_direccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property compra_directa() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.compra_directaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'compra_directa' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.compra_directaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property moneda_abreviado() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.moneda_abreviadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'moneda_abreviado' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.moneda_abreviadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property importe_total_letras() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.importe_total_letrasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'importe_total_letras' in table 'TB_ORDEN_COMPRA' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.importe_total_letrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property porcentaje_igv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.porcentaje_igvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'porcentaje_igv' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.porcentaje_igvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property porcentaje_descuento() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.porcentaje_descuentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'porcentaje_descuento' in table 'TB_ORDEN_COMPRA' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.porcentaje_descuentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property descripcion_tecnica() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.descripcion_tecnicaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descripcion_tecnica' in table 'TB_ORDEN_COMPRA' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.descripcion_tecnicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mes_gasto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.mes_gastoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mes_gasto' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.mes_gastoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cuenta() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.cuentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cuenta' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.cuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codigo_compra() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.codigo_compraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigo_compra' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.codigo_compraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cajas() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.cajasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cajas' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.cajasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property botellas() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.botellasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'botellas' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.botellasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cab_importe_inafecto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.cab_importe_inafectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cab_importe_inafecto' in table 'TB_ORDEN_COMPRA' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.cab_importe_inafectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property equipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.equipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'equipo' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.equipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property firma1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_ORDEN_COMPRA.firma1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'firma1' in table 'TB_ORDEN_COMPRA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_ORDEN_COMPRA.firma1Column) = value
            End Set
        End Property
        
    End Class
    
End Class

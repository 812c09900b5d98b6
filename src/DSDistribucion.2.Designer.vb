Partial Public Class DSDistribucion
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LIQUIDACION_VENTASRow
        Inherits Global.System.Data.DataRow
        
        Private tableLIQUIDACION_VENTAS As LIQUIDACION_VENTASDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipo_documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.tipo_documentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipo_documento' in table 'LIQUIDACION_VENTAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.tipo_documentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property persona() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.personaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'persona' in table 'LIQUIDACION_VENTAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.personaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha_emision() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.fecha_emisionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fecha_emision' in table 'LIQUIDACION_VENTAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.fecha_emisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property usuario_creador() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.usuario_creadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'usuario_creador' in table 'LIQUIDACION_VENTAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.usuario_creadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codigo_producto() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.codigo_productoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigo_producto' in table 'LIQUIDACION_VENTAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.codigo_productoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cantidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.cantidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cantidad' in table 'LIQUIDACION_VENTAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.cantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property producto() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.productoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'producto' in table 'LIQUIDACION_VENTAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.productoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipo_movimiento() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.tipo_movimientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipo_movimiento' in table 'LIQUIDACION_VENTAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.tipo_movimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property categoria() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.categoriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'categoria' in table 'LIQUIDACION_VENTAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.categoriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property linea() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.lineaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'linea' in table 'LIQUIDACION_VENTAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.lineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sublinea() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.sublineaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sublinea' in table 'LIQUIDACION_VENTAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.sublineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unidad_medida() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.unidad_medidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unidad_medida' in table 'LIQUIDACION_VENTAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.unidad_medidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property botellas() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.botellasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'botellas' in table 'LIQUIDACION_VENTAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.botellasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cajas() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.cajasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cajas' in table 'LIQUIDACION_VENTAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.cajasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codigo_unimed() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.codigo_unimedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigo_unimed' in table 'LIQUIDACION_VENTAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.codigo_unimedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property iddistribucion() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.iddistribucionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iddistribucion' in table 'LIQUIDACION_VENTAS' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.iddistribucionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha_distribucion() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.fecha_distribucionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fecha_distribucion' in table 'LIQUIDACION_VENTAS' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.fecha_distribucionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vendedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.vendedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vendedor' in table 'LIQUIDACION_VENTAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.vendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property empresa_rs() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.empresa_rsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'empresa_rs' in table 'LIQUIDACION_VENTAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.empresa_rsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property empresa_ruc() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.empresa_rucColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'empresa_ruc' in table 'LIQUIDACION_VENTAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.empresa_rucColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property precio_unitario() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.precio_unitarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'precio_unitario' in table 'LIQUIDACION_VENTAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.precio_unitarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property contado_importe_subtotal_item() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.contado_importe_subtotal_itemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contado_importe_subtotal_item' in table 'LIQUIDACION_VENTAS'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.contado_importe_subtotal_itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property contado_importe_impuesto_item() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.contado_importe_impuesto_itemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contado_importe_impuesto_item' in table 'LIQUIDACION_VENTAS'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.contado_importe_impuesto_itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property contado_importe_total_item() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.contado_importe_total_itemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contado_importe_total_item' in table 'LIQUIDACION_VENTAS' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.contado_importe_total_itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property forma_pago() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.forma_pagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'forma_pago' in table 'LIQUIDACION_VENTAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.forma_pagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property credito_importe_subtotal_item() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.credito_importe_subtotal_itemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'credito_importe_subtotal_item' in table 'LIQUIDACION_VENTAS'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.credito_importe_subtotal_itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property credito_importe_impuesto_item() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.credito_importe_impuesto_itemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'credito_importe_impuesto_item' in table 'LIQUIDACION_VENTAS'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.credito_importe_impuesto_itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property credito_importe_total_item() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.credito_importe_total_itemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'credito_importe_total_item' in table 'LIQUIDACION_VENTAS' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.credito_importe_total_itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cajas_contado() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.cajas_contadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cajas_contado' in table 'LIQUIDACION_VENTAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.cajas_contadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property botellas_contado() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.botellas_contadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'botellas_contado' in table 'LIQUIDACION_VENTAS' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.botellas_contadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cajas_credito() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.cajas_creditoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cajas_credito' in table 'LIQUIDACION_VENTAS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.cajas_creditoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property botellas_credito() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.botellas_creditoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'botellas_credito' in table 'LIQUIDACION_VENTAS' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.botellas_creditoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cajas_promocion() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.cajas_promocionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cajas_promocion' in table 'LIQUIDACION_VENTAS' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.cajas_promocionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property botellas_promocion() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.botellas_promocionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'botellas_promocion' in table 'LIQUIDACION_VENTAS' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.botellas_promocionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property promocion_importe_total_item() As String
            Get
                Try 
                    Return CType(Me(Me.tableLIQUIDACION_VENTAS.promocion_importe_total_itemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'promocion_importe_total_item' in table 'LIQUIDACION_VENTAS' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLIQUIDACION_VENTAS.promocion_importe_total_itemColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

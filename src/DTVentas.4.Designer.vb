Option Strict Off
Option Explicit On

Partial Public Class DTVentas
    Inherits Global.System.Data.DataSet

    Partial Public Class TB_DOCUMENTO_VENTARow
        Inherits Global.System.Data.DataRow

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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_descuento' in table 'TB_DOCUMENTO_VENTA' is DBN"& _ 
                            "ull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'importe_subtotal_item' in table 'TB_DOCUMENTO_VENTA' is "& _ 
                            "DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliente_ciudad' in table 'TB_DOCUMENTO_VENTA' is DBNull."& _ 
                            "", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vendedor_nombre' in table 'TB_DOCUMENTO_VENTA' is DBNull"& _ 
                            ".", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'documento_referencia' in table 'TB_DOCUMENTO_VENTA' is D"& _ 
                            "BNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'importe_transporte' in table 'TB_DOCUMENTO_VENTA' is DBN"& _ 
                            "ull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unidad_medida' in table 'TB_DOCUMENTO_VENTA' is DBNull."& _ 
                            "", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pu_con_descuento' in table 'TB_DOCUMENTO_VENTA' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'porc_dscto_negativo' in table 'TB_DOCUMENTO_VENTA' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.porc_dscto_negativoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property glosa() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.glosaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'glosa' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.glosaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property marca() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.marcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'marca' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.marcaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property forma_pago() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.forma_pagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'forma_pago' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.forma_pagoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numero_guia_detalle() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.numero_guia_detalleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numero_guia_detalle' in table 'TB_DOCUMENTO_VENTA' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.numero_guia_detalleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property producto2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.producto2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'producto2' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.producto2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property porcentaje_percepcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.porcentaje_percepcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'porcentaje_percepcion' in table 'TB_DOCUMENTO_VENTA' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.porcentaje_percepcionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property importe_percepcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.importe_percepcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'importe_percepcion' in table 'TB_DOCUMENTO_VENTA' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.importe_percepcionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property importe_descuento_item() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.importe_descuento_itemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'importe_descuento_item' in table 'TB_DOCUMENTO_VENTA' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.importe_descuento_itemColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nro_serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.nro_serieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nro_serie' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.nro_serieColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipo_documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DOCUMENTO_VENTA.tipo_documentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipo_documento' in table 'TB_DOCUMENTO_VENTA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DOCUMENTO_VENTA.tipo_documentoColumn) = value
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

    End Class

End Class

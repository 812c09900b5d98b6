Option Strict Off
Option Explicit On

Partial Public Class DT_Logistica
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TB_ORDEN_COMPRADataTable
        Inherits Global.System.Data.TypedTableBase(Of TB_ORDEN_COMPRARow)
        
        Private columnempresa As Global.System.Data.DataColumn
        
        Private columnruc As Global.System.Data.DataColumn
        
        Private columndocumento As Global.System.Data.DataColumn
        
        Private columnproyecto As Global.System.Data.DataColumn
        
        Private columnfecha As Global.System.Data.DataColumn
        
        Private columnfecha_entrega_item As Global.System.Data.DataColumn
        
        Private columnproyecto_direccion As Global.System.Data.DataColumn
        
        Private columnresponsable_proyecto As Global.System.Data.DataColumn
        
        Private columnproveedor As Global.System.Data.DataColumn
        
        Private columnproveedor_representante_legal As Global.System.Data.DataColumn
        
        Private columnproveedor_representante_ruc As Global.System.Data.DataColumn
        
        Private columnproveedor_direccion As Global.System.Data.DataColumn
        
        Private columnproveedor_telefono As Global.System.Data.DataColumn
        
        Private columnproveedor_email As Global.System.Data.DataColumn
        
        Private columnproveedor_contacto As Global.System.Data.DataColumn
        
        Private columnproveedor_celular As Global.System.Data.DataColumn
        
        Private columnfecha_entrega As Global.System.Data.DataColumn
        
        Private columncentro_costos As Global.System.Data.DataColumn
        
        Private columntipo_compra As Global.System.Data.DataColumn
        
        Private columncomprador As Global.System.Data.DataColumn
        
        Private columnforma_pago As Global.System.Data.DataColumn
        
        Private columncondicion_pago As Global.System.Data.DataColumn
        
        Private columnitem As Global.System.Data.DataColumn
        
        Private columncodigo_producto As Global.System.Data.DataColumn
        
        Private columnproducto As Global.System.Data.DataColumn
        
        Private columnum As Global.System.Data.DataColumn
        
        Private columncantidad As Global.System.Data.DataColumn
        
        Private columnobs_det As Global.System.Data.DataColumn
        
        Private columnpartida_nombre As Global.System.Data.DataColumn
        
        Private columnprecio_unitario As Global.System.Data.DataColumn
        
        Private columndet_porc_descuento As Global.System.Data.DataColumn
        
        Private columnporc_impuesto As Global.System.Data.DataColumn
        
        Private columndet_importe_total As Global.System.Data.DataColumn
        
        Private columncab_importe_subtotal As Global.System.Data.DataColumn
        
        Private columncab_importe_descuento As Global.System.Data.DataColumn
        
        Private columncab_importe_neto As Global.System.Data.DataColumn
        
        Private columncab_importe_impuesto As Global.System.Data.DataColumn
        
        Private columntitulo_uso As Global.System.Data.DataColumn
        
        Private columncab_importe_total As Global.System.Data.DataColumn
        
        Private columnnumeros_letras As Global.System.Data.DataColumn
        
        Private columncab_observacion As Global.System.Data.DataColumn
        
        Private columnfecha_vencimiento As Global.System.Data.DataColumn
        
        Private columnproveedor_cuenta As Global.System.Data.DataColumn
        
        Private columnimporte_subtotal_item As Global.System.Data.DataColumn
        
        Private columnalmacen_abreviado As Global.System.Data.DataColumn
        
        Private columnreferencia As Global.System.Data.DataColumn
        
        Private columnproveedor_cuenta_moneda As Global.System.Data.DataColumn
        
        Private columnlista_almacenes As Global.System.Data.DataColumn
        
        Private columnproveedor_cuenta_banco As Global.System.Data.DataColumn
        
        Private columntipo_cambio As Global.System.Data.DataColumn
        
        Private columnusuario_aprobador As Global.System.Data.DataColumn
        
        Private columnmoneda_oc As Global.System.Data.DataColumn
        
        Private columnempresa_telefono As Global.System.Data.DataColumn
        
        Private columnempresa_direccion As Global.System.Data.DataColumn
        
        Private columncompra_directa As Global.System.Data.DataColumn
        
        Private columnmoneda_abreviado As Global.System.Data.DataColumn
        
        Private columnimporte_total_letras As Global.System.Data.DataColumn
        
        Private columnporcentaje_igv As Global.System.Data.DataColumn
        
        Private columnporcentaje_descuento As Global.System.Data.DataColumn
        
        Private columndescripcion_tecnica As Global.System.Data.DataColumn
        
        Private columnmes_gasto As Global.System.Data.DataColumn
        
        Private columncuenta As Global.System.Data.DataColumn
        
        Private columncodigo_compra As Global.System.Data.DataColumn
        
        Private columncajas As Global.System.Data.DataColumn
        
        Private columnbotellas As Global.System.Data.DataColumn
        
        Private columncab_importe_inafecto As Global.System.Data.DataColumn
        
        Private columnequipo As Global.System.Data.DataColumn
        
        Private columnfirma1 As Global.System.Data.DataColumn
        
        Private columnfirma2 As Global.System.Data.DataColumn
        
        Private columnlogo As Global.System.Data.DataColumn
        
        Private columnflag_agente_retencion As Global.System.Data.DataColumn
        
        Private columntipo_documento As Global.System.Data.DataColumn
        
        Private columnempresa_logo As Global.System.Data.DataColumn
        
        Private columnarea_trabajo As Global.System.Data.DataColumn
        
        Private columncab_importe_percepcion As Global.System.Data.DataColumn
        
        Private columnflag_gran_comprador As Global.System.Data.DataColumn
        
        Private columnporc_retencion As Global.System.Data.DataColumn
        
        Private columnimporte_retencion As Global.System.Data.DataColumn
        
        Private columncriterios_exterior As Global.System.Data.DataColumn
        
        Private columnsolicitante As Global.System.Data.DataColumn
        
        Private columnoc_origen As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property porc_retencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnporc_retencion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property importe_retencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimporte_retencion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property criterios_exteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncriterios_exterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property solicitanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsolicitante
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property oc_origenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoc_origen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TB_ORDEN_COMPRARow
            Get
                Return CType(Me.Rows(index),TB_ORDEN_COMPRARow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TB_ORDEN_COMPRARowChanging As TB_ORDEN_COMPRARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TB_ORDEN_COMPRARowChanged As TB_ORDEN_COMPRARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TB_ORDEN_COMPRARowDeleting As TB_ORDEN_COMPRARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TB_ORDEN_COMPRARowDeleted As TB_ORDEN_COMPRARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTB_ORDEN_COMPRARow(ByVal row As TB_ORDEN_COMPRARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTB_ORDEN_COMPRARow( _
                    ByVal empresa As String,  _
                    ByVal ruc As String,  _
                    ByVal documento As String,  _
                    ByVal proyecto As String,  _
                    ByVal fecha As Date,  _
                    ByVal fecha_entrega_item As String,  _
                    ByVal proyecto_direccion As String,  _
                    ByVal responsable_proyecto As String,  _
                    ByVal proveedor As String,  _
                    ByVal proveedor_representante_legal As String,  _
                    ByVal proveedor_representante_ruc As String,  _
                    ByVal proveedor_direccion As String,  _
                    ByVal proveedor_telefono As String,  _
                    ByVal proveedor_email As String,  _
                    ByVal proveedor_contacto As String,  _
                    ByVal proveedor_celular As String,  _
                    ByVal fecha_entrega As Date,  _
                    ByVal centro_costos As String,  _
                    ByVal tipo_compra As String,  _
                    ByVal comprador As String,  _
                    ByVal forma_pago As String,  _
                    ByVal condicion_pago As String,  _
                    ByVal item As Integer,  _
                    ByVal codigo_producto As String,  _
                    ByVal producto As String,  _
                    ByVal um As String,  _
                    ByVal cantidad As Decimal,  _
                    ByVal obs_det As String,  _
                    ByVal partida_nombre As String,  _
                    ByVal precio_unitario As Decimal,  _
                    ByVal det_porc_descuento As Decimal,  _
                    ByVal porc_impuesto As Decimal,  _
                    ByVal det_importe_total As Decimal,  _
                    ByVal cab_importe_subtotal As Decimal,  _
                    ByVal cab_importe_descuento As Decimal,  _
                    ByVal cab_importe_neto As Decimal,  _
                    ByVal cab_importe_impuesto As Decimal,  _
                    ByVal titulo_uso As String,  _
                    ByVal cab_importe_total As Decimal,  _
                    ByVal numeros_letras As String,  _
                    ByVal cab_observacion As String,  _
                    ByVal fecha_vencimiento As Date,  _
                    ByVal proveedor_cuenta As String,  _
                    ByVal importe_subtotal_item As String,  _
                    ByVal almacen_abreviado As String,  _
                    ByVal referencia As String,  _
                    ByVal proveedor_cuenta_moneda As String,  _
                    ByVal lista_almacenes As String,  _
                    ByVal proveedor_cuenta_banco As String,  _
                    ByVal tipo_cambio As String,  _
                    ByVal usuario_aprobador As String,  _
                    ByVal moneda_oc As String,  _
                    ByVal empresa_telefono As String,  _
                    ByVal empresa_direccion As String,  _
                    ByVal compra_directa As String,  _
                    ByVal moneda_abreviado As String,  _
                    ByVal importe_total_letras As String,  _
                    ByVal porcentaje_igv As String,  _
                    ByVal porcentaje_descuento As String,  _
                    ByVal descripcion_tecnica As String,  _
                    ByVal mes_gasto As String,  _
                    ByVal cuenta As String,  _
                    ByVal codigo_compra As String,  _
                    ByVal cajas As String,  _
                    ByVal botellas As String,  _
                    ByVal cab_importe_inafecto As String,  _
                    ByVal equipo As String,  _
                    ByVal firma1 As String,  _
                    ByVal firma2 As String,  _
                    ByVal logo As String,  _
                    ByVal flag_agente_retencion As String,  _
                    ByVal tipo_documento As String,  _
                    ByVal empresa_logo As String,  _
                    ByVal area_trabajo As String,  _
                    ByVal cab_importe_percepcion As String,  _
                    ByVal flag_gran_comprador As String,  _
                    ByVal porc_retencion As String,  _
                    ByVal importe_retencion As String,  _
                    ByVal criterios_exterior As String,  _
                    ByVal solicitante As String,  _
                    ByVal oc_origen As String) As TB_ORDEN_COMPRARow
            Dim rowTB_ORDEN_COMPRARow As TB_ORDEN_COMPRARow = CType(Me.NewRow,TB_ORDEN_COMPRARow)
            Dim columnValuesArray() As Object = New Object() {empresa, ruc, documento, proyecto, fecha, fecha_entrega_item, proyecto_direccion, responsable_proyecto, proveedor, proveedor_representante_legal, proveedor_representante_ruc, proveedor_direccion, proveedor_telefono, proveedor_email, proveedor_contacto, proveedor_celular, fecha_entrega, centro_costos, tipo_compra, comprador, forma_pago, condicion_pago, item, codigo_producto, producto, um, cantidad, obs_det, partida_nombre, precio_unitario, det_porc_descuento, porc_impuesto, det_importe_total, cab_importe_subtotal, cab_importe_descuento, cab_importe_neto, cab_importe_impuesto, titulo_uso, cab_importe_total, numeros_letras, cab_observacion, fecha_vencimiento, proveedor_cuenta, importe_subtotal_item, almacen_abreviado, referencia, proveedor_cuenta_moneda, lista_almacenes, proveedor_cuenta_banco, tipo_cambio, usuario_aprobador, moneda_oc, empresa_telefono, empresa_direccion, compra_directa, moneda_abreviado, importe_total_letras, porcentaje_igv, porcentaje_descuento, descripcion_tecnica, mes_gasto, cuenta, codigo_compra, cajas, botellas, cab_importe_inafecto, equipo, firma1, firma2, logo, flag_agente_retencion, tipo_documento, empresa_logo, area_trabajo, cab_importe_percepcion, flag_gran_comprador, porc_retencion, importe_retencion, criterios_exterior, solicitante, oc_origen}
            rowTB_ORDEN_COMPRARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTB_ORDEN_COMPRARow)
            Return rowTB_ORDEN_COMPRARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TB_ORDEN_COMPRADataTable = CType(MyBase.Clone,TB_ORDEN_COMPRADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TB_ORDEN_COMPRADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnempresa = MyBase.Columns("empresa")
            Me.columnruc = MyBase.Columns("ruc")
            Me.columndocumento = MyBase.Columns("documento")
            Me.columnproyecto = MyBase.Columns("proyecto")
            Me.columnfecha = MyBase.Columns("fecha")
            Me.columnfecha_entrega_item = MyBase.Columns("fecha_entrega_item")
            Me.columnproyecto_direccion = MyBase.Columns("proyecto_direccion")
            Me.columnresponsable_proyecto = MyBase.Columns("responsable_proyecto")
            Me.columnproveedor = MyBase.Columns("proveedor")
            Me.columnproveedor_representante_legal = MyBase.Columns("proveedor_representante_legal")
            Me.columnproveedor_representante_ruc = MyBase.Columns("proveedor_representante_ruc")
            Me.columnproveedor_direccion = MyBase.Columns("proveedor_direccion")
            Me.columnproveedor_telefono = MyBase.Columns("proveedor_telefono")
            Me.columnproveedor_email = MyBase.Columns("proveedor_email")
            Me.columnproveedor_contacto = MyBase.Columns("proveedor_contacto")
            Me.columnproveedor_celular = MyBase.Columns("proveedor_celular")
            Me.columnfecha_entrega = MyBase.Columns("fecha_entrega")
            Me.columncentro_costos = MyBase.Columns("centro_costos")
            Me.columntipo_compra = MyBase.Columns("tipo_compra")
            Me.columncomprador = MyBase.Columns("comprador")
            Me.columnforma_pago = MyBase.Columns("forma_pago")
            Me.columncondicion_pago = MyBase.Columns("condicion_pago")
            Me.columnitem = MyBase.Columns("item")
            Me.columncodigo_producto = MyBase.Columns("codigo_producto")
            Me.columnproducto = MyBase.Columns("producto")
            Me.columnum = MyBase.Columns("um")
            Me.columncantidad = MyBase.Columns("cantidad")
            Me.columnobs_det = MyBase.Columns("obs_det")
            Me.columnpartida_nombre = MyBase.Columns("partida_nombre")
            Me.columnprecio_unitario = MyBase.Columns("precio_unitario")
            Me.columndet_porc_descuento = MyBase.Columns("det_porc_descuento")
            Me.columnporc_impuesto = MyBase.Columns("porc_impuesto")
            Me.columndet_importe_total = MyBase.Columns("det_importe_total")
            Me.columncab_importe_subtotal = MyBase.Columns("cab_importe_subtotal")
            Me.columncab_importe_descuento = MyBase.Columns("cab_importe_descuento")
            Me.columncab_importe_neto = MyBase.Columns("cab_importe_neto")
            Me.columncab_importe_impuesto = MyBase.Columns("cab_importe_impuesto")
            Me.columntitulo_uso = MyBase.Columns("titulo_uso")
            Me.columncab_importe_total = MyBase.Columns("cab_importe_total")
            Me.columnnumeros_letras = MyBase.Columns("numeros_letras")
            Me.columncab_observacion = MyBase.Columns("cab_observacion")
            Me.columnfecha_vencimiento = MyBase.Columns("fecha_vencimiento")
            Me.columnproveedor_cuenta = MyBase.Columns("proveedor_cuenta")
            Me.columnimporte_subtotal_item = MyBase.Columns("importe_subtotal_item")
            Me.columnalmacen_abreviado = MyBase.Columns("almacen_abreviado")
            Me.columnreferencia = MyBase.Columns("referencia")
            Me.columnproveedor_cuenta_moneda = MyBase.Columns("proveedor_cuenta_moneda")
            Me.columnlista_almacenes = MyBase.Columns("lista_almacenes")
            Me.columnproveedor_cuenta_banco = MyBase.Columns("proveedor_cuenta_banco")
            Me.columntipo_cambio = MyBase.Columns("tipo_cambio")
            Me.columnusuario_aprobador = MyBase.Columns("usuario_aprobador")
            Me.columnmoneda_oc = MyBase.Columns("moneda_oc")
            Me.columnempresa_telefono = MyBase.Columns("empresa_telefono")
            Me.columnempresa_direccion = MyBase.Columns("empresa_direccion")
            Me.columncompra_directa = MyBase.Columns("compra_directa")
            Me.columnmoneda_abreviado = MyBase.Columns("moneda_abreviado")
            Me.columnimporte_total_letras = MyBase.Columns("importe_total_letras")
            Me.columnporcentaje_igv = MyBase.Columns("porcentaje_igv")
            Me.columnporcentaje_descuento = MyBase.Columns("porcentaje_descuento")
            Me.columndescripcion_tecnica = MyBase.Columns("descripcion_tecnica")
            Me.columnmes_gasto = MyBase.Columns("mes_gasto")
            Me.columncuenta = MyBase.Columns("cuenta")
            Me.columncodigo_compra = MyBase.Columns("codigo_compra")
            Me.columncajas = MyBase.Columns("cajas")
            Me.columnbotellas = MyBase.Columns("botellas")
            Me.columncab_importe_inafecto = MyBase.Columns("cab_importe_inafecto")
            Me.columnequipo = MyBase.Columns("equipo")
            Me.columnfirma1 = MyBase.Columns("firma1")
            Me.columnfirma2 = MyBase.Columns("firma2")
            Me.columnlogo = MyBase.Columns("logo")
            Me.columnflag_agente_retencion = MyBase.Columns("flag_agente_retencion")
            Me.columntipo_documento = MyBase.Columns("tipo_documento")
            Me.columnempresa_logo = MyBase.Columns("empresa_logo")
            Me.columnarea_trabajo = MyBase.Columns("area_trabajo")
            Me.columncab_importe_percepcion = MyBase.Columns("cab_importe_percepcion")
            Me.columnflag_gran_comprador = MyBase.Columns("flag_gran_comprador")
            Me.columnporc_retencion = MyBase.Columns("porc_retencion")
            Me.columnimporte_retencion = MyBase.Columns("importe_retencion")
            Me.columncriterios_exterior = MyBase.Columns("criterios_exterior")
            Me.columnsolicitante = MyBase.Columns("solicitante")
            Me.columnoc_origen = MyBase.Columns("oc_origen")
        End Sub
        
    End Class
    
End Class

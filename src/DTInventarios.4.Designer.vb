Option Strict Off
Option Explicit On

Partial Public Class DTInventarios
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TB_PARTEDataTable
        Inherits Global.System.Data.TypedTableBase(Of TB_PARTERow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pu_solesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpu_soles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pu_dolaresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpu_dolares
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property total_solesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_soles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property total_dolaresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_dolares
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ruc_auxiliarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnruc_auxiliar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property orden_compraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorden_compra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property entregadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnentregado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property recibidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecibido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property codigo_referenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo_referencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property maquinariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmaquinaria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property auxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaux
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property importe_impuesto_dolaresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimporte_impuesto_dolares
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property importe_impuesto_solesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimporte_impuesto_soles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property importe_total_dolaresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimporte_total_dolares
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property importe_total_solesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimporte_total_soles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property imagen_firmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimagen_firma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property usuario_referenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusuario_referencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property importe_descuento_global_dolaresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimporte_descuento_global_dolares
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property importe_descuento_global_solesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimporte_descuento_global_soles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property importe_subtotal_dolaresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimporte_subtotal_dolares
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property importe_subtotal_solesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimporte_subtotal_soles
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TB_PARTERow
            Get
                Return CType(Me.Rows(index),TB_PARTERow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTB_PARTERow(ByVal row As TB_PARTERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTB_PARTERow( _
                    ByVal empresa As String,  _
                    ByVal ruc As String,  _
                    ByVal movimiento As String,  _
                    ByVal documento As String,  _
                    ByVal almacen As String,  _
                    ByVal fecha As Date,  _
                    ByVal glosa As String,  _
                    ByVal razon_social As String,  _
                    ByVal tipo_cambio As Decimal,  _
                    ByVal moneda As String,  _
                    ByVal documento_factura As String,  _
                    ByVal documento_referencia As String,  _
                    ByVal codigo_producto As String,  _
                    ByVal producto As String,  _
                    ByVal um As String,  _
                    ByVal cantidad As Decimal,  _
                    ByVal partida As String,  _
                    ByVal item As Integer,  _
                    ByVal pu_soles As Decimal,  _
                    ByVal pu_dolares As Decimal,  _
                    ByVal total_soles As Decimal,  _
                    ByVal total_dolares As Decimal,  _
                    ByVal ruc_auxiliar As String,  _
                    ByVal orden_compra As String,  _
                    ByVal entregado As String,  _
                    ByVal recibido As String,  _
                    ByVal codigo_referencia As String,  _
                    ByVal maquinaria As String,  _
                    ByVal aux As String,  _
                    ByVal importe_impuesto_dolares As String,  _
                    ByVal importe_impuesto_soles As String,  _
                    ByVal importe_total_dolares As String,  _
                    ByVal importe_total_soles As String,  _
                    ByVal imagen_firma As String,  _
                    ByVal usuario_referencia As String,  _
                    ByVal importe_descuento_global_dolares As String,  _
                    ByVal importe_descuento_global_soles As String,  _
                    ByVal importe_subtotal_dolares As String,  _
                    ByVal importe_subtotal_soles As String) As TB_PARTERow
            Dim rowTB_PARTERow As TB_PARTERow = CType(Me.NewRow,TB_PARTERow)
            Dim columnValuesArray() As Object = New Object() {empresa, ruc, movimiento, documento, almacen, fecha, glosa, razon_social, tipo_cambio, moneda, documento_factura, documento_referencia, codigo_producto, producto, um, cantidad, partida, item, pu_soles, pu_dolares, total_soles, total_dolares, ruc_auxiliar, orden_compra, entregado, recibido, codigo_referencia, maquinaria, aux, importe_impuesto_dolares, importe_impuesto_soles, importe_total_dolares, importe_total_soles, imagen_firma, usuario_referencia, importe_descuento_global_dolares, importe_descuento_global_soles, importe_subtotal_dolares, importe_subtotal_soles}
            rowTB_PARTERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTB_PARTERow)
            Return rowTB_PARTERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TB_PARTEDataTable = CType(MyBase.Clone,TB_PARTEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TB_PARTEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnempresa = MyBase.Columns("empresa")
            Me.columnruc = MyBase.Columns("ruc")
            Me.columnmovimiento = MyBase.Columns("movimiento")
            Me.columndocumento = MyBase.Columns("documento")
            Me.columnalmacen = MyBase.Columns("almacen")
            Me.columnfecha = MyBase.Columns("fecha")
            Me.columnglosa = MyBase.Columns("glosa")
            Me.columnrazon_social = MyBase.Columns("razon_social")
            Me.columntipo_cambio = MyBase.Columns("tipo_cambio")
            Me.columnmoneda = MyBase.Columns("moneda")
            Me.columndocumento_factura = MyBase.Columns("documento_factura")
            Me.columndocumento_referencia = MyBase.Columns("documento_referencia")
            Me.columncodigo_producto = MyBase.Columns("codigo_producto")
            Me.columnproducto = MyBase.Columns("producto")
            Me.columnum = MyBase.Columns("um")
            Me.columncantidad = MyBase.Columns("cantidad")
            Me.columnpartida = MyBase.Columns("partida")
            Me.columnitem = MyBase.Columns("item")
            Me.columnpu_soles = MyBase.Columns("pu_soles")
            Me.columnpu_dolares = MyBase.Columns("pu_dolares")
            Me.columntotal_soles = MyBase.Columns("total_soles")
            Me.columntotal_dolares = MyBase.Columns("total_dolares")
            Me.columnruc_auxiliar = MyBase.Columns("ruc_auxiliar")
            Me.columnorden_compra = MyBase.Columns("orden_compra")
            Me.columnentregado = MyBase.Columns("entregado")
            Me.columnrecibido = MyBase.Columns("recibido")
            Me.columncodigo_referencia = MyBase.Columns("codigo_referencia")
            Me.columnmaquinaria = MyBase.Columns("maquinaria")
            Me.columnaux = MyBase.Columns("aux")
            Me.columnimporte_impuesto_dolares = MyBase.Columns("importe_impuesto_dolares")
            Me.columnimporte_impuesto_soles = MyBase.Columns("importe_impuesto_soles")
            Me.columnimporte_total_dolares = MyBase.Columns("importe_total_dolares")
            Me.columnimporte_total_soles = MyBase.Columns("importe_total_soles")
            Me.columnimagen_firma = MyBase.Columns("imagen_firma")
            Me.columnusuario_referencia = MyBase.Columns("usuario_referencia")
            Me.columnimporte_descuento_global_dolares = MyBase.Columns("importe_descuento_global_dolares")
            Me.columnimporte_descuento_global_soles = MyBase.Columns("importe_descuento_global_soles")
            Me.columnimporte_subtotal_dolares = MyBase.Columns("importe_subtotal_dolares")
            Me.columnimporte_subtotal_soles = MyBase.Columns("importe_subtotal_soles")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnempresa = New Global.System.Data.DataColumn("empresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempresa)
            Me.columnruc = New Global.System.Data.DataColumn("ruc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnruc)
            Me.columnmovimiento = New Global.System.Data.DataColumn("movimiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmovimiento)
            Me.columndocumento = New Global.System.Data.DataColumn("documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocumento)
            Me.columnalmacen = New Global.System.Data.DataColumn("almacen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalmacen)
            Me.columnfecha = New Global.System.Data.DataColumn("fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha)
            Me.columnglosa = New Global.System.Data.DataColumn("glosa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnglosa)
            Me.columnrazon_social = New Global.System.Data.DataColumn("razon_social", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrazon_social)
            Me.columntipo_cambio = New Global.System.Data.DataColumn("tipo_cambio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_cambio)
            Me.columnmoneda = New Global.System.Data.DataColumn("moneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoneda)
            Me.columndocumento_factura = New Global.System.Data.DataColumn("documento_factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocumento_factura)
            Me.columndocumento_referencia = New Global.System.Data.DataColumn("documento_referencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocumento_referencia)
            Me.columncodigo_producto = New Global.System.Data.DataColumn("codigo_producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo_producto)
            Me.columnproducto = New Global.System.Data.DataColumn("producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproducto)
            Me.columnum = New Global.System.Data.DataColumn("um", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnum)
            Me.columncantidad = New Global.System.Data.DataColumn("cantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncantidad)
            Me.columnpartida = New Global.System.Data.DataColumn("partida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpartida)
            Me.columnitem = New Global.System.Data.DataColumn("item", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitem)
            Me.columnpu_soles = New Global.System.Data.DataColumn("pu_soles", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpu_soles)
            Me.columnpu_dolares = New Global.System.Data.DataColumn("pu_dolares", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpu_dolares)
            Me.columntotal_soles = New Global.System.Data.DataColumn("total_soles", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_soles)
            Me.columntotal_dolares = New Global.System.Data.DataColumn("total_dolares", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_dolares)
            Me.columnruc_auxiliar = New Global.System.Data.DataColumn("ruc_auxiliar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnruc_auxiliar)
            Me.columnorden_compra = New Global.System.Data.DataColumn("orden_compra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorden_compra)
            Me.columnentregado = New Global.System.Data.DataColumn("entregado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentregado)
            Me.columnrecibido = New Global.System.Data.DataColumn("recibido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecibido)
            Me.columncodigo_referencia = New Global.System.Data.DataColumn("codigo_referencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo_referencia)
            Me.columnmaquinaria = New Global.System.Data.DataColumn("maquinaria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaquinaria)
            Me.columnaux = New Global.System.Data.DataColumn("aux", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaux)
            Me.columnimporte_impuesto_dolares = New Global.System.Data.DataColumn("importe_impuesto_dolares", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporte_impuesto_dolares)
            Me.columnimporte_impuesto_soles = New Global.System.Data.DataColumn("importe_impuesto_soles", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporte_impuesto_soles)
            Me.columnimporte_total_dolares = New Global.System.Data.DataColumn("importe_total_dolares", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporte_total_dolares)
            Me.columnimporte_total_soles = New Global.System.Data.DataColumn("importe_total_soles", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporte_total_soles)
            Me.columnimagen_firma = New Global.System.Data.DataColumn("imagen_firma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimagen_firma)
            Me.columnusuario_referencia = New Global.System.Data.DataColumn("usuario_referencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusuario_referencia)
            Me.columnimporte_descuento_global_dolares = New Global.System.Data.DataColumn("importe_descuento_global_dolares", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporte_descuento_global_dolares)
            Me.columnimporte_descuento_global_soles = New Global.System.Data.DataColumn("importe_descuento_global_soles", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporte_descuento_global_soles)
            Me.columnimporte_subtotal_dolares = New Global.System.Data.DataColumn("importe_subtotal_dolares", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporte_subtotal_dolares)
            Me.columnimporte_subtotal_soles = New Global.System.Data.DataColumn("importe_subtotal_soles", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporte_subtotal_soles)
            Me.columnempresa.ReadOnly = true
            Me.columnempresa.MaxLength = 30
            Me.columnruc.ReadOnly = true
            Me.columnruc.MaxLength = 30
            Me.columnmovimiento.ReadOnly = true
            Me.columnmovimiento.MaxLength = 30
            Me.columndocumento.ReadOnly = true
            Me.columndocumento.MaxLength = 30
            Me.columnalmacen.ReadOnly = true
            Me.columnalmacen.MaxLength = 30
            Me.columnfecha.ReadOnly = true
            Me.columnglosa.ReadOnly = true
            Me.columnglosa.MaxLength = 30
            Me.columnrazon_social.ReadOnly = true
            Me.columnrazon_social.MaxLength = 30
            Me.columntipo_cambio.ReadOnly = true
            Me.columnmoneda.ReadOnly = true
            Me.columnmoneda.MaxLength = 30
            Me.columndocumento_factura.ReadOnly = true
            Me.columndocumento_factura.MaxLength = 30
            Me.columndocumento_referencia.ReadOnly = true
            Me.columndocumento_referencia.MaxLength = 30
            Me.columncodigo_producto.ReadOnly = true
            Me.columncodigo_producto.MaxLength = 30
            Me.columnproducto.ReadOnly = true
            Me.columnproducto.MaxLength = 30
            Me.columnum.ReadOnly = true
            Me.columnum.MaxLength = 30
            Me.columncantidad.ReadOnly = true
            Me.columnpartida.ReadOnly = true
            Me.columnpartida.MaxLength = 30
            Me.columnitem.ReadOnly = true
            Me.columnpu_soles.ReadOnly = true
            Me.columnpu_dolares.ReadOnly = true
            Me.columntotal_soles.ReadOnly = true
            Me.columntotal_dolares.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTB_PARTERow() As TB_PARTERow
            Return CType(Me.NewRow,TB_PARTERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TB_PARTERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TB_PARTERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TB_PARTERowChangedEvent) Is Nothing) Then
                RaiseEvent TB_PARTERowChanged(Me, New TB_PARTERowChangeEvent(CType(e.Row,TB_PARTERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TB_PARTERowChangingEvent) Is Nothing) Then
                RaiseEvent TB_PARTERowChanging(Me, New TB_PARTERowChangeEvent(CType(e.Row,TB_PARTERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TB_PARTERowDeletedEvent) Is Nothing) Then
                RaiseEvent TB_PARTERowDeleted(Me, New TB_PARTERowChangeEvent(CType(e.Row,TB_PARTERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TB_PARTERowDeletingEvent) Is Nothing) Then
                RaiseEvent TB_PARTERowDeleting(Me, New TB_PARTERowChangeEvent(CType(e.Row,TB_PARTERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTB_PARTERow(ByVal row As TB_PARTERow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class

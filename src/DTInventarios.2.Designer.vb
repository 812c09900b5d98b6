Option Strict Off
Option Explicit On

Partial Public Class DTInventarios
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GUIA_REMISIONDataTable
        Inherits Global.System.Data.TypedTableBase(Of GUIA_REMISIONRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GUIA_REMISIONRowDeleting As GUIA_REMISIONRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GUIA_REMISIONRowDeleted As GUIA_REMISIONRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGUIA_REMISIONRow(ByVal row As GUIA_REMISIONRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGUIA_REMISIONRow( _
                    ByVal numero_guia As String,  _
                    ByVal fecha_emision As String,  _
                    ByVal destinatario As String,  _
                    ByVal direccion_salida As String,  _
                    ByVal ruc As String,  _
                    ByVal motivo_translado As String,  _
                    ByVal transportista As String,  _
                    ByVal direccion_transportista As String,  _
                    ByVal ruc_transportista As String,  _
                    ByVal placa_transportista As String,  _
                    ByVal conductor_transportista As String,  _
                    ByVal cantidad As String,  _
                    ByVal codigo_producto As String,  _
                    ByVal descripcion As String,  _
                    ByVal precio_unitario As String,  _
                    ByVal importe_subtotal As String,  _
                    ByVal cajas As String,  _
                    ByVal botellas As String,  _
                    ByVal unidad_medida As String,  _
                    ByVal vehiculo_transportista As String,  _
                    ByVal direccion_entrega As String,  _
                    ByVal constancia_inscripcion_transportista As String,  _
                    ByVal cliente_telefono_fijo As String,  _
                    ByVal cliente_telefino_movil As String,  _
                    ByVal vendedor As String,  _
                    ByVal vendedor_telefono As String,  _
                    ByVal idmovimiento As String,  _
                    ByVal glosa As String,  _
                    ByVal proyecto As String,  _
                    ByVal direccion_sucursal As String,  _
                    ByVal moneda As String,  _
                    ByVal simbolo_moneda As String,  _
                    ByVal talla As String,  _
                    ByVal color As String,  _
                    ByVal generico As String,  _
                    ByVal codigo_padre As String,  _
                    ByVal sucursal_destino As String,  _
                    ByVal fecha_traslado As String,  _
                    ByVal codigo_barras As String,  _
                    ByVal comprobante As String,  _
                    ByVal descripcion2 As String,  _
                    ByVal idreposicion As String,  _
                    ByVal folio As String,  _
                    ByVal DireccionCliente As String) As GUIA_REMISIONRow
            Dim rowGUIA_REMISIONRow As GUIA_REMISIONRow = CType(Me.NewRow,GUIA_REMISIONRow)
            Dim columnValuesArray() As Object = New Object() {numero_guia, fecha_emision, destinatario, direccion_salida, ruc, motivo_translado, transportista, direccion_transportista, ruc_transportista, placa_transportista, conductor_transportista, cantidad, codigo_producto, descripcion, precio_unitario, importe_subtotal, cajas, botellas, unidad_medida, vehiculo_transportista, direccion_entrega, constancia_inscripcion_transportista, cliente_telefono_fijo, cliente_telefino_movil, vendedor, vendedor_telefono, idmovimiento, glosa, proyecto, direccion_sucursal, moneda, simbolo_moneda, talla, color, generico, codigo_padre, sucursal_destino, fecha_traslado, codigo_barras, comprobante, descripcion2, idreposicion, folio, DireccionCliente}
            rowGUIA_REMISIONRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGUIA_REMISIONRow)
            Return rowGUIA_REMISIONRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GUIA_REMISIONDataTable = CType(MyBase.Clone,GUIA_REMISIONDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GUIA_REMISIONDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnumero_guia = MyBase.Columns("numero_guia")
            Me.columnfecha_emision = MyBase.Columns("fecha_emision")
            Me.columndestinatario = MyBase.Columns("destinatario")
            Me.columndireccion_salida = MyBase.Columns("direccion_salida")
            Me.columnruc = MyBase.Columns("ruc")
            Me.columnmotivo_translado = MyBase.Columns("motivo_translado")
            Me.columntransportista = MyBase.Columns("transportista")
            Me.columndireccion_transportista = MyBase.Columns("direccion_transportista")
            Me.columnruc_transportista = MyBase.Columns("ruc_transportista")
            Me.columnplaca_transportista = MyBase.Columns("placa_transportista")
            Me.columnconductor_transportista = MyBase.Columns("conductor_transportista")
            Me.columncantidad = MyBase.Columns("cantidad")
            Me.columncodigo_producto = MyBase.Columns("codigo_producto")
            Me.columndescripcion = MyBase.Columns("descripcion")
            Me.columnprecio_unitario = MyBase.Columns("precio_unitario")
            Me.columnimporte_subtotal = MyBase.Columns("importe_subtotal")
            Me.columncajas = MyBase.Columns("cajas")
            Me.columnbotellas = MyBase.Columns("botellas")
            Me.columnunidad_medida = MyBase.Columns("unidad_medida")
            Me.columnvehiculo_transportista = MyBase.Columns("vehiculo_transportista")
            Me.columndireccion_entrega = MyBase.Columns("direccion_entrega")
            Me.columnconstancia_inscripcion_transportista = MyBase.Columns("constancia_inscripcion_transportista")
            Me.columncliente_telefono_fijo = MyBase.Columns("cliente_telefono_fijo")
            Me.columncliente_telefino_movil = MyBase.Columns("cliente_telefino_movil")
            Me.columnvendedor = MyBase.Columns("vendedor")
            Me.columnvendedor_telefono = MyBase.Columns("vendedor_telefono")
            Me.columnidmovimiento = MyBase.Columns("idmovimiento")
            Me.columnglosa = MyBase.Columns("glosa")
            Me.columnproyecto = MyBase.Columns("proyecto")
            Me.columndireccion_sucursal = MyBase.Columns("direccion_sucursal")
            Me.columnmoneda = MyBase.Columns("moneda")
            Me.columnsimbolo_moneda = MyBase.Columns("simbolo_moneda")
            Me.columntalla = MyBase.Columns("talla")
            Me.columncolor = MyBase.Columns("color")
            Me.columngenerico = MyBase.Columns("generico")
            Me.columncodigo_padre = MyBase.Columns("codigo_padre")
            Me.columnsucursal_destino = MyBase.Columns("sucursal_destino")
            Me.columnfecha_traslado = MyBase.Columns("fecha_traslado")
            Me.columncodigo_barras = MyBase.Columns("codigo_barras")
            Me.columncomprobante = MyBase.Columns("comprobante")
            Me.columndescripcion2 = MyBase.Columns("descripcion2")
            Me.columnidreposicion = MyBase.Columns("idreposicion")
            Me.columnfolio = MyBase.Columns("folio")
            Me.columnDireccionCliente = MyBase.Columns("DireccionCliente")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnumero_guia = New Global.System.Data.DataColumn("numero_guia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumero_guia)
            Me.columnfecha_emision = New Global.System.Data.DataColumn("fecha_emision", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_emision)
            Me.columndestinatario = New Global.System.Data.DataColumn("destinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndestinatario)
            Me.columndireccion_salida = New Global.System.Data.DataColumn("direccion_salida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndireccion_salida)
            Me.columnruc = New Global.System.Data.DataColumn("ruc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnruc)
            Me.columnmotivo_translado = New Global.System.Data.DataColumn("motivo_translado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotivo_translado)
            Me.columntransportista = New Global.System.Data.DataColumn("transportista", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransportista)
            Me.columndireccion_transportista = New Global.System.Data.DataColumn("direccion_transportista", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndireccion_transportista)
            Me.columnruc_transportista = New Global.System.Data.DataColumn("ruc_transportista", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnruc_transportista)
            Me.columnplaca_transportista = New Global.System.Data.DataColumn("placa_transportista", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplaca_transportista)
            Me.columnconductor_transportista = New Global.System.Data.DataColumn("conductor_transportista", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconductor_transportista)
            Me.columncantidad = New Global.System.Data.DataColumn("cantidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncantidad)
            Me.columncodigo_producto = New Global.System.Data.DataColumn("codigo_producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo_producto)
            Me.columndescripcion = New Global.System.Data.DataColumn("descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion)
            Me.columnprecio_unitario = New Global.System.Data.DataColumn("precio_unitario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprecio_unitario)
            Me.columnimporte_subtotal = New Global.System.Data.DataColumn("importe_subtotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporte_subtotal)
            Me.columncajas = New Global.System.Data.DataColumn("cajas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncajas)
            Me.columnbotellas = New Global.System.Data.DataColumn("botellas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbotellas)
            Me.columnunidad_medida = New Global.System.Data.DataColumn("unidad_medida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunidad_medida)
            Me.columnvehiculo_transportista = New Global.System.Data.DataColumn("vehiculo_transportista", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehiculo_transportista)
            Me.columndireccion_entrega = New Global.System.Data.DataColumn("direccion_entrega", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndireccion_entrega)
            Me.columnconstancia_inscripcion_transportista = New Global.System.Data.DataColumn("constancia_inscripcion_transportista", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconstancia_inscripcion_transportista)
            Me.columncliente_telefono_fijo = New Global.System.Data.DataColumn("cliente_telefono_fijo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliente_telefono_fijo)
            Me.columncliente_telefino_movil = New Global.System.Data.DataColumn("cliente_telefino_movil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliente_telefino_movil)
            Me.columnvendedor = New Global.System.Data.DataColumn("vendedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvendedor)
            Me.columnvendedor_telefono = New Global.System.Data.DataColumn("vendedor_telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvendedor_telefono)
            Me.columnidmovimiento = New Global.System.Data.DataColumn("idmovimiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidmovimiento)
            Me.columnglosa = New Global.System.Data.DataColumn("glosa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnglosa)
            Me.columnproyecto = New Global.System.Data.DataColumn("proyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproyecto)
            Me.columndireccion_sucursal = New Global.System.Data.DataColumn("direccion_sucursal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndireccion_sucursal)
            Me.columnmoneda = New Global.System.Data.DataColumn("moneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoneda)
            Me.columnsimbolo_moneda = New Global.System.Data.DataColumn("simbolo_moneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsimbolo_moneda)
            Me.columntalla = New Global.System.Data.DataColumn("talla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntalla)
            Me.columncolor = New Global.System.Data.DataColumn("color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncolor)
            Me.columngenerico = New Global.System.Data.DataColumn("generico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngenerico)
            Me.columncodigo_padre = New Global.System.Data.DataColumn("codigo_padre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo_padre)
            Me.columnsucursal_destino = New Global.System.Data.DataColumn("sucursal_destino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsucursal_destino)
            Me.columnfecha_traslado = New Global.System.Data.DataColumn("fecha_traslado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_traslado)
            Me.columncodigo_barras = New Global.System.Data.DataColumn("codigo_barras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo_barras)
            Me.columncomprobante = New Global.System.Data.DataColumn("comprobante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomprobante)
            Me.columndescripcion2 = New Global.System.Data.DataColumn("descripcion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion2)
            Me.columnidreposicion = New Global.System.Data.DataColumn("idreposicion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidreposicion)
            Me.columnfolio = New Global.System.Data.DataColumn("folio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfolio)
            Me.columnDireccionCliente = New Global.System.Data.DataColumn("DireccionCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccionCliente)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGUIA_REMISIONRow() As GUIA_REMISIONRow
            Return CType(Me.NewRow,GUIA_REMISIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GUIA_REMISIONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GUIA_REMISIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GUIA_REMISIONRowChanged(Me, New GUIA_REMISIONRowChangeEvent(CType(e.Row,GUIA_REMISIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GUIA_REMISIONRowChanging(Me, New GUIA_REMISIONRowChangeEvent(CType(e.Row,GUIA_REMISIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GUIA_REMISIONRowDeleted(Me, New GUIA_REMISIONRowChangeEvent(CType(e.Row,GUIA_REMISIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GUIA_REMISIONRowDeleting(Me, New GUIA_REMISIONRowChangeEvent(CType(e.Row,GUIA_REMISIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGUIA_REMISIONRow(ByVal row As GUIA_REMISIONRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DTInventarios = New DTInventarios()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "GUIA_REMISIONDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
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
        
        Private columncab_importe_total As Global.System.Data.DataColumn
        
        Private columnnumeros_letras As Global.System.Data.DataColumn
        
        Private columncab_observacion As Global.System.Data.DataColumn
        
        Private columnfecha_vencimiento As Global.System.Data.DataColumn
        
        Private columnproveedor_cuenta As Global.System.Data.DataColumn
        
        Private columnimporte_subtotal_item As Global.System.Data.DataColumn
        
        Private columnalmacen_abreviado As Global.System.Data.DataColumn
        
        Private columnreferencia As Global.System.Data.DataColumn
        
        Private columnproveedor_cuenta_moneda As Global.System.Data.DataColumn
        
        Private columnproveedor_cuenta_banco As Global.System.Data.DataColumn
        
        Private columncriterios_exterior As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TB_ORDEN_COMPRA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property empresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnempresa
            End Get
        End Property
        
    End Class
    
End Class

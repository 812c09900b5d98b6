Partial Public Class DT_Cuentas_Por_Cobrar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TB_DOCUMENTO_VENTADataTable
        Inherits Global.System.Data.TypedTableBase(Of TB_DOCUMENTO_VENTARow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TB_DOCUMENTO_VENTARowChanged As TB_DOCUMENTO_VENTARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TB_DOCUMENTO_VENTARowDeleting As TB_DOCUMENTO_VENTARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TB_DOCUMENTO_VENTARowDeleted As TB_DOCUMENTO_VENTARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTB_DOCUMENTO_VENTARow(ByVal row As TB_DOCUMENTO_VENTARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTB_DOCUMENTO_VENTARow( _
                    ByVal fecha As Date,  _
                    ByVal cliente As String,  _
                    ByVal cliente_direccion As String,  _
                    ByVal cliente_ruc As String,  _
                    ByVal cantidad As Integer,  _
                    ByVal descripcion As String,  _
                    ByVal pu As Decimal,  _
                    ByVal importe As Decimal,  _
                    ByVal total_inafecto As Decimal,  _
                    ByVal total_afecto As Decimal,  _
                    ByVal total_igv As Decimal,  _
                    ByVal total As Decimal,  _
                    ByVal total_letras As String,  _
                    ByVal nro_documento As String,  _
                    ByVal porc_dscto As Decimal,  _
                    ByVal codigo_producto As String,  _
                    ByVal producto As String,  _
                    ByVal cliente_contacto As String,  _
                    ByVal cliente_telefono As String,  _
                    ByVal cliente_distrito As String,  _
                    ByVal total_detalle As Decimal,  _
                    ByVal total_descuento As Decimal,  _
                    ByVal importe_subtotal_item As String,  _
                    ByVal cliente_ciudad As String,  _
                    ByVal idpersona As String,  _
                    ByVal idvendedor As String,  _
                    ByVal vendedor_nombre As String,  _
                    ByVal documento_referencia As String,  _
                    ByVal importe_transporte As String,  _
                    ByVal unidad_medida As String,  _
                    ByVal simbolo_moneda As String,  _
                    ByVal porcentaje_igv As String,  _
                    ByVal pu_con_descuento As String,  _
                    ByVal porc_dscto_negativo As String) As TB_DOCUMENTO_VENTARow
            Dim rowTB_DOCUMENTO_VENTARow As TB_DOCUMENTO_VENTARow = CType(Me.NewRow,TB_DOCUMENTO_VENTARow)
            Dim columnValuesArray() As Object = New Object() {fecha, cliente, cliente_direccion, cliente_ruc, cantidad, descripcion, pu, importe, total_inafecto, total_afecto, total_igv, total, total_letras, nro_documento, porc_dscto, codigo_producto, producto, cliente_contacto, cliente_telefono, cliente_distrito, total_detalle, total_descuento, importe_subtotal_item, cliente_ciudad, idpersona, idvendedor, vendedor_nombre, documento_referencia, importe_transporte, unidad_medida, simbolo_moneda, porcentaje_igv, pu_con_descuento, porc_dscto_negativo}
            rowTB_DOCUMENTO_VENTARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTB_DOCUMENTO_VENTARow)
            Return rowTB_DOCUMENTO_VENTARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TB_DOCUMENTO_VENTADataTable = CType(MyBase.Clone,TB_DOCUMENTO_VENTADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TB_DOCUMENTO_VENTADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnfecha = MyBase.Columns("fecha")
            Me.columncliente = MyBase.Columns("cliente")
            Me.columncliente_direccion = MyBase.Columns("cliente_direccion")
            Me.columncliente_ruc = MyBase.Columns("cliente_ruc")
            Me.columncantidad = MyBase.Columns("cantidad")
            Me.columndescripcion = MyBase.Columns("descripcion")
            Me.columnpu = MyBase.Columns("pu")
            Me.columnimporte = MyBase.Columns("importe")
            Me.columntotal_inafecto = MyBase.Columns("total_inafecto")
            Me.columntotal_afecto = MyBase.Columns("total_afecto")
            Me.columntotal_igv = MyBase.Columns("total_igv")
            Me.columntotal = MyBase.Columns("total")
            Me.columntotal_letras = MyBase.Columns("total_letras")
            Me.columnnro_documento = MyBase.Columns("nro_documento")
            Me.columnporc_dscto = MyBase.Columns("porc_dscto")
            Me.columncodigo_producto = MyBase.Columns("codigo_producto")
            Me.columnproducto = MyBase.Columns("producto")
            Me.columncliente_contacto = MyBase.Columns("cliente_contacto")
            Me.columncliente_telefono = MyBase.Columns("cliente_telefono")
            Me.columncliente_distrito = MyBase.Columns("cliente_distrito")
            Me.columntotal_detalle = MyBase.Columns("total_detalle")
            Me.columntotal_descuento = MyBase.Columns("total_descuento")
            Me.columnimporte_subtotal_item = MyBase.Columns("importe_subtotal_item")
            Me.columncliente_ciudad = MyBase.Columns("cliente_ciudad")
            Me.columnidpersona = MyBase.Columns("idpersona")
            Me.columnidvendedor = MyBase.Columns("idvendedor")
            Me.columnvendedor_nombre = MyBase.Columns("vendedor_nombre")
            Me.columndocumento_referencia = MyBase.Columns("documento_referencia")
            Me.columnimporte_transporte = MyBase.Columns("importe_transporte")
            Me.columnunidad_medida = MyBase.Columns("unidad_medida")
            Me.columnsimbolo_moneda = MyBase.Columns("simbolo_moneda")
            Me.columnporcentaje_igv = MyBase.Columns("porcentaje_igv")
            Me.columnpu_con_descuento = MyBase.Columns("pu_con_descuento")
            Me.columnporc_dscto_negativo = MyBase.Columns("porc_dscto_negativo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnfecha = New Global.System.Data.DataColumn("fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha)
            Me.columncliente = New Global.System.Data.DataColumn("cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliente)
            Me.columncliente_direccion = New Global.System.Data.DataColumn("cliente_direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliente_direccion)
            Me.columncliente_ruc = New Global.System.Data.DataColumn("cliente_ruc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliente_ruc)
            Me.columncantidad = New Global.System.Data.DataColumn("cantidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncantidad)
            Me.columndescripcion = New Global.System.Data.DataColumn("descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion)
            Me.columnpu = New Global.System.Data.DataColumn("pu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpu)
            Me.columnimporte = New Global.System.Data.DataColumn("importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporte)
            Me.columntotal_inafecto = New Global.System.Data.DataColumn("total_inafecto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_inafecto)
            Me.columntotal_afecto = New Global.System.Data.DataColumn("total_afecto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_afecto)
            Me.columntotal_igv = New Global.System.Data.DataColumn("total_igv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_igv)
            Me.columntotal = New Global.System.Data.DataColumn("total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal)
            Me.columntotal_letras = New Global.System.Data.DataColumn("total_letras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_letras)
            Me.columnnro_documento = New Global.System.Data.DataColumn("nro_documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnro_documento)
            Me.columnporc_dscto = New Global.System.Data.DataColumn("porc_dscto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnporc_dscto)
            Me.columncodigo_producto = New Global.System.Data.DataColumn("codigo_producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo_producto)
            Me.columnproducto = New Global.System.Data.DataColumn("producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproducto)
            Me.columncliente_contacto = New Global.System.Data.DataColumn("cliente_contacto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliente_contacto)
            Me.columncliente_telefono = New Global.System.Data.DataColumn("cliente_telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliente_telefono)
            Me.columncliente_distrito = New Global.System.Data.DataColumn("cliente_distrito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliente_distrito)
            Me.columntotal_detalle = New Global.System.Data.DataColumn("total_detalle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_detalle)
            Me.columntotal_descuento = New Global.System.Data.DataColumn("total_descuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_descuento)
            Me.columnimporte_subtotal_item = New Global.System.Data.DataColumn("importe_subtotal_item", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporte_subtotal_item)
            Me.columncliente_ciudad = New Global.System.Data.DataColumn("cliente_ciudad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliente_ciudad)
            Me.columnidpersona = New Global.System.Data.DataColumn("idpersona", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidpersona)
            Me.columnidvendedor = New Global.System.Data.DataColumn("idvendedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidvendedor)
            Me.columnvendedor_nombre = New Global.System.Data.DataColumn("vendedor_nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvendedor_nombre)
            Me.columndocumento_referencia = New Global.System.Data.DataColumn("documento_referencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocumento_referencia)
            Me.columnimporte_transporte = New Global.System.Data.DataColumn("importe_transporte", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporte_transporte)
            Me.columnunidad_medida = New Global.System.Data.DataColumn("unidad_medida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunidad_medida)
            Me.columnsimbolo_moneda = New Global.System.Data.DataColumn("simbolo_moneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsimbolo_moneda)
            Me.columnporcentaje_igv = New Global.System.Data.DataColumn("porcentaje_igv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnporcentaje_igv)
            Me.columnpu_con_descuento = New Global.System.Data.DataColumn("pu_con_descuento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpu_con_descuento)
            Me.columnporc_dscto_negativo = New Global.System.Data.DataColumn("porc_dscto_negativo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnporc_dscto_negativo)
            Me.columnfecha.ReadOnly = true
            Me.columncliente.ReadOnly = true
            Me.columncliente.MaxLength = 30
            Me.columncliente_direccion.ReadOnly = true
            Me.columncliente_direccion.MaxLength = 30
            Me.columncliente_ruc.ReadOnly = true
            Me.columncliente_ruc.MaxLength = 30
            Me.columncantidad.ReadOnly = true
            Me.columndescripcion.ReadOnly = true
            Me.columndescripcion.MaxLength = 30
            Me.columnpu.ReadOnly = true
            Me.columnimporte.ReadOnly = true
            Me.columntotal_inafecto.ReadOnly = true
            Me.columntotal_afecto.ReadOnly = true
            Me.columntotal_igv.ReadOnly = true
            Me.columntotal.ReadOnly = true
            Me.columntotal_letras.ReadOnly = true
            Me.columntotal_letras.MaxLength = 30
            Me.columnnro_documento.ReadOnly = true
            Me.columnnro_documento.MaxLength = 30
            Me.columnporc_dscto.ReadOnly = true
            Me.columncodigo_producto.ReadOnly = true
            Me.columncodigo_producto.MaxLength = 30
            Me.columnproducto.ReadOnly = true
            Me.columnproducto.MaxLength = 30
            Me.columncliente_contacto.ReadOnly = true
            Me.columncliente_contacto.MaxLength = 30
            Me.columncliente_telefono.ReadOnly = true
            Me.columncliente_telefono.MaxLength = 30
            Me.columncliente_distrito.ReadOnly = true
            Me.columncliente_distrito.MaxLength = 30
            Me.columntotal_detalle.ReadOnly = true
            Me.columntotal_descuento.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTB_DOCUMENTO_VENTARow() As TB_DOCUMENTO_VENTARow
            Return CType(Me.NewRow,TB_DOCUMENTO_VENTARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TB_DOCUMENTO_VENTARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TB_DOCUMENTO_VENTARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TB_DOCUMENTO_VENTARowChanged(Me, New TB_DOCUMENTO_VENTARowChangeEvent(CType(e.Row,TB_DOCUMENTO_VENTARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TB_DOCUMENTO_VENTARowChanging(Me, New TB_DOCUMENTO_VENTARowChangeEvent(CType(e.Row,TB_DOCUMENTO_VENTARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TB_DOCUMENTO_VENTARowDeleted(Me, New TB_DOCUMENTO_VENTARowChangeEvent(CType(e.Row,TB_DOCUMENTO_VENTARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TB_DOCUMENTO_VENTARowDeleting(Me, New TB_DOCUMENTO_VENTARowChangeEvent(CType(e.Row,TB_DOCUMENTO_VENTARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTB_DOCUMENTO_VENTARow(ByVal row As TB_DOCUMENTO_VENTARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DT_Cuentas_Por_Cobrar = New DT_Cuentas_Por_Cobrar()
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
            attribute2.FixedValue = "TB_DOCUMENTO_VENTADataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TB_COBRANZARow
        Inherits Global.System.Data.DataRow
        
        Private tableTB_COBRANZA As TB_COBRANZADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTB_COBRANZA = CType(Me.Table,TB_COBRANZADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property empresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_COBRANZA.empresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'empresa' in table 'TB_COBRANZA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_COBRANZA.empresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ruc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_COBRANZA.rucColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ruc' in table 'TB_COBRANZA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_COBRANZA.rucColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_COBRANZA.bancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'banco' in table 'TB_COBRANZA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_COBRANZA.bancoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cuenta() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_COBRANZA.cuentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cuenta' in table 'TB_COBRANZA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_COBRANZA.cuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cheque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_COBRANZA.chequeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cheque' in table 'TB_COBRANZA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_COBRANZA.chequeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property glosa() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_COBRANZA.glosaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'glosa' in table 'TB_COBRANZA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_COBRANZA.glosaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

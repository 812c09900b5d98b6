Option Strict Off
Option Explicit On

Partial Public Class DSDistribucion
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ANALISIS_VENTASDataTable
        Inherits Global.System.Data.TypedTableBase(Of ANALISIS_VENTASRow)
        
        Private columncliente As Global.System.Data.DataColumn
        
        Private columnfecha_inicio As Global.System.Data.DataColumn
        
        Private columnfecha_fin As Global.System.Data.DataColumn
        
        Private columnfecha_emision As Global.System.Data.DataColumn
        
        Private columntipo_documento As Global.System.Data.DataColumn
        
        Private columnvendedor As Global.System.Data.DataColumn
        
        Private columnorden_distribucion As Global.System.Data.DataColumn
        
        Private columncodigo_producto As Global.System.Data.DataColumn
        
        Private columncantidad As Global.System.Data.DataColumn
        
        Private columnproducto As Global.System.Data.DataColumn
        
        Private columnempresa_nombre As Global.System.Data.DataColumn
        
        Private columnempresa_ruc As Global.System.Data.DataColumn
        
        Private columnempresa_direccion As Global.System.Data.DataColumn
        
        Private columnempresa_logo As Global.System.Data.DataColumn
        
        Private columnimporte_total As Global.System.Data.DataColumn
        
        Private columndocumento As Global.System.Data.DataColumn
        
        Private columncajas As Global.System.Data.DataColumn
        
        Private columnbotellas As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ANALISIS_VENTASRowChanged As ANALISIS_VENTASRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ANALISIS_VENTASRowDeleting As ANALISIS_VENTASRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ANALISIS_VENTASRowDeleted As ANALISIS_VENTASRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddANALISIS_VENTASRow(ByVal row As ANALISIS_VENTASRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddANALISIS_VENTASRow( _
                    ByVal cliente As String,  _
                    ByVal fecha_inicio As String,  _
                    ByVal fecha_fin As String,  _
                    ByVal fecha_emision As String,  _
                    ByVal tipo_documento As String,  _
                    ByVal vendedor As String,  _
                    ByVal orden_distribucion As String,  _
                    ByVal codigo_producto As String,  _
                    ByVal cantidad As String,  _
                    ByVal producto As String,  _
                    ByVal empresa_nombre As String,  _
                    ByVal empresa_ruc As String,  _
                    ByVal empresa_direccion As String,  _
                    ByVal empresa_logo As String,  _
                    ByVal importe_total As String,  _
                    ByVal documento As String,  _
                    ByVal cajas As String,  _
                    ByVal botellas As String) As ANALISIS_VENTASRow
            Dim rowANALISIS_VENTASRow As ANALISIS_VENTASRow = CType(Me.NewRow,ANALISIS_VENTASRow)
            Dim columnValuesArray() As Object = New Object() {cliente, fecha_inicio, fecha_fin, fecha_emision, tipo_documento, vendedor, orden_distribucion, codigo_producto, cantidad, producto, empresa_nombre, empresa_ruc, empresa_direccion, empresa_logo, importe_total, documento, cajas, botellas}
            rowANALISIS_VENTASRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowANALISIS_VENTASRow)
            Return rowANALISIS_VENTASRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ANALISIS_VENTASDataTable = CType(MyBase.Clone,ANALISIS_VENTASDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ANALISIS_VENTASDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncliente = MyBase.Columns("cliente")
            Me.columnfecha_inicio = MyBase.Columns("fecha_inicio")
            Me.columnfecha_fin = MyBase.Columns("fecha_fin")
            Me.columnfecha_emision = MyBase.Columns("fecha_emision")
            Me.columntipo_documento = MyBase.Columns("tipo_documento")
            Me.columnvendedor = MyBase.Columns("vendedor")
            Me.columnorden_distribucion = MyBase.Columns("orden_distribucion")
            Me.columncodigo_producto = MyBase.Columns("codigo_producto")
            Me.columncantidad = MyBase.Columns("cantidad")
            Me.columnproducto = MyBase.Columns("producto")
            Me.columnempresa_nombre = MyBase.Columns("empresa_nombre")
            Me.columnempresa_ruc = MyBase.Columns("empresa_ruc")
            Me.columnempresa_direccion = MyBase.Columns("empresa_direccion")
            Me.columnempresa_logo = MyBase.Columns("empresa_logo")
            Me.columnimporte_total = MyBase.Columns("importe_total")
            Me.columndocumento = MyBase.Columns("documento")
            Me.columncajas = MyBase.Columns("cajas")
            Me.columnbotellas = MyBase.Columns("botellas")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columncliente = New Global.System.Data.DataColumn("cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliente)
            Me.columnfecha_inicio = New Global.System.Data.DataColumn("fecha_inicio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_inicio)
            Me.columnfecha_fin = New Global.System.Data.DataColumn("fecha_fin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_fin)
            Me.columnfecha_emision = New Global.System.Data.DataColumn("fecha_emision", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_emision)
            Me.columntipo_documento = New Global.System.Data.DataColumn("tipo_documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_documento)
            Me.columnvendedor = New Global.System.Data.DataColumn("vendedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvendedor)
            Me.columnorden_distribucion = New Global.System.Data.DataColumn("orden_distribucion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorden_distribucion)
            Me.columncodigo_producto = New Global.System.Data.DataColumn("codigo_producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo_producto)
            Me.columncantidad = New Global.System.Data.DataColumn("cantidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncantidad)
            Me.columnproducto = New Global.System.Data.DataColumn("producto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproducto)
            Me.columnempresa_nombre = New Global.System.Data.DataColumn("empresa_nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempresa_nombre)
            Me.columnempresa_ruc = New Global.System.Data.DataColumn("empresa_ruc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempresa_ruc)
            Me.columnempresa_direccion = New Global.System.Data.DataColumn("empresa_direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempresa_direccion)
            Me.columnempresa_logo = New Global.System.Data.DataColumn("empresa_logo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempresa_logo)
            Me.columnimporte_total = New Global.System.Data.DataColumn("importe_total", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimporte_total)
            Me.columndocumento = New Global.System.Data.DataColumn("documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocumento)
            Me.columncajas = New Global.System.Data.DataColumn("cajas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncajas)
            Me.columnbotellas = New Global.System.Data.DataColumn("botellas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbotellas)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewANALISIS_VENTASRow() As ANALISIS_VENTASRow
            Return CType(Me.NewRow,ANALISIS_VENTASRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ANALISIS_VENTASRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ANALISIS_VENTASRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ANALISIS_VENTASRowChanged(Me, New ANALISIS_VENTASRowChangeEvent(CType(e.Row,ANALISIS_VENTASRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ANALISIS_VENTASRowChanging(Me, New ANALISIS_VENTASRowChangeEvent(CType(e.Row,ANALISIS_VENTASRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ANALISIS_VENTASRowDeleted(Me, New ANALISIS_VENTASRowChangeEvent(CType(e.Row,ANALISIS_VENTASRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ANALISIS_VENTASRowDeleting(Me, New ANALISIS_VENTASRowChangeEvent(CType(e.Row,ANALISIS_VENTASRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveANALISIS_VENTASRow(ByVal row As ANALISIS_VENTASRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSDistribucion = New DSDistribucion()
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
            attribute2.FixedValue = "ANALISIS_VENTASDataTable"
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
    Partial Public Class Liquidacion_cajaRow
        Inherits Global.System.Data.DataRow
        
        Private tableLiquidacion_caja As Liquidacion_cajaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLiquidacion_caja = CType(Me.Table,Liquidacion_cajaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vendedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableLiquidacion_caja.vendedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vendedor' in table 'liquidacion_caja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLiquidacion_caja.vendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property od() As String
            Get
                Try 
                    Return CType(Me(Me.tableLiquidacion_caja.odColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'od' in table 'liquidacion_caja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLiquidacion_caja.odColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property caja() As String
            Get
                Try 
                    Return CType(Me(Me.tableLiquidacion_caja.cajaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'caja' in table 'liquidacion_caja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLiquidacion_caja.cajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_liquidacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableLiquidacion_caja.total_liquidacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_liquidacion' in table 'liquidacion_caja' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLiquidacion_caja.total_liquidacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_efectivo() As String
            Get
                Try 
                    Return CType(Me(Me.tableLiquidacion_caja.total_efectivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_efectivo' in table 'liquidacion_caja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLiquidacion_caja.total_efectivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_anticipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableLiquidacion_caja.total_anticipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_anticipo' in table 'liquidacion_caja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLiquidacion_caja.total_anticipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_noefectivo() As String
            Get
                Try 
                    Return CType(Me(Me.tableLiquidacion_caja.total_noefectivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_noefectivo' in table 'liquidacion_caja' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableLiquidacion_caja.total_noefectivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property por_rendir() As String
            Get
                Try 
                    Return CType(Me(Me.tableLiquidacion_caja.por_rendirColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'por_rendir' in table 'liquidacion_caja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLiquidacion_caja.por_rendirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property total_anticipos() As String
            Get
                Try 
                    Return CType(Me(Me.tableLiquidacion_caja.total_anticiposColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_anticipos' in table 'liquidacion_caja' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableLiquidacion_caja.total_anticiposColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property empresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableLiquidacion_caja.empresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'empresa' in table 'liquidacion_caja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLiquidacion_caja.empresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property empresa_ruc() As String
            Get
                Try 
                    Return CType(Me(Me.tableLiquidacion_caja.empresa_rucColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'empresa_ruc' in table 'liquidacion_caja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLiquidacion_caja.empresa_rucColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha_emision() As String
            Get
                Try 
                    Return CType(Me(Me.tableLiquidacion_caja.fecha_emisionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fecha_emision' in table 'liquidacion_caja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLiquidacion_caja.fecha_emisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property persona() As String
            Get
                Try 
                    Return CType(Me(Me.tableLiquidacion_caja.personaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'persona' in table 'liquidacion_caja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLiquidacion_caja.personaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property diferido() As String
            Get
                Try 
                    Return CType(Me(Me.tableLiquidacion_caja.diferidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'diferido' in table 'liquidacion_caja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLiquidacion_caja.diferidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property moneda() As String
            Get
                Try 
                    Return CType(Me(Me.tableLiquidacion_caja.monedaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'moneda' in table 'liquidacion_caja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLiquidacion_caja.monedaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

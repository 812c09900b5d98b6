Option Strict Off
Option Explicit On

Partial Public Class DT_Cuentas_Por_Pagar
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TB_DOCUMENTOS_DETRACCIONDataTable
        Inherits Global.System.Data.TypedTableBase(Of TB_DOCUMENTOS_DETRACCIONRow)
        
        Private columnproyecto As Global.System.Data.DataColumn
        
        Private columnpersona As Global.System.Data.DataColumn
        
        Private columndoc As Global.System.Data.DataColumn
        
        Private columnmon As Global.System.Data.DataColumn
        
        Private columnestado As Global.System.Data.DataColumn
        
        Private columnfecha As Global.System.Data.DataColumn
        
        Private columnidproyecto As Global.System.Data.DataColumn
        
        Private columnidpersona As Global.System.Data.DataColumn
        
        Private columnempresa As Global.System.Data.DataColumn
        
        Private columnruc As Global.System.Data.DataColumn
        
        Private columntotal_dolares As Global.System.Data.DataColumn
        
        Private columntotal_soles As Global.System.Data.DataColumn
        
        Private columndetraccion_dolares As Global.System.Data.DataColumn
        
        Private columndetraccion_soles As Global.System.Data.DataColumn
        
        Private columntotal As Global.System.Data.DataColumn
        
        Private columndetraccion As Global.System.Data.DataColumn
        
        Private columnneto_pagar As Global.System.Data.DataColumn
        
        Private columnporcentaje_detraccion As Global.System.Data.DataColumn
        
        Private columnfecha_cancelacion As Global.System.Data.DataColumn
        
        Private columncodigo_moneda As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property proyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproyecto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property personaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpersona
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property docColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property monColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property estadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idproyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidproyecto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idpersonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidpersona
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property empresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnempresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rucColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnruc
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
        Public ReadOnly Property total_solesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_soles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property detraccion_dolaresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetraccion_dolares
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property detraccion_solesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetraccion_soles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property detraccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetraccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property neto_pagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnneto_pagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property porcentaje_detraccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnporcentaje_detraccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fecha_cancelacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha_cancelacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property codigo_monedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo_moneda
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TB_DOCUMENTOS_DETRACCIONRow
            Get
                Return CType(Me.Rows(index),TB_DOCUMENTOS_DETRACCIONRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TB_DOCUMENTOS_DETRACCIONRowChanging As TB_DOCUMENTOS_DETRACCIONRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TB_DOCUMENTOS_DETRACCIONRowChanged As TB_DOCUMENTOS_DETRACCIONRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TB_DOCUMENTOS_DETRACCIONRowDeleting As TB_DOCUMENTOS_DETRACCIONRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TB_DOCUMENTOS_DETRACCIONRowDeleted As TB_DOCUMENTOS_DETRACCIONRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTB_DOCUMENTOS_DETRACCIONRow(ByVal row As TB_DOCUMENTOS_DETRACCIONRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTB_DOCUMENTOS_DETRACCIONRow(ByVal proyecto As String, ByVal persona As String, ByVal doc As String, ByVal mon As String, ByVal estado As String, ByVal fecha As Date, ByVal idproyecto As Integer, ByVal idpersona As Integer, ByVal empresa As String, ByVal ruc As String, ByVal total_dolares As Decimal, ByVal total_soles As Decimal, ByVal detraccion_dolares As Decimal, ByVal detraccion_soles As Decimal, ByVal total As Decimal, ByVal detraccion As Decimal, ByVal neto_pagar As Decimal, ByVal porcentaje_detraccion As Decimal, ByVal fecha_cancelacion As Date, ByVal codigo_moneda As String) As TB_DOCUMENTOS_DETRACCIONRow
            Dim rowTB_DOCUMENTOS_DETRACCIONRow As TB_DOCUMENTOS_DETRACCIONRow = CType(Me.NewRow,TB_DOCUMENTOS_DETRACCIONRow)
            Dim columnValuesArray() As Object = New Object() {proyecto, persona, doc, mon, estado, fecha, idproyecto, idpersona, empresa, ruc, total_dolares, total_soles, detraccion_dolares, detraccion_soles, total, detraccion, neto_pagar, porcentaje_detraccion, fecha_cancelacion, codigo_moneda}
            rowTB_DOCUMENTOS_DETRACCIONRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTB_DOCUMENTOS_DETRACCIONRow)
            Return rowTB_DOCUMENTOS_DETRACCIONRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TB_DOCUMENTOS_DETRACCIONDataTable = CType(MyBase.Clone,TB_DOCUMENTOS_DETRACCIONDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TB_DOCUMENTOS_DETRACCIONDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnproyecto = MyBase.Columns("proyecto")
            Me.columnpersona = MyBase.Columns("persona")
            Me.columndoc = MyBase.Columns("doc")
            Me.columnmon = MyBase.Columns("mon")
            Me.columnestado = MyBase.Columns("estado")
            Me.columnfecha = MyBase.Columns("fecha")
            Me.columnidproyecto = MyBase.Columns("idproyecto")
            Me.columnidpersona = MyBase.Columns("idpersona")
            Me.columnempresa = MyBase.Columns("empresa")
            Me.columnruc = MyBase.Columns("ruc")
            Me.columntotal_dolares = MyBase.Columns("total_dolares")
            Me.columntotal_soles = MyBase.Columns("total_soles")
            Me.columndetraccion_dolares = MyBase.Columns("detraccion_dolares")
            Me.columndetraccion_soles = MyBase.Columns("detraccion_soles")
            Me.columntotal = MyBase.Columns("total")
            Me.columndetraccion = MyBase.Columns("detraccion")
            Me.columnneto_pagar = MyBase.Columns("neto_pagar")
            Me.columnporcentaje_detraccion = MyBase.Columns("porcentaje_detraccion")
            Me.columnfecha_cancelacion = MyBase.Columns("fecha_cancelacion")
            Me.columncodigo_moneda = MyBase.Columns("codigo_moneda")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnproyecto = New Global.System.Data.DataColumn("proyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproyecto)
            Me.columnpersona = New Global.System.Data.DataColumn("persona", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpersona)
            Me.columndoc = New Global.System.Data.DataColumn("doc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndoc)
            Me.columnmon = New Global.System.Data.DataColumn("mon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon)
            Me.columnestado = New Global.System.Data.DataColumn("estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestado)
            Me.columnfecha = New Global.System.Data.DataColumn("fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha)
            Me.columnidproyecto = New Global.System.Data.DataColumn("idproyecto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidproyecto)
            Me.columnidpersona = New Global.System.Data.DataColumn("idpersona", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidpersona)
            Me.columnempresa = New Global.System.Data.DataColumn("empresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempresa)
            Me.columnruc = New Global.System.Data.DataColumn("ruc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnruc)
            Me.columntotal_dolares = New Global.System.Data.DataColumn("total_dolares", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_dolares)
            Me.columntotal_soles = New Global.System.Data.DataColumn("total_soles", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_soles)
            Me.columndetraccion_dolares = New Global.System.Data.DataColumn("detraccion_dolares", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetraccion_dolares)
            Me.columndetraccion_soles = New Global.System.Data.DataColumn("detraccion_soles", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetraccion_soles)
            Me.columntotal = New Global.System.Data.DataColumn("total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal)
            Me.columndetraccion = New Global.System.Data.DataColumn("detraccion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetraccion)
            Me.columnneto_pagar = New Global.System.Data.DataColumn("neto_pagar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnneto_pagar)
            Me.columnporcentaje_detraccion = New Global.System.Data.DataColumn("porcentaje_detraccion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnporcentaje_detraccion)
            Me.columnfecha_cancelacion = New Global.System.Data.DataColumn("fecha_cancelacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha_cancelacion)
            Me.columncodigo_moneda = New Global.System.Data.DataColumn("codigo_moneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo_moneda)
            Me.columnproyecto.ReadOnly = true
            Me.columnproyecto.MaxLength = 30
            Me.columnpersona.ReadOnly = true
            Me.columnpersona.MaxLength = 30
            Me.columndoc.ReadOnly = true
            Me.columndoc.MaxLength = 30
            Me.columnmon.ReadOnly = true
            Me.columnmon.MaxLength = 30
            Me.columnestado.ReadOnly = true
            Me.columnestado.MaxLength = 30
            Me.columnfecha.ReadOnly = true
            Me.columnidproyecto.ReadOnly = true
            Me.columnidpersona.ReadOnly = true
            Me.columnempresa.ReadOnly = true
            Me.columnempresa.MaxLength = 30
            Me.columnruc.ReadOnly = true
            Me.columnruc.MaxLength = 30
            Me.columntotal_dolares.ReadOnly = true
            Me.columntotal_soles.ReadOnly = true
            Me.columndetraccion_dolares.ReadOnly = true
            Me.columndetraccion_soles.ReadOnly = true
            Me.columntotal.ReadOnly = true
            Me.columndetraccion.ReadOnly = true
            Me.columnneto_pagar.ReadOnly = true
            Me.columnporcentaje_detraccion.ReadOnly = true
            Me.columnfecha_cancelacion.ReadOnly = true
            Me.columncodigo_moneda.ReadOnly = true
            Me.columncodigo_moneda.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTB_DOCUMENTOS_DETRACCIONRow() As TB_DOCUMENTOS_DETRACCIONRow
            Return CType(Me.NewRow,TB_DOCUMENTOS_DETRACCIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TB_DOCUMENTOS_DETRACCIONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TB_DOCUMENTOS_DETRACCIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TB_DOCUMENTOS_DETRACCIONRowChanged(Me, New TB_DOCUMENTOS_DETRACCIONRowChangeEvent(CType(e.Row,TB_DOCUMENTOS_DETRACCIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TB_DOCUMENTOS_DETRACCIONRowChanging(Me, New TB_DOCUMENTOS_DETRACCIONRowChangeEvent(CType(e.Row,TB_DOCUMENTOS_DETRACCIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TB_DOCUMENTOS_DETRACCIONRowDeleted(Me, New TB_DOCUMENTOS_DETRACCIONRowChangeEvent(CType(e.Row,TB_DOCUMENTOS_DETRACCIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TB_DOCUMENTOS_DETRACCIONRowDeleting(Me, New TB_DOCUMENTOS_DETRACCIONRowChangeEvent(CType(e.Row,TB_DOCUMENTOS_DETRACCIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTB_DOCUMENTOS_DETRACCIONRow(ByVal row As TB_DOCUMENTOS_DETRACCIONRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DT_Cuentas_Por_Pagar = New DT_Cuentas_Por_Pagar()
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
            attribute2.FixedValue = "TB_DOCUMENTOS_DETRACCIONDataTable"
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
    Partial Public Class TB_CHEQUE_RECIBODataTable
        Inherits Global.System.Data.TypedTableBase(Of TB_CHEQUE_RECIBORow)
        
        Private columnempresa As Global.System.Data.DataColumn
        
        Private columnruc As Global.System.Data.DataColumn
        
        Private columnbanco As Global.System.Data.DataColumn
        
        Private columncuenta As Global.System.Data.DataColumn
        
        Private columncheque_recibo As Global.System.Data.DataColumn
        
        Private columnresponsable As Global.System.Data.DataColumn
        
        Private columnconcepto As Global.System.Data.DataColumn
        
        Private columnfecha As Global.System.Data.DataColumn
        
        Private columnimporte_total As Global.System.Data.DataColumn
        
        Private columntipo_cambio As Global.System.Data.DataColumn
        
        Private columndoc_det As Global.System.Data.DataColumn
        
        Private columnauxiliar_det As Global.System.Data.DataColumn
        
        Private columnglosa_det As Global.System.Data.DataColumn
        
        Private columnimporte_det As Global.System.Data.DataColumn
        
        Private columnproyecto As Global.System.Data.DataColumn
        
        Private columnitem As Global.System.Data.DataColumn
        
        Private columnmoneda As Global.System.Data.DataColumn
        
        Private columnpartida_nombre As Global.System.Data.DataColumn
        
        Private columntotal_letras As Global.System.Data.DataColumn
        
        Private columnlugar As Global.System.Data.DataColumn
        
    End Class
    
End Class

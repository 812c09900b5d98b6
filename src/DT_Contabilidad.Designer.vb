Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DT_Contabilidad"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DT_Contabilidad
    Inherits Global.System.Data.DataSet
    
    Private tableTB_BALANCE_COMPROBACION As TB_BALANCE_COMPROBACIONDataTable
    
    Private tableTB_MAYOR_GENERAL As TB_MAYOR_GENERALDataTable
    
    Private tableTB_VOUCHER_RESUMEN As TB_VOUCHER_RESUMENDataTable
    
    Private tableTB_DIARIO_GENERAL As TB_DIARIO_GENERALDataTable
    
    Private tableTB_VOUCHER As TB_VOUCHERDataTable
    
    Private tableTB_MAYOR_ANALITICO As TB_MAYOR_ANALITICODataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TB_BALANCE_COMPROBACION")) Is Nothing) Then
                MyBase.Tables.Add(New TB_BALANCE_COMPROBACIONDataTable(ds.Tables("TB_BALANCE_COMPROBACION")))
            End If
            If (Not (ds.Tables("TB_MAYOR_GENERAL")) Is Nothing) Then
                MyBase.Tables.Add(New TB_MAYOR_GENERALDataTable(ds.Tables("TB_MAYOR_GENERAL")))
            End If
            If (Not (ds.Tables("TB_VOUCHER_RESUMEN")) Is Nothing) Then
                MyBase.Tables.Add(New TB_VOUCHER_RESUMENDataTable(ds.Tables("TB_VOUCHER_RESUMEN")))
            End If
            If (Not (ds.Tables("TB_DIARIO_GENERAL")) Is Nothing) Then
                MyBase.Tables.Add(New TB_DIARIO_GENERALDataTable(ds.Tables("TB_DIARIO_GENERAL")))
            End If
            If (Not (ds.Tables("TB_VOUCHER")) Is Nothing) Then
                MyBase.Tables.Add(New TB_VOUCHERDataTable(ds.Tables("TB_VOUCHER")))
            End If
            If (Not (ds.Tables("TB_MAYOR_ANALITICO")) Is Nothing) Then
                MyBase.Tables.Add(New TB_MAYOR_ANALITICODataTable(ds.Tables("TB_MAYOR_ANALITICO")))
            End If
            If (Not (ds.Tables("TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO")) Is Nothing) Then
                MyBase.Tables.Add(New TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADODataTable(ds.Tables("TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_BALANCE_COMPROBACION() As TB_BALANCE_COMPROBACIONDataTable
        Get
            Return Me.tableTB_BALANCE_COMPROBACION
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_MAYOR_GENERAL() As TB_MAYOR_GENERALDataTable
        Get
            Return Me.tableTB_MAYOR_GENERAL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_VOUCHER_RESUMEN() As TB_VOUCHER_RESUMENDataTable
        Get
            Return Me.tableTB_VOUCHER_RESUMEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_DIARIO_GENERAL() As TB_DIARIO_GENERALDataTable
        Get
            Return Me.tableTB_DIARIO_GENERAL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_VOUCHER() As TB_VOUCHERDataTable
        Get
            Return Me.tableTB_VOUCHER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_MAYOR_ANALITICO() As TB_MAYOR_ANALITICODataTable
        Get
            Return Me.tableTB_MAYOR_ANALITICO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DT_Contabilidad = CType(MyBase.Clone,DT_Contabilidad)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("TB_BALANCE_COMPROBACION")) Is Nothing) Then
                MyBase.Tables.Add(New TB_BALANCE_COMPROBACIONDataTable(ds.Tables("TB_BALANCE_COMPROBACION")))
            End If
            If (Not (ds.Tables("TB_MAYOR_GENERAL")) Is Nothing) Then
                MyBase.Tables.Add(New TB_MAYOR_GENERALDataTable(ds.Tables("TB_MAYOR_GENERAL")))
            End If
            If (Not (ds.Tables("TB_VOUCHER_RESUMEN")) Is Nothing) Then
                MyBase.Tables.Add(New TB_VOUCHER_RESUMENDataTable(ds.Tables("TB_VOUCHER_RESUMEN")))
            End If
            If (Not (ds.Tables("TB_DIARIO_GENERAL")) Is Nothing) Then
                MyBase.Tables.Add(New TB_DIARIO_GENERALDataTable(ds.Tables("TB_DIARIO_GENERAL")))
            End If
            If (Not (ds.Tables("TB_VOUCHER")) Is Nothing) Then
                MyBase.Tables.Add(New TB_VOUCHERDataTable(ds.Tables("TB_VOUCHER")))
            End If
            If (Not (ds.Tables("TB_MAYOR_ANALITICO")) Is Nothing) Then
                MyBase.Tables.Add(New TB_MAYOR_ANALITICODataTable(ds.Tables("TB_MAYOR_ANALITICO")))
            End If
            If (Not (ds.Tables("TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO")) Is Nothing) Then
                MyBase.Tables.Add(New TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADODataTable(ds.Tables("TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTB_BALANCE_COMPROBACION = CType(MyBase.Tables("TB_BALANCE_COMPROBACION"),TB_BALANCE_COMPROBACIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_BALANCE_COMPROBACION) Is Nothing) Then
                Me.tableTB_BALANCE_COMPROBACION.InitVars
            End If
        End If
        Me.tableTB_MAYOR_GENERAL = CType(MyBase.Tables("TB_MAYOR_GENERAL"),TB_MAYOR_GENERALDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_MAYOR_GENERAL) Is Nothing) Then
                Me.tableTB_MAYOR_GENERAL.InitVars
            End If
        End If
        Me.tableTB_VOUCHER_RESUMEN = CType(MyBase.Tables("TB_VOUCHER_RESUMEN"),TB_VOUCHER_RESUMENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_VOUCHER_RESUMEN) Is Nothing) Then
                Me.tableTB_VOUCHER_RESUMEN.InitVars
            End If
        End If
        Me.tableTB_DIARIO_GENERAL = CType(MyBase.Tables("TB_DIARIO_GENERAL"),TB_DIARIO_GENERALDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_DIARIO_GENERAL) Is Nothing) Then
                Me.tableTB_DIARIO_GENERAL.InitVars
            End If
        End If
        Me.tableTB_VOUCHER = CType(MyBase.Tables("TB_VOUCHER"),TB_VOUCHERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_VOUCHER) Is Nothing) Then
                Me.tableTB_VOUCHER.InitVars
            End If
        End If
        Me.tableTB_MAYOR_ANALITICO = CType(MyBase.Tables("TB_MAYOR_ANALITICO"),TB_MAYOR_ANALITICODataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_MAYOR_ANALITICO) Is Nothing) Then
                Me.tableTB_MAYOR_ANALITICO.InitVars
            End If
        End If
        Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO = CType(MyBase.Tables("TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO"),TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADODataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO) Is Nothing) Then
                Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DT_Contabilidad"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DT_Contabilidad.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTB_BALANCE_COMPROBACION = New TB_BALANCE_COMPROBACIONDataTable()
        MyBase.Tables.Add(Me.tableTB_BALANCE_COMPROBACION)
        Me.tableTB_MAYOR_GENERAL = New TB_MAYOR_GENERALDataTable()
        MyBase.Tables.Add(Me.tableTB_MAYOR_GENERAL)
        Me.tableTB_VOUCHER_RESUMEN = New TB_VOUCHER_RESUMENDataTable()
        MyBase.Tables.Add(Me.tableTB_VOUCHER_RESUMEN)
        Me.tableTB_DIARIO_GENERAL = New TB_DIARIO_GENERALDataTable()
        MyBase.Tables.Add(Me.tableTB_DIARIO_GENERAL)
        Me.tableTB_VOUCHER = New TB_VOUCHERDataTable()
        MyBase.Tables.Add(Me.tableTB_VOUCHER)
        Me.tableTB_MAYOR_ANALITICO = New TB_MAYOR_ANALITICODataTable()
        MyBase.Tables.Add(Me.tableTB_MAYOR_ANALITICO)
        Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO = New TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADODataTable()
        MyBase.Tables.Add(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTB_BALANCE_COMPROBACION() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTB_MAYOR_GENERAL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTB_VOUCHER_RESUMEN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTB_DIARIO_GENERAL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTB_VOUCHER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTB_MAYOR_ANALITICO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DT_Contabilidad = New DT_Contabilidad()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TB_BALANCE_COMPROBACIONDataTable
        Inherits Global.System.Data.TypedTableBase(Of TB_BALANCE_COMPROBACIONRow)
        
        Private columnempresa As Global.System.Data.DataColumn
        
        Private columnruc As Global.System.Data.DataColumn
        
        Private columncuenta As Global.System.Data.DataColumn
        
        Private columncuenta_nombre As Global.System.Data.DataColumn
        
        Private columndebe_anterior As Global.System.Data.DataColumn
        
        Private columnhaber_anterior As Global.System.Data.DataColumn
        
        Private columndebe_mes As Global.System.Data.DataColumn
        
        Private columnhaber_mes As Global.System.Data.DataColumn
        
        Private columndebe_saldo As Global.System.Data.DataColumn
        
        Private columnhaber_saldo As Global.System.Data.DataColumn
        
        Private columncorte As Global.System.Data.DataColumn
        
        Private columncorte_desc As Global.System.Data.DataColumn
        
        Private columngrupo As Global.System.Data.DataColumn
        
        Private columngrupo_desc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TB_BALANCE_COMPROBACION"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rucColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnruc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncuenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cuenta_nombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncuenta_nombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property debe_anteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndebe_anterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property haber_anteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhaber_anterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property debe_mesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndebe_mes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property haber_mesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhaber_mes
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TB_BALANCE_COMPROBACIONRowChanging As TB_BALANCE_COMPROBACIONRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TB_BALANCE_COMPROBACIONRowChanged As TB_BALANCE_COMPROBACIONRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TB_BALANCE_COMPROBACIONRowDeleting As TB_BALANCE_COMPROBACIONRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TB_BALANCE_COMPROBACIONRowDeleted As TB_BALANCE_COMPROBACIONRowChangeEventHandler
        
    End Class
    
End Class

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DT_Logistica"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DT_Logistica
    Inherits Global.System.Data.DataSet
    
    Private tableTB_SOLICITUDES As TB_SOLICITUDESDataTable
    
    Private tableTB_REQUERIMIENTO_KARDEX As TB_REQUERIMIENTO_KARDEXDataTable
    
    Private tableTB_PARTE As TB_PARTEDataTable
    
    Private tableTB_ORDEN_COMPRA As TB_ORDEN_COMPRADataTable
    
    Private tablePROFORMA_PROVEEDOR As PROFORMA_PROVEEDORDataTable
    
    Private tableCUADRO_COMPARATIVO As CUADRO_COMPARATIVODataTable
    
    Private tableRESUMEN_OC As RESUMEN_OCDataTable
    
    Private tableRANKING_PRODUCTOS As RANKING_PRODUCTOSDataTable
    
    Private tableRANKING_PROVEEDORES As RANKING_PROVEEDORESDataTable
    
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
            If (Not (ds.Tables("TB_SOLICITUDES")) Is Nothing) Then
                MyBase.Tables.Add(New TB_SOLICITUDESDataTable(ds.Tables("TB_SOLICITUDES")))
            End If
            If (Not (ds.Tables("TB_REQUERIMIENTO_KARDEX")) Is Nothing) Then
                MyBase.Tables.Add(New TB_REQUERIMIENTO_KARDEXDataTable(ds.Tables("TB_REQUERIMIENTO_KARDEX")))
            End If
            If (Not (ds.Tables("TB_PARTE")) Is Nothing) Then
                MyBase.Tables.Add(New TB_PARTEDataTable(ds.Tables("TB_PARTE")))
            End If
            If (Not (ds.Tables("TB_ORDEN_COMPRA")) Is Nothing) Then
                MyBase.Tables.Add(New TB_ORDEN_COMPRADataTable(ds.Tables("TB_ORDEN_COMPRA")))
            End If
            If (Not (ds.Tables("PROFORMA_PROVEEDOR")) Is Nothing) Then
                MyBase.Tables.Add(New PROFORMA_PROVEEDORDataTable(ds.Tables("PROFORMA_PROVEEDOR")))
            End If
            If (Not (ds.Tables("CUADRO_COMPARATIVO")) Is Nothing) Then
                MyBase.Tables.Add(New CUADRO_COMPARATIVODataTable(ds.Tables("CUADRO_COMPARATIVO")))
            End If
            If (Not (ds.Tables("RESUMEN_OC")) Is Nothing) Then
                MyBase.Tables.Add(New RESUMEN_OCDataTable(ds.Tables("RESUMEN_OC")))
            End If
            If (Not (ds.Tables("RANKING_PRODUCTOS")) Is Nothing) Then
                MyBase.Tables.Add(New RANKING_PRODUCTOSDataTable(ds.Tables("RANKING_PRODUCTOS")))
            End If
            If (Not (ds.Tables("RANKING_PROVEEDORES")) Is Nothing) Then
                MyBase.Tables.Add(New RANKING_PROVEEDORESDataTable(ds.Tables("RANKING_PROVEEDORES")))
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
    Public ReadOnly Property TB_SOLICITUDES() As TB_SOLICITUDESDataTable
        Get
            Return Me.tableTB_SOLICITUDES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_REQUERIMIENTO_KARDEX() As TB_REQUERIMIENTO_KARDEXDataTable
        Get
            Return Me.tableTB_REQUERIMIENTO_KARDEX
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_PARTE() As TB_PARTEDataTable
        Get
            Return Me.tableTB_PARTE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_ORDEN_COMPRA() As TB_ORDEN_COMPRADataTable
        Get
            Return Me.tableTB_ORDEN_COMPRA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PROFORMA_PROVEEDOR() As PROFORMA_PROVEEDORDataTable
        Get
            Return Me.tablePROFORMA_PROVEEDOR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CUADRO_COMPARATIVO() As CUADRO_COMPARATIVODataTable
        Get
            Return Me.tableCUADRO_COMPARATIVO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RESUMEN_OC() As RESUMEN_OCDataTable
        Get
            Return Me.tableRESUMEN_OC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RANKING_PRODUCTOS() As RANKING_PRODUCTOSDataTable
        Get
            Return Me.tableRANKING_PRODUCTOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RANKING_PROVEEDORES() As RANKING_PROVEEDORESDataTable
        Get
            Return Me.tableRANKING_PROVEEDORES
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
        Dim cln As DT_Logistica = CType(MyBase.Clone,DT_Logistica)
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
            If (Not (ds.Tables("TB_SOLICITUDES")) Is Nothing) Then
                MyBase.Tables.Add(New TB_SOLICITUDESDataTable(ds.Tables("TB_SOLICITUDES")))
            End If
            If (Not (ds.Tables("TB_REQUERIMIENTO_KARDEX")) Is Nothing) Then
                MyBase.Tables.Add(New TB_REQUERIMIENTO_KARDEXDataTable(ds.Tables("TB_REQUERIMIENTO_KARDEX")))
            End If
            If (Not (ds.Tables("TB_PARTE")) Is Nothing) Then
                MyBase.Tables.Add(New TB_PARTEDataTable(ds.Tables("TB_PARTE")))
            End If
            If (Not (ds.Tables("TB_ORDEN_COMPRA")) Is Nothing) Then
                MyBase.Tables.Add(New TB_ORDEN_COMPRADataTable(ds.Tables("TB_ORDEN_COMPRA")))
            End If
            If (Not (ds.Tables("PROFORMA_PROVEEDOR")) Is Nothing) Then
                MyBase.Tables.Add(New PROFORMA_PROVEEDORDataTable(ds.Tables("PROFORMA_PROVEEDOR")))
            End If
            If (Not (ds.Tables("CUADRO_COMPARATIVO")) Is Nothing) Then
                MyBase.Tables.Add(New CUADRO_COMPARATIVODataTable(ds.Tables("CUADRO_COMPARATIVO")))
            End If
            If (Not (ds.Tables("RESUMEN_OC")) Is Nothing) Then
                MyBase.Tables.Add(New RESUMEN_OCDataTable(ds.Tables("RESUMEN_OC")))
            End If
            If (Not (ds.Tables("RANKING_PRODUCTOS")) Is Nothing) Then
                MyBase.Tables.Add(New RANKING_PRODUCTOSDataTable(ds.Tables("RANKING_PRODUCTOS")))
            End If
            If (Not (ds.Tables("RANKING_PROVEEDORES")) Is Nothing) Then
                MyBase.Tables.Add(New RANKING_PROVEEDORESDataTable(ds.Tables("RANKING_PROVEEDORES")))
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
        Me.tableTB_SOLICITUDES = CType(MyBase.Tables("TB_SOLICITUDES"),TB_SOLICITUDESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_SOLICITUDES) Is Nothing) Then
                Me.tableTB_SOLICITUDES.InitVars
            End If
        End If
        Me.tableTB_REQUERIMIENTO_KARDEX = CType(MyBase.Tables("TB_REQUERIMIENTO_KARDEX"),TB_REQUERIMIENTO_KARDEXDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_REQUERIMIENTO_KARDEX) Is Nothing) Then
                Me.tableTB_REQUERIMIENTO_KARDEX.InitVars
            End If
        End If
        Me.tableTB_PARTE = CType(MyBase.Tables("TB_PARTE"),TB_PARTEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_PARTE) Is Nothing) Then
                Me.tableTB_PARTE.InitVars
            End If
        End If
        Me.tableTB_ORDEN_COMPRA = CType(MyBase.Tables("TB_ORDEN_COMPRA"),TB_ORDEN_COMPRADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_ORDEN_COMPRA) Is Nothing) Then
                Me.tableTB_ORDEN_COMPRA.InitVars
            End If
        End If
        Me.tablePROFORMA_PROVEEDOR = CType(MyBase.Tables("PROFORMA_PROVEEDOR"),PROFORMA_PROVEEDORDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePROFORMA_PROVEEDOR) Is Nothing) Then
                Me.tablePROFORMA_PROVEEDOR.InitVars
            End If
        End If
        Me.tableCUADRO_COMPARATIVO = CType(MyBase.Tables("CUADRO_COMPARATIVO"),CUADRO_COMPARATIVODataTable)
        If (initTable = true) Then
            If (Not (Me.tableCUADRO_COMPARATIVO) Is Nothing) Then
                Me.tableCUADRO_COMPARATIVO.InitVars
            End If
        End If
        Me.tableRESUMEN_OC = CType(MyBase.Tables("RESUMEN_OC"),RESUMEN_OCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRESUMEN_OC) Is Nothing) Then
                Me.tableRESUMEN_OC.InitVars
            End If
        End If
        Me.tableRANKING_PRODUCTOS = CType(MyBase.Tables("RANKING_PRODUCTOS"),RANKING_PRODUCTOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRANKING_PRODUCTOS) Is Nothing) Then
                Me.tableRANKING_PRODUCTOS.InitVars
            End If
        End If
        Me.tableRANKING_PROVEEDORES = CType(MyBase.Tables("RANKING_PROVEEDORES"),RANKING_PROVEEDORESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRANKING_PROVEEDORES) Is Nothing) Then
                Me.tableRANKING_PROVEEDORES.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DT_Logistica"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DT_Logistica.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTB_SOLICITUDES = New TB_SOLICITUDESDataTable()
        MyBase.Tables.Add(Me.tableTB_SOLICITUDES)
        Me.tableTB_REQUERIMIENTO_KARDEX = New TB_REQUERIMIENTO_KARDEXDataTable()
        MyBase.Tables.Add(Me.tableTB_REQUERIMIENTO_KARDEX)
        Me.tableTB_PARTE = New TB_PARTEDataTable()
        MyBase.Tables.Add(Me.tableTB_PARTE)
        Me.tableTB_ORDEN_COMPRA = New TB_ORDEN_COMPRADataTable()
        MyBase.Tables.Add(Me.tableTB_ORDEN_COMPRA)
        Me.tablePROFORMA_PROVEEDOR = New PROFORMA_PROVEEDORDataTable()
        MyBase.Tables.Add(Me.tablePROFORMA_PROVEEDOR)
        Me.tableCUADRO_COMPARATIVO = New CUADRO_COMPARATIVODataTable()
        MyBase.Tables.Add(Me.tableCUADRO_COMPARATIVO)
        Me.tableRESUMEN_OC = New RESUMEN_OCDataTable()
        MyBase.Tables.Add(Me.tableRESUMEN_OC)
        Me.tableRANKING_PRODUCTOS = New RANKING_PRODUCTOSDataTable()
        MyBase.Tables.Add(Me.tableRANKING_PRODUCTOS)
        Me.tableRANKING_PROVEEDORES = New RANKING_PROVEEDORESDataTable()
        MyBase.Tables.Add(Me.tableRANKING_PROVEEDORES)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTB_SOLICITUDES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTB_REQUERIMIENTO_KARDEX() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTB_PARTE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTB_ORDEN_COMPRA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePROFORMA_PROVEEDOR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCUADRO_COMPARATIVO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRESUMEN_OC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRANKING_PRODUCTOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRANKING_PROVEEDORES() As Boolean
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
        Dim ds As DT_Logistica = New DT_Logistica()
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
    Partial Public Class TB_SOLICITUDESDataTable
        Inherits Global.System.Data.TypedTableBase(Of TB_SOLICITUDESRow)
        
        Private columnempresa As Global.System.Data.DataColumn
        
        Private columnruc As Global.System.Data.DataColumn
        
        Private columndocumento As Global.System.Data.DataColumn
        
        Private columnfecha As Global.System.Data.DataColumn
        
        Private columnfecha_entrega As Global.System.Data.DataColumn
        
        Private columnproyecto As Global.System.Data.DataColumn
        
        Private columnarea_trabajo As Global.System.Data.DataColumn
        
        Private columncodigo_producto As Global.System.Data.DataColumn
        
        Private columnproducto As Global.System.Data.DataColumn
        
        Private columnum As Global.System.Data.DataColumn
        
        Private columncantidad As Global.System.Data.DataColumn
        
        Private columnobs_det As Global.System.Data.DataColumn
        
        Private columnpartida_nombre As Global.System.Data.DataColumn
        
        Private columnitem As Global.System.Data.DataColumn
        
        Private columnalmacen As Global.System.Data.DataColumn
        
        Private columncentro_costo As Global.System.Data.DataColumn
        
        Private columnimporte_descuento_global As Global.System.Data.DataColumn
        
        Private columnobservacion As Global.System.Data.DataColumn
        
        Private columnempresa_logo As Global.System.Data.DataColumn
        
        Private columntitulo_uso As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TB_SOLICITUDESRowChanging As TB_SOLICITUDESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TB_SOLICITUDESRowChanged As TB_SOLICITUDESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TB_SOLICITUDESRowDeleting As TB_SOLICITUDESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TB_SOLICITUDESRowDeleted As TB_SOLICITUDESRowChangeEventHandler
        
    End Class
    
End Class

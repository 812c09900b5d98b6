'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DTInventarios"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DTInventarios
    Inherits Global.System.Data.DataSet
    
    Private tableGUIA_REMISION As GUIA_REMISIONDataTable
    
    Private tableTB_ORDEN_COMPRA As TB_ORDEN_COMPRADataTable
    
    Private tableTB_PARTE As TB_PARTEDataTable
    
    Private tableTB_REQUERIMIENTO_KARDEX As TB_REQUERIMIENTO_KARDEXDataTable
    
    Private tableTB_SOLICITUDES As TB_SOLICITUDESDataTable
    
    Private tableInventarios As InventariosDataTable
    
    Private tableTOMA_INVENTARIO As TOMA_INVENTARIODataTable
    
    Private tableFICHA_TECNICA As FICHA_TECNICADataTable
    
    Private tableSEPARACIONES As SEPARACIONESDataTable
    
    Private tableCONSUMO_PARTIDAS As CONSUMO_PARTIDASDataTable
    
    Private tableDETALLE_MOVIMIENTOS As DETALLE_MOVIMIENTOSDataTable
    
    Private tableBINDCARD As BINDCARDDataTable
    
    Private tableKARDEX_ALMACEN As KARDEX_ALMACENDataTable
    
    Private tableINVENTARIOS_ZONAS As INVENTARIOS_ZONASDataTable
    
    Private tableTB_ROTULO As TB_ROTULODataTable
    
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
            If (Not (ds.Tables("GUIA_REMISION")) Is Nothing) Then
                MyBase.Tables.Add(New GUIA_REMISIONDataTable(ds.Tables("GUIA_REMISION")))
            End If
            If (Not (ds.Tables("TB_ORDEN_COMPRA")) Is Nothing) Then
                MyBase.Tables.Add(New TB_ORDEN_COMPRADataTable(ds.Tables("TB_ORDEN_COMPRA")))
            End If
            If (Not (ds.Tables("TB_PARTE")) Is Nothing) Then
                MyBase.Tables.Add(New TB_PARTEDataTable(ds.Tables("TB_PARTE")))
            End If
            If (Not (ds.Tables("TB_REQUERIMIENTO_KARDEX")) Is Nothing) Then
                MyBase.Tables.Add(New TB_REQUERIMIENTO_KARDEXDataTable(ds.Tables("TB_REQUERIMIENTO_KARDEX")))
            End If
            If (Not (ds.Tables("TB_SOLICITUDES")) Is Nothing) Then
                MyBase.Tables.Add(New TB_SOLICITUDESDataTable(ds.Tables("TB_SOLICITUDES")))
            End If
            If (Not (ds.Tables("INVENTARIOS")) Is Nothing) Then
                MyBase.Tables.Add(New InventariosDataTable(ds.Tables("INVENTARIOS")))
            End If
            If (Not (ds.Tables("TOMA_INVENTARIO")) Is Nothing) Then
                MyBase.Tables.Add(New TOMA_INVENTARIODataTable(ds.Tables("TOMA_INVENTARIO")))
            End If
            If (Not (ds.Tables("FICHA_TECNICA")) Is Nothing) Then
                MyBase.Tables.Add(New FICHA_TECNICADataTable(ds.Tables("FICHA_TECNICA")))
            End If
            If (Not (ds.Tables("SEPARACIONES")) Is Nothing) Then
                MyBase.Tables.Add(New SEPARACIONESDataTable(ds.Tables("SEPARACIONES")))
            End If
            If (Not (ds.Tables("CONSUMO_PARTIDAS")) Is Nothing) Then
                MyBase.Tables.Add(New CONSUMO_PARTIDASDataTable(ds.Tables("CONSUMO_PARTIDAS")))
            End If
            If (Not (ds.Tables("DETALLE_MOVIMIENTOS")) Is Nothing) Then
                MyBase.Tables.Add(New DETALLE_MOVIMIENTOSDataTable(ds.Tables("DETALLE_MOVIMIENTOS")))
            End If
            If (Not (ds.Tables("BINDCARD")) Is Nothing) Then
                MyBase.Tables.Add(New BINDCARDDataTable(ds.Tables("BINDCARD")))
            End If
            If (Not (ds.Tables("KARDEX_ALMACEN")) Is Nothing) Then
                MyBase.Tables.Add(New KARDEX_ALMACENDataTable(ds.Tables("KARDEX_ALMACEN")))
            End If
            If (Not (ds.Tables("INVENTARIOS_ZONAS")) Is Nothing) Then
                MyBase.Tables.Add(New INVENTARIOS_ZONASDataTable(ds.Tables("INVENTARIOS_ZONAS")))
            End If
            If (Not (ds.Tables("TB_ROTULO")) Is Nothing) Then
                MyBase.Tables.Add(New TB_ROTULODataTable(ds.Tables("TB_ROTULO")))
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
    Public ReadOnly Property GUIA_REMISION() As GUIA_REMISIONDataTable
        Get
            Return Me.tableGUIA_REMISION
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
    Public ReadOnly Property TB_PARTE() As TB_PARTEDataTable
        Get
            Return Me.tableTB_PARTE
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
    Public ReadOnly Property TB_SOLICITUDES() As TB_SOLICITUDESDataTable
        Get
            Return Me.tableTB_SOLICITUDES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Inventarios() As InventariosDataTable
        Get
            Return Me.tableInventarios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TOMA_INVENTARIO() As TOMA_INVENTARIODataTable
        Get
            Return Me.tableTOMA_INVENTARIO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FICHA_TECNICA() As FICHA_TECNICADataTable
        Get
            Return Me.tableFICHA_TECNICA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SEPARACIONES() As SEPARACIONESDataTable
        Get
            Return Me.tableSEPARACIONES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONSUMO_PARTIDAS() As CONSUMO_PARTIDASDataTable
        Get
            Return Me.tableCONSUMO_PARTIDAS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DETALLE_MOVIMIENTOS() As DETALLE_MOVIMIENTOSDataTable
        Get
            Return Me.tableDETALLE_MOVIMIENTOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BINDCARD() As BINDCARDDataTable
        Get
            Return Me.tableBINDCARD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KARDEX_ALMACEN() As KARDEX_ALMACENDataTable
        Get
            Return Me.tableKARDEX_ALMACEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property INVENTARIOS_ZONAS() As INVENTARIOS_ZONASDataTable
        Get
            Return Me.tableINVENTARIOS_ZONAS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_ROTULO() As TB_ROTULODataTable
        Get
            Return Me.tableTB_ROTULO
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
        Dim cln As DTInventarios = CType(MyBase.Clone,DTInventarios)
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
            If (Not (ds.Tables("GUIA_REMISION")) Is Nothing) Then
                MyBase.Tables.Add(New GUIA_REMISIONDataTable(ds.Tables("GUIA_REMISION")))
            End If
            If (Not (ds.Tables("TB_ORDEN_COMPRA")) Is Nothing) Then
                MyBase.Tables.Add(New TB_ORDEN_COMPRADataTable(ds.Tables("TB_ORDEN_COMPRA")))
            End If
            If (Not (ds.Tables("TB_PARTE")) Is Nothing) Then
                MyBase.Tables.Add(New TB_PARTEDataTable(ds.Tables("TB_PARTE")))
            End If
            If (Not (ds.Tables("TB_REQUERIMIENTO_KARDEX")) Is Nothing) Then
                MyBase.Tables.Add(New TB_REQUERIMIENTO_KARDEXDataTable(ds.Tables("TB_REQUERIMIENTO_KARDEX")))
            End If
            If (Not (ds.Tables("TB_SOLICITUDES")) Is Nothing) Then
                MyBase.Tables.Add(New TB_SOLICITUDESDataTable(ds.Tables("TB_SOLICITUDES")))
            End If
            If (Not (ds.Tables("INVENTARIOS")) Is Nothing) Then
                MyBase.Tables.Add(New InventariosDataTable(ds.Tables("INVENTARIOS")))
            End If
            If (Not (ds.Tables("TOMA_INVENTARIO")) Is Nothing) Then
                MyBase.Tables.Add(New TOMA_INVENTARIODataTable(ds.Tables("TOMA_INVENTARIO")))
            End If
            If (Not (ds.Tables("FICHA_TECNICA")) Is Nothing) Then
                MyBase.Tables.Add(New FICHA_TECNICADataTable(ds.Tables("FICHA_TECNICA")))
            End If
            If (Not (ds.Tables("SEPARACIONES")) Is Nothing) Then
                MyBase.Tables.Add(New SEPARACIONESDataTable(ds.Tables("SEPARACIONES")))
            End If
            If (Not (ds.Tables("CONSUMO_PARTIDAS")) Is Nothing) Then
                MyBase.Tables.Add(New CONSUMO_PARTIDASDataTable(ds.Tables("CONSUMO_PARTIDAS")))
            End If
            If (Not (ds.Tables("DETALLE_MOVIMIENTOS")) Is Nothing) Then
                MyBase.Tables.Add(New DETALLE_MOVIMIENTOSDataTable(ds.Tables("DETALLE_MOVIMIENTOS")))
            End If
            If (Not (ds.Tables("BINDCARD")) Is Nothing) Then
                MyBase.Tables.Add(New BINDCARDDataTable(ds.Tables("BINDCARD")))
            End If
            If (Not (ds.Tables("KARDEX_ALMACEN")) Is Nothing) Then
                MyBase.Tables.Add(New KARDEX_ALMACENDataTable(ds.Tables("KARDEX_ALMACEN")))
            End If
            If (Not (ds.Tables("INVENTARIOS_ZONAS")) Is Nothing) Then
                MyBase.Tables.Add(New INVENTARIOS_ZONASDataTable(ds.Tables("INVENTARIOS_ZONAS")))
            End If
            If (Not (ds.Tables("TB_ROTULO")) Is Nothing) Then
                MyBase.Tables.Add(New TB_ROTULODataTable(ds.Tables("TB_ROTULO")))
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
        Me.tableGUIA_REMISION = CType(MyBase.Tables("GUIA_REMISION"),GUIA_REMISIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGUIA_REMISION) Is Nothing) Then
                Me.tableGUIA_REMISION.InitVars
            End If
        End If
        Me.tableTB_ORDEN_COMPRA = CType(MyBase.Tables("TB_ORDEN_COMPRA"),TB_ORDEN_COMPRADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_ORDEN_COMPRA) Is Nothing) Then
                Me.tableTB_ORDEN_COMPRA.InitVars
            End If
        End If
        Me.tableTB_PARTE = CType(MyBase.Tables("TB_PARTE"),TB_PARTEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_PARTE) Is Nothing) Then
                Me.tableTB_PARTE.InitVars
            End If
        End If
        Me.tableTB_REQUERIMIENTO_KARDEX = CType(MyBase.Tables("TB_REQUERIMIENTO_KARDEX"),TB_REQUERIMIENTO_KARDEXDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_REQUERIMIENTO_KARDEX) Is Nothing) Then
                Me.tableTB_REQUERIMIENTO_KARDEX.InitVars
            End If
        End If
        Me.tableTB_SOLICITUDES = CType(MyBase.Tables("TB_SOLICITUDES"),TB_SOLICITUDESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_SOLICITUDES) Is Nothing) Then
                Me.tableTB_SOLICITUDES.InitVars
            End If
        End If
        Me.tableInventarios = CType(MyBase.Tables("INVENTARIOS"),InventariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventarios) Is Nothing) Then
                Me.tableInventarios.InitVars
            End If
        End If
        Me.tableTOMA_INVENTARIO = CType(MyBase.Tables("TOMA_INVENTARIO"),TOMA_INVENTARIODataTable)
        If (initTable = true) Then
            If (Not (Me.tableTOMA_INVENTARIO) Is Nothing) Then
                Me.tableTOMA_INVENTARIO.InitVars
            End If
        End If
        Me.tableFICHA_TECNICA = CType(MyBase.Tables("FICHA_TECNICA"),FICHA_TECNICADataTable)
        If (initTable = true) Then
            If (Not (Me.tableFICHA_TECNICA) Is Nothing) Then
                Me.tableFICHA_TECNICA.InitVars
            End If
        End If
        Me.tableSEPARACIONES = CType(MyBase.Tables("SEPARACIONES"),SEPARACIONESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSEPARACIONES) Is Nothing) Then
                Me.tableSEPARACIONES.InitVars
            End If
        End If
        Me.tableCONSUMO_PARTIDAS = CType(MyBase.Tables("CONSUMO_PARTIDAS"),CONSUMO_PARTIDASDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONSUMO_PARTIDAS) Is Nothing) Then
                Me.tableCONSUMO_PARTIDAS.InitVars
            End If
        End If
        Me.tableDETALLE_MOVIMIENTOS = CType(MyBase.Tables("DETALLE_MOVIMIENTOS"),DETALLE_MOVIMIENTOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDETALLE_MOVIMIENTOS) Is Nothing) Then
                Me.tableDETALLE_MOVIMIENTOS.InitVars
            End If
        End If
        Me.tableBINDCARD = CType(MyBase.Tables("BINDCARD"),BINDCARDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBINDCARD) Is Nothing) Then
                Me.tableBINDCARD.InitVars
            End If
        End If
        Me.tableKARDEX_ALMACEN = CType(MyBase.Tables("KARDEX_ALMACEN"),KARDEX_ALMACENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKARDEX_ALMACEN) Is Nothing) Then
                Me.tableKARDEX_ALMACEN.InitVars
            End If
        End If
        Me.tableINVENTARIOS_ZONAS = CType(MyBase.Tables("INVENTARIOS_ZONAS"),INVENTARIOS_ZONASDataTable)
        If (initTable = true) Then
            If (Not (Me.tableINVENTARIOS_ZONAS) Is Nothing) Then
                Me.tableINVENTARIOS_ZONAS.InitVars
            End If
        End If
        Me.tableTB_ROTULO = CType(MyBase.Tables("TB_ROTULO"),TB_ROTULODataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_ROTULO) Is Nothing) Then
                Me.tableTB_ROTULO.InitVars
            End If
        End If
    End Sub
    
End Class

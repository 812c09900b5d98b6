Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DT_Cuentas_Por_Pagar"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DT_Cuentas_Por_Pagar
    Inherits Global.System.Data.DataSet
    
    Private tableTB_CHEQUES As TB_CHEQUESDataTable
    
    Private tableTB_CHEQUES_RESUMEN As TB_CHEQUES_RESUMENDataTable
    
    Private tableTB_PROGRAMACION_PAGOS As TB_PROGRAMACION_PAGOSDataTable
    
    Private tableTB_DOCUMENTOS_FONDO_GARANTIA As TB_DOCUMENTOS_FONDO_GARANTIADataTable
    
    Private tableTB_CHEQUE As TB_CHEQUEDataTable
    
    Private tableTB_VOUCHER_EGRESOS As TB_VOUCHER_EGRESOSDataTable
    
    Private tableTB_FINANCIAMIENTO As TB_FINANCIAMIENTODataTable
    
    Private tableTB_REGISTRO_DOCUMENTOS As TB_REGISTRO_DOCUMENTOSDataTable
    
    Private tableTB_DOCUMENTOS_DETRACCION As TB_DOCUMENTOS_DETRACCIONDataTable
    
    Private tableTB_CHEQUE_RECIBO As TB_CHEQUE_RECIBODataTable
    
    Private tableTB_COMPROBANTE_RETENCION_ECUADOR As TB_COMPROBANTE_RETENCION_ECUADORDataTable
    
    Private tableTB_COMPROBANTE_RETENCION As TB_COMPROBANTE_RETENCIONDataTable
    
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
            If (Not (ds.Tables("TB_CHEQUES")) Is Nothing) Then
                MyBase.Tables.Add(New TB_CHEQUESDataTable(ds.Tables("TB_CHEQUES")))
            End If
            If (Not (ds.Tables("TB_CHEQUES_RESUMEN")) Is Nothing) Then
                MyBase.Tables.Add(New TB_CHEQUES_RESUMENDataTable(ds.Tables("TB_CHEQUES_RESUMEN")))
            End If
            If (Not (ds.Tables("TB_PROGRAMACION_PAGOS")) Is Nothing) Then
                MyBase.Tables.Add(New TB_PROGRAMACION_PAGOSDataTable(ds.Tables("TB_PROGRAMACION_PAGOS")))
            End If
            If (Not (ds.Tables("TB_DOCUMENTOS_FONDO_GARANTIA")) Is Nothing) Then
                MyBase.Tables.Add(New TB_DOCUMENTOS_FONDO_GARANTIADataTable(ds.Tables("TB_DOCUMENTOS_FONDO_GARANTIA")))
            End If
            If (Not (ds.Tables("TB_CHEQUE")) Is Nothing) Then
                MyBase.Tables.Add(New TB_CHEQUEDataTable(ds.Tables("TB_CHEQUE")))
            End If
            If (Not (ds.Tables("TB_VOUCHER_EGRESOS")) Is Nothing) Then
                MyBase.Tables.Add(New TB_VOUCHER_EGRESOSDataTable(ds.Tables("TB_VOUCHER_EGRESOS")))
            End If
            If (Not (ds.Tables("TB_FINANCIAMIENTO")) Is Nothing) Then
                MyBase.Tables.Add(New TB_FINANCIAMIENTODataTable(ds.Tables("TB_FINANCIAMIENTO")))
            End If
            If (Not (ds.Tables("TB_REGISTRO_DOCUMENTOS")) Is Nothing) Then
                MyBase.Tables.Add(New TB_REGISTRO_DOCUMENTOSDataTable(ds.Tables("TB_REGISTRO_DOCUMENTOS")))
            End If
            If (Not (ds.Tables("TB_DOCUMENTOS_DETRACCION")) Is Nothing) Then
                MyBase.Tables.Add(New TB_DOCUMENTOS_DETRACCIONDataTable(ds.Tables("TB_DOCUMENTOS_DETRACCION")))
            End If
            If (Not (ds.Tables("TB_CHEQUE_RECIBO")) Is Nothing) Then
                MyBase.Tables.Add(New TB_CHEQUE_RECIBODataTable(ds.Tables("TB_CHEQUE_RECIBO")))
            End If
            If (Not (ds.Tables("TB_COMPROBANTE_RETENCION_ECUADOR")) Is Nothing) Then
                MyBase.Tables.Add(New TB_COMPROBANTE_RETENCION_ECUADORDataTable(ds.Tables("TB_COMPROBANTE_RETENCION_ECUADOR")))
            End If
            If (Not (ds.Tables("TB_COMPROBANTE_RETENCION")) Is Nothing) Then
                MyBase.Tables.Add(New TB_COMPROBANTE_RETENCIONDataTable(ds.Tables("TB_COMPROBANTE_RETENCION")))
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
    Public ReadOnly Property TB_CHEQUES() As TB_CHEQUESDataTable
        Get
            Return Me.tableTB_CHEQUES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_CHEQUES_RESUMEN() As TB_CHEQUES_RESUMENDataTable
        Get
            Return Me.tableTB_CHEQUES_RESUMEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_PROGRAMACION_PAGOS() As TB_PROGRAMACION_PAGOSDataTable
        Get
            Return Me.tableTB_PROGRAMACION_PAGOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_DOCUMENTOS_FONDO_GARANTIA() As TB_DOCUMENTOS_FONDO_GARANTIADataTable
        Get
            Return Me.tableTB_DOCUMENTOS_FONDO_GARANTIA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_CHEQUE() As TB_CHEQUEDataTable
        Get
            Return Me.tableTB_CHEQUE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_VOUCHER_EGRESOS() As TB_VOUCHER_EGRESOSDataTable
        Get
            Return Me.tableTB_VOUCHER_EGRESOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_FINANCIAMIENTO() As TB_FINANCIAMIENTODataTable
        Get
            Return Me.tableTB_FINANCIAMIENTO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_REGISTRO_DOCUMENTOS() As TB_REGISTRO_DOCUMENTOSDataTable
        Get
            Return Me.tableTB_REGISTRO_DOCUMENTOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_DOCUMENTOS_DETRACCION() As TB_DOCUMENTOS_DETRACCIONDataTable
        Get
            Return Me.tableTB_DOCUMENTOS_DETRACCION
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_CHEQUE_RECIBO() As TB_CHEQUE_RECIBODataTable
        Get
            Return Me.tableTB_CHEQUE_RECIBO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_COMPROBANTE_RETENCION_ECUADOR() As TB_COMPROBANTE_RETENCION_ECUADORDataTable
        Get
            Return Me.tableTB_COMPROBANTE_RETENCION_ECUADOR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_COMPROBANTE_RETENCION() As TB_COMPROBANTE_RETENCIONDataTable
        Get
            Return Me.tableTB_COMPROBANTE_RETENCION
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
        Dim cln As DT_Cuentas_Por_Pagar = CType(MyBase.Clone,DT_Cuentas_Por_Pagar)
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
            If (Not (ds.Tables("TB_CHEQUES")) Is Nothing) Then
                MyBase.Tables.Add(New TB_CHEQUESDataTable(ds.Tables("TB_CHEQUES")))
            End If
            If (Not (ds.Tables("TB_CHEQUES_RESUMEN")) Is Nothing) Then
                MyBase.Tables.Add(New TB_CHEQUES_RESUMENDataTable(ds.Tables("TB_CHEQUES_RESUMEN")))
            End If
            If (Not (ds.Tables("TB_PROGRAMACION_PAGOS")) Is Nothing) Then
                MyBase.Tables.Add(New TB_PROGRAMACION_PAGOSDataTable(ds.Tables("TB_PROGRAMACION_PAGOS")))
            End If
            If (Not (ds.Tables("TB_DOCUMENTOS_FONDO_GARANTIA")) Is Nothing) Then
                MyBase.Tables.Add(New TB_DOCUMENTOS_FONDO_GARANTIADataTable(ds.Tables("TB_DOCUMENTOS_FONDO_GARANTIA")))
            End If
            If (Not (ds.Tables("TB_CHEQUE")) Is Nothing) Then
                MyBase.Tables.Add(New TB_CHEQUEDataTable(ds.Tables("TB_CHEQUE")))
            End If
            If (Not (ds.Tables("TB_VOUCHER_EGRESOS")) Is Nothing) Then
                MyBase.Tables.Add(New TB_VOUCHER_EGRESOSDataTable(ds.Tables("TB_VOUCHER_EGRESOS")))
            End If
            If (Not (ds.Tables("TB_FINANCIAMIENTO")) Is Nothing) Then
                MyBase.Tables.Add(New TB_FINANCIAMIENTODataTable(ds.Tables("TB_FINANCIAMIENTO")))
            End If
            If (Not (ds.Tables("TB_REGISTRO_DOCUMENTOS")) Is Nothing) Then
                MyBase.Tables.Add(New TB_REGISTRO_DOCUMENTOSDataTable(ds.Tables("TB_REGISTRO_DOCUMENTOS")))
            End If
            If (Not (ds.Tables("TB_DOCUMENTOS_DETRACCION")) Is Nothing) Then
                MyBase.Tables.Add(New TB_DOCUMENTOS_DETRACCIONDataTable(ds.Tables("TB_DOCUMENTOS_DETRACCION")))
            End If
            If (Not (ds.Tables("TB_CHEQUE_RECIBO")) Is Nothing) Then
                MyBase.Tables.Add(New TB_CHEQUE_RECIBODataTable(ds.Tables("TB_CHEQUE_RECIBO")))
            End If
            If (Not (ds.Tables("TB_COMPROBANTE_RETENCION_ECUADOR")) Is Nothing) Then
                MyBase.Tables.Add(New TB_COMPROBANTE_RETENCION_ECUADORDataTable(ds.Tables("TB_COMPROBANTE_RETENCION_ECUADOR")))
            End If
            If (Not (ds.Tables("TB_COMPROBANTE_RETENCION")) Is Nothing) Then
                MyBase.Tables.Add(New TB_COMPROBANTE_RETENCIONDataTable(ds.Tables("TB_COMPROBANTE_RETENCION")))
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
        Me.tableTB_CHEQUES = CType(MyBase.Tables("TB_CHEQUES"),TB_CHEQUESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_CHEQUES) Is Nothing) Then
                Me.tableTB_CHEQUES.InitVars
            End If
        End If
        Me.tableTB_CHEQUES_RESUMEN = CType(MyBase.Tables("TB_CHEQUES_RESUMEN"),TB_CHEQUES_RESUMENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_CHEQUES_RESUMEN) Is Nothing) Then
                Me.tableTB_CHEQUES_RESUMEN.InitVars
            End If
        End If
        Me.tableTB_PROGRAMACION_PAGOS = CType(MyBase.Tables("TB_PROGRAMACION_PAGOS"),TB_PROGRAMACION_PAGOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_PROGRAMACION_PAGOS) Is Nothing) Then
                Me.tableTB_PROGRAMACION_PAGOS.InitVars
            End If
        End If
        Me.tableTB_DOCUMENTOS_FONDO_GARANTIA = CType(MyBase.Tables("TB_DOCUMENTOS_FONDO_GARANTIA"),TB_DOCUMENTOS_FONDO_GARANTIADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_DOCUMENTOS_FONDO_GARANTIA) Is Nothing) Then
                Me.tableTB_DOCUMENTOS_FONDO_GARANTIA.InitVars
            End If
        End If
        Me.tableTB_CHEQUE = CType(MyBase.Tables("TB_CHEQUE"),TB_CHEQUEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_CHEQUE) Is Nothing) Then
                Me.tableTB_CHEQUE.InitVars
            End If
        End If
        Me.tableTB_VOUCHER_EGRESOS = CType(MyBase.Tables("TB_VOUCHER_EGRESOS"),TB_VOUCHER_EGRESOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_VOUCHER_EGRESOS) Is Nothing) Then
                Me.tableTB_VOUCHER_EGRESOS.InitVars
            End If
        End If
        Me.tableTB_FINANCIAMIENTO = CType(MyBase.Tables("TB_FINANCIAMIENTO"),TB_FINANCIAMIENTODataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_FINANCIAMIENTO) Is Nothing) Then
                Me.tableTB_FINANCIAMIENTO.InitVars
            End If
        End If
        Me.tableTB_REGISTRO_DOCUMENTOS = CType(MyBase.Tables("TB_REGISTRO_DOCUMENTOS"),TB_REGISTRO_DOCUMENTOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_REGISTRO_DOCUMENTOS) Is Nothing) Then
                Me.tableTB_REGISTRO_DOCUMENTOS.InitVars
            End If
        End If
        Me.tableTB_DOCUMENTOS_DETRACCION = CType(MyBase.Tables("TB_DOCUMENTOS_DETRACCION"),TB_DOCUMENTOS_DETRACCIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_DOCUMENTOS_DETRACCION) Is Nothing) Then
                Me.tableTB_DOCUMENTOS_DETRACCION.InitVars
            End If
        End If
        Me.tableTB_CHEQUE_RECIBO = CType(MyBase.Tables("TB_CHEQUE_RECIBO"),TB_CHEQUE_RECIBODataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_CHEQUE_RECIBO) Is Nothing) Then
                Me.tableTB_CHEQUE_RECIBO.InitVars
            End If
        End If
        Me.tableTB_COMPROBANTE_RETENCION_ECUADOR = CType(MyBase.Tables("TB_COMPROBANTE_RETENCION_ECUADOR"),TB_COMPROBANTE_RETENCION_ECUADORDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_COMPROBANTE_RETENCION_ECUADOR) Is Nothing) Then
                Me.tableTB_COMPROBANTE_RETENCION_ECUADOR.InitVars
            End If
        End If
        Me.tableTB_COMPROBANTE_RETENCION = CType(MyBase.Tables("TB_COMPROBANTE_RETENCION"),TB_COMPROBANTE_RETENCIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTB_COMPROBANTE_RETENCION) Is Nothing) Then
                Me.tableTB_COMPROBANTE_RETENCION.InitVars
            End If
        End If
    End Sub
    
End Class

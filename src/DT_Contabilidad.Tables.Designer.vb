Option Strict Off
Option Explicit On

Partial Public Class DT_Contabilidad
    Inherits Global.System.Data.DataSet
    
    Private tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO As TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADODataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO() As TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADODataTable
        Get
            Return Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO() As Boolean
        Return false
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TB_BALANCE_COMPROBACIONRowChangeEventHandler(ByVal sender As Object, ByVal e As TB_BALANCE_COMPROBACIONRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TB_MAYOR_GENERALRowChangeEventHandler(ByVal sender As Object, ByVal e As TB_MAYOR_GENERALRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TB_VOUCHER_RESUMENRowChangeEventHandler(ByVal sender As Object, ByVal e As TB_VOUCHER_RESUMENRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TB_DIARIO_GENERALRowChangeEventHandler(ByVal sender As Object, ByVal e As TB_DIARIO_GENERALRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TB_VOUCHERRowChangeEventHandler(ByVal sender As Object, ByVal e As TB_VOUCHERRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TB_MAYOR_ANALITICORowChangeEventHandler(ByVal sender As Object, ByVal e As TB_MAYOR_ANALITICORowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORowChangeEventHandler(ByVal sender As Object, ByVal e As TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADODataTable
        Inherits Global.System.Data.TypedTableBase(Of TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow)
        
        Private columnEstablecimiento As Global.System.Data.DataColumn
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnTipoExistencia As Global.System.Data.DataColumn
        
        Private columnUM As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnTipoDocumento As Global.System.Data.DataColumn
        
        Private columnSerieDocumento As Global.System.Data.DataColumn
        
        Private columnNumeroDocumento As Global.System.Data.DataColumn
        
        Private columnTipoOperacion As Global.System.Data.DataColumn
        
        Private columnMovimiento As Global.System.Data.DataColumn
        
        Private columnEntradas As Global.System.Data.DataColumn
        
        Private columnEntradas_CostoPromedio As Global.System.Data.DataColumn
        
        Private columnEntradas_CostoTotal As Global.System.Data.DataColumn
        
        Private columnSalidas As Global.System.Data.DataColumn
        
        Private columnSalidas_CostoPromedio As Global.System.Data.DataColumn
        
        Private columnSalidas_CostoTotal As Global.System.Data.DataColumn
        
        Private columnSaldo As Global.System.Data.DataColumn
        
        Private columnSaldo_CostoPromedio As Global.System.Data.DataColumn
        
        Private columnSaldo_CostoFecha As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO"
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
        Public ReadOnly Property EstablecimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstablecimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipoExistenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoExistencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipoDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SerieDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerieDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumeroDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroDocumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipoOperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoOperacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMovimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EntradasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntradas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Entradas_CostoPromedioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntradas_CostoPromedio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Entradas_CostoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntradas_CostoTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SalidasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalidas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Salidas_CostoPromedioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalidas_CostoPromedio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Salidas_CostoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalidas_CostoTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Saldo_CostoPromedioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldo_CostoPromedio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Saldo_CostoFechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldo_CostoFecha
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow
            Get
                Return CType(Me.Rows(index),TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORowChanging As TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORowChanged As TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORowDeleting As TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORowDeleted As TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow(ByVal row As TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow(ByVal Establecimiento As String, ByVal Codigo As String, ByVal Descripcion As String, ByVal TipoExistencia As String, ByVal UM As String, ByVal Fecha As Date, ByVal TipoDocumento As String, ByVal SerieDocumento As String, ByVal NumeroDocumento As String, ByVal TipoOperacion As String, ByVal Movimiento As String, ByVal Entradas As Decimal, ByVal Entradas_CostoPromedio As Decimal, ByVal Entradas_CostoTotal As Decimal, ByVal Salidas As Decimal, ByVal Salidas_CostoPromedio As Decimal, ByVal Salidas_CostoTotal As Decimal, ByVal Saldo As Decimal, ByVal Saldo_CostoPromedio As Decimal, ByVal Saldo_CostoFecha As Decimal) As TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow
            Dim rowTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow As TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow = CType(Me.NewRow,TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow)
            Dim columnValuesArray() As Object = New Object() {Establecimiento, Codigo, Descripcion, TipoExistencia, UM, Fecha, TipoDocumento, SerieDocumento, NumeroDocumento, TipoOperacion, Movimiento, Entradas, Entradas_CostoPromedio, Entradas_CostoTotal, Salidas, Salidas_CostoPromedio, Salidas_CostoTotal, Saldo, Saldo_CostoPromedio, Saldo_CostoFecha}
            rowTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow)
            Return rowTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADODataTable = CType(MyBase.Clone,TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEstablecimiento = MyBase.Columns("Establecimiento")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnTipoExistencia = MyBase.Columns("TipoExistencia")
            Me.columnUM = MyBase.Columns("UM")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTipoDocumento = MyBase.Columns("TipoDocumento")
            Me.columnSerieDocumento = MyBase.Columns("SerieDocumento")
            Me.columnNumeroDocumento = MyBase.Columns("NumeroDocumento")
            Me.columnTipoOperacion = MyBase.Columns("TipoOperacion")
            Me.columnMovimiento = MyBase.Columns("Movimiento")
            Me.columnEntradas = MyBase.Columns("Entradas")
            Me.columnEntradas_CostoPromedio = MyBase.Columns("Entradas_CostoPromedio")
            Me.columnEntradas_CostoTotal = MyBase.Columns("Entradas_CostoTotal")
            Me.columnSalidas = MyBase.Columns("Salidas")
            Me.columnSalidas_CostoPromedio = MyBase.Columns("Salidas_CostoPromedio")
            Me.columnSalidas_CostoTotal = MyBase.Columns("Salidas_CostoTotal")
            Me.columnSaldo = MyBase.Columns("Saldo")
            Me.columnSaldo_CostoPromedio = MyBase.Columns("Saldo_CostoPromedio")
            Me.columnSaldo_CostoFecha = MyBase.Columns("Saldo_CostoFecha")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEstablecimiento = New Global.System.Data.DataColumn("Establecimiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstablecimiento)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnTipoExistencia = New Global.System.Data.DataColumn("TipoExistencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoExistencia)
            Me.columnUM = New Global.System.Data.DataColumn("UM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUM)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTipoDocumento = New Global.System.Data.DataColumn("TipoDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocumento)
            Me.columnSerieDocumento = New Global.System.Data.DataColumn("SerieDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieDocumento)
            Me.columnNumeroDocumento = New Global.System.Data.DataColumn("NumeroDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDocumento)
            Me.columnTipoOperacion = New Global.System.Data.DataColumn("TipoOperacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoOperacion)
            Me.columnMovimiento = New Global.System.Data.DataColumn("Movimiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMovimiento)
            Me.columnEntradas = New Global.System.Data.DataColumn("Entradas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntradas)
            Me.columnEntradas_CostoPromedio = New Global.System.Data.DataColumn("Entradas_CostoPromedio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntradas_CostoPromedio)
            Me.columnEntradas_CostoTotal = New Global.System.Data.DataColumn("Entradas_CostoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntradas_CostoTotal)
            Me.columnSalidas = New Global.System.Data.DataColumn("Salidas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalidas)
            Me.columnSalidas_CostoPromedio = New Global.System.Data.DataColumn("Salidas_CostoPromedio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalidas_CostoPromedio)
            Me.columnSalidas_CostoTotal = New Global.System.Data.DataColumn("Salidas_CostoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalidas_CostoTotal)
            Me.columnSaldo = New Global.System.Data.DataColumn("Saldo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo)
            Me.columnSaldo_CostoPromedio = New Global.System.Data.DataColumn("Saldo_CostoPromedio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo_CostoPromedio)
            Me.columnSaldo_CostoFecha = New Global.System.Data.DataColumn("Saldo_CostoFecha", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo_CostoFecha)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow() As TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow
            Return CType(Me.NewRow,TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORowChangedEvent) Is Nothing) Then
                RaiseEvent TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORowChanged(Me, New TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORowChangeEvent(CType(e.Row,TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORowChangingEvent) Is Nothing) Then
                RaiseEvent TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORowChanging(Me, New TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORowChangeEvent(CType(e.Row,TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORowDeletedEvent) Is Nothing) Then
                RaiseEvent TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORowDeleted(Me, New TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORowChangeEvent(CType(e.Row,TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORowDeletingEvent) Is Nothing) Then
                RaiseEvent TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORowDeleting(Me, New TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORowChangeEvent(CType(e.Row,TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow(ByVal row As TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DT_Contabilidad = New DT_Contabilidad()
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
            attribute2.FixedValue = "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADODataTable"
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
    Partial Public Class TB_DIARIO_GENERALRow
        Inherits Global.System.Data.DataRow
        
        Private tableTB_DIARIO_GENERAL As TB_DIARIO_GENERALDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTB_DIARIO_GENERAL = CType(Me.Table,TB_DIARIO_GENERALDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property empresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DIARIO_GENERAL.empresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'empresa' in table 'TB_DIARIO_GENERAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DIARIO_GENERAL.empresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ruc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DIARIO_GENERAL.rucColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ruc' in table 'TB_DIARIO_GENERAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DIARIO_GENERAL.rucColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property libro() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DIARIO_GENERAL.libroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'libro' in table 'TB_DIARIO_GENERAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DIARIO_GENERAL.libroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property voucher() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTB_DIARIO_GENERAL.voucherColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'voucher' in table 'TB_DIARIO_GENERAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DIARIO_GENERAL.voucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTB_DIARIO_GENERAL.fechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fecha' in table 'TB_DIARIO_GENERAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DIARIO_GENERAL.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property glosa() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DIARIO_GENERAL.glosaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'glosa' in table 'TB_DIARIO_GENERAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DIARIO_GENERAL.glosaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipo_cambio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_DIARIO_GENERAL.tipo_cambioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipo_cambio' in table 'TB_DIARIO_GENERAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DIARIO_GENERAL.tipo_cambioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cuenta() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DIARIO_GENERAL.cuentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cuenta' in table 'TB_DIARIO_GENERAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DIARIO_GENERAL.cuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property glosa_det() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DIARIO_GENERAL.glosa_detColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'glosa_det' in table 'TB_DIARIO_GENERAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DIARIO_GENERAL.glosa_detColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property centro_costo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_DIARIO_GENERAL.centro_costoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'centro_costo' in table 'TB_DIARIO_GENERAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DIARIO_GENERAL.centro_costoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property debe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_DIARIO_GENERAL.debeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'debe' in table 'TB_DIARIO_GENERAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DIARIO_GENERAL.debeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property haber() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_DIARIO_GENERAL.haberColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'haber' in table 'TB_DIARIO_GENERAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_DIARIO_GENERAL.haberColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TB_VOUCHERRow
        Inherits Global.System.Data.DataRow
        
        Private tableTB_VOUCHER As TB_VOUCHERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTB_VOUCHER = CType(Me.Table,TB_VOUCHERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property empresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.empresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'empresa' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.empresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ruc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.rucColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ruc' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.rucColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property libro() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.libroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'libro' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.libroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property anio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.anioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'anio' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.anioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mes() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.mesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mes' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.mesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property voucher() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.voucherColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'voucher' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.voucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.fechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fecha' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property moneda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.monedaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'moneda' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.monedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cuenta() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.cuentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cuenta' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.cuentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property analitico() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.analiticoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'analitico' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.analiticoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.documentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'documento' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.documentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property glosa() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.glosaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'glosa' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.glosaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property debe_soles() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.debe_solesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'debe_soles' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.debe_solesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property haber_soles() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.haber_solesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'haber_soles' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.haber_solesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property debe_dolares() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.debe_dolaresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'debe_dolares' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.debe_dolaresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property haber_dolares() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.haber_dolaresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'haber_dolares' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.haber_dolaresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property origen_amarre() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.origen_amarreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'origen_amarre' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.origen_amarreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property origen_amarre_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.origen_amarre_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'origen_amarre_desc' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.origen_amarre_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property centro_costo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.centro_costoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'centro_costo' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.centro_costoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property glosa_cab() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.glosa_cabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'glosa_cab' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.glosa_cabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipo_cambio_cab() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.tipo_cambio_cabColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipo_cambio_cab' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.tipo_cambio_cabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dh() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.dhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dh' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.dhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cuenta_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.cuenta_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cuenta_desc' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.cuenta_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property razon_social() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_VOUCHER.razon_socialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'razon_social' in table 'TB_VOUCHER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_VOUCHER.razon_socialColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TB_MAYOR_ANALITICORow
        Inherits Global.System.Data.DataRow
        
        Private tableTB_MAYOR_ANALITICO As TB_MAYOR_ANALITICODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTB_MAYOR_ANALITICO = CType(Me.Table,TB_MAYOR_ANALITICODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property empresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_MAYOR_ANALITICO.empresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'empresa' in table 'TB_MAYOR_ANALITICO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_MAYOR_ANALITICO.empresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ruc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_MAYOR_ANALITICO.rucColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ruc' in table 'TB_MAYOR_ANALITICO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_MAYOR_ANALITICO.rucColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_MAYOR_ANALITICO.grupo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupo1' in table 'TB_MAYOR_ANALITICO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_MAYOR_ANALITICO.grupo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_MAYOR_ANALITICO.grupo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupo2' in table 'TB_MAYOR_ANALITICO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_MAYOR_ANALITICO.grupo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grupo3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_MAYOR_ANALITICO.grupo3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grupo3' in table 'TB_MAYOR_ANALITICO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_MAYOR_ANALITICO.grupo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property voucher_contable() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_MAYOR_ANALITICO.voucher_contableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'voucher_contable' in table 'TB_MAYOR_ANALITICO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_MAYOR_ANALITICO.voucher_contableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTB_MAYOR_ANALITICO.fechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fecha' in table 'TB_MAYOR_ANALITICO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_MAYOR_ANALITICO.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property analitico() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_MAYOR_ANALITICO.analiticoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'analitico' in table 'TB_MAYOR_ANALITICO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_MAYOR_ANALITICO.analiticoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_MAYOR_ANALITICO.documentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'documento' in table 'TB_MAYOR_ANALITICO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_MAYOR_ANALITICO.documentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property centro_costo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_MAYOR_ANALITICO.centro_costoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'centro_costo' in table 'TB_MAYOR_ANALITICO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_MAYOR_ANALITICO.centro_costoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property concepto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_MAYOR_ANALITICO.conceptoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'concepto' in table 'TB_MAYOR_ANALITICO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_MAYOR_ANALITICO.conceptoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property debe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_MAYOR_ANALITICO.debeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'debe' in table 'TB_MAYOR_ANALITICO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_MAYOR_ANALITICO.debeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property haber() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_MAYOR_ANALITICO.haberColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'haber' in table 'TB_MAYOR_ANALITICO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_MAYOR_ANALITICO.haberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property saldo_final() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_MAYOR_ANALITICO.saldo_finalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saldo_final' in table 'TB_MAYOR_ANALITICO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_MAYOR_ANALITICO.saldo_finalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_MAYOR_ANALITICO.clienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliente' in table 'TB_MAYOR_ANALITICO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_MAYOR_ANALITICO.clienteColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow
        Inherits Global.System.Data.DataRow
        
        Private tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO As TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO = CType(Me.Table,TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Establecimiento() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.EstablecimientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Establecimiento' in table 'TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.EstablecimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Codigo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.CodigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoExistencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.TipoExistenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoExistencia' in table 'TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.TipoExistenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UM() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.UMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UM' in table 'TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.UMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoDocumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.TipoDocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoDocumento' in table 'TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.TipoDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SerieDocumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.SerieDocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerieDocumento' in table 'TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.SerieDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumeroDocumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.NumeroDocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroDocumento' in table 'TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.NumeroDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoOperacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.TipoOperacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoOperacion' in table 'TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.TipoOperacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Movimiento() As String
            Get
                Try 
                    Return CType(Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.MovimientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Movimiento' in table 'TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.MovimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Entradas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.EntradasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entradas' in table 'TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.EntradasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Entradas_CostoPromedio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Entradas_CostoPromedioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entradas_CostoPromedio' in table 'TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Entradas_CostoPromedioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Entradas_CostoTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Entradas_CostoTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entradas_CostoTotal' in table 'TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Entradas_CostoTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Salidas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.SalidasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salidas' in table 'TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.SalidasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Salidas_CostoPromedio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Salidas_CostoPromedioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salidas_CostoPromedio' in table 'TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Salidas_CostoPromedioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Salidas_CostoTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Salidas_CostoTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salidas_CostoTotal' in table 'TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Salidas_CostoTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Saldo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.SaldoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Saldo' in table 'TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.SaldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Saldo_CostoPromedio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Saldo_CostoPromedioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Saldo_CostoPromedio' in table 'TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Saldo_CostoPromedioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Saldo_CostoFecha() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Saldo_CostoFechaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Saldo_CostoFecha' in table 'TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Saldo_CostoFechaColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class TB_BALANCE_COMPROBACIONRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TB_BALANCE_COMPROBACIONRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TB_BALANCE_COMPROBACIONRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As TB_BALANCE_COMPROBACIONRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class TB_MAYOR_GENERALRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TB_MAYOR_GENERALRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TB_MAYOR_GENERALRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As TB_MAYOR_GENERALRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class TB_VOUCHER_RESUMENRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TB_VOUCHER_RESUMENRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TB_VOUCHER_RESUMENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As TB_VOUCHER_RESUMENRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class TB_DIARIO_GENERALRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TB_DIARIO_GENERALRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TB_DIARIO_GENERALRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As TB_DIARIO_GENERALRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class TB_VOUCHERRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TB_VOUCHERRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TB_VOUCHERRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As TB_VOUCHERRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class TB_MAYOR_ANALITICORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TB_MAYOR_ANALITICORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TB_MAYOR_ANALITICORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As TB_MAYOR_ANALITICORow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADORow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class

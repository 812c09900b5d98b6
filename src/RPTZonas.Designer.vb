<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RPTZona
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de componentes
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de componentes requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de componentes.
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Code128Generator3 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Dim Code128Generator4 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Dim Code128Generator5 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Dim Code128Generator6 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Dim Code128Generator7 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Dim Code128Generator8 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Dim Code128Generator9 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Dim Code128Generator10 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Dim Code128Generator11 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Dim Code128Generator12 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Dim Code128Generator13 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Dim Code128Generator14 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Dim Code128Generator15 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Dim Code128Generator16 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Dim Code128Generator1 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Dim Code128Generator2 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBarCode1 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBarCode2 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBarCode3 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBarCode4 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBarCode5 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBarCode6 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine7 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBarCode7 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine8 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBarCode8 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine9 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBarCode9 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine10 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBarCode10 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine11 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBarCode11 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine12 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBarCode12 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBarCode16 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine16 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine15 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBarCode15 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine14 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBarCode14 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine13 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBarCode13 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.DtInventarios1 = New Reportes.Win.DTInventarios()
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection()
        Me.SqlDataAdapter1 = New System.Data.SqlClient.SqlDataAdapter()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DtInventarios1, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.HeightF = 540.4167!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2, Me.XrTableRow3, Me.XrTableRow4})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1115.0!, 540.4167!)
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell7})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.XrLabel3, Me.XrLabel2, Me.XrBarCode1})
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "XrTableCell1"
        Me.XrTableCell1.Weight = 1.0R
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(169.1666!, 115.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(72.29169!, 2.0!)
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 98.93!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(132.5!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = false
        Me.XrLabel3.Text = "UNID. CONTADAS"
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(1.0!, 27.02085!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(156.6667!, 28.50002!)
        Me.XrLabel2.StylePriority.UseFont = false
        Me.XrLabel2.Text = "PRIRORIO"
        '
        'XrBarCode1
        '
        Me.XrBarCode1.Alignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrBarCode1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "INVENTARIOS_ZONAS.IDZONA")})
        Me.XrBarCode1.LocationFloat = New DevExpress.Utils.PointFloat(133.0!, 13.1771!)
        Me.XrBarCode1.Name = "XrBarCode1"
        Me.XrBarCode1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrBarCode1.SizeF = New System.Drawing.SizeF(158.0!, 70.83333!)
        Me.XrBarCode1.StylePriority.UsePadding = false
        Me.XrBarCode1.Symbology = Code128Generator3
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine2, Me.XrLabel1, Me.XrLabel4, Me.XrBarCode2})
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = "XrTableCell2"
        Me.XrTableCell2.Weight = 1.0R
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(164.1666!, 115.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(72.29169!, 2.0!)
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 98.92709!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(132.5!, 23.0!)
        Me.XrLabel1.StylePriority.UseFont = false
        Me.XrLabel1.Text = "UNID. CONTADAS"
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 27.02085!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(156.6667!, 28.50002!)
        Me.XrLabel4.StylePriority.UseFont = false
        Me.XrLabel4.Text = "PRIRORIO"
        '
        'XrBarCode2
        '
        Me.XrBarCode2.Alignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrBarCode2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "INVENTARIOS_ZONAS.IDZONA")})
        Me.XrBarCode2.LocationFloat = New DevExpress.Utils.PointFloat(133.0!, 13.17711!)
        Me.XrBarCode2.Name = "XrBarCode2"
        Me.XrBarCode2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrBarCode2.SizeF = New System.Drawing.SizeF(158.0!, 70.83333!)
        Me.XrBarCode2.StylePriority.UsePadding = false
        Me.XrBarCode2.Symbology = Code128Generator4
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine3, Me.XrLabel5, Me.XrLabel6, Me.XrBarCode3})
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "XrTableCell3"
        Me.XrTableCell3.Weight = 1.0R
        '
        'XrLine3
        '
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(164.1666!, 115.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(72.29169!, 2.0!)
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 98.92709!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(132.5!, 23.0!)
        Me.XrLabel5.StylePriority.UseFont = false
        Me.XrLabel5.Text = "UNID. CONTADAS"
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(2.0!, 27.02085!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(156.6667!, 28.50002!)
        Me.XrLabel6.StylePriority.UseFont = false
        Me.XrLabel6.Text = "PRIRORIO"
        '
        'XrBarCode3
        '
        Me.XrBarCode3.Alignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrBarCode3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "INVENTARIOS_ZONAS.IDZONA")})
        Me.XrBarCode3.LocationFloat = New DevExpress.Utils.PointFloat(133.0!, 13.1771!)
        Me.XrBarCode3.Name = "XrBarCode3"
        Me.XrBarCode3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrBarCode3.SizeF = New System.Drawing.SizeF(158.0!, 70.83333!)
        Me.XrBarCode3.StylePriority.UsePadding = false
        Me.XrBarCode3.Symbology = Code128Generator5
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine4, Me.XrLabel7, Me.XrLabel8, Me.XrBarCode4})
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseBorders = false
        Me.XrTableCell7.Text = "XrTableCell7"
        Me.XrTableCell7.Weight = 1.0R
        '
        'XrLine4
        '
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(164.1667!, 115.0!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(72.29169!, 2.0!)
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(5.000015!, 98.92709!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(132.5!, 23.0!)
        Me.XrLabel7.StylePriority.UseFont = false
        Me.XrLabel7.Text = "UNID. CONTADAS"
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(2.0!, 27.02085!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(156.6667!, 28.50002!)
        Me.XrLabel8.StylePriority.UseFont = false
        Me.XrLabel8.Text = "PRIRORIO"
        '
        'XrBarCode4
        '
        Me.XrBarCode4.Alignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrBarCode4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "INVENTARIOS_ZONAS.IDZONA")})
        Me.XrBarCode4.LocationFloat = New DevExpress.Utils.PointFloat(133.0!, 13.1771!)
        Me.XrBarCode4.Name = "XrBarCode4"
        Me.XrBarCode4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrBarCode4.SizeF = New System.Drawing.SizeF(158.0!, 70.83333!)
        Me.XrBarCode4.StylePriority.UsePadding = false
        Me.XrBarCode4.Symbology = Code128Generator6
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell8})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine5, Me.XrLabel9, Me.XrLabel10, Me.XrBarCode5})
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "XrTableCell4"
        Me.XrTableCell4.Weight = 1.0R
        '
        'XrLine5
        '
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(164.1666!, 115.0!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(72.29169!, 2.0!)
        '
        'XrLabel9
        '
        Me.XrLabel9.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 98.92709!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(132.5!, 23.0!)
        Me.XrLabel9.StylePriority.UseFont = false
        Me.XrLabel9.Text = "UNID. CONTADAS"
        '
        'XrLabel10
        '
        Me.XrLabel10.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(1.0!, 23.84375!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(156.6667!, 28.50002!)
        Me.XrLabel10.StylePriority.UseFont = false
        Me.XrLabel10.Text = "PRIRORIO"
        '
        'XrBarCode5
        '
        Me.XrBarCode5.Alignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrBarCode5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "INVENTARIOS_ZONAS.IDZONA")})
        Me.XrBarCode5.LocationFloat = New DevExpress.Utils.PointFloat(133.0!, 13.1771!)
        Me.XrBarCode5.Name = "XrBarCode5"
        Me.XrBarCode5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrBarCode5.SizeF = New System.Drawing.SizeF(158.0!, 70.83333!)
        Me.XrBarCode5.StylePriority.UsePadding = false
        Me.XrBarCode5.Symbology = Code128Generator7
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine6, Me.XrLabel11, Me.XrLabel12, Me.XrBarCode6})
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "XrTableCell5"
        Me.XrTableCell5.Weight = 1.0R
        '
        'XrLine6
        '
        Me.XrLine6.LocationFloat = New DevExpress.Utils.PointFloat(164.1666!, 115.0!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.SizeF = New System.Drawing.SizeF(72.29169!, 2.0!)
        '
        'XrLabel11
        '
        Me.XrLabel11.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 98.92709!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(132.5!, 23.0!)
        Me.XrLabel11.StylePriority.UseFont = false
        Me.XrLabel11.Text = "UNID. CONTADAS"
        '
        'XrLabel12
        '
        Me.XrLabel12.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 23.84375!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(156.6667!, 28.50002!)
        Me.XrLabel12.StylePriority.UseFont = false
        Me.XrLabel12.Text = "PRIRORIO"
        '
        'XrBarCode6
        '
        Me.XrBarCode6.Alignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrBarCode6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "INVENTARIOS_ZONAS.IDZONA")})
        Me.XrBarCode6.LocationFloat = New DevExpress.Utils.PointFloat(133.0!, 13.17708!)
        Me.XrBarCode6.Name = "XrBarCode6"
        Me.XrBarCode6.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrBarCode6.SizeF = New System.Drawing.SizeF(158.0!, 70.83333!)
        Me.XrBarCode6.StylePriority.UsePadding = false
        Me.XrBarCode6.Symbology = Code128Generator8
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine7, Me.XrLabel13, Me.XrLabel14, Me.XrBarCode7})
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Text = "XrTableCell6"
        Me.XrTableCell6.Weight = 1.0R
        '
        'XrLine7
        '
        Me.XrLine7.LocationFloat = New DevExpress.Utils.PointFloat(164.1666!, 115.0!)
        Me.XrLine7.Name = "XrLine7"
        Me.XrLine7.SizeF = New System.Drawing.SizeF(72.29169!, 2.0!)
        '
        'XrLabel13
        '
        Me.XrLabel13.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 98.92709!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(132.5!, 23.0!)
        Me.XrLabel13.StylePriority.UseFont = false
        Me.XrLabel13.Text = "UNID. CONTADAS"
        '
        'XrLabel14
        '
        Me.XrLabel14.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(2.0!, 23.84377!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(156.6667!, 28.50002!)
        Me.XrLabel14.StylePriority.UseFont = false
        Me.XrLabel14.Text = "PRIRORIO"
        '
        'XrBarCode7
        '
        Me.XrBarCode7.Alignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrBarCode7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "INVENTARIOS_ZONAS.IDZONA")})
        Me.XrBarCode7.LocationFloat = New DevExpress.Utils.PointFloat(133.0!, 13.1771!)
        Me.XrBarCode7.Name = "XrBarCode7"
        Me.XrBarCode7.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrBarCode7.SizeF = New System.Drawing.SizeF(158.0!, 70.83333!)
        Me.XrBarCode7.StylePriority.UsePadding = false
        Me.XrBarCode7.Symbology = Code128Generator9
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine8, Me.XrLabel15, Me.XrLabel16, Me.XrBarCode8})
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = "XrTableCell8"
        Me.XrTableCell8.Weight = 1.0R
        '
        'XrLine8
        '
        Me.XrLine8.LocationFloat = New DevExpress.Utils.PointFloat(164.1667!, 115.0!)
        Me.XrLine8.Name = "XrLine8"
        Me.XrLine8.SizeF = New System.Drawing.SizeF(72.29169!, 2.0!)
        '
        'XrLabel15
        '
        Me.XrLabel15.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(5.000015!, 98.92709!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(132.5!, 23.0!)
        Me.XrLabel15.StylePriority.UseFont = false
        Me.XrLabel15.Text = "UNID. CONTADAS"
        '
        'XrLabel16
        '
        Me.XrLabel16.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(2.0!, 23.84375!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(156.6667!, 28.50002!)
        Me.XrLabel16.StylePriority.UseFont = false
        Me.XrLabel16.Text = "PRIRORIO"
        '
        'XrBarCode8
        '
        Me.XrBarCode8.Alignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrBarCode8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "INVENTARIOS_ZONAS.IDZONA")})
        Me.XrBarCode8.LocationFloat = New DevExpress.Utils.PointFloat(133.0!, 13.1771!)
        Me.XrBarCode8.Name = "XrBarCode8"
        Me.XrBarCode8.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrBarCode8.SizeF = New System.Drawing.SizeF(158.0!, 70.83333!)
        Me.XrBarCode8.StylePriority.UsePadding = false
        Me.XrBarCode8.Symbology = Code128Generator10
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell9, Me.XrTableCell10, Me.XrTableCell11, Me.XrTableCell12})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine9, Me.XrLabel17, Me.XrLabel18, Me.XrBarCode9})
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "XrTableCell9"
        Me.XrTableCell9.Weight = 1.0R
        '
        'XrLine9
        '
        Me.XrLine9.LocationFloat = New DevExpress.Utils.PointFloat(164.1666!, 115.0!)
        Me.XrLine9.Name = "XrLine9"
        Me.XrLine9.SizeF = New System.Drawing.SizeF(72.29169!, 2.0!)
        '
        'XrLabel17
        '
        Me.XrLabel17.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 98.92709!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(132.5!, 23.0!)
        Me.XrLabel17.StylePriority.UseFont = false
        Me.XrLabel17.Text = "UNID. CONTADAS"
        '
        'XrLabel18
        '
        Me.XrLabel18.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(1.0!, 23.84375!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(156.6667!, 28.50002!)
        Me.XrLabel18.StylePriority.UseFont = false
        Me.XrLabel18.Text = "PRIRORIO"
        '
        'XrBarCode9
        '
        Me.XrBarCode9.Alignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrBarCode9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "INVENTARIOS_ZONAS.IDZONA")})
        Me.XrBarCode9.LocationFloat = New DevExpress.Utils.PointFloat(133.0!, 13.1771!)
        Me.XrBarCode9.Name = "XrBarCode9"
        Me.XrBarCode9.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrBarCode9.SizeF = New System.Drawing.SizeF(158.0!, 70.83333!)
        Me.XrBarCode9.StylePriority.UsePadding = false
        Me.XrBarCode9.Symbology = Code128Generator11
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine10, Me.XrLabel19, Me.XrLabel20, Me.XrBarCode10})
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = "XrTableCell10"
        Me.XrTableCell10.Weight = 1.0R
        '
        'XrLine10
        '
        Me.XrLine10.LocationFloat = New DevExpress.Utils.PointFloat(164.1666!, 115.0!)
        Me.XrLine10.Name = "XrLine10"
        Me.XrLine10.SizeF = New System.Drawing.SizeF(72.29169!, 2.0!)
        '
        'XrLabel19
        '
        Me.XrLabel19.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 98.92709!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(132.5!, 23.0!)
        Me.XrLabel19.StylePriority.UseFont = false
        Me.XrLabel19.Text = "UNID. CONTADAS"
        '
        'XrLabel20
        '
        Me.XrLabel20.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 23.84375!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(156.6667!, 28.50002!)
        Me.XrLabel20.StylePriority.UseFont = false
        Me.XrLabel20.Text = "PRIRORIO"
        '
        'XrBarCode10
        '
        Me.XrBarCode10.Alignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrBarCode10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "INVENTARIOS_ZONAS.IDZONA")})
        Me.XrBarCode10.LocationFloat = New DevExpress.Utils.PointFloat(133.0!, 13.1771!)
        Me.XrBarCode10.Name = "XrBarCode10"
        Me.XrBarCode10.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrBarCode10.SizeF = New System.Drawing.SizeF(158.0!, 70.83333!)
        Me.XrBarCode10.StylePriority.UsePadding = false
        Me.XrBarCode10.Symbology = Code128Generator12
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine11, Me.XrLabel21, Me.XrLabel22, Me.XrBarCode11})
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = "XrTableCell11"
        Me.XrTableCell11.Weight = 1.0R
        '
        'XrLine11
        '
        Me.XrLine11.LocationFloat = New DevExpress.Utils.PointFloat(164.1666!, 115.0!)
        Me.XrLine11.Name = "XrLine11"
        Me.XrLine11.SizeF = New System.Drawing.SizeF(72.29169!, 2.0!)
        '
        'XrLabel21
        '
        Me.XrLabel21.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 98.92709!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(132.5!, 23.0!)
        Me.XrLabel21.StylePriority.UseFont = false
        Me.XrLabel21.Text = "UNID. CONTADAS"
        '
        'XrLabel22
        '
        Me.XrLabel22.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(2.0!, 23.84375!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(156.6667!, 28.50002!)
        Me.XrLabel22.StylePriority.UseFont = false
        Me.XrLabel22.Text = "PRIRORIO"
        '
        'XrBarCode11
        '
        Me.XrBarCode11.Alignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrBarCode11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "INVENTARIOS_ZONAS.IDZONA")})
        Me.XrBarCode11.LocationFloat = New DevExpress.Utils.PointFloat(133.0!, 13.1771!)
        Me.XrBarCode11.Name = "XrBarCode11"
        Me.XrBarCode11.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrBarCode11.SizeF = New System.Drawing.SizeF(158.0!, 70.83333!)
        Me.XrBarCode11.StylePriority.UsePadding = false
        Me.XrBarCode11.Symbology = Code128Generator13
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine12, Me.XrLabel23, Me.XrLabel24, Me.XrBarCode12})
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = "XrTableCell12"
        Me.XrTableCell12.Weight = 1.0R
        '
        'XrLine12
        '
        Me.XrLine12.LocationFloat = New DevExpress.Utils.PointFloat(164.1667!, 115.0!)
        Me.XrLine12.Name = "XrLine12"
        Me.XrLine12.SizeF = New System.Drawing.SizeF(72.29169!, 2.0!)
        '
        'XrLabel23
        '
        Me.XrLabel23.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(5.000015!, 98.92709!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(132.5!, 23.0!)
        Me.XrLabel23.StylePriority.UseFont = false
        Me.XrLabel23.Text = "UNID. CONTADAS"
        '
        'XrLabel24
        '
        Me.XrLabel24.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(2.0!, 23.84375!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(156.6667!, 28.50002!)
        Me.XrLabel24.StylePriority.UseFont = false
        Me.XrLabel24.Text = "PRIRORIO"
        '
        'XrBarCode12
        '
        Me.XrBarCode12.Alignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrBarCode12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "INVENTARIOS_ZONAS.IDZONA")})
        Me.XrBarCode12.LocationFloat = New DevExpress.Utils.PointFloat(133.0!, 13.1771!)
        Me.XrBarCode12.Name = "XrBarCode12"
        Me.XrBarCode12.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrBarCode12.SizeF = New System.Drawing.SizeF(158.0!, 70.83333!)
        Me.XrBarCode12.StylePriority.UsePadding = false
        Me.XrBarCode12.Symbology = Code128Generator14
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.XrTableCell14, Me.XrTableCell15, Me.XrTableCell16})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel31, Me.XrBarCode16, Me.XrLabel32, Me.XrLine16})
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Text = "XrTableCell13"
        Me.XrTableCell13.Weight = 1.0R
        '
        'XrLabel31
        '
        Me.XrLabel31.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(1.0!, 23.84375!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(156.6667!, 28.50002!)
        Me.XrLabel31.StylePriority.UseFont = false
        Me.XrLabel31.Text = "PRIRORIO"
        '
        'XrBarCode16
        '
        Me.XrBarCode16.Alignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrBarCode16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "INVENTARIOS_ZONAS.IDZONA")})
        Me.XrBarCode16.LocationFloat = New DevExpress.Utils.PointFloat(133.0!, 13.17709!)
        Me.XrBarCode16.Name = "XrBarCode16"
        Me.XrBarCode16.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrBarCode16.SizeF = New System.Drawing.SizeF(158.0!, 70.83333!)
        Me.XrBarCode16.StylePriority.UsePadding = false
        Me.XrBarCode16.Symbology = Code128Generator15
        '
        'XrLabel32
        '
        Me.XrLabel32.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 98.92709!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(132.5!, 23.0!)
        Me.XrLabel32.StylePriority.UseFont = false
        Me.XrLabel32.Text = "UNID. CONTADAS"
        '
        'XrLine16
        '
        Me.XrLine16.LocationFloat = New DevExpress.Utils.PointFloat(164.1666!, 115.0!)
        Me.XrLine16.Name = "XrLine16"
        Me.XrLine16.SizeF = New System.Drawing.SizeF(72.29169!, 2.0!)
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine15, Me.XrLabel29, Me.XrLabel30, Me.XrBarCode15})
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Text = "XrTableCell14"
        Me.XrTableCell14.Weight = 1.0R
        '
        'XrLine15
        '
        Me.XrLine15.LocationFloat = New DevExpress.Utils.PointFloat(164.1666!, 115.0!)
        Me.XrLine15.Name = "XrLine15"
        Me.XrLine15.SizeF = New System.Drawing.SizeF(72.29169!, 2.0!)
        '
        'XrLabel29
        '
        Me.XrLabel29.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 98.92709!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(132.5!, 23.0!)
        Me.XrLabel29.StylePriority.UseFont = false
        Me.XrLabel29.Text = "UNID. CONTADAS"
        '
        'XrLabel30
        '
        Me.XrLabel30.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 23.84375!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(156.6667!, 28.50002!)
        Me.XrLabel30.StylePriority.UseFont = false
        Me.XrLabel30.Text = "PRIRORIO"
        '
        'XrBarCode15
        '
        Me.XrBarCode15.Alignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrBarCode15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "INVENTARIOS_ZONAS.IDZONA")})
        Me.XrBarCode15.LocationFloat = New DevExpress.Utils.PointFloat(133.0!, 13.1771!)
        Me.XrBarCode15.Name = "XrBarCode15"
        Me.XrBarCode15.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrBarCode15.SizeF = New System.Drawing.SizeF(158.0!, 70.83333!)
        Me.XrBarCode15.StylePriority.UsePadding = false
        Me.XrBarCode15.Symbology = Code128Generator16
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine14, Me.XrLabel27, Me.XrLabel28, Me.XrBarCode14})
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Text = "XrTableCell15"
        Me.XrTableCell15.Weight = 1.0R
        '
        'XrLine14
        '
        Me.XrLine14.LocationFloat = New DevExpress.Utils.PointFloat(164.1666!, 115.0!)
        Me.XrLine14.Name = "XrLine14"
        Me.XrLine14.SizeF = New System.Drawing.SizeF(72.29169!, 2.0!)
        '
        'XrLabel27
        '
        Me.XrLabel27.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 98.92709!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(132.5!, 23.0!)
        Me.XrLabel27.StylePriority.UseFont = false
        Me.XrLabel27.Text = "UNID. CONTADAS"
        '
        'XrLabel28
        '
        Me.XrLabel28.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(2.0!, 23.84374!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(156.6667!, 28.50002!)
        Me.XrLabel28.StylePriority.UseFont = false
        Me.XrLabel28.Text = "PRIRORIO"
        '
        'XrBarCode14
        '
        Me.XrBarCode14.Alignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrBarCode14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "INVENTARIOS_ZONAS.IDZONA")})
        Me.XrBarCode14.LocationFloat = New DevExpress.Utils.PointFloat(133.0!, 13.1771!)
        Me.XrBarCode14.Name = "XrBarCode14"
        Me.XrBarCode14.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrBarCode14.SizeF = New System.Drawing.SizeF(158.0!, 70.83333!)
        Me.XrBarCode14.StylePriority.UsePadding = false
        Me.XrBarCode14.Symbology = Code128Generator1
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine13, Me.XrLabel25, Me.XrLabel26, Me.XrBarCode13})
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Text = "XrTableCell16"
        Me.XrTableCell16.Weight = 1.0R
        '
        'XrLine13
        '
        Me.XrLine13.LocationFloat = New DevExpress.Utils.PointFloat(164.1668!, 115.0!)
        Me.XrLine13.Name = "XrLine13"
        Me.XrLine13.SizeF = New System.Drawing.SizeF(72.29169!, 2.0!)
        '
        'XrLabel25
        '
        Me.XrLabel25.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(5.000015!, 98.92709!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(132.5!, 23.0!)
        Me.XrLabel25.StylePriority.UseFont = false
        Me.XrLabel25.Text = "UNID. CONTADAS"
        '
        'XrLabel26
        '
        Me.XrLabel26.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(2.0!, 23.84375!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(156.6667!, 28.50002!)
        Me.XrLabel26.StylePriority.UseFont = false
        Me.XrLabel26.Text = "PRIRORIO"
        '
        'XrBarCode13
        '
        Me.XrBarCode13.Alignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrBarCode13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "INVENTARIOS_ZONAS.IDZONA")})
        Me.XrBarCode13.LocationFloat = New DevExpress.Utils.PointFloat(133.0!, 13.1771!)
        Me.XrBarCode13.Name = "XrBarCode13"
        Me.XrBarCode13.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrBarCode13.SizeF = New System.Drawing.SizeF(158.0!, 70.83333!)
        Me.XrBarCode13.StylePriority.UsePadding = false
        Me.XrBarCode13.Symbology = Code128Generator2
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 14.04167!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 232.7083!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DtInventarios1
        '
        Me.DtInventarios1.DataSetName = "DTInventarios"
        Me.DtInventarios1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "select cast(codigo_producto as '') as codigo_producto"
        Me.SqlSelectCommand1.Connection = Me.SqlConnection1
        '
        'SqlConnection1
        '
        Me.SqlConnection1.ConnectionString = "Data Source=.;Initial Catalog=mb;Integrated Security=True"
        Me.SqlConnection1.FireInfoMessageEventOnUserErrors = false
        '
        'SqlDataAdapter1
        '
        Me.SqlDataAdapter1.SelectCommand = Me.SqlSelectCommand1
        '
        'RPTZona
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.DataMember = "INVENTARIOS_ZONAS"
        Me.DataSource = Me.DtInventarios1
        Me.Landscape = true
        Me.Margins = New System.Drawing.Printing.Margins(26, 28, 14, 233)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "15.1"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DtInventarios1, System.ComponentModel.ISupportInitialize).EndInit
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit

End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents DtInventarios1 As Reportes.Win.DTInventarios
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
   Public WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents SqlDataAdapter1 As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents XrBarCode1 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode2 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode3 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode4 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode5 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode6 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents XrLine7 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode7 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents XrLine8 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode8 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents XrLine9 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode9 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents XrLine10 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode10 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents XrLine11 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode11 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents XrLine12 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode12 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents XrLine15 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode15 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents XrLine14 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode14 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents XrLine13 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode13 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode16 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine16 As DevExpress.XtraReports.UI.XRLine
End Class

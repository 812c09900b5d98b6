<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptResumenVentas
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport designer
    'It can be modified using the XtraReport designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary14 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary15 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary16 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary17 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary18 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary19 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary20 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary21 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.WinControlContainer22 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.WinControlContainer21 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.WinControlContainer20 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.WinControlContainer1 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.WinControlContainer19 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.WinControlContainer18 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.WinControlContainer17 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.WinControlContainer16 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.WinControlContainer15 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.WinControlContainer14 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.WinControlContainer13 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.WinControlContainer11 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.WinControlContainer10 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.WinControlContainer9 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.WinControlContainer8 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.WinControlContainer7 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.WinControlContainer6 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.WinControlContainer5 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.WinControlContainer4 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.WinControlContainer3 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.WinControlContainer2 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlDataAdapter1 = New System.Data.SqlClient.SqlDataAdapter()
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection()
        Me.DtVentas1 = New Reportes.Win.DTVentas()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtVentas1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 66.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.Dpi = 254.0!
        Me.XrTable1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(25.4!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1899.92!, 63.5!)
        Me.XrTable1.StylePriority.UseFont = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell7})
        Me.XrTableRow1.Dpi = 254.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "resumenVentas.fecha_documento", "{0:dd/MM/yyyy}")})
        Me.XrTableCell1.Dpi = 254.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell1.Summary = XrSummary1
        Me.XrTableCell1.Text = "XrTableCell1"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell1.Weight = 0.40106953911602816R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "resumenVentas.tipo_documento")})
        Me.XrTableCell2.Dpi = 254.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        XrSummary2.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell2.Summary = XrSummary2
        Me.XrTableCell2.Text = "XrTableCell2"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell2.Weight = 0.2327874076572693R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "resumenVentas.numero_documento")})
        Me.XrTableCell3.Dpi = 254.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        XrSummary3.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell3.Summary = XrSummary3
        Me.XrTableCell3.Text = "XrTableCell3"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell3.Weight = 0.35795437924742834R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "resumenVentas.cliente")})
        Me.XrTableCell4.Dpi = 254.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        XrSummary4.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell4.Summary = XrSummary4
        Me.XrTableCell4.Text = "XrTableCell4"
        Me.XrTableCell4.Weight = 1.1184827916263331R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "resumenVentas.subtotal")})
        Me.XrTableCell5.Dpi = 254.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        XrSummary5.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell5.Summary = XrSummary5
        Me.XrTableCell5.Text = "XrTableCell5"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell5.Weight = 0.27172457853103066R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "resumenVentas.iva")})
        Me.XrTableCell6.Dpi = 254.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        XrSummary6.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell6.Summary = XrSummary6
        Me.XrTableCell6.Text = "XrTableCell6"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell6.Weight = 0.3089906519109552R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "resumenVentas.total")})
        Me.XrTableCell7.Dpi = 254.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        XrSummary7.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell7.Summary = XrSummary7
        Me.XrTableCell7.Text = "XrTableCell7"
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell7.Weight = 0.3089906519109552R
        '
        'TopMargin
        '
        Me.TopMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.XrPageInfo1, Me.XrTable2, Me.WinControlContainer22, Me.WinControlContainer21, Me.WinControlContainer20, Me.XrLabel9, Me.XrLabel8, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.WinControlContainer1})
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 455.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMargin.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.LineDirection = DevExpress.XtraReports.UI.LineDirection.Slant
        Me.XrLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine1.LineWidth = 3
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(31.75!, 431.2708!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1894.417!, 15.875!)
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Dpi = 254.0!
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(1755.986!, 25.40002!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo1.PageInfo = DevExpress.XtraPrinting.PageInfo.NumberOfTotal
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(169.3334!, 42.545!)
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTable2
        '
        Me.XrTable2.Dpi = 254.0!
        Me.XrTable2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(27.3051!, 365.76!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1898.015!, 63.5!)
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell8, Me.XrTableCell9, Me.XrTableCell10, Me.XrTableCell11, Me.XrTableCell12, Me.XrTableCell13, Me.XrTableCell14})
        Me.XrTableRow2.Dpi = 254.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Dpi = 254.0!
        Me.XrTableCell8.Name = "XrTableCell8"
        XrSummary8.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell8.Summary = XrSummary8
        Me.XrTableCell8.Text = "Fecha Emisión"
        Me.XrTableCell8.Weight = 0.3984609459066293R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Dpi = 254.0!
        Me.XrTableCell9.Name = "XrTableCell9"
        XrSummary9.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell9.Summary = XrSummary9
        Me.XrTableCell9.Text = "Tipo Doc."
        Me.XrTableCell9.Weight = 0.23302104776072333R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Dpi = 254.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        XrSummary10.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell10.Summary = XrSummary10
        Me.XrTableCell10.Text = "Documento"
        Me.XrTableCell10.Weight = 0.3583136495388321R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Dpi = 254.0!
        Me.XrTableCell11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.StylePriority.UseFont = False
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        XrSummary11.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell11.Summary = XrSummary11
        Me.XrTableCell11.Text = "Cliente"
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell11.Weight = 1.1196057572088463R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Dpi = 254.0!
        Me.XrTableCell12.Name = "XrTableCell12"
        XrSummary12.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell12.Summary = XrSummary12
        Me.XrTableCell12.Text = "Sub Total"
        Me.XrTableCell12.Weight = 0.27199738837282733R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Dpi = 254.0!
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        XrSummary13.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell13.Summary = XrSummary13
        Me.XrTableCell13.Text = "IVA"
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell13.Weight = 0.30930060560607087R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Dpi = 254.0!
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.StylePriority.UseTextAlignment = False
        XrSummary14.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell14.Summary = XrSummary14
        Me.XrTableCell14.Text = "Total"
        Me.XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell14.Weight = 0.30930060560607087R
        '
        'WinControlContainer22
        '
        Me.WinControlContainer22.Dpi = 254.0!
        Me.WinControlContainer22.DrawMethod = DevExpress.XtraReports.UI.WinControlDrawMethod.UseWMPaint
        Me.WinControlContainer22.ImageType = DevExpress.XtraReports.UI.WinControlImageType.Metafile
        Me.WinControlContainer22.LocationFloat = New DevExpress.Utils.PointFloat(12.06509!, 289.56!)
        Me.WinControlContainer22.Name = "WinControlContainer22"
        Me.WinControlContainer22.PrintMode = DevExpress.XtraReports.UI.WinControlPrintMode.[Default]
        Me.WinControlContainer22.SizeF = New System.Drawing.SizeF(124.46!, 35.56!)
        Me.WinControlContainer22.WinControl = Me.LabelControl22
        '
        'LabelControl22
        '
        Me.LabelControl22.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl22.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl22.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl22.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl22.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl22.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl22.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl22.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl22.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl22.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl22.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl22.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl22.TabIndex = 20
        Me.LabelControl22.Text = "Sucursal :"
        Me.LabelControl22.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'WinControlContainer21
        '
        Me.WinControlContainer21.Dpi = 254.0!
        Me.WinControlContainer21.DrawMethod = DevExpress.XtraReports.UI.WinControlDrawMethod.UseWMPaint
        Me.WinControlContainer21.ImageType = DevExpress.XtraReports.UI.WinControlImageType.Metafile
        Me.WinControlContainer21.LocationFloat = New DevExpress.Utils.PointFloat(1054.206!, 231.1401!)
        Me.WinControlContainer21.Name = "WinControlContainer21"
        Me.WinControlContainer21.PrintMode = DevExpress.XtraReports.UI.WinControlPrintMode.[Default]
        Me.WinControlContainer21.SizeF = New System.Drawing.SizeF(91.43994!, 35.56001!)
        Me.WinControlContainer21.WinControl = Me.LabelControl21
        '
        'LabelControl21
        '
        Me.LabelControl21.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl21.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl21.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl21.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl21.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl21.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl21.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl21.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl21.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl21.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl21.TabIndex = 19
        Me.LabelControl21.Text = "Hasta :"
        Me.LabelControl21.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'WinControlContainer20
        '
        Me.WinControlContainer20.Dpi = 254.0!
        Me.WinControlContainer20.DrawMethod = DevExpress.XtraReports.UI.WinControlDrawMethod.UseWMPaint
        Me.WinControlContainer20.ImageType = DevExpress.XtraReports.UI.WinControlImageType.Metafile
        Me.WinControlContainer20.LocationFloat = New DevExpress.Utils.PointFloat(520.065!, 231.1401!)
        Me.WinControlContainer20.Name = "WinControlContainer20"
        Me.WinControlContainer20.PrintMode = DevExpress.XtraReports.UI.WinControlPrintMode.[Default]
        Me.WinControlContainer20.SizeF = New System.Drawing.SizeF(99.06!, 35.56001!)
        Me.WinControlContainer20.WinControl = Me.LabelControl20
        '
        'LabelControl20
        '
        Me.LabelControl20.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl20.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl20.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl20.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl20.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl20.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl20.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl20.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl20.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl20.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl20.TabIndex = 4
        Me.LabelControl20.Text = "Desde :"
        Me.LabelControl20.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'XrLabel9
        '
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "resumenVentas.fecha_inicio", "{0:dd/MM/yyyy}")})
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(619.125!, 231.1401!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(254.0!, 58.42!)
        Me.XrLabel9.StylePriority.UseFont = False
        XrSummary15.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel9.Summary = XrSummary15
        Me.XrLabel9.Text = "XrLabel9"
        '
        'XrLabel8
        '
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "resumenVentas.fecha_fin", "{0:dd/MM/yyyy}")})
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(1145.646!, 231.1401!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(254.0!, 58.42!)
        Me.XrLabel8.StylePriority.UseFont = False
        XrSummary16.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel8.Summary = XrSummary16
        Me.XrLabel8.Text = "XrLabel8"
        '
        'XrLabel7
        '
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "resumenVentas.sucursal")})
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(136.5251!, 289.56!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(254.0!, 58.42001!)
        Me.XrLabel7.StylePriority.UseFont = False
        XrSummary17.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary17.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel7.Summary = XrSummary17
        Me.XrLabel7.Text = "[sucursal]"
        '
        'XrLabel6
        '
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "resumenVentas.empresa_ruc")})
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(25.4!, 83.82003!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(254.0!, 58.42001!)
        Me.XrLabel6.StylePriority.UseFont = False
        XrSummary18.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary18.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel6.Summary = XrSummary18
        Me.XrLabel6.Text = "XrLabel6"
        '
        'XrLabel5
        '
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "resumenVentas.empresa")})
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(25.4!, 25.40002!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(254.0!, 58.42!)
        Me.XrLabel5.StylePriority.UseFont = False
        XrSummary19.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary19.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel5.Summary = XrSummary19
        Me.XrLabel5.Text = "XrLabel5"
        '
        'WinControlContainer1
        '
        Me.WinControlContainer1.Dpi = 254.0!
        Me.WinControlContainer1.DrawMethod = DevExpress.XtraReports.UI.WinControlDrawMethod.UseWMPaint
        Me.WinControlContainer1.ImageType = DevExpress.XtraReports.UI.WinControlImageType.Metafile
        Me.WinControlContainer1.LocationFloat = New DevExpress.Utils.PointFloat(582.0834!, 98.95423!)
        Me.WinControlContainer1.Name = "WinControlContainer1"
        Me.WinControlContainer1.PrintMode = DevExpress.XtraReports.UI.WinControlPrintMode.[Default]
        Me.WinControlContainer1.SizeF = New System.Drawing.SizeF(786.0!, 82.0!)
        Me.WinControlContainer1.WinControl = Me.LabelControl1
        '
        'LabelControl1
        '
        Me.LabelControl1.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl1.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl1.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl1.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl1.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl1.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl1.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(297, 31)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "RESUMEN DE VENTAS"
        Me.LabelControl1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'BottomMargin
        '
        Me.BottomMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine2, Me.XrLabel3, Me.WinControlContainer19, Me.WinControlContainer18, Me.WinControlContainer17, Me.WinControlContainer16, Me.WinControlContainer15, Me.WinControlContainer14, Me.WinControlContainer13, Me.WinControlContainer11, Me.WinControlContainer10, Me.WinControlContainer9, Me.WinControlContainer8, Me.WinControlContainer7, Me.WinControlContainer6, Me.WinControlContainer5, Me.WinControlContainer4, Me.WinControlContainer3, Me.WinControlContainer2, Me.XrLabel1})
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BottomMargin.HeightF = 717.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        Me.BottomMargin.StylePriority.UseFont = False
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 254.0!
        Me.XrLine2.LineDirection = DevExpress.XtraReports.UI.LineDirection.Slant
        Me.XrLine2.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine2.LineWidth = 3
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(31.75!, 9.525016!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(1894.417!, 15.875!)
        '
        'XrLabel3
        '
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "resumenVentas.total")})
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(397.2982!, 37.99421!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(284.4801!, 58.41999!)
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        XrSummary20.FormatString = "{0:#.00}"
        XrSummary20.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary20.Running = DevExpress.XtraReports.UI.SummaryRunning.Page
        Me.XrLabel3.Summary = XrSummary20
        Me.XrLabel3.Text = "XrLabel1"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'WinControlContainer19
        '
        Me.WinControlContainer19.Dpi = 254.0!
        Me.WinControlContainer19.DrawMethod = DevExpress.XtraReports.UI.WinControlDrawMethod.UseWMPaint
        Me.WinControlContainer19.ImageType = DevExpress.XtraReports.UI.WinControlImageType.Metafile
        Me.WinControlContainer19.LocationFloat = New DevExpress.Utils.PointFloat(859.8958!, 617.8409!)
        Me.WinControlContainer19.Name = "WinControlContainer19"
        Me.WinControlContainer19.PrintMode = DevExpress.XtraReports.UI.WinControlPrintMode.[Default]
        Me.WinControlContainer19.SizeF = New System.Drawing.SizeF(154.94!, 35.56!)
        Me.WinControlContainer19.WinControl = Me.LabelControl19
        '
        'LabelControl19
        '
        Me.LabelControl19.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl19.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl19.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl19.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl19.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl19.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl19.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl19.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl19.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl19.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl19.TabIndex = 18
        Me.LabelControl19.Text = "Contabilidad"
        Me.LabelControl19.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'WinControlContainer18
        '
        Me.WinControlContainer18.Dpi = 254.0!
        Me.WinControlContainer18.DrawMethod = DevExpress.XtraReports.UI.WinControlDrawMethod.UseWMPaint
        Me.WinControlContainer18.ImageType = DevExpress.XtraReports.UI.WinControlImageType.Metafile
        Me.WinControlContainer18.LocationFloat = New DevExpress.Utils.PointFloat(788.4581!, 582.2809!)
        Me.WinControlContainer18.Name = "WinControlContainer18"
        Me.WinControlContainer18.PrintMode = DevExpress.XtraReports.UI.WinControlPrintMode.[Default]
        Me.WinControlContainer18.SizeF = New System.Drawing.SizeF(284.48!, 35.56!)
        Me.WinControlContainer18.WinControl = Me.LabelControl18
        '
        'LabelControl18
        '
        Me.LabelControl18.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl18.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl18.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl18.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl18.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl18.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl18.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl18.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl18.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl18.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(108, 13)
        Me.LabelControl18.TabIndex = 17
        Me.LabelControl18.Text = "__________________"
        Me.LabelControl18.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'WinControlContainer17
        '
        Me.WinControlContainer17.Dpi = 254.0!
        Me.WinControlContainer17.DrawMethod = DevExpress.XtraReports.UI.WinControlDrawMethod.UseWMPaint
        Me.WinControlContainer17.ImageType = DevExpress.XtraReports.UI.WinControlImageType.Metafile
        Me.WinControlContainer17.LocationFloat = New DevExpress.Utils.PointFloat(1361.863!, 518.7809!)
        Me.WinControlContainer17.Name = "WinControlContainer17"
        Me.WinControlContainer17.PrintMode = DevExpress.XtraReports.UI.WinControlPrintMode.[Default]
        Me.WinControlContainer17.SizeF = New System.Drawing.SizeF(195.58!, 35.56!)
        Me.WinControlContainer17.WinControl = Me.LabelControl17
        '
        'LabelControl17
        '
        Me.LabelControl17.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl17.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl17.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl17.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl17.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl17.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl17.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl17.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl17.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl17.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(74, 13)
        Me.LabelControl17.TabIndex = 16
        Me.LabelControl17.Text = "Superv. Ventas"
        Me.LabelControl17.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'WinControlContainer16
        '
        Me.WinControlContainer16.Dpi = 254.0!
        Me.WinControlContainer16.DrawMethod = DevExpress.XtraReports.UI.WinControlDrawMethod.UseWMPaint
        Me.WinControlContainer16.ImageType = DevExpress.XtraReports.UI.WinControlImageType.Metafile
        Me.WinControlContainer16.LocationFloat = New DevExpress.Utils.PointFloat(1311.593!, 483.2209!)
        Me.WinControlContainer16.Name = "WinControlContainer16"
        Me.WinControlContainer16.PrintMode = DevExpress.XtraReports.UI.WinControlPrintMode.[Default]
        Me.WinControlContainer16.SizeF = New System.Drawing.SizeF(284.48!, 35.56!)
        Me.WinControlContainer16.WinControl = Me.LabelControl16
        '
        'LabelControl16
        '
        Me.LabelControl16.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl16.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl16.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl16.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl16.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl16.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl16.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl16.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl16.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl16.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(108, 13)
        Me.LabelControl16.TabIndex = 15
        Me.LabelControl16.Text = "__________________"
        Me.LabelControl16.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'WinControlContainer15
        '
        Me.WinControlContainer15.Dpi = 254.0!
        Me.WinControlContainer15.DrawMethod = DevExpress.XtraReports.UI.WinControlDrawMethod.UseWMPaint
        Me.WinControlContainer15.ImageType = DevExpress.XtraReports.UI.WinControlImageType.Metafile
        Me.WinControlContainer15.LocationFloat = New DevExpress.Utils.PointFloat(355.3882!, 518.7809!)
        Me.WinControlContainer15.Name = "WinControlContainer15"
        Me.WinControlContainer15.PrintMode = DevExpress.XtraReports.UI.WinControlPrintMode.[Default]
        Me.WinControlContainer15.SizeF = New System.Drawing.SizeF(121.92!, 35.56!)
        Me.WinControlContainer15.WinControl = Me.LabelControl15
        '
        'LabelControl15
        '
        Me.LabelControl15.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl15.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl15.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl15.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl15.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl15.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl15.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl15.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl15.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl15.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl15.TabIndex = 14
        Me.LabelControl15.Text = "Vendedor"
        Me.LabelControl15.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'WinControlContainer14
        '
        Me.WinControlContainer14.Dpi = 254.0!
        Me.WinControlContainer14.DrawMethod = DevExpress.XtraReports.UI.WinControlDrawMethod.UseWMPaint
        Me.WinControlContainer14.ImageType = DevExpress.XtraReports.UI.WinControlImageType.Metafile
        Me.WinControlContainer14.LocationFloat = New DevExpress.Utils.PointFloat(203.2!, 48.26003!)
        Me.WinControlContainer14.Name = "WinControlContainer14"
        Me.WinControlContainer14.PrintMode = DevExpress.XtraReports.UI.WinControlPrintMode.[Default]
        Me.WinControlContainer14.SizeF = New System.Drawing.SizeF(177.8!, 35.56!)
        Me.WinControlContainer14.WinControl = Me.LabelControl14
        '
        'LabelControl14
        '
        Me.LabelControl14.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl14.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl14.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl14.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl14.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl14.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl14.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl14.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl14.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl14.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl14.TabIndex = 13
        Me.LabelControl14.Text = "Total ventas :"
        Me.LabelControl14.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'WinControlContainer13
        '
        Me.WinControlContainer13.Dpi = 254.0!
        Me.WinControlContainer13.DrawMethod = DevExpress.XtraReports.UI.WinControlDrawMethod.UseWMPaint
        Me.WinControlContainer13.ImageType = DevExpress.XtraReports.UI.WinControlImageType.Metafile
        Me.WinControlContainer13.LocationFloat = New DevExpress.Utils.PointFloat(279.4!, 483.2209!)
        Me.WinControlContainer13.Name = "WinControlContainer13"
        Me.WinControlContainer13.PrintMode = DevExpress.XtraReports.UI.WinControlPrintMode.[Default]
        Me.WinControlContainer13.SizeF = New System.Drawing.SizeF(284.48!, 35.56!)
        Me.WinControlContainer13.WinControl = Me.LabelControl13
        '
        'LabelControl13
        '
        Me.LabelControl13.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl13.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl13.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl13.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl13.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl13.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl13.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl13.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl13.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(108, 13)
        Me.LabelControl13.TabIndex = 12
        Me.LabelControl13.Text = "__________________"
        Me.LabelControl13.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'WinControlContainer11
        '
        Me.WinControlContainer11.Dpi = 254.0!
        Me.WinControlContainer11.DrawMethod = DevExpress.XtraReports.UI.WinControlDrawMethod.UseWMPaint
        Me.WinControlContainer11.ImageType = DevExpress.XtraReports.UI.WinControlImageType.Metafile
        Me.WinControlContainer11.LocationFloat = New DevExpress.Utils.PointFloat(397.2984!, 310.4091!)
        Me.WinControlContainer11.Name = "WinControlContainer11"
        Me.WinControlContainer11.PrintMode = DevExpress.XtraReports.UI.WinControlPrintMode.[Default]
        Me.WinControlContainer11.SizeF = New System.Drawing.SizeF(284.4799!, 35.56!)
        Me.WinControlContainer11.WinControl = Me.LabelControl11
        '
        'LabelControl11
        '
        Me.LabelControl11.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl11.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl11.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl11.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl11.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl11.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl11.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl11.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl11.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(108, 13)
        Me.LabelControl11.TabIndex = 10
        Me.LabelControl11.Text = "__________________"
        Me.LabelControl11.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'WinControlContainer10
        '
        Me.WinControlContainer10.Dpi = 254.0!
        Me.WinControlContainer10.DrawMethod = DevExpress.XtraReports.UI.WinControlDrawMethod.UseWMPaint
        Me.WinControlContainer10.ImageType = DevExpress.XtraReports.UI.WinControlImageType.Metafile
        Me.WinControlContainer10.LocationFloat = New DevExpress.Utils.PointFloat(271.78!, 310.4091!)
        Me.WinControlContainer10.Name = "WinControlContainer10"
        Me.WinControlContainer10.PrintMode = DevExpress.XtraReports.UI.WinControlPrintMode.[Default]
        Me.WinControlContainer10.SizeF = New System.Drawing.SizeF(106.68!, 35.56!)
        Me.WinControlContainer10.WinControl = Me.LabelControl10
        '
        'LabelControl10
        '
        Me.LabelControl10.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl10.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl10.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl10.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl10.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl10.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl10.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl10.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl10.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl10.TabIndex = 9
        Me.LabelControl10.Text = "Gastos :"
        Me.LabelControl10.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'WinControlContainer9
        '
        Me.WinControlContainer9.Dpi = 254.0!
        Me.WinControlContainer9.DrawMethod = DevExpress.XtraReports.UI.WinControlDrawMethod.UseWMPaint
        Me.WinControlContainer9.ImageType = DevExpress.XtraReports.UI.WinControlImageType.Metafile
        Me.WinControlContainer9.LocationFloat = New DevExpress.Utils.PointFloat(397.2984!, 376.6609!)
        Me.WinControlContainer9.Name = "WinControlContainer9"
        Me.WinControlContainer9.PrintMode = DevExpress.XtraReports.UI.WinControlPrintMode.[Default]
        Me.WinControlContainer9.SizeF = New System.Drawing.SizeF(284.4799!, 35.56!)
        Me.WinControlContainer9.WinControl = Me.LabelControl9
        '
        'LabelControl9
        '
        Me.LabelControl9.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl9.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl9.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl9.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl9.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl9.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl9.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl9.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl9.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(108, 13)
        Me.LabelControl9.TabIndex = 8
        Me.LabelControl9.Text = "__________________"
        Me.LabelControl9.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'WinControlContainer8
        '
        Me.WinControlContainer8.Dpi = 254.0!
        Me.WinControlContainer8.DrawMethod = DevExpress.XtraReports.UI.WinControlDrawMethod.UseWMPaint
        Me.WinControlContainer8.ImageType = DevExpress.XtraReports.UI.WinControlImageType.Metafile
        Me.WinControlContainer8.LocationFloat = New DevExpress.Utils.PointFloat(109.22!, 376.6609!)
        Me.WinControlContainer8.Name = "WinControlContainer8"
        Me.WinControlContainer8.PrintMode = DevExpress.XtraReports.UI.WinControlPrintMode.[Default]
        Me.WinControlContainer8.SizeF = New System.Drawing.SizeF(269.24!, 35.56!)
        Me.WinControlContainer8.WinControl = Me.LabelControl8
        '
        'LabelControl8
        '
        Me.LabelControl8.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl8.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl8.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl8.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl8.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl8.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl8.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl8.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl8.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(102, 13)
        Me.LabelControl8.TabIndex = 7
        Me.LabelControl8.Text = "Pendiente de Cobro :"
        Me.LabelControl8.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'WinControlContainer7
        '
        Me.WinControlContainer7.Dpi = 254.0!
        Me.WinControlContainer7.DrawMethod = DevExpress.XtraReports.UI.WinControlDrawMethod.UseWMPaint
        Me.WinControlContainer7.ImageType = DevExpress.XtraReports.UI.WinControlImageType.Metafile
        Me.WinControlContainer7.LocationFloat = New DevExpress.Utils.PointFloat(397.2984!, 243.3108!)
        Me.WinControlContainer7.Name = "WinControlContainer7"
        Me.WinControlContainer7.PrintMode = DevExpress.XtraReports.UI.WinControlPrintMode.[Default]
        Me.WinControlContainer7.SizeF = New System.Drawing.SizeF(284.4799!, 35.56001!)
        Me.WinControlContainer7.WinControl = Me.LabelControl7
        '
        'LabelControl7
        '
        Me.LabelControl7.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl7.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl7.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl7.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl7.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl7.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl7.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl7.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl7.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(108, 13)
        Me.LabelControl7.TabIndex = 6
        Me.LabelControl7.Text = "__________________"
        Me.LabelControl7.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'WinControlContainer6
        '
        Me.WinControlContainer6.Dpi = 254.0!
        Me.WinControlContainer6.DrawMethod = DevExpress.XtraReports.UI.WinControlDrawMethod.UseWMPaint
        Me.WinControlContainer6.ImageType = DevExpress.XtraReports.UI.WinControlImageType.Metafile
        Me.WinControlContainer6.LocationFloat = New DevExpress.Utils.PointFloat(25.4!, 243.3108!)
        Me.WinControlContainer6.Name = "WinControlContainer6"
        Me.WinControlContainer6.PrintMode = DevExpress.XtraReports.UI.WinControlPrintMode.[Default]
        Me.WinControlContainer6.SizeF = New System.Drawing.SizeF(353.06!, 35.56001!)
        Me.WinControlContainer6.WinControl = Me.LabelControl6
        '
        'LabelControl6
        '
        Me.LabelControl6.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl6.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl6.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl6.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl6.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl6.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl6.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl6.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl6.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(133, 13)
        Me.LabelControl6.TabIndex = 5
        Me.LabelControl6.Text = "Total Deposito en efectivo :"
        Me.LabelControl6.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'WinControlContainer5
        '
        Me.WinControlContainer5.Dpi = 254.0!
        Me.WinControlContainer5.DrawMethod = DevExpress.XtraReports.UI.WinControlDrawMethod.UseWMPaint
        Me.WinControlContainer5.ImageType = DevExpress.XtraReports.UI.WinControlImageType.Metafile
        Me.WinControlContainer5.LocationFloat = New DevExpress.Utils.PointFloat(397.2984!, 179.9167!)
        Me.WinControlContainer5.Name = "WinControlContainer5"
        Me.WinControlContainer5.PrintMode = DevExpress.XtraReports.UI.WinControlPrintMode.[Default]
        Me.WinControlContainer5.SizeF = New System.Drawing.SizeF(284.4799!, 35.56001!)
        Me.WinControlContainer5.WinControl = Me.LabelControl5
        '
        'LabelControl5
        '
        Me.LabelControl5.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl5.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl5.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl5.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl5.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl5.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl5.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl5.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl5.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(108, 13)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "__________________"
        Me.LabelControl5.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'WinControlContainer4
        '
        Me.WinControlContainer4.Dpi = 254.0!
        Me.WinControlContainer4.DrawMethod = DevExpress.XtraReports.UI.WinControlDrawMethod.UseWMPaint
        Me.WinControlContainer4.ImageType = DevExpress.XtraReports.UI.WinControlImageType.Metafile
        Me.WinControlContainer4.LocationFloat = New DevExpress.Utils.PointFloat(397.2982!, 111.125!)
        Me.WinControlContainer4.Name = "WinControlContainer4"
        Me.WinControlContainer4.PrintMode = DevExpress.XtraReports.UI.WinControlPrintMode.[Default]
        Me.WinControlContainer4.SizeF = New System.Drawing.SizeF(284.48!, 35.56!)
        Me.WinControlContainer4.WinControl = Me.LabelControl4
        '
        'LabelControl4
        '
        Me.LabelControl4.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl4.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl4.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl4.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl4.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl4.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl4.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl4.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl4.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(108, 13)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "__________________"
        Me.LabelControl4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'WinControlContainer3
        '
        Me.WinControlContainer3.Dpi = 254.0!
        Me.WinControlContainer3.DrawMethod = DevExpress.XtraReports.UI.WinControlDrawMethod.UseWMPaint
        Me.WinControlContainer3.ImageType = DevExpress.XtraReports.UI.WinControlImageType.Metafile
        Me.WinControlContainer3.LocationFloat = New DevExpress.Utils.PointFloat(25.4!, 179.9167!)
        Me.WinControlContainer3.Name = "WinControlContainer3"
        Me.WinControlContainer3.PrintMode = DevExpress.XtraReports.UI.WinControlPrintMode.[Default]
        Me.WinControlContainer3.SizeF = New System.Drawing.SizeF(355.6!, 35.56001!)
        Me.WinControlContainer3.WinControl = Me.LabelControl3
        '
        'LabelControl3
        '
        Me.LabelControl3.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl3.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl3.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl3.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl3.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl3.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl3.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl3.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl3.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(134, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Total Deposito en cheques :"
        Me.LabelControl3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'WinControlContainer2
        '
        Me.WinControlContainer2.Dpi = 254.0!
        Me.WinControlContainer2.DrawMethod = DevExpress.XtraReports.UI.WinControlDrawMethod.UseWMPaint
        Me.WinControlContainer2.ImageType = DevExpress.XtraReports.UI.WinControlImageType.Metafile
        Me.WinControlContainer2.LocationFloat = New DevExpress.Utils.PointFloat(144.78!, 111.125!)
        Me.WinControlContainer2.Name = "WinControlContainer2"
        Me.WinControlContainer2.PrintMode = DevExpress.XtraReports.UI.WinControlPrintMode.[Default]
        Me.WinControlContainer2.SizeF = New System.Drawing.SizeF(233.68!, 35.56!)
        Me.WinControlContainer2.WinControl = Me.LabelControl2
        '
        'LabelControl2
        '
        Me.LabelControl2.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl2.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl2.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl2.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl2.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl2.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl2.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl2.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(88, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Total Depositado :"
        Me.LabelControl2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "resumenVentas.total")})
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(1729.634!, 37.99421!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(195.6854!, 58.42!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        XrSummary21.FormatString = "{0:#.00}"
        XrSummary21.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary21.Running = DevExpress.XtraReports.UI.SummaryRunning.Page
        Me.XrLabel1.Summary = XrSummary21
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'SqlSelectCommand1
        '
        '
        'SqlInsertCommand1
        '
        '
        'SqlUpdateCommand1
        '
        '
        'SqlDeleteCommand1
        '
        '
        'SqlDataAdapter1
        '
        Me.SqlDataAdapter1.DeleteCommand = Me.SqlDeleteCommand1
        Me.SqlDataAdapter1.InsertCommand = Me.SqlInsertCommand1
        Me.SqlDataAdapter1.SelectCommand = Me.SqlSelectCommand1
        Me.SqlDataAdapter1.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlConnection1
        '
        Me.SqlConnection1.ConnectionString = "Data Source=.;Initial Catalog=mb;Integrated Security=True"
        Me.SqlConnection1.FireInfoMessageEventOnUserErrors = False
        '
        'DtVentas1
        '
        Me.DtVentas1.DataSetName = "DTVentas"
        Me.DtVentas1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rptResumenVentas
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.DataAdapter = Me.SqlDataAdapter1
        Me.DataMember = "resumenVentas"
        Me.DataSource = Me.DtVentas1
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(103, 64, 455, 717)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.SnapGridSize = 31.75!
        Me.Version = "10.1"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtVentas1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents WinControlContainer1 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDataAdapter1 As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DtVentas1 As Reportes.Win.DTVentas
    Friend WithEvents WinControlContainer19 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WinControlContainer18 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WinControlContainer17 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WinControlContainer16 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WinControlContainer15 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WinControlContainer14 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WinControlContainer13 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WinControlContainer11 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WinControlContainer10 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WinControlContainer9 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WinControlContainer8 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WinControlContainer7 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WinControlContainer6 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WinControlContainer5 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WinControlContainer4 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WinControlContainer3 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WinControlContainer2 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents WinControlContainer22 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WinControlContainer21 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WinControlContainer20 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Public WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProformaPELSANEX
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProformaPELSANEX))
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary14 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary16 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary17 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary18 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary19 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary20 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary21 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary22 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary15 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary23 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary24 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary25 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary26 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary27 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary28 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary29 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary30 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary31 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.WinControlContainer3 = New DevExpress.XtraReports.UI.WinControlContainer()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection()
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlDataAdapter1 = New System.Data.SqlClient.SqlDataAdapter()
        Me.DT_Logistica1 = New Reportes.Win.DT_Logistica()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DT_Logistica1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.HeightF = 15.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(51.04167!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(648.6248!, 13.54167!)
        Me.XrTable1.StylePriority.UseFont = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell15, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell11, Me.XrTableCell12, Me.XrTableCell13})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PROFORMA_PROVEEDOR.idsolicitud")})
        Me.XrTableCell15.Name = "XrTableCell15"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell15.Summary = XrSummary1
        Me.XrTableCell15.Text = "XrTableCell15"
        Me.XrTableCell15.Weight = 0.29997986744981142R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PROFORMA_PROVEEDOR.secuencia")})
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        XrSummary2.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell2.Summary = XrSummary2
        Me.XrTableCell2.Text = "XrTableCell2"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell2.Weight = 0.11208219782895923R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PROFORMA_PROVEEDOR.codigo_producto")})
        Me.XrTableCell3.Name = "XrTableCell3"
        XrSummary9.Func = DevExpress.XtraReports.UI.SummaryFunc.DMin
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell3.Summary = XrSummary9
        Me.XrTableCell3.Text = "XrTableCell3"
        Me.XrTableCell3.Weight = 0.39252464625947209R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PROFORMA_PROVEEDOR.producto")})
        Me.XrTableCell11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.StylePriority.UseFont = False
        XrSummary10.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell11.Summary = XrSummary10
        Me.XrTableCell11.Text = "XrTableCell11"
        Me.XrTableCell11.Weight = 1.3860093737981749R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PROFORMA_PROVEEDOR.cantidad")})
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.StylePriority.UseTextAlignment = False
        XrSummary11.FormatString = "{0}"
        XrSummary11.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell12.Summary = XrSummary11
        Me.XrTableCell12.Text = "XrTableCell12"
        Me.XrTableCell12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell12.Weight = 0.4769709432582023R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PROFORMA_PROVEEDOR.unidad_medida")})
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        XrSummary12.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell13.Summary = XrSummary12
        Me.XrTableCell13.Text = "XrTableCell13"
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell13.Weight = 0.33243297140538003R
        '
        'TopMargin
        '
        Me.TopMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.WinControlContainer3})
        Me.TopMargin.HeightF = 123.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'WinControlContainer3
        '
        Me.WinControlContainer3.DrawMethod = DevExpress.XtraReports.UI.WinControlDrawMethod.[Default]
        Me.WinControlContainer3.ImageType = DevExpress.XtraReports.UI.WinControlImageType.Metafile
        Me.WinControlContainer3.LocationFloat = New DevExpress.Utils.PointFloat(9.999998!, 10.00001!)
        Me.WinControlContainer3.Name = "WinControlContainer3"
        Me.WinControlContainer3.PrintMode = DevExpress.XtraReports.UI.WinControlPrintMode.[Default]
        Me.WinControlContainer3.SizeF = New System.Drawing.SizeF(150.6667!, 96.33333!)
        Me.WinControlContainer3.WinControl = Me.PictureEdit1
        '
        'PictureEdit1
        '
        Me.PictureEdit1.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.PictureEdit1.EditValue = My.Resources.Resources.logo_pelsanex
        Me.PictureEdit1.Location = New System.Drawing.Point(0, 0)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.[Default]
        Me.PictureEdit1.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.PictureEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.PictureEdit1.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.PictureEdit1.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.PictureEdit1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.PictureEdit1.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.PictureEdit1.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.PictureEdit1.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.PictureEdit1.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.PictureEdit1.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.PictureEdit1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.PictureEdit1.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.PictureEdit1.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.PictureEdit1.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.PictureEdit1.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.PictureEdit1.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.PictureEdit1.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.PictureEdit1.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.PictureEdit1.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.PictureEdit1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.PictureEdit1.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.PictureEdit1.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.PictureEdit1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.PictureEdit1.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.PictureEdit1.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.PictureEdit1.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.PictureEdit1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.PictureEdit1.Properties.PictureAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.PictureEdit1.Properties.PictureStoreMode = DevExpress.XtraEditors.Controls.PictureStoreMode.[Default]
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(145, 92)
        Me.PictureEdit1.TabIndex = 2
        Me.PictureEdit1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'XrTable2
        '
        Me.XrTable2.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.XrTable2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(51.04167!, 204.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(648.6249!, 25.0!)
        Me.XrTable2.StylePriority.UseBackColor = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell9})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Name = "XrTableCell4"
        XrSummary13.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell4.Summary = XrSummary13
        Me.XrTableCell4.Text = "Documento"
        Me.XrTableCell4.Weight = 0.38609907849131064R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Name = "XrTableCell5"
        XrSummary14.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell5.Summary = XrSummary14
        Me.XrTableCell5.Text = "Item"
        Me.XrTableCell5.Weight = 0.14425924033212617R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Name = "XrTableCell6"
        XrSummary16.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell6.Summary = XrSummary16
        Me.XrTableCell6.Text = "Código"
        Me.XrTableCell6.Weight = 0.50521199089085831R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Name = "XrTableCell7"
        XrSummary17.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary17.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell7.Summary = XrSummary17
        Me.XrTableCell7.Text = "Descripción"
        Me.XrTableCell7.Weight = 1.7839099430002432R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Name = "XrTableCell8"
        XrSummary18.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary18.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell8.Summary = XrSummary18
        Me.XrTableCell8.Text = "Cant. Solicitada"
        Me.XrTableCell8.Weight = 0.6139003020485928R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Name = "XrTableCell9"
        XrSummary19.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary19.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell9.Summary = XrSummary19
        Me.XrTableCell9.Text = "UME"
        Me.XrTableCell9.Weight = 0.42787005558843133R
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(15.8998!, 123.375!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(271.25!, 23.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        XrSummary20.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary20.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel4.Summary = XrSummary20
        Me.XrLabel4.Text = "Agradecemos  se sirva cotizar lo siguiente:"
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(15.89979!, 100.375!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(159.375!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        XrSummary21.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary21.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel3.Summary = XrSummary21
        Me.XrLabel3.Text = "Estimado Proveedor"
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(174.6666!, 27.99997!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(322.9167!, 23.00002!)
        Me.XrLabel2.StylePriority.UseFont = False
        XrSummary22.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary22.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel2.Summary = XrSummary22
        Me.XrLabel2.Text = "SOLICITUD DE PROFORMA N° "
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PROFORMA_PROVEEDOR.idproforma")})
        Me.XrLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(475.4583!, 27.99998!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(230.2084!, 25.00003!)
        Me.XrLabel1.StylePriority.UseFont = False
        XrSummary23.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary23.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel1.Summary = XrSummary23
        Me.XrLabel1.Text = "XrLabel1"
        '
        'BottomMargin
        '
        Me.BottomMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel19, Me.XrPageInfo1, Me.XrLabel18, Me.XrLabel17})
        Me.BottomMargin.HeightF = 74.99992!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel19
        '
        Me.XrLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.XrLabel19.ForeColor = System.Drawing.Color.Silver
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(627.7917!, 6.00001!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(53.53925!, 23.0!)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseForeColor = False
        XrSummary24.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary24.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel19.Summary = XrSummary24
        Me.XrLabel19.Text = "Pagina"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.XrPageInfo1.ForeColor = System.Drawing.Color.Silver
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(681.3309!, 6.00001!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.PageInfo = DevExpress.XtraPrinting.PageInfo.NumberOfTotal
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(69.79169!, 23.0!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseForeColor = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel18
        '
        Me.XrLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.XrLabel18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(15.89979!, 28.99996!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(519.5978!, 22.99999!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseForeColor = False
        XrSummary25.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary25.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel18.Summary = XrSummary25
        Me.XrLabel18.Text = "Av. Principal 100 - Ciudad Ejemplo,  Tlf: (000) 555-0100"
        '
        'XrLabel17
        '
        Me.XrLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.XrLabel17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(15.8998!, 6.00001!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(519.5978!, 23.0!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseForeColor = False
        XrSummary26.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary26.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel17.Summary = XrSummary26
        Me.XrLabel17.Text = "Compañía Modelo E.I.R.L. - RUC: 20000000000"
        '
        'SqlConnection1
        '
        Me.SqlConnection1.ConnectionString = "Data Source=.;Initial Catalog=mb;Persist Security Info=True;User ID=sa"
        Me.SqlConnection1.FireInfoMessageEventOnUserErrors = False
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = resources.GetString("SqlSelectCommand1.CommandText")
        Me.SqlSelectCommand1.Connection = Me.SqlConnection1
        '
        'SqlDataAdapter1
        '
        Me.SqlDataAdapter1.DeleteCommand = Me.SqlDeleteCommand1
        Me.SqlDataAdapter1.SelectCommand = Me.SqlSelectCommand1
        Me.SqlDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("proveedor", "proveedor"), New System.Data.Common.DataColumnMapping("idproforma", "idproforma"), New System.Data.Common.DataColumnMapping("fecha_envio_proforma", "fecha_envio_proforma"), New System.Data.Common.DataColumnMapping("fecha_recepcion_proforma", "fecha_recepcion_proforma"), New System.Data.Common.DataColumnMapping("condiciones_pago", "condiciones_pago"), New System.Data.Common.DataColumnMapping("moneda", "moneda"), New System.Data.Common.DataColumnMapping("deadline", "deadline"), New System.Data.Common.DataColumnMapping("forma_pago", "forma_pago"), New System.Data.Common.DataColumnMapping("codigo_producto", "codigo_producto"), New System.Data.Common.DataColumnMapping("cantidad", "cantidad"), New System.Data.Common.DataColumnMapping("fecha_entrega", "fecha_entrega"), New System.Data.Common.DataColumnMapping("obs", "obs"), New System.Data.Common.DataColumnMapping("codigo_compra", "codigo_compra"), New System.Data.Common.DataColumnMapping("idsolicitud", "idsolicitud"), New System.Data.Common.DataColumnMapping("producto", "producto"), New System.Data.Common.DataColumnMapping("condicion_pago", "condicion_pago"), New System.Data.Common.DataColumnMapping("item", "item"), New System.Data.Common.DataColumnMapping("codigo_producto1", "codigo_producto1"), New System.Data.Common.DataColumnMapping("producto1", "producto1"), New System.Data.Common.DataColumnMapping("unidad_medida", "unidad_medida"), New System.Data.Common.DataColumnMapping("lugar_entrega", "lugar_entrega")})})
        Me.SqlDataAdapter1.UpdateCommand = Me.SqlUpdateCommand1
        '
        'DT_Logistica1
        '
        Me.DT_Logistica1.DataSetName = "DT_Logistica"
        Me.DT_Logistica1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'XrLabel16
        '
        Me.XrLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(51.04167!, 488.0833!)
        Me.XrLabel16.Multiline = True
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(318.75!, 73.12503!)
        Me.XrLabel16.StylePriority.UseFont = False
        XrSummary3.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel16.Summary = XrSummary3
        Me.XrLabel16.Text = "Atentamente," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AREA DE COMPRAS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
    "PELSANEX" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'XrLabel15
        '
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PROFORMA_PROVEEDOR.correo_solicitante")})
        Me.XrLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(210.4167!, 352.5417!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(347.9975!, 22.99997!)
        Me.XrLabel15.StylePriority.UseFont = False
        XrSummary4.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel15.Summary = XrSummary4
        Me.XrLabel15.Text = "XrLabel15"
        '
        'XrLabel14
        '
        Me.XrLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(51.04167!, 352.5417!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(159.375!, 23.0!)
        Me.XrLabel14.StylePriority.UseFont = False
        XrSummary5.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel14.Summary = XrSummary5
        Me.XrLabel14.Text = "Por correo electrónico: "
        '
        'XrLabel13
        '
        Me.XrLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(51.04167!, 309.3333!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(255.2083!, 23.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        XrSummary6.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel13.Summary = XrSummary6
        Me.XrLabel13.Text = "ENVIO DE PROPUESTA"
        '
        'XrLabel12
        '
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PROFORMA_PROVEEDOR.lugar_entrega")})
        Me.XrLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(238.5834!, 224.5416!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(136.4584!, 23.0!)
        Me.XrLabel12.StylePriority.UseFont = False
        XrSummary7.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel12.Summary = XrSummary7
        Me.XrLabel12.Text = "XrLabel12"
        '
        'XrLabel11
        '
        Me.XrLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(73.95832!, 224.5416!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(136.4584!, 23.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        XrSummary8.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel11.Summary = XrSummary8
        Me.XrLabel11.Text = "• Lugar de Entrega:"
        '
        'XrLabel10
        '
        Me.XrLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(73.95832!, 246.5416!)
        Me.XrLabel10.Multiline = True
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(532.9584!, 41.79169!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        XrSummary29.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary29.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel10.Summary = XrSummary29
        Me.XrLabel10.Text = "• Especificar detalladamente marca del producto. (si aplicara)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Indicar cuenta bancaria BCP" & _
    ", BBVA o Cuenta interbancaria." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel9
        '
        Me.XrLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(73.95832!, 186.4583!)
        Me.XrLabel9.Multiline = True
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(257.125!, 40.08333!)
        Me.XrLabel9.StylePriority.UseFont = False
        XrSummary30.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary30.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel9.Summary = XrSummary30
        Me.XrLabel9.Text = "• Forma de Pago:           Crédito" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "• Tiempo de Entrega:     Inmediata" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(40.13288!, 138.5!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(290.9505!, 23.00001!)
        Me.XrLabel8.StylePriority.UseFont = False
        XrSummary15.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel8.Summary = XrSummary15
        Me.XrLabel8.Text = "CONDICIONES  A CONSIDERAR:"
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(40.1329!, 46.54166!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(51.04168!, 23.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        XrSummary31.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary31.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel7.Summary = XrSummary31
        Me.XrLabel7.Text = "Hasta :"
        '
        'XrLabel6
        '
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "PROFORMA_PROVEEDOR.deadline")})
        Me.XrLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(91.17458!, 45.54164!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(84.10021!, 23.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        XrSummary27.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary27.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel6.Summary = XrSummary27
        Me.XrLabel6.Text = "XrLabel6"
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(28.67455!, 10.00001!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(290.9505!, 23.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        XrSummary28.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary28.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel5.Summary = XrSummary28
        Me.XrLabel5.Text = "PLAZO PARA RECEPCIÓN DE OFERTAS:"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel5, Me.XrLabel6, Me.XrLabel7, Me.XrLabel8, Me.XrLabel9, Me.XrLabel10, Me.XrLabel11, Me.XrLabel12, Me.XrLabel13, Me.XrLabel14, Me.XrLabel15, Me.XrLabel16})
        Me.ReportFooter.HeightF = 611.0!
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2, Me.XrLabel4, Me.XrLabel3, Me.XrLabel1, Me.XrLabel2})
        Me.ReportHeader.HeightF = 229.0!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        '
        'ProformaPELSANEX
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportFooter, Me.ReportHeader})
        Me.DataMember = "PROFORMA_PROVEEDOR"
        Me.DataSource = Me.DT_Logistica1
        Me.Margins = New System.Drawing.Printing.Margins(38, 34, 123, 75)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptsSource = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "private void PageFooter_AfterPrint(object sender, System.EventArgs e) {" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Version = "10.1"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DT_Logistica1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDataAdapter1 As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DT_Logistica1 As Reportes.Win.DT_Logistica
    Friend WithEvents WinControlContainer3 As DevExpress.XtraReports.UI.WinControlContainer
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
End Class

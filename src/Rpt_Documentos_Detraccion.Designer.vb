<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rpt_Documentos_Detraccion
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.  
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rpt_Documentos_Detraccion))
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
        Dim XrSummary22 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary23 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary24 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary25 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary26 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary27 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary28 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary29 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary30 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary31 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary32 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary33 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary34 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary35 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary36 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary37 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary38 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary39 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary40 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary41 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary42 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary43 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary44 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary45 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary46 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary47 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary48 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary49 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary50 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary51 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary52 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary53 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary54 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary55 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary56 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary57 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary58 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary59 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection()
        Me.SqlDataAdapter1 = New System.Data.SqlClient.SqlDataAdapter()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fecha_fin = New DevExpress.XtraReports.Parameters.Parameter()
        Me.XrPageInfo3 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fecha_inicio = New DevExpress.XtraReports.Parameters.Parameter()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeaderProyecto = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooterProyecto = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDetracDolaresProyecto = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.txtPorcDetracSolesProyecto = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtPorcDetracDolaresProyecto = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTotalDolaresProyecto = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTotalSolesProyecto = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDetracSolesProyecto = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader3 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter3 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTotalSolesProveedor = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDetracDolaresProveedor = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtPorcDetracSolesProveedor = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.txtPorcDetracDolaresProveedor = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTotalDolaresProveedor = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDetracSolesProveedor = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter4 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.txtPorcDetracMoneda = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDetracMoneda = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.txtTotalMoneda = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel47 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTotalSolesGeneral = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtPorcDetracSolesGeneral = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDetracDolaresGeneral = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDetracSolesGeneral = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtPorcDetracDolaresGeneral = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTotalDolaresGeneral = New DevExpress.XtraReports.UI.XRLabel()
        Me.DT_Cuentas_Por_Pagar1 = New Reportes.Win.DT_Cuentas_Por_Pagar()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DT_Cuentas_Por_Pagar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 40.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable1.Dpi = 254.0!
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(445.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1355.0!, 40.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell10, Me.XrTableCell11, Me.XrTableCell16, Me.XrTableCell17, Me.XrTableCell6, Me.XrTableCell18, Me.XrTableCell2, Me.XrTableCell20})
        Me.XrTableRow2.Dpi = 254.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.StylePriority.UseBorders = False
        Me.XrTableRow2.Weight = 132.0R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.doc")})
        Me.XrTableCell10.Dpi = 254.0!
        Me.XrTableCell10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 254.0!)
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.StylePriority.UsePadding = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell10.Summary = XrSummary1
        Me.XrTableCell10.Text = "XrTableCell10"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell10.Weight = 0.277925639251573R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.fecha", "{0:dd-MM-yyyy}")})
        Me.XrTableCell11.Dpi = 254.0!
        Me.XrTableCell11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 254.0!)
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.StylePriority.UseFont = False
        Me.XrTableCell11.StylePriority.UsePadding = False
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        XrSummary2.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell11.Summary = XrSummary2
        Me.XrTableCell11.Text = "[fecha]"
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell11.Weight = 0.18528377628827733R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.total", "{0:n}")})
        Me.XrTableCell16.Dpi = 254.0!
        Me.XrTableCell16.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.StylePriority.UseFont = False
        Me.XrTableCell16.StylePriority.UsePadding = False
        Me.XrTableCell16.StylePriority.UseTextAlignment = False
        XrSummary3.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell16.Summary = XrSummary3
        Me.XrTableCell16.Text = "XrTableCell16"
        Me.XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell16.Weight = 0.24483927795765115R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.detraccion", "{0:n}")})
        Me.XrTableCell17.Dpi = 254.0!
        Me.XrTableCell17.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.StylePriority.UseFont = False
        Me.XrTableCell17.StylePriority.UsePadding = False
        Me.XrTableCell17.StylePriority.UseTextAlignment = False
        XrSummary4.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell17.Summary = XrSummary4
        Me.XrTableCell17.Text = "XrTableCell17"
        Me.XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell17.Weight = 0.24417764951483684R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.porcentaje_detraccion", "{0:0.00%}")})
        Me.XrTableCell6.Dpi = 254.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.StylePriority.UsePadding = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        XrSummary5.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell6.Summary = XrSummary5
        Me.XrTableCell6.Text = "XrTableCell6"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell6.Weight = 0.18594551114770325R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.neto_pagar", "{0:n}")})
        Me.XrTableCell18.Dpi = 254.0!
        Me.XrTableCell18.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrTableCell18.StylePriority.UseBorders = False
        Me.XrTableCell18.StylePriority.UseFont = False
        Me.XrTableCell18.StylePriority.UsePadding = False
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        XrSummary6.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell18.Summary = XrSummary6
        Me.XrTableCell18.Text = "[neto_pagar]"
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell18.Weight = 0.24483927801837396R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.estado")})
        Me.XrTableCell2.Dpi = 254.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 254.0!)
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UsePadding = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        XrSummary7.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell2.Summary = XrSummary7
        Me.XrTableCell2.Text = "[estado]"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell2.Weight = 0.2249876185862406R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.fecha_cancelacion", "{0:dd-MM-yyyy}")})
        Me.XrTableCell20.Dpi = 254.0!
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 254.0!)
        Me.XrTableCell20.StylePriority.UseBorders = False
        Me.XrTableCell20.StylePriority.UsePadding = False
        Me.XrTableCell20.StylePriority.UseTextAlignment = False
        XrSummary8.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell20.Summary = XrSummary8
        Me.XrTableCell20.Text = "XrTableCell20"
        Me.XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell20.Weight = 0.1852835964197466R
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 150.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMargin.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 150.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = resources.GetString("SqlSelectCommand1.CommandText")
        Me.SqlSelectCommand1.Connection = Me.SqlConnection1
        '
        'SqlConnection1
        '
        Me.SqlConnection1.ConnectionString = "Data Source=.;Initial Catalog=mb;Integrated Security=True"
        Me.SqlConnection1.FireInfoMessageEventOnUserErrors = False
        '
        'SqlDataAdapter1
        '
        Me.SqlDataAdapter1.SelectCommand = Me.SqlSelectCommand1
        Me.SqlDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("proyecto", "proyecto"), New System.Data.Common.DataColumnMapping("persona", "persona"), New System.Data.Common.DataColumnMapping("doc", "doc"), New System.Data.Common.DataColumnMapping("mon", "mon"), New System.Data.Common.DataColumnMapping("estado", "estado"), New System.Data.Common.DataColumnMapping("fecha", "fecha"), New System.Data.Common.DataColumnMapping("idproyecto", "idproyecto"), New System.Data.Common.DataColumnMapping("idpersona", "idpersona"), New System.Data.Common.DataColumnMapping("empresa", "empresa"), New System.Data.Common.DataColumnMapping("ruc", "ruc"), New System.Data.Common.DataColumnMapping("total_dolares", "total_dolares"), New System.Data.Common.DataColumnMapping("total_soles", "total_soles"), New System.Data.Common.DataColumnMapping("detraccion_dolares", "detraccion_dolares"), New System.Data.Common.DataColumnMapping("detraccion_soles", "detraccion_soles"), New System.Data.Common.DataColumnMapping("total", "total"), New System.Data.Common.DataColumnMapping("detraccion", "detraccion"), New System.Data.Common.DataColumnMapping("neto_pagar", "neto_pagar"), New System.Data.Common.DataColumnMapping("porcentaje_detraccion", "porcentaje_detraccion"), New System.Data.Common.DataColumnMapping("fecha_cancelacion", "fecha_cancelacion"), New System.Data.Common.DataColumnMapping("codigo_moneda", "codigo_moneda")})})
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel35, Me.XrPageInfo3, Me.XrPageInfo1, Me.XrTable7, Me.XrLabel34, Me.XrLabel2, Me.XrLabel4, Me.XrLabel1, Me.XrLabel32, Me.XrLabel33, Me.XrLabel6})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.HeightF = 251.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        Me.PageHeader.PrintOn = DevExpress.XtraReports.UI.PrintOnPages.NotWithReportHeader
        '
        'XrLabel35
        '
        Me.XrLabel35.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding(Me.fecha_fin, "Text", "{0:dd-MM-yyyy}")})
        Me.XrLabel35.Dpi = 254.0!
        Me.XrLabel35.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(978.1226!, 143.631!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(146.0!, 40.0!)
        Me.XrLabel35.StylePriority.UseFont = False
        XrSummary9.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel35.Summary = XrSummary9
        Me.XrLabel35.Text = "[Parameters.fecha_fin]"
        '
        'fecha_fin
        '
        Me.fecha_fin.Name = "fecha_fin"
        Me.fecha_fin.Value = New Date(CType(0, Long))
        Me.fecha_fin.Visible = False
        '
        'XrPageInfo3
        '
        Me.XrPageInfo3.Dpi = 254.0!
        Me.XrPageInfo3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo3.Format = "{0:dd-MM-yyyy   hh:mm tt}"
        Me.XrPageInfo3.LocationFloat = New DevExpress.Utils.PointFloat(1536.0!, 39.99998!)
        Me.XrPageInfo3.Name = "XrPageInfo3"
        Me.XrPageInfo3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo3.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo3.SizeF = New System.Drawing.SizeF(265.0!, 40.0!)
        Me.XrPageInfo3.StylePriority.UseFont = False
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Dpi = 254.0!
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.Format = "Pág. {0} de {1}"
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(1536.0!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo1.PageInfo = DevExpress.XtraPrinting.PageInfo.NumberOfTotal
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(265.0!, 40.0!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        '
        'XrTable7
        '
        Me.XrTable7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable7.Dpi = 254.0!
        Me.XrTable7.LocationFloat = New DevExpress.Utils.PointFloat(445.0!, 210.0!)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow13})
        Me.XrTable7.SizeF = New System.Drawing.SizeF(1355.0!, 41.0!)
        Me.XrTable7.StylePriority.UseBorders = False
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell30, Me.XrTableCell31, Me.XrTableCell33, Me.XrTableCell34, Me.XrTableCell4, Me.XrTableCell35, Me.XrTableCell1, Me.XrTableCell19})
        Me.XrTableRow13.Dpi = 254.0!
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Weight = 132.0R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell30.BorderWidth = 1.0!
        Me.XrTableCell30.Dpi = 254.0!
        Me.XrTableCell30.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.StylePriority.UseBorders = False
        Me.XrTableCell30.StylePriority.UseBorderWidth = False
        Me.XrTableCell30.StylePriority.UseFont = False
        Me.XrTableCell30.StylePriority.UseTextAlignment = False
        XrSummary10.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell30.Summary = XrSummary10
        Me.XrTableCell30.Text = "Documento"
        Me.XrTableCell30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell30.Weight = 0.2513858811510517R
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell31.BorderWidth = 1.0!
        Me.XrTableCell31.Dpi = 254.0!
        Me.XrTableCell31.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.StylePriority.UseBorders = False
        Me.XrTableCell31.StylePriority.UseBorderWidth = False
        Me.XrTableCell31.StylePriority.UseFont = False
        Me.XrTableCell31.StylePriority.UseTextAlignment = False
        XrSummary11.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell31.Summary = XrSummary11
        Me.XrTableCell31.Text = "Fecha"
        Me.XrTableCell31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell31.Weight = 0.16759059776904292R
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell33.BorderWidth = 1.0!
        Me.XrTableCell33.Dpi = 254.0!
        Me.XrTableCell33.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.StylePriority.UseBorders = False
        Me.XrTableCell33.StylePriority.UseBorderWidth = False
        Me.XrTableCell33.StylePriority.UseFont = False
        Me.XrTableCell33.StylePriority.UseTextAlignment = False
        XrSummary12.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell33.Summary = XrSummary12
        Me.XrTableCell33.Text = "Monto Total"
        Me.XrTableCell33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell33.Weight = 0.22145902738346R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell34.BorderWidth = 1.0!
        Me.XrTableCell34.Dpi = 254.0!
        Me.XrTableCell34.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.StylePriority.UseBorders = False
        Me.XrTableCell34.StylePriority.UseBorderWidth = False
        Me.XrTableCell34.StylePriority.UseFont = False
        Me.XrTableCell34.StylePriority.UseTextAlignment = False
        XrSummary13.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell34.Summary = XrSummary13
        Me.XrTableCell34.Text = "Detrac."
        Me.XrTableCell34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell34.Weight = 0.22145902367822518R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell4.Dpi = 254.0!
        Me.XrTableCell4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.StylePriority.UseFont = False
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        XrSummary14.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell4.Summary = XrSummary14
        Me.XrTableCell4.Text = "% Detrac."
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell4.Weight = 0.16759060244792945R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell35.BorderWidth = 1.0!
        Me.XrTableCell35.Dpi = 254.0!
        Me.XrTableCell35.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.StylePriority.UseBorders = False
        Me.XrTableCell35.StylePriority.UseBorderWidth = False
        Me.XrTableCell35.StylePriority.UseFont = False
        Me.XrTableCell35.StylePriority.UseTextAlignment = False
        XrSummary15.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell35.Summary = XrSummary15
        Me.XrTableCell35.Text = "Neto a Pagar S/."
        Me.XrTableCell35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell35.Weight = 0.2214590034452248R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.Dpi = 254.0!
        Me.XrTableCell1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        XrSummary16.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell1.Summary = XrSummary16
        Me.XrTableCell1.Text = "Estado"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell1.Weight = 0.20350288384823545R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell19.Dpi = 254.0!
        Me.XrTableCell19.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.StylePriority.UseBorders = False
        Me.XrTableCell19.StylePriority.UseFont = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        XrSummary17.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary17.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrTableCell19.Summary = XrSummary17
        Me.XrTableCell19.Text = "F. Canc."
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell19.Weight = 0.16759059591897613R
        '
        'XrLabel34
        '
        Me.XrLabel34.Dpi = 254.0!
        Me.XrLabel34.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(925.1226!, 143.631!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(53.0!, 40.0!)
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.StylePriority.UseTextAlignment = False
        XrSummary18.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary18.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel34.Summary = XrSummary18
        Me.XrLabel34.Text = "Al :"
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.ruc")})
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(79.00027!, 39.99998!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(1427.111!, 40.0!)
        XrSummary19.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary19.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel2.Summary = XrSummary19
        Me.XrLabel2.Text = "XrLabel2"
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 39.99998!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(79.0!, 40.0!)
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        XrSummary20.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary20.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel4.Summary = XrSummary20
        Me.XrLabel4.Text = "RUC :"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.empresa")})
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(1506.111!, 40.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        XrSummary21.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary21.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel1.Summary = XrSummary21
        Me.XrLabel1.Text = "[empresa]"
        '
        'XrLabel32
        '
        Me.XrLabel32.Dpi = 254.0!
        Me.XrLabel32.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(691.2073!, 143.631!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(66.0!, 40.0!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        XrSummary22.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary22.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel32.Summary = XrSummary22
        Me.XrLabel32.Text = "Del :"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel33
        '
        Me.XrLabel33.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding(Me.fecha_inicio, "Text", "{0:dd-MM-yyyy}")})
        Me.XrLabel33.Dpi = 254.0!
        Me.XrLabel33.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(757.2076!, 143.631!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(146.0!, 40.0!)
        Me.XrLabel33.StylePriority.UseFont = False
        XrSummary23.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary23.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel33.Summary = XrSummary23
        Me.XrLabel33.Text = "XrLabel33"
        '
        'fecha_inicio
        '
        Me.fecha_inicio.Name = "fecha_inicio"
        Me.fecha_inicio.Value = New Date(CType(0, Long))
        Me.fecha_inicio.Visible = False
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(788.705!, 103.631!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(379.8802!, 39.99999!)
        Me.XrLabel6.StylePriority.UseFont = False
        XrSummary24.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary24.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel6.Summary = XrSummary24
        Me.XrLabel6.Text = "DETRACIONES"
        '
        'GroupHeaderProyecto
        '
        Me.GroupHeaderProyecto.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel39})
        Me.GroupHeaderProyecto.Dpi = 254.0!
        Me.GroupHeaderProyecto.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("idproyecto", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeaderProyecto.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.None
        Me.GroupHeaderProyecto.HeightF = 54.77083!
        Me.GroupHeaderProyecto.Level = 2
        Me.GroupHeaderProyecto.Name = "GroupHeaderProyecto"
        Me.GroupHeaderProyecto.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        '
        'XrLabel39
        '
        Me.XrLabel39.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.proyecto")})
        Me.XrLabel39.Dpi = 254.0!
        Me.XrLabel39.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(1801.0!, 54.77083!)
        Me.XrLabel39.StylePriority.UseFont = False
        XrSummary25.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary25.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel39.Summary = XrSummary25
        Me.XrLabel39.Text = "XrLabel39"
        '
        'GroupFooterProyecto
        '
        Me.GroupFooterProyecto.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel10, Me.txtDetracDolaresProyecto, Me.XrLabel37, Me.XrLine3, Me.txtPorcDetracSolesProyecto, Me.txtPorcDetracDolaresProyecto, Me.txtTotalDolaresProyecto, Me.XrLabel27, Me.txtTotalSolesProyecto, Me.txtDetracSolesProyecto})
        Me.GroupFooterProyecto.Dpi = 254.0!
        Me.GroupFooterProyecto.GroupUnion = DevExpress.XtraReports.UI.GroupFooterUnion.None
        Me.GroupFooterProyecto.HeightF = 200.0!
        Me.GroupFooterProyecto.Level = 2
        Me.GroupFooterProyecto.Name = "GroupFooterProyecto"
        Me.GroupFooterProyecto.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        '
        'XrLabel10
        '
        Me.XrLabel10.Dpi = 254.0!
        Me.XrLabel10.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(445.0!, 97.77084!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(312.2074!, 41.00002!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        XrSummary26.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary26.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel10.Summary = XrSummary26
        Me.XrLabel10.Text = "Total Proyecto US$ :"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtDetracDolaresProyecto
        '
        Me.txtDetracDolaresProyecto.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDetracDolaresProyecto.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.detraccion_dolares")})
        Me.txtDetracDolaresProyecto.Dpi = 254.0!
        Me.txtDetracDolaresProyecto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtDetracDolaresProyecto.LocationFloat = New DevExpress.Utils.PointFloat(980.0002!, 97.77084!)
        Me.txtDetracDolaresProyecto.Name = "txtDetracDolaresProyecto"
        Me.txtDetracDolaresProyecto.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtDetracDolaresProyecto.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.txtDetracDolaresProyecto.StylePriority.UseBorders = False
        Me.txtDetracDolaresProyecto.StylePriority.UseFont = False
        Me.txtDetracDolaresProyecto.StylePriority.UsePadding = False
        Me.txtDetracDolaresProyecto.StylePriority.UseTextAlignment = False
        XrSummary27.FormatString = "{0:n}"
        XrSummary27.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary27.IgnoreNullValues = True
        XrSummary27.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtDetracDolaresProyecto.Summary = XrSummary27
        Me.txtDetracDolaresProyecto.Text = "[detraccion_dolares]"
        Me.txtDetracDolaresProyecto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel37
        '
        Me.XrLabel37.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel37.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.neto_pagar")})
        Me.XrLabel37.Dpi = 254.0!
        Me.XrLabel37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(1305.0!, 36.33919!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.XrLabel37.StylePriority.UseBorders = False
        Me.XrLabel37.StylePriority.UseFont = False
        Me.XrLabel37.StylePriority.UsePadding = False
        Me.XrLabel37.StylePriority.UseTextAlignment = False
        XrSummary28.FormatString = "{0:n}"
        XrSummary28.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary28.IgnoreNullValues = True
        XrSummary28.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel37.Summary = XrSummary28
        Me.XrLabel37.Text = "XrLabel37"
        Me.XrLabel37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine3
        '
        Me.XrLine3.Dpi = 254.0!
        Me.XrLine3.LineDirection = DevExpress.XtraReports.UI.LineDirection.Slant
        Me.XrLine3.LineStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.XrLine3.LineWidth = 3
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(444.9998!, 160.7709!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(1355.0!, 26.0!)
        '
        'txtPorcDetracSolesProyecto
        '
        Me.txtPorcDetracSolesProyecto.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtPorcDetracSolesProyecto.CanGrow = False
        Me.txtPorcDetracSolesProyecto.Dpi = 254.0!
        Me.txtPorcDetracSolesProyecto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtPorcDetracSolesProyecto.LocationFloat = New DevExpress.Utils.PointFloat(1165.0!, 36.33919!)
        Me.txtPorcDetracSolesProyecto.Multiline = True
        Me.txtPorcDetracSolesProyecto.Name = "txtPorcDetracSolesProyecto"
        Me.txtPorcDetracSolesProyecto.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtPorcDetracSolesProyecto.SizeF = New System.Drawing.SizeF(139.9996!, 41.0!)
        Me.txtPorcDetracSolesProyecto.StylePriority.UseBorders = False
        Me.txtPorcDetracSolesProyecto.StylePriority.UseFont = False
        Me.txtPorcDetracSolesProyecto.StylePriority.UsePadding = False
        Me.txtPorcDetracSolesProyecto.StylePriority.UseTextAlignment = False
        XrSummary29.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary29.IgnoreNullValues = True
        XrSummary29.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.txtPorcDetracSolesProyecto.Summary = XrSummary29
        Me.txtPorcDetracSolesProyecto.Text = ControlChars.NewLine
        Me.txtPorcDetracSolesProyecto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtPorcDetracDolaresProyecto
        '
        Me.txtPorcDetracDolaresProyecto.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtPorcDetracDolaresProyecto.CanGrow = False
        Me.txtPorcDetracDolaresProyecto.Dpi = 254.0!
        Me.txtPorcDetracDolaresProyecto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtPorcDetracDolaresProyecto.LocationFloat = New DevExpress.Utils.PointFloat(1165.0!, 97.77084!)
        Me.txtPorcDetracDolaresProyecto.Name = "txtPorcDetracDolaresProyecto"
        Me.txtPorcDetracDolaresProyecto.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtPorcDetracDolaresProyecto.SizeF = New System.Drawing.SizeF(140.0!, 41.0!)
        Me.txtPorcDetracDolaresProyecto.StylePriority.UseBorders = False
        Me.txtPorcDetracDolaresProyecto.StylePriority.UseFont = False
        Me.txtPorcDetracDolaresProyecto.StylePriority.UsePadding = False
        Me.txtPorcDetracDolaresProyecto.StylePriority.UseTextAlignment = False
        XrSummary30.FormatString = "{0:0.00%}"
        XrSummary30.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary30.IgnoreNullValues = True
        XrSummary30.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.txtPorcDetracDolaresProyecto.Summary = XrSummary30
        Me.txtPorcDetracDolaresProyecto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtTotalDolaresProyecto
        '
        Me.txtTotalDolaresProyecto.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtTotalDolaresProyecto.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.total_dolares")})
        Me.txtTotalDolaresProyecto.Dpi = 254.0!
        Me.txtTotalDolaresProyecto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtTotalDolaresProyecto.LocationFloat = New DevExpress.Utils.PointFloat(794.9999!, 97.77084!)
        Me.txtTotalDolaresProyecto.Name = "txtTotalDolaresProyecto"
        Me.txtTotalDolaresProyecto.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtTotalDolaresProyecto.SizeF = New System.Drawing.SizeF(184.9998!, 41.00001!)
        Me.txtTotalDolaresProyecto.StylePriority.UseBorders = False
        Me.txtTotalDolaresProyecto.StylePriority.UseFont = False
        Me.txtTotalDolaresProyecto.StylePriority.UsePadding = False
        Me.txtTotalDolaresProyecto.StylePriority.UseTextAlignment = False
        XrSummary31.FormatString = "{0:n}"
        XrSummary31.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary31.IgnoreNullValues = True
        XrSummary31.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtTotalDolaresProyecto.Summary = XrSummary31
        Me.txtTotalDolaresProyecto.Text = "[total_dolares]"
        Me.txtTotalDolaresProyecto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel27
        '
        Me.XrLabel27.Dpi = 254.0!
        Me.XrLabel27.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(445.0!, 36.33919!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(312.2074!, 40.99999!)
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        XrSummary32.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary32.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel27.Summary = XrSummary32
        Me.XrLabel27.Text = "Total Proyecto S/. :"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtTotalSolesProyecto
        '
        Me.txtTotalSolesProyecto.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtTotalSolesProyecto.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.total_soles")})
        Me.txtTotalSolesProyecto.Dpi = 254.0!
        Me.txtTotalSolesProyecto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtTotalSolesProyecto.LocationFloat = New DevExpress.Utils.PointFloat(795.0002!, 36.33919!)
        Me.txtTotalSolesProyecto.Name = "txtTotalSolesProyecto"
        Me.txtTotalSolesProyecto.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtTotalSolesProyecto.SizeF = New System.Drawing.SizeF(185.0002!, 41.0!)
        Me.txtTotalSolesProyecto.StylePriority.UseBorders = False
        Me.txtTotalSolesProyecto.StylePriority.UseFont = False
        Me.txtTotalSolesProyecto.StylePriority.UsePadding = False
        Me.txtTotalSolesProyecto.StylePriority.UseTextAlignment = False
        XrSummary33.FormatString = "{0:n}"
        XrSummary33.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary33.IgnoreNullValues = True
        XrSummary33.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtTotalSolesProyecto.Summary = XrSummary33
        Me.txtTotalSolesProyecto.Text = "[total_soles]"
        Me.txtTotalSolesProyecto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtDetracSolesProyecto
        '
        Me.txtDetracSolesProyecto.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDetracSolesProyecto.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.detraccion_soles")})
        Me.txtDetracSolesProyecto.Dpi = 254.0!
        Me.txtDetracSolesProyecto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtDetracSolesProyecto.LocationFloat = New DevExpress.Utils.PointFloat(980.0004!, 36.33919!)
        Me.txtDetracSolesProyecto.Name = "txtDetracSolesProyecto"
        Me.txtDetracSolesProyecto.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtDetracSolesProyecto.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.txtDetracSolesProyecto.StylePriority.UseBorders = False
        Me.txtDetracSolesProyecto.StylePriority.UseFont = False
        Me.txtDetracSolesProyecto.StylePriority.UsePadding = False
        Me.txtDetracSolesProyecto.StylePriority.UseTextAlignment = False
        XrSummary34.FormatString = "{0:n}"
        XrSummary34.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary34.IgnoreNullValues = True
        XrSummary34.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtDetracSolesProyecto.Summary = XrSummary34
        Me.txtDetracSolesProyecto.Text = "[detraccion_soles]"
        Me.txtDetracSolesProyecto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel5})
        Me.GroupHeader3.Dpi = 254.0!
        Me.GroupHeader3.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("idpersona", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader3.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.WithFirstDetail
        Me.GroupHeader3.HeightF = 48.77084!
        Me.GroupHeader3.Level = 1
        Me.GroupHeader3.Name = "GroupHeader3"
        Me.GroupHeader3.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        '
        'XrLabel5
        '
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.persona")})
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(150.0529!, 0.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(1650.947!, 48.77084!)
        Me.XrLabel5.StylePriority.UseFont = False
        XrSummary35.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary35.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel5.Summary = XrSummary35
        Me.XrLabel5.Text = "[persona]"
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel8, Me.XrLabel12, Me.txtTotalSolesProveedor, Me.txtDetracDolaresProveedor, Me.txtPorcDetracSolesProveedor, Me.XrLine1, Me.txtPorcDetracDolaresProveedor, Me.XrLabel3, Me.txtTotalDolaresProveedor, Me.txtDetracSolesProveedor})
        Me.GroupFooter3.Dpi = 254.0!
        Me.GroupFooter3.GroupUnion = DevExpress.XtraReports.UI.GroupFooterUnion.None
        Me.GroupFooter3.HeightF = 200.0!
        Me.GroupFooter3.Level = 1
        Me.GroupFooter3.Name = "GroupFooter3"
        Me.GroupFooter3.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        '
        'XrLabel8
        '
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(445.0!, 92.66666!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(312.2073!, 40.99998!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        XrSummary36.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary36.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel8.Summary = XrSummary36
        Me.XrLabel8.Text = "Total Proveedor US$ :"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel12
        '
        Me.XrLabel12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.neto_pagar")})
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(1305.0!, 37.04167!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UsePadding = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        XrSummary37.FormatString = "{0:n}"
        XrSummary37.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary37.IgnoreNullValues = True
        XrSummary37.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel12.Summary = XrSummary37
        Me.XrLabel12.Text = "XrLabel12"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtTotalSolesProveedor
        '
        Me.txtTotalSolesProveedor.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtTotalSolesProveedor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.total_soles")})
        Me.txtTotalSolesProveedor.Dpi = 254.0!
        Me.txtTotalSolesProveedor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtTotalSolesProveedor.LocationFloat = New DevExpress.Utils.PointFloat(795.0002!, 37.04167!)
        Me.txtTotalSolesProveedor.Name = "txtTotalSolesProveedor"
        Me.txtTotalSolesProveedor.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtTotalSolesProveedor.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.txtTotalSolesProveedor.StylePriority.UseBorders = False
        Me.txtTotalSolesProveedor.StylePriority.UseFont = False
        Me.txtTotalSolesProveedor.StylePriority.UsePadding = False
        Me.txtTotalSolesProveedor.StylePriority.UseTextAlignment = False
        XrSummary38.FormatString = "{0:n}"
        XrSummary38.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary38.IgnoreNullValues = True
        XrSummary38.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtTotalSolesProveedor.Summary = XrSummary38
        Me.txtTotalSolesProveedor.Text = "[total_soles]"
        Me.txtTotalSolesProveedor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtDetracDolaresProveedor
        '
        Me.txtDetracDolaresProveedor.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDetracDolaresProveedor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.detraccion_dolares")})
        Me.txtDetracDolaresProveedor.Dpi = 254.0!
        Me.txtDetracDolaresProveedor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtDetracDolaresProveedor.LocationFloat = New DevExpress.Utils.PointFloat(979.9999!, 92.66666!)
        Me.txtDetracDolaresProveedor.Name = "txtDetracDolaresProveedor"
        Me.txtDetracDolaresProveedor.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtDetracDolaresProveedor.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.txtDetracDolaresProveedor.StylePriority.UseBorders = False
        Me.txtDetracDolaresProveedor.StylePriority.UseFont = False
        Me.txtDetracDolaresProveedor.StylePriority.UsePadding = False
        Me.txtDetracDolaresProveedor.StylePriority.UseTextAlignment = False
        XrSummary39.FormatString = "{0:n}"
        XrSummary39.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary39.IgnoreNullValues = True
        XrSummary39.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtDetracDolaresProveedor.Summary = XrSummary39
        Me.txtDetracDolaresProveedor.Text = "txtDetracDolaresProveedor"
        Me.txtDetracDolaresProveedor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtPorcDetracSolesProveedor
        '
        Me.txtPorcDetracSolesProveedor.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtPorcDetracSolesProveedor.CanGrow = False
        Me.txtPorcDetracSolesProveedor.Dpi = 254.0!
        Me.txtPorcDetracSolesProveedor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtPorcDetracSolesProveedor.LocationFloat = New DevExpress.Utils.PointFloat(1165.0!, 37.04167!)
        Me.txtPorcDetracSolesProveedor.Name = "txtPorcDetracSolesProveedor"
        Me.txtPorcDetracSolesProveedor.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtPorcDetracSolesProveedor.SizeF = New System.Drawing.SizeF(140.0!, 41.0!)
        Me.txtPorcDetracSolesProveedor.StylePriority.UseBorders = False
        Me.txtPorcDetracSolesProveedor.StylePriority.UseFont = False
        Me.txtPorcDetracSolesProveedor.StylePriority.UsePadding = False
        Me.txtPorcDetracSolesProveedor.StylePriority.UseTextAlignment = False
        XrSummary40.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary40.IgnoreNullValues = True
        XrSummary40.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.txtPorcDetracSolesProveedor.Summary = XrSummary40
        Me.txtPorcDetracSolesProveedor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.LineDirection = DevExpress.XtraReports.UI.LineDirection.Slant
        Me.XrLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.XrLine1.LineWidth = 3
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(445.0!, 149.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1356.0!, 26.0!)
        '
        'txtPorcDetracDolaresProveedor
        '
        Me.txtPorcDetracDolaresProveedor.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtPorcDetracDolaresProveedor.CanGrow = False
        Me.txtPorcDetracDolaresProveedor.Dpi = 254.0!
        Me.txtPorcDetracDolaresProveedor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtPorcDetracDolaresProveedor.LocationFloat = New DevExpress.Utils.PointFloat(1165.0!, 92.66666!)
        Me.txtPorcDetracDolaresProveedor.Name = "txtPorcDetracDolaresProveedor"
        Me.txtPorcDetracDolaresProveedor.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtPorcDetracDolaresProveedor.SizeF = New System.Drawing.SizeF(140.0!, 40.99999!)
        Me.txtPorcDetracDolaresProveedor.StylePriority.UseBorders = False
        Me.txtPorcDetracDolaresProveedor.StylePriority.UseFont = False
        Me.txtPorcDetracDolaresProveedor.StylePriority.UsePadding = False
        Me.txtPorcDetracDolaresProveedor.StylePriority.UseTextAlignment = False
        XrSummary41.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary41.IgnoreNullValues = True
        XrSummary41.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.txtPorcDetracDolaresProveedor.Summary = XrSummary41
        Me.txtPorcDetracDolaresProveedor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(445.0!, 37.04167!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(312.2066!, 40.99999!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        XrSummary42.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary42.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel3.Summary = XrSummary42
        Me.XrLabel3.Text = "Total Proveedor S/. :"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtTotalDolaresProveedor
        '
        Me.txtTotalDolaresProveedor.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtTotalDolaresProveedor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.total_dolares")})
        Me.txtTotalDolaresProveedor.Dpi = 254.0!
        Me.txtTotalDolaresProveedor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtTotalDolaresProveedor.LocationFloat = New DevExpress.Utils.PointFloat(795.0001!, 92.66666!)
        Me.txtTotalDolaresProveedor.Name = "txtTotalDolaresProveedor"
        Me.txtTotalDolaresProveedor.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtTotalDolaresProveedor.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.txtTotalDolaresProveedor.StylePriority.UseBorders = False
        Me.txtTotalDolaresProveedor.StylePriority.UseFont = False
        Me.txtTotalDolaresProveedor.StylePriority.UsePadding = False
        Me.txtTotalDolaresProveedor.StylePriority.UseTextAlignment = False
        XrSummary43.FormatString = "{0:n}"
        XrSummary43.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary43.IgnoreNullValues = True
        XrSummary43.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtTotalDolaresProveedor.Summary = XrSummary43
        Me.txtTotalDolaresProveedor.Text = "[total_dolares]"
        Me.txtTotalDolaresProveedor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtDetracSolesProveedor
        '
        Me.txtDetracSolesProveedor.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDetracSolesProveedor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.detraccion_soles")})
        Me.txtDetracSolesProveedor.Dpi = 254.0!
        Me.txtDetracSolesProveedor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtDetracSolesProveedor.LocationFloat = New DevExpress.Utils.PointFloat(980.0002!, 37.04167!)
        Me.txtDetracSolesProveedor.Name = "txtDetracSolesProveedor"
        Me.txtDetracSolesProveedor.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtDetracSolesProveedor.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.txtDetracSolesProveedor.StylePriority.UseBorders = False
        Me.txtDetracSolesProveedor.StylePriority.UseFont = False
        Me.txtDetracSolesProveedor.StylePriority.UsePadding = False
        Me.txtDetracSolesProveedor.StylePriority.UseTextAlignment = False
        XrSummary44.FormatString = "{0:n}"
        XrSummary44.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary44.IgnoreNullValues = True
        XrSummary44.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtDetracSolesProveedor.Summary = XrSummary44
        Me.txtDetracSolesProveedor.Text = "[detraccion_soles]"
        Me.txtDetracSolesProveedor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtPorcDetracMoneda, Me.XrLabel21, Me.XrLabel19, Me.txtDetracMoneda, Me.XrLine2, Me.txtTotalMoneda})
        Me.GroupFooter4.Dpi = 254.0!
        Me.GroupFooter4.GroupUnion = DevExpress.XtraReports.UI.GroupFooterUnion.None
        Me.GroupFooter4.HeightF = 120.0!
        Me.GroupFooter4.Name = "GroupFooter4"
        Me.GroupFooter4.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        '
        'txtPorcDetracMoneda
        '
        Me.txtPorcDetracMoneda.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtPorcDetracMoneda.CanGrow = False
        Me.txtPorcDetracMoneda.Dpi = 254.0!
        Me.txtPorcDetracMoneda.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtPorcDetracMoneda.LocationFloat = New DevExpress.Utils.PointFloat(1165.001!, 25.00001!)
        Me.txtPorcDetracMoneda.Name = "txtPorcDetracMoneda"
        Me.txtPorcDetracMoneda.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtPorcDetracMoneda.SizeF = New System.Drawing.SizeF(140.0!, 41.0!)
        Me.txtPorcDetracMoneda.StylePriority.UseBorders = False
        Me.txtPorcDetracMoneda.StylePriority.UseFont = False
        Me.txtPorcDetracMoneda.StylePriority.UsePadding = False
        Me.txtPorcDetracMoneda.StylePriority.UseTextAlignment = False
        XrSummary45.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary45.IgnoreNullValues = True
        XrSummary45.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.txtPorcDetracMoneda.Summary = XrSummary45
        Me.txtPorcDetracMoneda.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel21
        '
        Me.XrLabel21.Dpi = 254.0!
        Me.XrLabel21.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(473.6857!, 25.00001!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(283.5208!, 40.99999!)
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        XrSummary46.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary46.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel21.Summary = XrSummary46
        Me.XrLabel21.Text = "Total Moneda :"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.neto_pagar")})
        Me.XrLabel19.Dpi = 254.0!
        Me.XrLabel19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(1305.001!, 25.00001!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        XrSummary47.FormatString = "{0:n}"
        XrSummary47.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary47.IgnoreNullValues = True
        XrSummary47.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel19.Summary = XrSummary47
        Me.XrLabel19.Text = "XrLabel19"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtDetracMoneda
        '
        Me.txtDetracMoneda.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDetracMoneda.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.detraccion")})
        Me.txtDetracMoneda.Dpi = 254.0!
        Me.txtDetracMoneda.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtDetracMoneda.LocationFloat = New DevExpress.Utils.PointFloat(980.001!, 25.00001!)
        Me.txtDetracMoneda.Name = "txtDetracMoneda"
        Me.txtDetracMoneda.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.txtDetracMoneda.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.txtDetracMoneda.StylePriority.UseBorders = False
        Me.txtDetracMoneda.StylePriority.UseFont = False
        Me.txtDetracMoneda.StylePriority.UseTextAlignment = False
        XrSummary48.FormatString = "{0:n}"
        XrSummary48.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary48.IgnoreNullValues = True
        XrSummary48.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtDetracMoneda.Summary = XrSummary48
        Me.txtDetracMoneda.Text = "txtDetracMoneda"
        Me.txtDetracMoneda.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 254.0!
        Me.XrLine2.LineDirection = DevExpress.XtraReports.UI.LineDirection.Slant
        Me.XrLine2.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine2.LineWidth = 3
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(444.9998!, 78.0625!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(1355.0!, 26.00001!)
        '
        'txtTotalMoneda
        '
        Me.txtTotalMoneda.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtTotalMoneda.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.total")})
        Me.txtTotalMoneda.Dpi = 254.0!
        Me.txtTotalMoneda.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtTotalMoneda.LocationFloat = New DevExpress.Utils.PointFloat(795.0009!, 25.00001!)
        Me.txtTotalMoneda.Name = "txtTotalMoneda"
        Me.txtTotalMoneda.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.txtTotalMoneda.SizeF = New System.Drawing.SizeF(185.0002!, 41.0!)
        Me.txtTotalMoneda.StylePriority.UseBorders = False
        Me.txtTotalMoneda.StylePriority.UseFont = False
        Me.txtTotalMoneda.StylePriority.UseTextAlignment = False
        XrSummary49.FormatString = "{0:n}"
        XrSummary49.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary49.IgnoreNullValues = True
        XrSummary49.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtTotalMoneda.Summary = XrSummary49
        Me.txtTotalMoneda.Text = "txtTotalMoneda"
        Me.txtTotalMoneda.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel47
        '
        Me.XrLabel47.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel47.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.neto_pagar")})
        Me.XrLabel47.Dpi = 254.0!
        Me.XrLabel47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel47.LocationFloat = New DevExpress.Utils.PointFloat(1305.001!, 45.25014!)
        Me.XrLabel47.Name = "XrLabel47"
        Me.XrLabel47.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrLabel47.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.XrLabel47.StylePriority.UseBorders = False
        Me.XrLabel47.StylePriority.UseFont = False
        Me.XrLabel47.StylePriority.UsePadding = False
        Me.XrLabel47.StylePriority.UseTextAlignment = False
        XrSummary50.FormatString = "{0:n}"
        XrSummary50.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary50.IgnoreNullValues = True
        XrSummary50.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel47.Summary = XrSummary50
        Me.XrLabel47.Text = "XrLabel47"
        Me.XrLabel47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtTotalSolesGeneral
        '
        Me.txtTotalSolesGeneral.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtTotalSolesGeneral.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.total_soles")})
        Me.txtTotalSolesGeneral.Dpi = 254.0!
        Me.txtTotalSolesGeneral.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtTotalSolesGeneral.LocationFloat = New DevExpress.Utils.PointFloat(795.0004!, 45.25014!)
        Me.txtTotalSolesGeneral.Name = "txtTotalSolesGeneral"
        Me.txtTotalSolesGeneral.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtTotalSolesGeneral.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.txtTotalSolesGeneral.StylePriority.UseBorders = False
        Me.txtTotalSolesGeneral.StylePriority.UseFont = False
        Me.txtTotalSolesGeneral.StylePriority.UsePadding = False
        Me.txtTotalSolesGeneral.StylePriority.UseTextAlignment = False
        XrSummary51.FormatString = "{0:n}"
        XrSummary51.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary51.IgnoreNullValues = True
        XrSummary51.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.txtTotalSolesGeneral.Summary = XrSummary51
        Me.txtTotalSolesGeneral.Text = "[total_soles]"
        Me.txtTotalSolesGeneral.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtPorcDetracSolesGeneral
        '
        Me.txtPorcDetracSolesGeneral.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtPorcDetracSolesGeneral.CanGrow = False
        Me.txtPorcDetracSolesGeneral.Dpi = 254.0!
        Me.txtPorcDetracSolesGeneral.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtPorcDetracSolesGeneral.LocationFloat = New DevExpress.Utils.PointFloat(1165.001!, 45.25014!)
        Me.txtPorcDetracSolesGeneral.Name = "txtPorcDetracSolesGeneral"
        Me.txtPorcDetracSolesGeneral.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtPorcDetracSolesGeneral.SizeF = New System.Drawing.SizeF(140.0!, 41.0!)
        Me.txtPorcDetracSolesGeneral.StylePriority.UseBorders = False
        Me.txtPorcDetracSolesGeneral.StylePriority.UseFont = False
        Me.txtPorcDetracSolesGeneral.StylePriority.UsePadding = False
        Me.txtPorcDetracSolesGeneral.StylePriority.UseTextAlignment = False
        XrSummary52.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary52.IgnoreNullValues = True
        XrSummary52.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.txtPorcDetracSolesGeneral.Summary = XrSummary52
        Me.txtPorcDetracSolesGeneral.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtDetracDolaresGeneral
        '
        Me.txtDetracDolaresGeneral.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDetracDolaresGeneral.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.detraccion_dolares")})
        Me.txtDetracDolaresGeneral.Dpi = 254.0!
        Me.txtDetracDolaresGeneral.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtDetracDolaresGeneral.LocationFloat = New DevExpress.Utils.PointFloat(979.9998!, 116.6876!)
        Me.txtDetracDolaresGeneral.Name = "txtDetracDolaresGeneral"
        Me.txtDetracDolaresGeneral.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtDetracDolaresGeneral.SizeF = New System.Drawing.SizeF(184.5002!, 41.00001!)
        Me.txtDetracDolaresGeneral.StylePriority.UseBorders = False
        Me.txtDetracDolaresGeneral.StylePriority.UseFont = False
        Me.txtDetracDolaresGeneral.StylePriority.UsePadding = False
        Me.txtDetracDolaresGeneral.StylePriority.UseTextAlignment = False
        XrSummary53.FormatString = "{0:n}"
        XrSummary53.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary53.IgnoreNullValues = True
        XrSummary53.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.txtDetracDolaresGeneral.Summary = XrSummary53
        Me.txtDetracDolaresGeneral.Text = "[detraccion_dolares]"
        Me.txtDetracDolaresGeneral.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtDetracSolesGeneral
        '
        Me.txtDetracSolesGeneral.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDetracSolesGeneral.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.detraccion_soles")})
        Me.txtDetracSolesGeneral.Dpi = 254.0!
        Me.txtDetracSolesGeneral.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtDetracSolesGeneral.LocationFloat = New DevExpress.Utils.PointFloat(980.0004!, 45.25014!)
        Me.txtDetracSolesGeneral.Name = "txtDetracSolesGeneral"
        Me.txtDetracSolesGeneral.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtDetracSolesGeneral.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.txtDetracSolesGeneral.StylePriority.UseBorders = False
        Me.txtDetracSolesGeneral.StylePriority.UseFont = False
        Me.txtDetracSolesGeneral.StylePriority.UsePadding = False
        Me.txtDetracSolesGeneral.StylePriority.UseTextAlignment = False
        XrSummary54.FormatString = "{0:n}"
        XrSummary54.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary54.IgnoreNullValues = True
        XrSummary54.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.txtDetracSolesGeneral.Summary = XrSummary54
        Me.txtDetracSolesGeneral.Text = "[detraccion_soles]"
        Me.txtDetracSolesGeneral.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel42
        '
        Me.XrLabel42.Dpi = 254.0!
        Me.XrLabel42.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel42.LocationFloat = New DevExpress.Utils.PointFloat(445.0!, 45.25014!)
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel42.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel42.SizeF = New System.Drawing.SizeF(312.2072!, 41.0!)
        Me.XrLabel42.StylePriority.UseFont = False
        Me.XrLabel42.StylePriority.UseTextAlignment = False
        XrSummary55.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary55.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel42.Summary = XrSummary55
        Me.XrLabel42.Text = "Total General S/. :"
        Me.XrLabel42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtPorcDetracDolaresGeneral
        '
        Me.txtPorcDetracDolaresGeneral.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtPorcDetracDolaresGeneral.CanGrow = False
        Me.txtPorcDetracDolaresGeneral.Dpi = 254.0!
        Me.txtPorcDetracDolaresGeneral.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtPorcDetracDolaresGeneral.LocationFloat = New DevExpress.Utils.PointFloat(1164.5!, 116.6876!)
        Me.txtPorcDetracDolaresGeneral.Name = "txtPorcDetracDolaresGeneral"
        Me.txtPorcDetracDolaresGeneral.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtPorcDetracDolaresGeneral.SizeF = New System.Drawing.SizeF(140.0!, 41.0!)
        Me.txtPorcDetracDolaresGeneral.StylePriority.UseBorders = False
        Me.txtPorcDetracDolaresGeneral.StylePriority.UseFont = False
        Me.txtPorcDetracDolaresGeneral.StylePriority.UsePadding = False
        Me.txtPorcDetracDolaresGeneral.StylePriority.UseTextAlignment = False
        XrSummary56.Func = DevExpress.XtraReports.UI.SummaryFunc.Custom
        XrSummary56.IgnoreNullValues = True
        XrSummary56.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.txtPorcDetracDolaresGeneral.Summary = XrSummary56
        Me.txtPorcDetracDolaresGeneral.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtTotalDolaresGeneral
        '
        Me.txtTotalDolaresGeneral.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtTotalDolaresGeneral.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.total_dolares")})
        Me.txtTotalDolaresGeneral.Dpi = 254.0!
        Me.txtTotalDolaresGeneral.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtTotalDolaresGeneral.LocationFloat = New DevExpress.Utils.PointFloat(795.0004!, 116.6876!)
        Me.txtTotalDolaresGeneral.Name = "txtTotalDolaresGeneral"
        Me.txtTotalDolaresGeneral.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtTotalDolaresGeneral.SizeF = New System.Drawing.SizeF(185.0!, 41.0!)
        Me.txtTotalDolaresGeneral.StylePriority.UseBorders = False
        Me.txtTotalDolaresGeneral.StylePriority.UseFont = False
        Me.txtTotalDolaresGeneral.StylePriority.UsePadding = False
        Me.txtTotalDolaresGeneral.StylePriority.UseTextAlignment = False
        XrSummary57.FormatString = "{0:n}"
        XrSummary57.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary57.IgnoreNullValues = True
        XrSummary57.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.txtTotalDolaresGeneral.Summary = XrSummary57
        Me.txtTotalDolaresGeneral.Text = "[total_dolares]"
        Me.txtTotalDolaresGeneral.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'DT_Cuentas_Por_Pagar1
        '
        Me.DT_Cuentas_Por_Pagar1.DataSetName = "DT_Cuentas_Por_Pagar"
        Me.DT_Cuentas_Por_Pagar1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel7})
        Me.GroupHeader1.Dpi = 254.0!
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("codigo_moneda", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.None
        Me.GroupHeader1.HeightF = 41.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        '
        'XrLabel7
        '
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_DOCUMENTOS_DETRACCION.mon")})
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(302.5405!, 0.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(1498.459!, 41.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        XrSummary58.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary58.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel7.Summary = XrSummary58
        Me.XrLabel7.Text = "XrLabel7"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel11, Me.txtPorcDetracDolaresGeneral, Me.txtTotalDolaresGeneral, Me.txtDetracSolesGeneral, Me.txtDetracDolaresGeneral, Me.txtPorcDetracSolesGeneral, Me.txtTotalSolesGeneral, Me.XrLabel47, Me.XrLabel42})
        Me.GroupFooter1.Dpi = 254.0!
        Me.GroupFooter1.GroupUnion = DevExpress.XtraReports.UI.GroupFooterUnion.None
        Me.GroupFooter1.HeightF = 200.0!
        Me.GroupFooter1.Level = 3
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.None
        '
        'XrLabel11
        '
        Me.XrLabel11.Dpi = 254.0!
        Me.XrLabel11.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(445.0!, 116.6876!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(312.2066!, 41.00001!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        XrSummary59.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
        XrSummary59.Running = DevExpress.XtraReports.UI.SummaryRunning.None
        Me.XrLabel11.Summary = XrSummary59
        Me.XrLabel11.Text = "Total General US$ :"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Rpt_Documentos_Detraccion
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.GroupHeaderProyecto, Me.GroupFooterProyecto, Me.GroupHeader3, Me.GroupFooter3, Me.GroupFooter4, Me.GroupHeader1, Me.GroupFooter1})
        Me.DataAdapter = Me.SqlDataAdapter1
        Me.DataMember = "TB_DOCUMENTOS_DETRACCION"
        Me.DataSource = Me.DT_Cuentas_Por_Pagar1
        Me.Dpi = 254.0!
        Me.Font = New System.Drawing.Font("Arial Narrow", 8.25!)
        Me.Margins = New System.Drawing.Printing.Margins(150, 150, 150, 150)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.fecha_inicio, Me.fecha_fin})
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.SnapGridSize = 31.75!
        Me.Version = "10.1"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DT_Cuentas_Por_Pagar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents SqlDataAdapter1 As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fecha_fin As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents XrPageInfo3 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrTable7 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell35 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fecha_inicio As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeaderProyecto As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel39 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooterProyecto As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrLabel37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader3 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooter3 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooter4 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrLabel47 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel42 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DT_Cuentas_Por_Pagar1 As Reportes.Win.DT_Cuentas_Por_Pagar
End Class

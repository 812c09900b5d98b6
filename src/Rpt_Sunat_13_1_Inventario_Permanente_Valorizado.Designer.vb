<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rpt_Sunat_13_1_Inventario_Permanente_Valorizado
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTA: el Diseñador de informes requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de informes.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rpt_Sunat_13_1_Inventario_Permanente_Valorizado))
        Dim XrSummary179 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary173 As DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary174 As DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary175 As DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary176 As DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary177 As DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary178 As DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary181 As DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary182 As DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary183 As DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary140 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary141 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary138 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary144 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary142 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary143 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary139 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary180 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        XrSummary173 = New DevExpress.XtraReports.UI.XRSummary()
        XrSummary174 = New DevExpress.XtraReports.UI.XRSummary()
        XrSummary175 = New DevExpress.XtraReports.UI.XRSummary()
        XrSummary176 = New DevExpress.XtraReports.UI.XRSummary()
        XrSummary177 = New DevExpress.XtraReports.UI.XRSummary()
        XrSummary178 = New DevExpress.XtraReports.UI.XRSummary()
        XrSummary181 = New DevExpress.XtraReports.UI.XRSummary()
        XrSummary182 = New DevExpress.XtraReports.UI.XRSummary()
        XrSummary183 = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.empresa = New DevExpress.XtraReports.Parameters.Parameter()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fecha = New DevExpress.XtraReports.Parameters.Parameter()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.periodo = New DevExpress.XtraReports.Parameters.Parameter()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.titulo = New DevExpress.XtraReports.Parameters.Parameter()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ruc = New DevExpress.XtraReports.Parameters.Parameter()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection()
        Me.SqlDataAdapter1 = New System.Data.SqlClient.SqlDataAdapter()
        Me.DT_Contabilidad_OK1 = New Reportes.Win.DT_Contabilidad()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.txtCostoTotalProducto_Saldo = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCantidadProducto_Saldo = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCantidadProducto_Salida = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCostoTotalProducto_Salida = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.txtCostoTotalProducto_Entrada = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCantidadProducto_Entrada = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCostoTotalGeneral_Salida = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCostoTotalGeneral_Entrada = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCantidadGeneral_Salida = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCantidadGeneral_Entrada = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel52 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupFooter2 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.txtCostoTotalEstablecimiento_Saldo = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCantidadEstablecimiento_Saldo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCostoTotalEstablecimiento_Salida = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCantidadEstablecimiento_Salida = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCantidadEstablecimiento_Entrada = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCostoTotalEstablecimiento_Entrada = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.GroupFooter3 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.txtCostoTotalGeneral_Saldo = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCantidadGeneral_Saldo = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DT_Contabilidad_OK1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 25.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("Fecha", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending), New DevExpress.XtraReports.UI.GroupField("Entradas", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending), New DevExpress.XtraReports.UI.GroupField("Salidas", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable1.Dpi = 254.0!
        Me.XrTable1.Font = New System.Drawing.Font("Arial Narrow", 8.0!)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(3.307246!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(2939.63!, 25.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell8, Me.XrTableCell7, Me.XrTableCell12, Me.XrTableCell21, Me.XrTableCell13, Me.XrTableCell14, Me.XrTableCell15, Me.XrTableCell9, Me.XrTableCell10, Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell4, Me.XrTableCell3})
        Me.XrTableRow1.Dpi = 254.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 132.0R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Fecha", "{0:dd-MM-yyyy}")})
        Me.XrTableCell5.Dpi = 254.0!
        Me.XrTableCell5.Font = New System.Drawing.Font("Arial Narrow", 6.0!)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 254.0!)
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.StylePriority.UsePadding = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "XrTableCell5"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell5.Weight = 0.26884949049581547R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.TipoDocumento")})
        Me.XrTableCell6.Dpi = 254.0!
        Me.XrTableCell6.Font = New System.Drawing.Font("Arial Narrow", 6.0!)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 254.0!)
        Me.XrTableCell6.StylePriority.UseFont = False
        Me.XrTableCell6.StylePriority.UsePadding = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = "XrTableCell6"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell6.Weight = 0.17923299441134727R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell8.CanGrow = False
        Me.XrTableCell8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.SerieDocumento")})
        Me.XrTableCell8.Dpi = 254.0!
        Me.XrTableCell8.Font = New System.Drawing.Font("Arial Narrow", 6.0!)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.StylePriority.UseFont = False
        Me.XrTableCell8.StylePriority.UsePadding = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "XrTableCell8"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell8.Weight = 0.12546306114181507R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.NumeroDocumento")})
        Me.XrTableCell7.Dpi = 254.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrTableCell7.StylePriority.UsePadding = False
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.Text = "XrTableCell7"
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell7.Weight = 0.3584659884293818R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.TipoOperacion")})
        Me.XrTableCell12.Dpi = 254.0!
        Me.XrTableCell12.Font = New System.Drawing.Font("Arial Narrow", 6.0!)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 254.0!)
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.StylePriority.UseFont = False
        Me.XrTableCell12.StylePriority.UsePadding = False
        Me.XrTableCell12.StylePriority.UseTextAlignment = False
        Me.XrTableCell12.Text = "XrTableCell12"
        Me.XrTableCell12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell12.Weight = 0.1792331275563364R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Movimiento")})
        Me.XrTableCell21.Dpi = 254.0!
        Me.XrTableCell21.Font = New System.Drawing.Font("Arial Narrow", 6.0!)
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 254.0!)
        Me.XrTableCell21.StylePriority.UseFont = False
        Me.XrTableCell21.StylePriority.UsePadding = False
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.Text = "XrTableCell21"
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell21.Weight = 0.6087293863725407R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Entradas", "{0:n}")})
        Me.XrTableCell13.Dpi = 254.0!
        Me.XrTableCell13.Font = New System.Drawing.Font("Arial Narrow", 6.0!)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrTableCell13.StylePriority.UseBorders = False
        Me.XrTableCell13.StylePriority.UseFont = False
        Me.XrTableCell13.StylePriority.UsePadding = False
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        Me.XrTableCell13.Text = "[Entradas]"
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell13.Weight = 0.3943109996334474R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Entradas_CostoPromedio", "{0:n}")})
        Me.XrTableCell14.Dpi = 254.0!
        Me.XrTableCell14.Font = New System.Drawing.Font("Arial Narrow", 6.0!)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrTableCell14.StylePriority.UseBorders = False
        Me.XrTableCell14.StylePriority.UseFont = False
        Me.XrTableCell14.StylePriority.UsePadding = False
        Me.XrTableCell14.StylePriority.UseTextAlignment = False
        Me.XrTableCell14.Text = "XrTableCell14"
        Me.XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell14.Weight = 0.39431220298007175R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell15.BorderWidth = 1.0!
        Me.XrTableCell15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Entradas_CostoTotal", "{0:n}")})
        Me.XrTableCell15.Dpi = 254.0!
        Me.XrTableCell15.Font = New System.Drawing.Font("Arial Narrow", 6.0!)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrTableCell15.StylePriority.UseBorders = False
        Me.XrTableCell15.StylePriority.UseBorderWidth = False
        Me.XrTableCell15.StylePriority.UseFont = False
        Me.XrTableCell15.StylePriority.UsePadding = False
        Me.XrTableCell15.StylePriority.UseTextAlignment = False
        Me.XrTableCell15.Text = "XrTableCell15"
        Me.XrTableCell15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell15.Weight = 0.3943144128741734R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Salidas", "{0:n}")})
        Me.XrTableCell9.Dpi = 254.0!
        Me.XrTableCell9.Font = New System.Drawing.Font("Arial Narrow", 6.0!)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrTableCell9.StylePriority.UseFont = False
        Me.XrTableCell9.StylePriority.UsePadding = False
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.Text = "XrTableCell9"
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell9.Weight = 0.3943115512075142R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Salidas_CostoPromedio", "{0:n}")})
        Me.XrTableCell10.Dpi = 254.0!
        Me.XrTableCell10.Font = New System.Drawing.Font("Arial Narrow", 6.0!)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.StylePriority.UsePadding = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.Text = "XrTableCell10"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell10.Weight = 0.3943115442160595R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Salidas_CostoTotal", "{0:n}")})
        Me.XrTableCell1.Dpi = 254.0!
        Me.XrTableCell1.Font = New System.Drawing.Font("Arial Narrow", 6.0!)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.StylePriority.UsePadding = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "XrTableCell1"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell1.Weight = 0.3943152601555983R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Saldo", "{0:n}")})
        Me.XrTableCell2.Dpi = 254.0!
        Me.XrTableCell2.Font = New System.Drawing.Font("Arial Narrow", 6.0!)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.StylePriority.UsePadding = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "XrTableCell2"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell2.Weight = 0.3943113405929911R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Saldo_CostoPromedio", "{0:n}")})
        Me.XrTableCell4.Dpi = 254.0!
        Me.XrTableCell4.Font = New System.Drawing.Font("Arial Narrow", 6.0!)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrTableCell4.StylePriority.UseFont = False
        Me.XrTableCell4.StylePriority.UsePadding = False
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "XrTableCell4"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell4.Weight = 0.3943122050439988R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Saldo_CostoFecha", "{0:n}")})
        Me.XrTableCell3.Dpi = 254.0!
        Me.XrTableCell3.Font = New System.Drawing.Font("Arial Narrow", 6.0!)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.StylePriority.UsePadding = False
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Text = "XrTableCell3"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell3.Weight = 0.3943138524655458R
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 14.91389!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 7.540059!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel18, Me.XrLabel17, Me.XrLabel16, Me.XrPageInfo1, Me.XrLabel13, Me.XrLabel12, Me.XrLabel4, Me.XrLabel1, Me.XrLabel2})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.HeightF = 62.64729!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLabel18
        '
        Me.XrLabel18.Dpi = 254.0!
        Me.XrLabel18.Font = New System.Drawing.Font("Arial Narrow", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(585.9281!, 33.0!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(193.6371!, 29.64728!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "Razón Social :"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel17
        '
        Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding(Me.empresa, "Text", "")})
        Me.XrLabel17.Dpi = 254.0!
        Me.XrLabel17.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(779.5652!, 33.0!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(995.1686!, 29.64728!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.Text = "XrLabel1"
        '
        'empresa
        '
        Me.empresa.Name = "empresa"
        Me.empresa.Visible = False
        '
        'XrLabel16
        '
        Me.XrLabel16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding(Me.fecha, "Text", "{0:dd-MM-yyyy   hh:mm tt}")})
        Me.XrLabel16.Dpi = 254.0!
        Me.XrLabel16.Font = New System.Drawing.Font("Arial Narrow", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(2549.901!, 33.00004!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(391.5776!, 29.64724!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "XrLabel11"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'fecha
        '
        Me.fecha.Name = "fecha"
        Me.fecha.Type = GetType(Date)
        Me.fecha.Visible = False
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Dpi = 254.0!
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial Narrow", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrPageInfo1.Format = "Pág. {0} de {1}"
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(2191.149!, 33.00004!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(358.7522!, 29.64725!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        '
        'XrLabel13
        '
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding(Me.periodo, "Text", "")})
        Me.XrLabel13.Dpi = 254.0!
        Me.XrLabel13.Font = New System.Drawing.Font("Arial Narrow", 8.0!)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(292.9948!, 33.0!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(292.9333!, 29.64728!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.Text = "[Parameters.periodo]"
        '
        'periodo
        '
        Me.periodo.Name = "periodo"
        Me.periodo.Visible = False
        '
        'XrLabel12
        '
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding(Me.titulo, "Text", "")})
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(3.307292!, 0.0!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(2938.171!, 33.0!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.Text = "XrLabel6"
        '
        'titulo
        '
        Me.titulo.Name = "titulo"
        Me.titulo.Visible = False
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Arial Narrow", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(3.307289!, 33.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(289.6875!, 29.64728!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Periodo :"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Arial Narrow", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(1774.734!, 33.00005!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(89.64697!, 29.64724!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "RUC :"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel2
        '
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding(Me.ruc, "Text", "")})
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(1864.381!, 33.00004!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(326.7679!, 29.64724!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "XrLabel2"
        '
        'ruc
        '
        Me.ruc.Name = "ruc"
        Me.ruc.Visible = False
        '
        'XrLabel25
        '
        Me.XrLabel25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.UM")})
        Me.XrLabel25.Dpi = 254.0!
        Me.XrLabel25.Font = New System.Drawing.Font("Arial Narrow", 6.5!)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(1138.437!, 0.0!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(82.30298!, 28.00009!)
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.Text = "XrLabel25"
        '
        'XrLabel23
        '
        Me.XrLabel23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Descripcion")})
        Me.XrLabel23.Dpi = 254.0!
        Me.XrLabel23.Font = New System.Drawing.Font("Arial Narrow", 6.5!)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(1404.395!, 0.0!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(1538.542!, 28.0001!)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.Text = "XrLabel23"
        '
        'XrLabel22
        '
        Me.XrLabel22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.TipoExistencia")})
        Me.XrLabel22.Dpi = 254.0!
        Me.XrLabel22.Font = New System.Drawing.Font("Arial Narrow", 6.5!)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(716.5544!, 0.0002084557!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(277.3373!, 27.99988!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.Text = "XrLabel22"
        '
        'XrLabel21
        '
        Me.XrLabel21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Codigo")})
        Me.XrLabel21.Dpi = 254.0!
        Me.XrLabel21.Font = New System.Drawing.Font("Arial Narrow", 6.5!)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(292.9949!, 0.0!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(330.3123!, 28.00009!)
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.Text = "XrLabel21"
        '
        'XrLabel20
        '
        Me.XrLabel20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Establecimiento")})
        Me.XrLabel20.Dpi = 254.0!
        Me.XrLabel20.Font = New System.Drawing.Font("Arial Narrow", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(292.9959!, 0.0!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(2649.941!, 29.0!)
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.Text = "XrLabel20"
        '
        'XrLabel15
        '
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel15.CanGrow = False
        Me.XrLabel15.Dpi = 254.0!
        Me.XrLabel15.Font = New System.Drawing.Font("Arial Narrow", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(623.3071!, 28.00014!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(339.6301!, 60.40035!)
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "Movimiento"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable4
        '
        Me.XrTable4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable4.Dpi = 254.0!
        Me.XrTable4.Font = New System.Drawing.Font("Arial Narrow", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(962.9385!, 57.40053!)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable4.SizeF = New System.Drawing.SizeF(659.9996!, 30.99999!)
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseFont = False
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell18, Me.XrTableCell19, Me.XrTableCell20})
        Me.XrTableRow4.Dpi = 254.0!
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 132.0R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell18.CanGrow = False
        Me.XrTableCell18.Dpi = 254.0!
        Me.XrTableCell18.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.StylePriority.UseBorders = False
        Me.XrTableCell18.StylePriority.UseFont = False
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        Me.XrTableCell18.Text = "Cantidad"
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell18.Weight = 0.41810233640902794R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell19.Dpi = 254.0!
        Me.XrTableCell19.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.StylePriority.UseBorders = False
        Me.XrTableCell19.StylePriority.UseFont = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.Text = "Costo Unitario"
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell19.Weight = 0.41810355688689893R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell20.Dpi = 254.0!
        Me.XrTableCell20.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.StylePriority.UseBorders = False
        Me.XrTableCell20.StylePriority.UseFont = False
        Me.XrTableCell20.StylePriority.UseTextAlignment = False
        Me.XrTableCell20.Text = "Costo Total"
        Me.XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell20.Weight = 0.4181052388239024R
        '
        'XrTable3
        '
        Me.XrTable3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable3.Dpi = 254.0!
        Me.XrTable3.Font = New System.Drawing.Font("Arial Narrow", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(1622.938!, 57.40053!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(659.9995!, 31.00002!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell11, Me.XrTableCell16, Me.XrTableCell17})
        Me.XrTableRow3.Dpi = 254.0!
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 132.0R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell11.CanGrow = False
        Me.XrTableCell11.Dpi = 254.0!
        Me.XrTableCell11.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.StylePriority.UseFont = False
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.Text = "Cantidad"
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell11.Weight = 0.41810233640902794R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell16.Dpi = 254.0!
        Me.XrTableCell16.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.StylePriority.UseFont = False
        Me.XrTableCell16.StylePriority.UseTextAlignment = False
        Me.XrTableCell16.Text = "Costo Unitario"
        Me.XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell16.Weight = 0.41810355688689893R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell17.Dpi = 254.0!
        Me.XrTableCell17.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.StylePriority.UseFont = False
        Me.XrTableCell17.StylePriority.UseTextAlignment = False
        Me.XrTableCell17.Text = "Costo Total"
        Me.XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell17.Weight = 0.4181052388239024R
        '
        'XrTable2
        '
        Me.XrTable2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable2.Dpi = 254.0!
        Me.XrTable2.Font = New System.Drawing.Font("Arial Narrow", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(3.307308!, 57.40049!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(519.9999!, 31.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell30, Me.XrTableCell32, Me.XrTableCell33, Me.XrTableCell35})
        Me.XrTableRow2.Dpi = 254.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 132.0R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell30.BorderWidth = 1.0!
        Me.XrTableCell30.Dpi = 254.0!
        Me.XrTableCell30.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.StylePriority.UseBorders = False
        Me.XrTableCell30.StylePriority.UseBorderWidth = False
        Me.XrTableCell30.StylePriority.UseFont = False
        Me.XrTableCell30.StylePriority.UseTextAlignment = False
        Me.XrTableCell30.Text = "Fecha"
        Me.XrTableCell30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell30.Weight = 0.6621884792887707R
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell32.Dpi = 254.0!
        Me.XrTableCell32.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.StylePriority.UseBorders = False
        Me.XrTableCell32.StylePriority.UseFont = False
        Me.XrTableCell32.StylePriority.UseTextAlignment = False
        Me.XrTableCell32.Text = "Tipo"
        Me.XrTableCell32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell32.Weight = 0.4414590780656747R
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell33.Dpi = 254.0!
        Me.XrTableCell33.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.StylePriority.UseBorders = False
        Me.XrTableCell33.StylePriority.UseFont = False
        Me.XrTableCell33.StylePriority.UseTextAlignment = False
        Me.XrTableCell33.Text = "Serie"
        Me.XrTableCell33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell33.Weight = 0.30902141494950275R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell35.Dpi = 254.0!
        Me.XrTableCell35.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.StylePriority.UseBorders = False
        Me.XrTableCell35.StylePriority.UseFont = False
        Me.XrTableCell35.StylePriority.UseTextAlignment = False
        Me.XrTableCell35.Text = "Numero"
        Me.XrTableCell35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell35.Weight = 0.8829183118580903R
        '
        'XrLabel10
        '
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel10.Dpi = 254.0!
        Me.XrLabel10.Font = New System.Drawing.Font("Arial Narrow", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(962.9373!, 28.00014!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(660.0!, 29.0!)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "Entradas"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel14
        '
        Me.XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel14.Dpi = 254.0!
        Me.XrLabel14.Font = New System.Drawing.Font("Arial Narrow", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(2282.938!, 28.00014!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(659.9995!, 29.0!)
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "Saldo Final"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel11
        '
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel11.Dpi = 254.0!
        Me.XrLabel11.Font = New System.Drawing.Font("Arial Narrow", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(1622.938!, 28.00014!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(660.0005!, 29.0!)
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "Salidas"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel24
        '
        Me.XrLabel24.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel24.CanGrow = False
        Me.XrLabel24.Dpi = 254.0!
        Me.XrLabel24.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(523.3073!, 28.0001!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(99.99994!, 60.40041!)
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = "Tipo de Operacion"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel19.Dpi = 254.0!
        Me.XrLabel19.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(3.307289!, 28.0001!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(519.9998!, 29.0!)
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "Doc Traslado, Comprobante de Pago, Doc Interno o Similar"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTable7
        '
        Me.XrTable7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable7.Dpi = 254.0!
        Me.XrTable7.Font = New System.Drawing.Font("Arial Narrow", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable7.LocationFloat = New DevExpress.Utils.PointFloat(2282.938!, 57.40046!)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow13})
        Me.XrTable7.SizeF = New System.Drawing.SizeF(659.9995!, 31.00004!)
        Me.XrTable7.StylePriority.UseBorders = False
        Me.XrTable7.StylePriority.UseFont = False
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell22, Me.XrTableCell23, Me.XrTableCell24})
        Me.XrTableRow13.Dpi = 254.0!
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Weight = 132.0R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell22.CanGrow = False
        Me.XrTableCell22.Dpi = 254.0!
        Me.XrTableCell22.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.StylePriority.UseBorders = False
        Me.XrTableCell22.StylePriority.UseFont = False
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        Me.XrTableCell22.Text = "Cantidad"
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell22.Weight = 0.41810233640902794R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell23.Dpi = 254.0!
        Me.XrTableCell23.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.StylePriority.UseBorders = False
        Me.XrTableCell23.StylePriority.UseFont = False
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.Text = "Costo Unitario"
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell23.Weight = 0.41810355688689893R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell24.Dpi = 254.0!
        Me.XrTableCell24.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.StylePriority.UseBorders = False
        Me.XrTableCell24.StylePriority.UseFont = False
        Me.XrTableCell24.StylePriority.UseTextAlignment = False
        Me.XrTableCell24.Text = "Costo Total"
        Me.XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell24.Weight = 0.4181052388239024R
        '
        'XrLabel8
        '
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Arial Narrow", 6.5!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(993.8917!, 0.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(144.5449!, 28.00009!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Cod. U.M. :"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel7
        '
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Font = New System.Drawing.Font("Arial Narrow", 6.5!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(1220.74!, 0.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(182.1969!, 28.00009!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "Descripcion :"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Arial Narrow", 6.5!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(623.3072!, 0.0001389705!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(93.24707!, 27.99995!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Tipo :"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(3.307115!, 9.264699E-05!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(289.6876!, 28.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Cod. Existencia :"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Arial Narrow", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(3.3081!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(289.6876!, 29.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Establecimiento :"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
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
        Me.SqlDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Establecimiento", "Establecimiento"), New System.Data.Common.DataColumnMapping("Codigo", "Codigo"), New System.Data.Common.DataColumnMapping("Descripcion", "Descripcion"), New System.Data.Common.DataColumnMapping("TipoExistencia", "TipoExistencia"), New System.Data.Common.DataColumnMapping("UM", "UM"), New System.Data.Common.DataColumnMapping("Fecha", "Fecha"), New System.Data.Common.DataColumnMapping("TipoDocumento", "TipoDocumento"), New System.Data.Common.DataColumnMapping("SerieDocumento", "SerieDocumento"), New System.Data.Common.DataColumnMapping("NumeroDocumento", "NumeroDocumento"), New System.Data.Common.DataColumnMapping("TipoOperacion", "TipoOperacion"), New System.Data.Common.DataColumnMapping("Movimiento", "Movimiento"), New System.Data.Common.DataColumnMapping("Entradas", "Entradas"), New System.Data.Common.DataColumnMapping("Entradas_CostoPromedio", "Entradas_CostoPromedio"), New System.Data.Common.DataColumnMapping("Entradas_CostoTotal", "Entradas_CostoTotal"), New System.Data.Common.DataColumnMapping("Salidas", "Salidas"), New System.Data.Common.DataColumnMapping("Salidas_CostoPromedio", "Salidas_CostoPromedio"), New System.Data.Common.DataColumnMapping("Salidas_CostoTotal", "Salidas_CostoTotal"), New System.Data.Common.DataColumnMapping("Saldo", "Saldo"), New System.Data.Common.DataColumnMapping("Saldo_CostoPromedio", "Saldo_CostoPromedio"), New System.Data.Common.DataColumnMapping("Saldo_CostoFecha", "Saldo_CostoFecha")})})
        '
        'DT_Contabilidad_OK1
        '
        Me.DT_Contabilidad_OK1.DataSetName = "DT_Contabilidad_OK"
        Me.DT_Contabilidad_OK1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtCostoTotalProducto_Saldo, Me.txtCantidadProducto_Saldo, Me.txtCantidadProducto_Salida, Me.txtCostoTotalProducto_Salida, Me.XrLabel36, Me.XrLine1, Me.txtCostoTotalProducto_Entrada, Me.txtCantidadProducto_Entrada})
        Me.GroupFooter1.Dpi = 254.0!
        Me.GroupFooter1.HeightF = 38.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'txtCostoTotalProducto_Saldo
        '
        Me.txtCostoTotalProducto_Saldo.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.txtCostoTotalProducto_Saldo.Dpi = 254.0!
        Me.txtCostoTotalProducto_Saldo.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.txtCostoTotalProducto_Saldo.LocationFloat = New DevExpress.Utils.PointFloat(2722.937!, 0.0!)
        Me.txtCostoTotalProducto_Saldo.Name = "txtCostoTotalProducto_Saldo"
        Me.txtCostoTotalProducto_Saldo.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtCostoTotalProducto_Saldo.SizeF = New System.Drawing.SizeF(219.9995!, 32.99996!)
        Me.txtCostoTotalProducto_Saldo.StylePriority.UseBorders = False
        Me.txtCostoTotalProducto_Saldo.StylePriority.UseFont = False
        Me.txtCostoTotalProducto_Saldo.StylePriority.UsePadding = False
        Me.txtCostoTotalProducto_Saldo.StylePriority.UseTextAlignment = False
        XrSummary179.FormatString = "{0:n}"
        XrSummary179.IgnoreNullValues = True
        Me.txtCostoTotalProducto_Saldo.Summary = XrSummary179
        Me.txtCostoTotalProducto_Saldo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtCantidadProducto_Saldo
        '
        Me.txtCantidadProducto_Saldo.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtCantidadProducto_Saldo.Dpi = 254.0!
        Me.txtCantidadProducto_Saldo.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.txtCantidadProducto_Saldo.LocationFloat = New DevExpress.Utils.PointFloat(2282.938!, 0.0!)
        Me.txtCantidadProducto_Saldo.Name = "txtCantidadProducto_Saldo"
        Me.txtCantidadProducto_Saldo.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtCantidadProducto_Saldo.SizeF = New System.Drawing.SizeF(219.9988!, 32.99997!)
        Me.txtCantidadProducto_Saldo.StylePriority.UseBorders = False
        Me.txtCantidadProducto_Saldo.StylePriority.UseFont = False
        Me.txtCantidadProducto_Saldo.StylePriority.UsePadding = False
        Me.txtCantidadProducto_Saldo.StylePriority.UseTextAlignment = False
        XrSummary140.FormatString = "{0:n}"
        XrSummary140.IgnoreNullValues = True
        Me.txtCantidadProducto_Saldo.Summary = XrSummary140
        Me.txtCantidadProducto_Saldo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtCantidadProducto_Salida
        '
        Me.txtCantidadProducto_Salida.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtCantidadProducto_Salida.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Salidas")})
        Me.txtCantidadProducto_Salida.Dpi = 254.0!
        Me.txtCantidadProducto_Salida.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtCantidadProducto_Salida.LocationFloat = New DevExpress.Utils.PointFloat(1632.937!, 0.0!)
        Me.txtCantidadProducto_Salida.Name = "txtCantidadProducto_Salida"
        Me.txtCantidadProducto_Salida.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtCantidadProducto_Salida.SizeF = New System.Drawing.SizeF(219.9995!, 32.99997!)
        Me.txtCantidadProducto_Salida.StylePriority.UseBorders = False
        Me.txtCantidadProducto_Salida.StylePriority.UseFont = False
        Me.txtCantidadProducto_Salida.StylePriority.UsePadding = False
        Me.txtCantidadProducto_Salida.StylePriority.UseTextAlignment = False
        XrSummary141.FormatString = "{0:n}"
        XrSummary141.IgnoreNullValues = True
        XrSummary141.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtCantidadProducto_Salida.Summary = XrSummary141
        Me.txtCantidadProducto_Salida.Text = "txtHaberGeneral"
        Me.txtCantidadProducto_Salida.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtCostoTotalProducto_Salida
        '
        Me.txtCostoTotalProducto_Salida.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.txtCostoTotalProducto_Salida.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Salidas_CostoTotal")})
        Me.txtCostoTotalProducto_Salida.Dpi = 254.0!
        Me.txtCostoTotalProducto_Salida.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtCostoTotalProducto_Salida.LocationFloat = New DevExpress.Utils.PointFloat(2062.936!, 4.632349E-05!)
        Me.txtCostoTotalProducto_Salida.Name = "txtCostoTotalProducto_Salida"
        Me.txtCostoTotalProducto_Salida.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtCostoTotalProducto_Salida.SizeF = New System.Drawing.SizeF(219.9995!, 32.99995!)
        Me.txtCostoTotalProducto_Salida.StylePriority.UseBorders = False
        Me.txtCostoTotalProducto_Salida.StylePriority.UseFont = False
        Me.txtCostoTotalProducto_Salida.StylePriority.UsePadding = False
        Me.txtCostoTotalProducto_Salida.StylePriority.UseTextAlignment = False
        XrSummary138.FormatString = "{0:n}"
        XrSummary138.IgnoreNullValues = True
        XrSummary138.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtCostoTotalProducto_Salida.Summary = XrSummary138
        Me.txtCostoTotalProducto_Salida.Text = "XrLabel26"
        Me.txtCostoTotalProducto_Salida.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel36
        '
        Me.XrLabel36.Dpi = 254.0!
        Me.XrLabel36.Font = New System.Drawing.Font("Arial Narrow", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(604.4415!, 0.0!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(318.8861!, 30.0!)
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.StylePriority.UseTextAlignment = False
        Me.XrLabel36.Text = "Total Producto :"
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.XrLine1.LineWidth = 3
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(1.848417!, 33.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(2939.63!, 5.0!)
        '
        'txtCostoTotalProducto_Entrada
        '
        Me.txtCostoTotalProducto_Entrada.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.txtCostoTotalProducto_Entrada.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Entradas_CostoTotal")})
        Me.txtCostoTotalProducto_Entrada.Dpi = 254.0!
        Me.txtCostoTotalProducto_Entrada.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtCostoTotalProducto_Entrada.LocationFloat = New DevExpress.Utils.PointFloat(1412.938!, 4.632349E-05!)
        Me.txtCostoTotalProducto_Entrada.Name = "txtCostoTotalProducto_Entrada"
        Me.txtCostoTotalProducto_Entrada.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtCostoTotalProducto_Entrada.SizeF = New System.Drawing.SizeF(219.9984!, 32.99995!)
        Me.txtCostoTotalProducto_Entrada.StylePriority.UseBorders = False
        Me.txtCostoTotalProducto_Entrada.StylePriority.UseFont = False
        Me.txtCostoTotalProducto_Entrada.StylePriority.UsePadding = False
        Me.txtCostoTotalProducto_Entrada.StylePriority.UseTextAlignment = False
        XrSummary144.FormatString = "{0:n}"
        XrSummary144.IgnoreNullValues = True
        XrSummary144.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtCostoTotalProducto_Entrada.Summary = XrSummary144
        Me.txtCostoTotalProducto_Entrada.Text = "XrLabel9"
        Me.txtCostoTotalProducto_Entrada.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtCantidadProducto_Entrada
        '
        Me.txtCantidadProducto_Entrada.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.txtCantidadProducto_Entrada.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Entradas")})
        Me.txtCantidadProducto_Entrada.Dpi = 254.0!
        Me.txtCantidadProducto_Entrada.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtCantidadProducto_Entrada.LocationFloat = New DevExpress.Utils.PointFloat(961.8484!, 0.0!)
        Me.txtCantidadProducto_Entrada.Name = "txtCantidadProducto_Entrada"
        Me.txtCantidadProducto_Entrada.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtCantidadProducto_Entrada.SizeF = New System.Drawing.SizeF(219.9995!, 33.0!)
        Me.txtCantidadProducto_Entrada.StylePriority.UseBorders = False
        Me.txtCantidadProducto_Entrada.StylePriority.UseFont = False
        Me.txtCantidadProducto_Entrada.StylePriority.UsePadding = False
        Me.txtCantidadProducto_Entrada.StylePriority.UseTextAlignment = False
        XrSummary142.FormatString = "{0:n}"
        XrSummary142.IgnoreNullValues = True
        XrSummary142.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtCantidadProducto_Entrada.Summary = XrSummary142
        Me.txtCantidadProducto_Entrada.Text = "txtDebeGeneral"
        Me.txtCantidadProducto_Entrada.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtCostoTotalGeneral_Salida
        '
        Me.txtCostoTotalGeneral_Salida.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.txtCostoTotalGeneral_Salida.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Salidas_CostoTotal")})
        Me.txtCostoTotalGeneral_Salida.Dpi = 254.0!
        Me.txtCostoTotalGeneral_Salida.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtCostoTotalGeneral_Salida.LocationFloat = New DevExpress.Utils.PointFloat(2062.936!, 0.0!)
        Me.txtCostoTotalGeneral_Salida.Name = "txtCostoTotalGeneral_Salida"
        Me.txtCostoTotalGeneral_Salida.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtCostoTotalGeneral_Salida.SizeF = New System.Drawing.SizeF(219.9995!, 32.99996!)
        Me.txtCostoTotalGeneral_Salida.StylePriority.UseBorders = False
        Me.txtCostoTotalGeneral_Salida.StylePriority.UseFont = False
        Me.txtCostoTotalGeneral_Salida.StylePriority.UsePadding = False
        Me.txtCostoTotalGeneral_Salida.StylePriority.UseTextAlignment = False
        XrSummary143.FormatString = "{0:n}"
        XrSummary143.IgnoreNullValues = True
        XrSummary143.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.txtCostoTotalGeneral_Salida.Summary = XrSummary143
        Me.txtCostoTotalGeneral_Salida.Text = "txtCostoTotalGeneral_Salida"
        Me.txtCostoTotalGeneral_Salida.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtCostoTotalGeneral_Entrada
        '
        Me.txtCostoTotalGeneral_Entrada.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.txtCostoTotalGeneral_Entrada.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Entradas_CostoTotal")})
        Me.txtCostoTotalGeneral_Entrada.Dpi = 254.0!
        Me.txtCostoTotalGeneral_Entrada.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtCostoTotalGeneral_Entrada.LocationFloat = New DevExpress.Utils.PointFloat(1412.937!, 0.0!)
        Me.txtCostoTotalGeneral_Entrada.Name = "txtCostoTotalGeneral_Entrada"
        Me.txtCostoTotalGeneral_Entrada.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtCostoTotalGeneral_Entrada.SizeF = New System.Drawing.SizeF(219.9994!, 32.99996!)
        Me.txtCostoTotalGeneral_Entrada.StylePriority.UseBorders = False
        Me.txtCostoTotalGeneral_Entrada.StylePriority.UseFont = False
        Me.txtCostoTotalGeneral_Entrada.StylePriority.UsePadding = False
        Me.txtCostoTotalGeneral_Entrada.StylePriority.UseTextAlignment = False
        XrSummary139.FormatString = "{0:n}"
        XrSummary139.IgnoreNullValues = True
        XrSummary139.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.txtCostoTotalGeneral_Entrada.Summary = XrSummary139
        Me.txtCostoTotalGeneral_Entrada.Text = "txtCostoTotalGeneral_Entrada"
        Me.txtCostoTotalGeneral_Entrada.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtCantidadGeneral_Salida
        '
        Me.txtCantidadGeneral_Salida.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtCantidadGeneral_Salida.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Salidas")})
        Me.txtCantidadGeneral_Salida.Dpi = 254.0!
        Me.txtCantidadGeneral_Salida.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtCantidadGeneral_Salida.LocationFloat = New DevExpress.Utils.PointFloat(1632.937!, 0.0!)
        Me.txtCantidadGeneral_Salida.Name = "txtCantidadGeneral_Salida"
        Me.txtCantidadGeneral_Salida.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtCantidadGeneral_Salida.SizeF = New System.Drawing.SizeF(219.9995!, 32.99997!)
        Me.txtCantidadGeneral_Salida.StylePriority.UseBorders = False
        Me.txtCantidadGeneral_Salida.StylePriority.UseFont = False
        Me.txtCantidadGeneral_Salida.StylePriority.UsePadding = False
        Me.txtCantidadGeneral_Salida.StylePriority.UseTextAlignment = False
        XrSummary180.FormatString = "{0:n}"
        XrSummary180.IgnoreNullValues = True
        XrSummary180.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.txtCantidadGeneral_Salida.Summary = XrSummary180
        Me.txtCantidadGeneral_Salida.Text = "txtCantidadGeneral_Salida"
        Me.txtCantidadGeneral_Salida.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtCantidadGeneral_Entrada
        '
        Me.txtCantidadGeneral_Entrada.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.txtCantidadGeneral_Entrada.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Entradas")})
        Me.txtCantidadGeneral_Entrada.Dpi = 254.0!
        Me.txtCantidadGeneral_Entrada.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtCantidadGeneral_Entrada.LocationFloat = New DevExpress.Utils.PointFloat(962.937!, 0.0!)
        Me.txtCantidadGeneral_Entrada.Name = "txtCantidadGeneral_Entrada"
        Me.txtCantidadGeneral_Entrada.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtCantidadGeneral_Entrada.SizeF = New System.Drawing.SizeF(219.9995!, 32.99996!)
        Me.txtCantidadGeneral_Entrada.StylePriority.UseBorders = False
        Me.txtCantidadGeneral_Entrada.StylePriority.UseFont = False
        Me.txtCantidadGeneral_Entrada.StylePriority.UsePadding = False
        Me.txtCantidadGeneral_Entrada.StylePriority.UseTextAlignment = False
        XrSummary173.FormatString = "{0:n}"
        XrSummary173.IgnoreNullValues = True
        XrSummary173.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.txtCantidadGeneral_Entrada.Summary = XrSummary173
        Me.txtCantidadGeneral_Entrada.Text = "txtCantidadGeneral_Entrada"
        Me.txtCantidadGeneral_Entrada.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel52
        '
        Me.XrLabel52.Dpi = 254.0!
        Me.XrLabel52.Font = New System.Drawing.Font("Arial Narrow", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel52.LocationFloat = New DevExpress.Utils.PointFloat(604.4415!, 0.0!)
        Me.XrLabel52.Name = "XrLabel52"
        Me.XrLabel52.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel52.SizeF = New System.Drawing.SizeF(318.8861!, 32.99997!)
        Me.XrLabel52.StylePriority.UseFont = False
        Me.XrLabel52.StylePriority.UseTextAlignment = False
        Me.XrLabel52.Text = "Total General :"
        Me.XrLabel52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel21, Me.XrLabel6, Me.XrLabel7, Me.XrLabel8, Me.XrLabel5, Me.XrLabel22, Me.XrLabel23, Me.XrLabel25, Me.XrLabel19, Me.XrTable7, Me.XrLabel24, Me.XrLabel11, Me.XrLabel14, Me.XrLabel10, Me.XrTable2, Me.XrTable3, Me.XrTable4, Me.XrLabel15})
        Me.GroupHeader1.Dpi = 254.0!
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("Codigo", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 88.40054!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel20, Me.XrLabel3})
        Me.GroupHeader2.Dpi = 254.0!
        Me.GroupHeader2.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("Establecimiento", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader2.HeightF = 29.0!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtCostoTotalEstablecimiento_Saldo, Me.txtCantidadEstablecimiento_Saldo, Me.XrLabel30, Me.txtCostoTotalEstablecimiento_Salida, Me.txtCantidadEstablecimiento_Salida, Me.txtCantidadEstablecimiento_Entrada, Me.txtCostoTotalEstablecimiento_Entrada, Me.XrLine3})
        Me.GroupFooter2.Dpi = 254.0!
        Me.GroupFooter2.HeightF = 37.99997!
        Me.GroupFooter2.Level = 1
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'txtCostoTotalEstablecimiento_Saldo
        '
        Me.txtCostoTotalEstablecimiento_Saldo.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.txtCostoTotalEstablecimiento_Saldo.Dpi = 254.0!
        Me.txtCostoTotalEstablecimiento_Saldo.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.txtCostoTotalEstablecimiento_Saldo.LocationFloat = New DevExpress.Utils.PointFloat(2722.937!, 0.0!)
        Me.txtCostoTotalEstablecimiento_Saldo.Name = "txtCostoTotalEstablecimiento_Saldo"
        Me.txtCostoTotalEstablecimiento_Saldo.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtCostoTotalEstablecimiento_Saldo.SizeF = New System.Drawing.SizeF(218.5415!, 32.99996!)
        Me.txtCostoTotalEstablecimiento_Saldo.StylePriority.UseBorders = False
        Me.txtCostoTotalEstablecimiento_Saldo.StylePriority.UseFont = False
        Me.txtCostoTotalEstablecimiento_Saldo.StylePriority.UsePadding = False
        Me.txtCostoTotalEstablecimiento_Saldo.StylePriority.UseTextAlignment = False
        XrSummary174.FormatString = "{0:n}"
        XrSummary174.IgnoreNullValues = True
        Me.txtCostoTotalEstablecimiento_Saldo.Summary = XrSummary174
        Me.txtCostoTotalEstablecimiento_Saldo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtCantidadEstablecimiento_Saldo
        '
        Me.txtCantidadEstablecimiento_Saldo.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtCantidadEstablecimiento_Saldo.Dpi = 254.0!
        Me.txtCantidadEstablecimiento_Saldo.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.txtCantidadEstablecimiento_Saldo.LocationFloat = New DevExpress.Utils.PointFloat(2282.938!, 0.0!)
        Me.txtCantidadEstablecimiento_Saldo.Name = "txtCantidadEstablecimiento_Saldo"
        Me.txtCantidadEstablecimiento_Saldo.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtCantidadEstablecimiento_Saldo.SizeF = New System.Drawing.SizeF(219.9988!, 32.99997!)
        Me.txtCantidadEstablecimiento_Saldo.StylePriority.UseBorders = False
        Me.txtCantidadEstablecimiento_Saldo.StylePriority.UseFont = False
        Me.txtCantidadEstablecimiento_Saldo.StylePriority.UsePadding = False
        Me.txtCantidadEstablecimiento_Saldo.StylePriority.UseTextAlignment = False
        XrSummary175.FormatString = "{0:n}"
        XrSummary175.IgnoreNullValues = True
        Me.txtCantidadEstablecimiento_Saldo.Summary = XrSummary175
        Me.txtCantidadEstablecimiento_Saldo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel30
        '
        Me.XrLabel30.Dpi = 254.0!
        Me.XrLabel30.Font = New System.Drawing.Font("Arial Narrow", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(604.4416!, 0.0!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(319.9745!, 32.99997!)
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = "Total Estabecimiento :"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtCostoTotalEstablecimiento_Salida
        '
        Me.txtCostoTotalEstablecimiento_Salida.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.txtCostoTotalEstablecimiento_Salida.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Salidas_CostoTotal")})
        Me.txtCostoTotalEstablecimiento_Salida.Dpi = 254.0!
        Me.txtCostoTotalEstablecimiento_Salida.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtCostoTotalEstablecimiento_Salida.LocationFloat = New DevExpress.Utils.PointFloat(2062.936!, 0.0!)
        Me.txtCostoTotalEstablecimiento_Salida.Name = "txtCostoTotalEstablecimiento_Salida"
        Me.txtCostoTotalEstablecimiento_Salida.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtCostoTotalEstablecimiento_Salida.SizeF = New System.Drawing.SizeF(219.9995!, 32.99996!)
        Me.txtCostoTotalEstablecimiento_Salida.StylePriority.UseBorders = False
        Me.txtCostoTotalEstablecimiento_Salida.StylePriority.UseFont = False
        Me.txtCostoTotalEstablecimiento_Salida.StylePriority.UsePadding = False
        Me.txtCostoTotalEstablecimiento_Salida.StylePriority.UseTextAlignment = False
        XrSummary176.FormatString = "{0:n}"
        XrSummary176.IgnoreNullValues = True
        XrSummary176.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtCostoTotalEstablecimiento_Salida.Summary = XrSummary176
        Me.txtCostoTotalEstablecimiento_Salida.Text = "XrLabel26"
        Me.txtCostoTotalEstablecimiento_Salida.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtCantidadEstablecimiento_Salida
        '
        Me.txtCantidadEstablecimiento_Salida.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtCantidadEstablecimiento_Salida.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Salidas")})
        Me.txtCantidadEstablecimiento_Salida.Dpi = 254.0!
        Me.txtCantidadEstablecimiento_Salida.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtCantidadEstablecimiento_Salida.LocationFloat = New DevExpress.Utils.PointFloat(1632.937!, 0.0!)
        Me.txtCantidadEstablecimiento_Salida.Name = "txtCantidadEstablecimiento_Salida"
        Me.txtCantidadEstablecimiento_Salida.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtCantidadEstablecimiento_Salida.SizeF = New System.Drawing.SizeF(219.9995!, 32.99997!)
        Me.txtCantidadEstablecimiento_Salida.StylePriority.UseBorders = False
        Me.txtCantidadEstablecimiento_Salida.StylePriority.UseFont = False
        Me.txtCantidadEstablecimiento_Salida.StylePriority.UsePadding = False
        Me.txtCantidadEstablecimiento_Salida.StylePriority.UseTextAlignment = False
        XrSummary177.FormatString = "{0:n}"
        XrSummary177.IgnoreNullValues = True
        XrSummary177.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtCantidadEstablecimiento_Salida.Summary = XrSummary177
        Me.txtCantidadEstablecimiento_Salida.Text = "txtHaberGeneral"
        Me.txtCantidadEstablecimiento_Salida.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtCantidadEstablecimiento_Entrada
        '
        Me.txtCantidadEstablecimiento_Entrada.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.txtCantidadEstablecimiento_Entrada.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Entradas")})
        Me.txtCantidadEstablecimiento_Entrada.Dpi = 254.0!
        Me.txtCantidadEstablecimiento_Entrada.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtCantidadEstablecimiento_Entrada.LocationFloat = New DevExpress.Utils.PointFloat(962.937!, 0.0!)
        Me.txtCantidadEstablecimiento_Entrada.Name = "txtCantidadEstablecimiento_Entrada"
        Me.txtCantidadEstablecimiento_Entrada.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtCantidadEstablecimiento_Entrada.SizeF = New System.Drawing.SizeF(219.9995!, 32.99996!)
        Me.txtCantidadEstablecimiento_Entrada.StylePriority.UseBorders = False
        Me.txtCantidadEstablecimiento_Entrada.StylePriority.UseFont = False
        Me.txtCantidadEstablecimiento_Entrada.StylePriority.UsePadding = False
        Me.txtCantidadEstablecimiento_Entrada.StylePriority.UseTextAlignment = False
        XrSummary178.FormatString = "{0:n}"
        XrSummary178.IgnoreNullValues = True
        XrSummary178.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtCantidadEstablecimiento_Entrada.Summary = XrSummary178
        Me.txtCantidadEstablecimiento_Entrada.Text = "txtDebeGeneral"
        Me.txtCantidadEstablecimiento_Entrada.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtCostoTotalEstablecimiento_Entrada
        '
        Me.txtCostoTotalEstablecimiento_Entrada.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.txtCostoTotalEstablecimiento_Entrada.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO.Entradas_CostoTotal")})
        Me.txtCostoTotalEstablecimiento_Entrada.Dpi = 254.0!
        Me.txtCostoTotalEstablecimiento_Entrada.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.txtCostoTotalEstablecimiento_Entrada.LocationFloat = New DevExpress.Utils.PointFloat(1412.937!, 0.0!)
        Me.txtCostoTotalEstablecimiento_Entrada.Name = "txtCostoTotalEstablecimiento_Entrada"
        Me.txtCostoTotalEstablecimiento_Entrada.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtCostoTotalEstablecimiento_Entrada.SizeF = New System.Drawing.SizeF(219.9994!, 32.99996!)
        Me.txtCostoTotalEstablecimiento_Entrada.StylePriority.UseBorders = False
        Me.txtCostoTotalEstablecimiento_Entrada.StylePriority.UseFont = False
        Me.txtCostoTotalEstablecimiento_Entrada.StylePriority.UsePadding = False
        Me.txtCostoTotalEstablecimiento_Entrada.StylePriority.UseTextAlignment = False
        XrSummary181.FormatString = "{0:n}"
        XrSummary181.IgnoreNullValues = True
        XrSummary181.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.txtCostoTotalEstablecimiento_Entrada.Summary = XrSummary181
        Me.txtCostoTotalEstablecimiento_Entrada.Text = "XrLabel9"
        Me.txtCostoTotalEstablecimiento_Entrada.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine3
        '
        Me.XrLine3.Dpi = 254.0!
        Me.XrLine3.LineWidth = 3
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(3.308091!, 32.99997!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(2939.63!, 5.0!)
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtCostoTotalGeneral_Saldo, Me.txtCantidadGeneral_Saldo, Me.txtCantidadGeneral_Entrada, Me.XrLabel52, Me.txtCantidadGeneral_Salida, Me.txtCostoTotalGeneral_Entrada, Me.txtCostoTotalGeneral_Salida})
        Me.GroupFooter3.Dpi = 254.0!
        Me.GroupFooter3.HeightF = 32.99997!
        Me.GroupFooter3.Level = 2
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'txtCostoTotalGeneral_Saldo
        '
        Me.txtCostoTotalGeneral_Saldo.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.txtCostoTotalGeneral_Saldo.Dpi = 254.0!
        Me.txtCostoTotalGeneral_Saldo.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.txtCostoTotalGeneral_Saldo.LocationFloat = New DevExpress.Utils.PointFloat(2722.937!, 0.0!)
        Me.txtCostoTotalGeneral_Saldo.Name = "txtCostoTotalGeneral_Saldo"
        Me.txtCostoTotalGeneral_Saldo.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtCostoTotalGeneral_Saldo.SizeF = New System.Drawing.SizeF(219.9995!, 32.99996!)
        Me.txtCostoTotalGeneral_Saldo.StylePriority.UseBorders = False
        Me.txtCostoTotalGeneral_Saldo.StylePriority.UseFont = False
        Me.txtCostoTotalGeneral_Saldo.StylePriority.UsePadding = False
        Me.txtCostoTotalGeneral_Saldo.StylePriority.UseTextAlignment = False
        XrSummary182.FormatString = "{0:n}"
        XrSummary182.IgnoreNullValues = True
        Me.txtCostoTotalGeneral_Saldo.Summary = XrSummary182
        Me.txtCostoTotalGeneral_Saldo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtCantidadGeneral_Saldo
        '
        Me.txtCantidadGeneral_Saldo.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtCantidadGeneral_Saldo.Dpi = 254.0!
        Me.txtCantidadGeneral_Saldo.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.txtCantidadGeneral_Saldo.LocationFloat = New DevExpress.Utils.PointFloat(2282.938!, 0.0!)
        Me.txtCantidadGeneral_Saldo.Name = "txtCantidadGeneral_Saldo"
        Me.txtCantidadGeneral_Saldo.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 254.0!)
        Me.txtCantidadGeneral_Saldo.SizeF = New System.Drawing.SizeF(219.9988!, 32.99997!)
        Me.txtCantidadGeneral_Saldo.StylePriority.UseBorders = False
        Me.txtCantidadGeneral_Saldo.StylePriority.UseFont = False
        Me.txtCantidadGeneral_Saldo.StylePriority.UsePadding = False
        Me.txtCantidadGeneral_Saldo.StylePriority.UseTextAlignment = False
        XrSummary183.FormatString = "{0:n}"
        XrSummary183.IgnoreNullValues = True
        Me.txtCantidadGeneral_Saldo.Summary = XrSummary183
        Me.txtCantidadGeneral_Saldo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Rpt_Sunat_13_1_Inventario_Permanente_Valorizado
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.GroupFooter1, Me.GroupHeader1, Me.GroupHeader2, Me.GroupFooter2, Me.GroupFooter3})
        Me.DataAdapter = Me.SqlDataAdapter1
        Me.DataMember = "TB_SUNAT_13_1_INVENTARIO_PERMANENTE_VALORIZADO"
        Me.DataSource = Me.DT_Contabilidad_OK1
        Me.Dpi = 254.0!
        Me.ExportOptions.Pdf.ImageQuality = DevExpress.XtraPrinting.PdfJpegImageQuality.Medium
        Me.Font = New System.Drawing.Font("Arial Narrow", 8.25!)
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(10, 10, 15, 8)
        Me.PageHeight = 2100
        Me.PageWidth = 2970
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.ruc, Me.titulo, Me.periodo, Me.fecha, Me.empresa})
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.SnapGridSize = 15.0!
        Me.Version = "15.1"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DT_Contabilidad_OK1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents empresa As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fecha As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents periodo As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents titulo As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ruc As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell35 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable7 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDataAdapter1 As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents DT_Contabilidad_OK1 As Reportes.Win.DT_Contabilidad
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
End Class

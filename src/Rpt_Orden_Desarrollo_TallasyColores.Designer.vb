<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rpt_Orden_Desarrollo_TallasyColores
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.SqlDataAdapter1 = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection
        Me.DT_Produccion_OK1 = New Reportes.Win.DT_Produccion_OK
        Me.DT_Produccion1 = New Reportes.Win.DT_Produccion_OK
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrPivotGrid2 = New DevExpress.XtraReports.UI.XRPivotGrid
        Me.fieldcolor = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
        Me.fieldtalla = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
        Me.fieldcantidad = New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
        CType(Me.DT_Produccion_OK1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DT_Produccion1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Dpi = 254.0!
        Me.Detail.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Detail.HeightF = 26.45833!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.StylePriority.UseFont = False
        Me.Detail.StylePriority.UsePadding = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'SqlDataAdapter1
        '
        Me.SqlDataAdapter1.SelectCommand = Me.SqlSelectCommand1
        Me.SqlDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("COLOR", "COLOR"), New System.Data.Common.DataColumnMapping("TALLA", "TALLA"), New System.Data.Common.DataColumnMapping("CANTIDAD", "CANTIDAD")})})
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "SELECT CAST('' AS VARCHAR) AS COLOR,CAST('' AS VARCHAR) AS TALLA," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CAST(0 AS INT) AS" & _
            " CANTIDAD"
        Me.SqlSelectCommand1.Connection = Me.SqlConnection1
        '
        'SqlConnection1
        '
        Me.SqlConnection1.ConnectionString = "Data Source=.;Initial Catalog=mb;Integrated Security=True"
        Me.SqlConnection1.FireInfoMessageEventOnUserErrors = False
        '
        'DT_Produccion_OK1
        '
        Me.DT_Produccion_OK1.DataSetName = "DT_Produccion_OK"
        Me.DT_Produccion_OK1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 42.33333!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DT_Produccion1
        '
        Me.DT_Produccion1.DataSetName = "DT_Produccion"
        Me.DT_Produccion1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPivotGrid2})
        Me.GroupHeader1.Dpi = 254.0!
        Me.GroupHeader1.HeightF = 187.8542!
        Me.GroupHeader1.Level = 1
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrPivotGrid2
        '
        Me.XrPivotGrid2.Appearance.CustomTotalCell.BackColor = System.Drawing.Color.Transparent
        Me.XrPivotGrid2.Appearance.FieldHeader.BackColor = System.Drawing.Color.Transparent
        Me.XrPivotGrid2.Appearance.FieldHeader.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPivotGrid2.Appearance.FieldValue.BackColor = System.Drawing.Color.Transparent
        Me.XrPivotGrid2.Appearance.GrandTotalCell.BackColor = System.Drawing.Color.Transparent
        Me.XrPivotGrid2.Appearance.GrandTotalCell.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrPivotGrid2.Appearance.Lines.BackColor = System.Drawing.Color.Transparent
        Me.XrPivotGrid2.Appearance.TotalCell.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrPivotGrid2.DataMember = "TB_ORDEN_DESARROLLO_3"
        Me.XrPivotGrid2.DataSource = Me.DT_Produccion_OK1
        Me.XrPivotGrid2.Dpi = 254.0!
        Me.XrPivotGrid2.Fields.AddRange(New DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField() {Me.fieldcolor, Me.fieldtalla, Me.fieldcantidad})
        Me.XrPivotGrid2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrPivotGrid2.Name = "XrPivotGrid2"
        Me.XrPivotGrid2.OptionsPrint.FilterSeparatorBarPadding = 3
        Me.XrPivotGrid2.OptionsPrint.MergeColumnFieldValues = False
        Me.XrPivotGrid2.OptionsPrint.PrintDataHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.XrPivotGrid2.OptionsPrint.PrintFilterHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.XrPivotGrid2.OptionsPrint.PrintUnusedFilterFields = False
        Me.XrPivotGrid2.OptionsView.ShowColumnGrandTotals = False
        Me.XrPivotGrid2.SizeF = New System.Drawing.SizeF(1600.0!, 187.8542!)
        '
        'fieldcolor
        '
        Me.fieldcolor.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldcolor.AreaIndex = 0
        Me.fieldcolor.Caption = "COLOR"
        Me.fieldcolor.FieldName = "color"
        Me.fieldcolor.Name = "fieldcolor"
        '
        'fieldtalla
        '
        Me.fieldtalla.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldtalla.AreaIndex = 0
        Me.fieldtalla.Caption = "TALLA"
        Me.fieldtalla.FieldName = "talla"
        Me.fieldtalla.Name = "fieldtalla"
        '
        'fieldcantidad
        '
        Me.fieldcantidad.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldcantidad.AreaIndex = 0
        Me.fieldcantidad.Caption = "CANTIDAD"
        Me.fieldcantidad.CellFormat.FormatString = "f0"
        Me.fieldcantidad.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldcantidad.FieldName = "cantidad"
        Me.fieldcantidad.Name = "fieldcantidad"
        '
        'Rpt_Orden_Desarrollo_TallasyColores
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeader1})
        Me.DataMember = "TB_ORDEN_DESARROLLO_3"
        Me.DataSource = Me.DT_Produccion_OK1
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(0, 5, 42, 0)
        Me.PageHeight = 2794
        Me.PageWidth = 1605
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "14.2"
        CType(Me.DT_Produccion_OK1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DT_Produccion1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents SqlDataAdapter1 As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents DT_Produccion1 As Reportes.Win.DT_Produccion_OK
    Friend WithEvents DT_Produccion_OK1 As Reportes.Win.DT_Produccion_OK
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrPivotGrid2 As DevExpress.XtraReports.UI.XRPivotGrid
    Friend WithEvents fieldcolor As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents fieldtalla As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents fieldcantidad As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
End Class

' Stand-in for DevExpress (XtraPivotGrid and the report pivot grid), written from the callers in src/:
' prints the DataArea fields summed for each RowArea value against each ColumnArea value.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI.PivotGrid

Namespace DevExpress.XtraPivotGrid
    Public Enum PivotArea
        RowArea
        ColumnArea
        DataArea
    End Enum
End Namespace

Namespace DevExpress.XtraReports.UI.PivotGrid

    Public Class XRPivotGridField
        Public Property Name As String = ""
        Public Property Area As DevExpress.XtraPivotGrid.PivotArea
        Public Property AreaIndex As Integer
        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        Public ReadOnly Property CellFormat As New FormatInfo
    End Class

    Public Class XRPivotGridFieldCollection
        Inherits Collection(Of XRPivotGridField)
        Public Sub AddRange(ByVal items As XRPivotGridField())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class PivotCellAppearance
        Public Property BackColor As Color
        Public Property Font As Font
    End Class

    ''' <summary>
    ''' These appearances are only stored: PrintLines reads none of them and uses the control's
    ''' effective font for every cell. DevExpress applies them to the printed header, value and
    ''' total cells.
    ''' </summary>
    Public Class PivotGridAppearances
        Public ReadOnly Property CustomTotalCell As New PivotCellAppearance
        Public ReadOnly Property FieldHeader As New PivotCellAppearance
        Public ReadOnly Property FieldValue As New PivotCellAppearance
        Public ReadOnly Property GrandTotalCell As New PivotCellAppearance
        Public ReadOnly Property Lines As New PivotCellAppearance
        Public ReadOnly Property TotalCell As New PivotCellAppearance
    End Class

    ''' <summary>
    ''' PrintLines reads none of these print options, so the output is the same whatever they hold.
    ''' </summary>
    Public Class PivotGridOptionsPrint
        Public Property FilterSeparatorBarPadding As Integer
        Public Property MergeColumnFieldValues As Boolean = True
        Public Property PrintDataHeaders As DefaultBoolean = DefaultBoolean.Default
        Public Property PrintFilterHeaders As DefaultBoolean = DefaultBoolean.Default
        Public Property PrintUnusedFilterFields As Boolean = True
    End Class

    ''' <summary>ShowColumnGrandTotals: the "Grand Total" column at the right of each row.</summary>
    Public Class PivotGridOptionsView
        Public Property ShowColumnGrandTotals As Boolean = True
    End Class

    ''' <summary>
    ''' UpdateDelay is kept but never read.
    ''' </summary>
    Public Class PivotGridOptionsChartDataSource
        Public Property UpdateDelay As Integer
    End Class

End Namespace

Namespace DevExpress.XtraReports.UI

    ''' <summary>Pivot grid of a band. Printed as lines: a header line (row field captions, then each
    ''' column value, "Grand Total"), one line per row value (its values, then the summed data cells),
    ''' and a "Grand Total" line. Several column fields join their values with " / ".</summary>
    Public Class XRPivotGrid
        Inherits XRControl
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public ReadOnly Property Fields As New XRPivotGridFieldCollection
        Public ReadOnly Property Appearance As New PivotGridAppearances
        Public ReadOnly Property OptionsPrint As New PivotGridOptionsPrint
        Public ReadOnly Property OptionsView As New PivotGridOptionsView
        Public ReadOnly Property OptionsChartDataSource As New PivotGridOptionsChartDataSource

        Private Function AreaFields(ByVal area As DevExpress.XtraPivotGrid.PivotArea) As List(Of XRPivotGridField)
            Return Fields.Where(Function(f) f.Area = area).OrderBy(Function(f) f.AreaIndex).ToList()
        End Function

        ''' <summary>The grid's lines, each cell an item placed from r (top left of the grid) down, one
        ''' lineHeight per line, the grid's width shared by the columns.</summary>
        Friend Function PrintLines(ByVal rows As IList(Of DataRow), ByVal r As RectangleF, ByVal lineHeight As Single) As List(Of List(Of PrintedItem))
            Dim rowF = AreaFields(DevExpress.XtraPivotGrid.PivotArea.RowArea)
            Dim colF = AreaFields(DevExpress.XtraPivotGrid.PivotArea.ColumnArea)
            Dim dataF = AreaFields(DevExpress.XtraPivotGrid.PivotArea.DataArea)
            Dim keyOf = Function(row As DataRow, fs As List(Of XRPivotGridField)) fs.Select(Function(f) ReportPrinter.Cell(row, f.FieldName)).ToArray()
            Dim cmp As New KeyComparer
            Dim rowKeys = rows.Select(Function(x) keyOf(x, rowF)).Distinct(cmp).OrderBy(Function(k) k, cmp).ToList()
            Dim colKeys = rows.Select(Function(x) keyOf(x, colF)).Distinct(cmp).OrderBy(Function(k) k, cmp).ToList()
            If rowKeys.Count = 0 Then rowKeys.Add(New Object() {})
            Dim showColTotal = OptionsView.ShowColumnGrandTotals AndAlso colF.Count > 0

            Dim table As New List(Of List(Of String))
            Dim head = rowF.Select(Function(f) f.Caption).ToList()
            For Each ck In colKeys
                For Each d In dataF
                    head.Add(String.Join(" / ", ck.Select(Function(v) Convert.ToString(v))) & If(dataF.Count > 1, " " & d.Caption, ""))
                Next
            Next
            If showColTotal Then head.AddRange(dataF.Select(Function(d) "Grand Total" & If(dataF.Count > 1, " " & d.Caption, "")))
            table.Add(head)

            ' Every data field is always summed, with no other summary type. Values that are
            ' DBNull or do not parse as Decimal are skipped, and a cell with no matching rows
            ' prints empty rather than as a formatted zero.
            Dim sumOf = Function(match As Func(Of DataRow, Boolean), d As XRPivotGridField) As String
                            Dim hits = rows.Where(match).ToList()
                            If hits.Count = 0 Then Return ""
                            Dim s As Decimal = 0
                            For Each x In hits
                                Dim v = ReportPrinter.Cell(x, d.FieldName)
                                Dim num As Decimal
                                If Not IsDBNull(v) AndAlso Decimal.TryParse(Convert.ToString(v), num) Then s += num
                            Next
                            Return ReportPrinter.FormatValue(s, d.CellFormat.FormatString)
                        End Function
            Dim lines = rowKeys.Select(Function(k) New Object() {k, Nothing}).ToList()
            If rowF.Count > 0 Then lines.Add(New Object() {Nothing, Nothing})
            For Each l In lines
                Dim rk = DirectCast(l(0), Object())
                Dim inRow = Function(x As DataRow) rk Is Nothing OrElse cmp.Equals(keyOf(x, rowF), rk)
                Dim cells = If(rk Is Nothing, rowF.Select(Function(f, i) If(i = 0, "Grand Total", "")).ToList(), rk.Select(Function(v) Convert.ToString(v)).ToList())
                For Each ck In colKeys
                    Dim k = ck
                    For Each d In dataF
                        cells.Add(sumOf(Function(x) inRow(x) AndAlso cmp.Equals(keyOf(x, colF), k), d))
                    Next
                Next
                If showColTotal Then cells.AddRange(dataF.Select(Function(d) sumOf(inRow, d)))
                table.Add(cells)
            Next

            ' The grid's width is split evenly over the widest line's cell count, so no column has
            ' a width of its own.
            Dim n = Math.Max(1, table.Max(Function(t) t.Count))
            Dim w = r.Width / n
            Return table.Select(Function(t, li) t.Select(Function(s, ci) New PrintedItem With {.Text = s, .Bounds = New RectangleF(r.X + ci * w, r.Y + li * lineHeight, w, lineHeight), .Font = EffectiveFont()}).ToList()).ToList()
        End Function

        ''' <summary>Equality and order of field value tuples (row or column keys).</summary>
        Private Class KeyComparer
            Implements IEqualityComparer(Of Object()), IComparer(Of Object())
            Public Overloads Function Equals(ByVal a As Object(), ByVal b As Object()) As Boolean Implements IEqualityComparer(Of Object()).Equals
                Return Compare(a, b) = 0
            End Function
            Public Overloads Function GetHashCode(ByVal k As Object()) As Integer Implements IEqualityComparer(Of Object()).GetHashCode
                Return k.Aggregate(17, Function(h, v) ((h << 5) Or (h >> 27 And 31)) Xor If(v Is Nothing, 0, v.GetHashCode()))
            End Function
            Public Function Compare(ByVal a As Object(), ByVal b As Object()) As Integer Implements IComparer(Of Object()).Compare
                For i = 0 To Math.Min(a.Length, b.Length) - 1
                    Dim c = ReportPrinter.CompareValues(a(i), b(i))
                    If c <> 0 Then Return c
                Next
                Return a.Length.CompareTo(b.Length)
            End Function
        End Class
    End Class

End Namespace

' Stand-in for DevExpress (how an XtraReport prints), written from the callers in src/ and the
' behaviour their code relies on; no DevExpress source or documentation was used.
Imports System.Drawing.Printing
Imports System.Text.RegularExpressions
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    ''' <summary>
    ''' Prints a report into pages of PrintedBand.
    ''' Rows: those of DataSource/DataMember, sorted (stable) by the group headers' GroupFields, outer
    ''' groups (higher Level) first, then by the detail band's SortFields.
    ''' Order: a page starts with the top margin band; the first page then has the report header and
    ''' the page header (left out on that page when PrintOn has NotWithReportHeader), later pages the
    ''' page header. Then, for each row: the headers of the groups that start at it (outer first), the
    ''' detail, the footers of the groups that end at it (inner first); after the rows, the report
    ''' footer. A page ends with the page footer (at the bottom of the page area) and the bottom
    ''' margin band. No rows: no detail and no groups, the other bands still print.
    ''' Groups: the bands of one Level form one grouping, the header's GroupFields say where a group
    ''' starts; a level without fields (a header without fields, or a footer without header) makes
    ''' one group of its whole outer group (of the whole report for the outermost).
    ''' New page: before a band with PageBreak BeforeBand (BeforeBandExceptFirstEntry: from its second
    ''' print on), and before a band that does not fit in what is left above the page footer (never
    ''' with RollPaper). A band is not split: one taller than a page overflows it. KeepTogether and
    ''' GroupUnion are not applied.
    ''' Text: a control with a "Text" binding (or with a running summary over a "[column]" text)
    ''' gets its Text from the row (or summary) before the band's BeforePrint, so handlers read and
    ''' may replace it; other texts print as they stand after BeforePrint, with "[column]" and
    ''' "[Parameters.name]" replaced by their values. Band, then each control: BeforePrint is raised
    ''' just before it prints, e.Cancel = True or Visible = False leaves it out.
    ''' Summaries (Running): Group = the rows of the band's group (group header or footer of that
    ''' Level; in the detail, the innermost group so far); Page = the rows printed on this page so far;
    ''' Report = all rows printed so far (all rows in a report or group header). In the detail band a
    ''' summary runs up to and including the current row. GetResult gives the value while the band prints.
    ''' </summary>
    Friend Class ReportPrinter
        Private ReadOnly rpt As XtraReport
        Private ReadOnly embedded As Boolean
        Friend ReadOnly Pages As New List(Of PrintedPage)
        ''' <summary>Embedded (subreport) printing: the bands, without pages, tops from 0 down.</summary>
        Friend ReadOnly Body As New List(Of PrintedBand)
        Private rows As New List(Of DataRow)
        Private levels As New List(Of Integer)
        Private ReadOnly fieldsOf As New Dictionary(Of Integer, List(Of String))
        Private ReadOnly headerOf As New Dictionary(Of Integer, GroupHeaderBand)
        Private ReadOnly footerOf As New Dictionary(Of Integer, GroupFooterBand)
        Private ReadOnly groupStart As New Dictionary(Of Integer, Integer)
        Private ReadOnly groupEnd As New Dictionary(Of Integer, Integer)
        Private ReadOnly pageRows As New List(Of DataRow)
        Private ReadOnly seen As New HashSet(Of Band)
        Private ReadOnly printTime As Date = Date.Now
        Private current As Integer = -1
        Private printedCount As Integer
        Private page As PrintedPage
        Private cursor As Single
        Private pageHasBody, reportHeaderOnPage As Boolean

        Friend Sub New(ByVal report As XtraReport, ByVal embedded As Boolean)
            rpt = report
            Me.embedded = embedded
        End Sub

        Friend Sub Run()
            LoadRows()
            current = If(rows.Count > 0, 0, -1)
            Dim e As New PrintEventArgs()
            rpt.OnBeforePrint(e)
            If e.Cancel Then Return
            If embedded Then Place(BandOf(Of ReportHeaderBand)()) Else StartPage(True)
            Dim detail = BandOf(Of DetailBand)()
            For i = 0 To rows.Count - 1
                current = i
                For Each lv In levels
                    If StartsAt(lv, i) Then
                        Dim j = i
                        While j + 1 < rows.Count AndAlso Not StartsAt(lv, j + 1)
                            j += 1
                        End While
                        groupStart(lv) = i
                        groupEnd(lv) = j
                        Place(Lookup(headerOf, lv))
                    End If
                Next
                Place(detail)
                pageRows.Add(rows(i))
                printedCount = i + 1
                For k = levels.Count - 1 To 0 Step -1
                    If groupEnd(levels(k)) = i Then Place(Lookup(footerOf, levels(k)))
                Next
            Next
            Place(BandOf(Of ReportFooterBand)())
            If embedded Then Return
            FinishPage()
            For Each pg In Pages
                For Each it In pg.Bands.SelectMany(Function(b) b.Items).Where(Function(x) x.PageInfoSource IsNot Nothing)
                    it.Text = PageInfoText(it.PageInfoSource, pg.PageNumber, Pages.Count)
                Next
            Next
        End Sub

        Private Function PageInfoText(ByVal c As XRPageInfo, ByVal number As Integer, ByVal total As Integer) As String
            Dim fmt = c.Format
            Select Case c.PageInfo
                Case PageInfo.NumberOfTotal
                    Return String.Format(If(fmt = "", "{0} / {1}", fmt), number, total)
                Case PageInfo.DateTime
                    Return String.Format(If(fmt = "", "{0}", fmt), printTime)
            End Select
            Return ""
        End Function

        Private Function BandOf(Of T As Band)() As T
            Return rpt.Bands.OfType(Of T)().FirstOrDefault()
        End Function

        Private Shared Function Lookup(Of T)(ByVal d As Dictionary(Of Integer, T), ByVal key As Integer) As T
            Dim v As T = Nothing
            d.TryGetValue(key, v)
            Return v
        End Function

        Private Sub LoadRows()
            Dim t = GetTable(rpt.DataSource, rpt.DataMember)
            If t IsNot Nothing Then rows = LiveRows(t)
            For Each h In rpt.Bands.OfType(Of GroupHeaderBand)()
                If Not headerOf.ContainsKey(h.Level) Then headerOf(h.Level) = h
            Next
            For Each f In rpt.Bands.OfType(Of GroupFooterBand)()
                If Not footerOf.ContainsKey(f.Level) Then footerOf(f.Level) = f
            Next
            levels = headerOf.Keys.Union(footerOf.Keys).OrderByDescending(Function(l) l).ToList()
            Dim sortBy As New List(Of GroupField)
            For Each lv In levels
                Dim h = Lookup(headerOf, lv)
                Dim gf = If(h Is Nothing, New List(Of GroupField), h.GroupFields.ToList())
                fieldsOf(lv) = gf.Select(Function(g) g.FieldName).ToList()
                sortBy.AddRange(gf)
            Next
            Dim d = BandOf(Of DetailBand)()
            If d IsNot Nothing Then sortBy.AddRange(d.SortFields)
            Dim cmp As New ValueComparer
            Dim ordered As IOrderedEnumerable(Of DataRow) = Nothing
            For Each g In sortBy.Where(Function(x) x.SortOrder <> XRColumnSortOrder.None)
                Dim name = g.FieldName
                Dim key As Func(Of DataRow, Object) = Function(r) Cell(r, name)
                ordered = If(ordered Is Nothing, rows.OrderBy(key, cmp), ordered.ThenBy(key, cmp))
            Next
            If ordered IsNot Nothing Then rows = ordered.ToList()
        End Sub

        ''' <summary>True when a group of level lv starts at row i: the first row, or a group field of
        ''' that level or of an outer one changes.</summary>
        Private Function StartsAt(ByVal lv As Integer, ByVal i As Integer) As Boolean
            If i = 0 Then Return True
            For Each l In levels
                For Each f In fieldsOf(l)
                    If CompareValues(Cell(rows(i - 1), f), Cell(rows(i), f)) <> 0 Then Return True
                Next
                If l = lv Then Exit For
            Next
            Return False
        End Function

        Private Sub StartPage(ByVal first As Boolean)
            page = New PrintedPage With {.PageNumber = Pages.Count + 1, .Width = rpt.PageWidth, .Height = rpt.PageHeight}
            Pages.Add(page)
            pageRows.Clear()
            pageHasBody = False
            reportHeaderOnPage = False
            cursor = rpt.Margins.Top
            Frame(BandOf(Of TopMarginBand)(), 0)
            If first Then
                Dim rh = BandOf(Of ReportHeaderBand)()
                Place(rh)
                reportHeaderOnPage = rh IsNot Nothing AndAlso seen.Contains(rh)
            End If
            Dim ph = BandOf(Of PageHeaderBand)()
            If PrintsOnThisPage(ph) Then
                Dim pb = Render(ph)
                If pb IsNot Nothing Then
                    PutAt(pb, rpt.Margins.Left, cursor)
                    cursor += pb.Height
                End If
            End If
        End Sub

        Private Sub FinishPage()
            Dim saved = current
            If printedCount > 0 Then current = printedCount - 1
            Dim pf = BandOf(Of PageFooterBand)()
            If PrintsOnThisPage(pf) Then
                Dim pb = Render(pf)
                If pb IsNot Nothing Then PutAt(pb, rpt.Margins.Left, rpt.PageHeight - rpt.Margins.Bottom - pb.Height)
            End If
            Frame(BandOf(Of BottomMarginBand)(), rpt.PageHeight - rpt.Margins.Bottom)
            current = saved
        End Sub

        Private Sub NewPage()
            FinishPage()
            StartPage(False)
        End Sub

        Private Function PrintsOnThisPage(ByVal b As PageBand) As Boolean
            Return b IsNot Nothing AndAlso b.Visible AndAlso Not (reportHeaderOnPage AndAlso (b.PrintOn And PrintOnPages.NotWithReportHeader) <> 0)
        End Function

        Private Function Overflows(ByVal height As Single) As Boolean
            If rpt.RollPaper Then Return False
            Dim bottom As Single = rpt.PageHeight - rpt.Margins.Bottom
            Dim pf = BandOf(Of PageFooterBand)()
            If PrintsOnThisPage(pf) Then bottom -= pf.HeightF
            Return cursor + height > bottom
        End Function

        Private Sub Frame(ByVal b As Band, ByVal y As Single)
            Dim pb = Render(b)
            If pb IsNot Nothing Then PutAt(pb, rpt.Margins.Left, y)
        End Sub

        Private Sub PutAt(ByVal pb As PrintedBand, ByVal x As Single, ByVal y As Single)
            pb.Top = y
            pb.Shift(x, y)
            If Not embedded Then page.Bands.Add(pb)
        End Sub

        ''' <summary>Prints a body band (report header/footer, group bands, detail) at the cursor,
        ''' starting a new page first where a page break or the page height calls for one.</summary>
        Private Sub Place(ByVal b As Band)
            If b Is Nothing OrElse Not b.Visible Then Return
            If Not embedded AndAlso pageHasBody Then
                Dim brk = b.PageBreak = PageBreak.BeforeBand OrElse (b.PageBreak = PageBreak.BeforeBandExceptFirstEntry AndAlso seen.Contains(b))
                If brk OrElse Overflows(b.HeightF) Then NewPage()
            End If
            Dim pb = Render(b)
            If pb Is Nothing Then Return
            seen.Add(b)
            If embedded Then
                PutAt(pb, 0, If(Body.Count = 0, 0, Body.Last.Top + Body.Last.Height))
                Body.Add(pb)
                Return
            End If
            If pageHasBody AndAlso Overflows(pb.Height) Then NewPage()
            PutAt(pb, rpt.Margins.Left, cursor)
            cursor += pb.Height
            pageHasBody = True
        End Sub

        ''' <summary>Works out a band's texts (items relative to the band's top left), or Nothing when
        ''' the band is hidden or its BeforePrint cancels it.</summary>
        Private Function Render(ByVal b As Band) As PrintedBand
            If b Is Nothing OrElse Not b.Visible Then Return Nothing
            For Each c In Flatten(b.Controls)
                Dim bound = IsBound(c)
                Dim lbl = TryCast(c, XRLabel)
                If lbl IsNot Nothing Then
                    If lbl.Summary.Active Then
                        lbl.Summary.Result = lbl.Summary.Compute(ScopeRows(lbl.Summary.Running, b).Select(Function(r) ValueIn(c, r)))
                    Else
                        lbl.Summary.Result = If(bound, ValueIn(c, CurrentRow()), DBNull.Value)
                    End If
                End If
                If bound Then c.Text = BoundText(c)
            Next
            Dim e As New PrintEventArgs()
            b.OnBeforePrint(e)
            If e.Cancel Then Return Nothing
            Dim pb As New PrintedBand With {.Height = b.HeightF}
            Dim own As New List(Of PrintedItem)
            Dim extra As New List(Of List(Of PrintedItem))
            RenderChildren(b, 0, 0, pb, own, extra)
            If own.Count > 0 Then pb.Lines.Insert(0, own.OrderBy(Function(i) i.Bounds.X).ThenBy(Function(i) i.Bounds.Y).ToList())
            pb.Lines.AddRange(extra)
            For Each i In pb.Items
                pb.Height = Math.Max(pb.Height, i.Bounds.Bottom)
            Next
            Return pb
        End Function

        Private Shared Iterator Function Flatten(ByVal cs As IEnumerable(Of XRControl)) As IEnumerable(Of XRControl)
            For Each c In cs
                Yield c
                Dim kids As IEnumerable(Of XRControl) = c.Controls
                If TypeOf c Is XRTable Then kids = kids.Concat(DirectCast(c, XRTable).Rows.Cast(Of XRControl)())
                If TypeOf c Is XRTableRow Then kids = kids.Concat(DirectCast(c, XRTableRow).Cells.Cast(Of XRControl)())
                For Each k In Flatten(kids)
                    Yield k
                Next
            Next
        End Function

        Private Sub RenderChildren(ByVal parent As XRControl, ByVal x As Single, ByVal y As Single, ByVal pb As PrintedBand, ByVal own As List(Of PrintedItem), ByVal extra As List(Of List(Of PrintedItem)))
            For Each c In parent.Controls
                RenderControl(c, New RectangleF(x + c.LocationFloat.X, y + c.LocationFloat.Y, c.SizeF.Width, c.SizeF.Height), pb, own, extra)
            Next
        End Sub

        ''' <summary>Prints one control in r: a table's rows share its height by Weight and a row's
        ''' cells its width; a cell holding controls prints them instead of its own text.</summary>
        Private Sub RenderControl(ByVal c As XRControl, ByVal r As RectangleF, ByVal pb As PrintedBand, ByVal own As List(Of PrintedItem), ByVal extra As List(Of List(Of PrintedItem)))
            If Not c.Visible Then Return
            Dim e As New PrintEventArgs()
            c.OnBeforePrint(e)
            If e.Cancel Then Return
            If TypeOf c Is XRTable Then
                Dim rs = DirectCast(c, XRTable).Rows
                Dim total = rs.Sum(Function(x) x.Weight)
                Dim y = r.Y
                For Each row In rs
                    Dim h = CSng(r.Height * row.Weight / total)
                    RenderControl(row, New RectangleF(r.X, y, r.Width, h), pb, own, extra)
                    y += h
                Next
            ElseIf TypeOf c Is XRTableRow Then
                Dim cs = DirectCast(c, XRTableRow).Cells
                Dim total = cs.Sum(Function(x) x.Weight)
                Dim x0 = r.X
                For Each tc In cs
                    Dim w = CSng(r.Width * tc.Weight / total)
                    RenderControl(tc, New RectangleF(x0, r.Y, w, r.Height), pb, own, extra)
                    x0 += w
                Next
            ElseIf TypeOf c Is XRTableCell AndAlso c.Controls.Count > 0 Then
                RenderChildren(c, r.X, r.Y, pb, own, extra)
            ElseIf TypeOf c Is XRLine Then
                pb.Items.Add(New PrintedItem With {.IsLine = True, .Bounds = r})
            ElseIf TypeOf c Is XRPivotGrid Then
                Dim pv = DirectCast(c, XRPivotGrid)
                Dim t = If(pv.DataSource Is Nothing, GetTable(rpt.DataSource, rpt.DataMember), GetTable(pv.DataSource, pv.DataMember))
                Dim lines = pv.PrintLines(If(t Is Nothing, New List(Of DataRow), LiveRows(t)), r, If(rpt.ReportUnit = ReportUnit.TenthsOfAMillimeter, 50, 20))
                For Each l In lines
                    pb.Items.AddRange(l)
                Next
                extra.AddRange(lines)
            ElseIf TypeOf c Is XRSubreport Then
                Dim src = DirectCast(c, XRSubreport).ReportSource
                If src Is Nothing Then Return
                Dim sp As New ReportPrinter(src, True)
                sp.Run()
                For Each sb In sp.Body
                    sb.Shift(r.X, r.Y)
                    pb.Items.AddRange(sb.Items)
                    extra.AddRange(sb.Lines)
                    pb.Height = Math.Max(pb.Height, r.Y + sb.Top + sb.Height)
                Next
            Else
                Dim text As String
                If TypeOf c Is WinControlContainer Then
                    Dim w = DirectCast(c, WinControlContainer).WinControl
                    text = If(w Is Nothing, "", w.Text)
                ElseIf IsBound(c) Then
                    text = c.Text
                Else
                    text = Expand(c.Text)
                End If
                Dim it As New PrintedItem With {.Text = text, .Bounds = r, .Font = c.EffectiveFont(), .Alignment = c.TextAlignment, .PageInfoSource = TryCast(c, XRPageInfo)}
                pb.Items.Add(it)
                own.Add(it)
            End If
        End Sub

        Private Shared Function IsBound(ByVal c As XRControl) As Boolean
            Return c.DataBindings.Find("Text") IsNot Nothing OrElse ColumnOf(c) IsNot Nothing
        End Function

        ''' <summary>The column a control shows: its "Text" binding's (table prefix dropped), else,
        ''' for a running summary, the "[column]" its Text held when first printed.</summary>
        Private Shared Function ColumnOf(ByVal c As XRControl) As String
            Dim b = c.DataBindings.Find("Text")
            If b IsNot Nothing Then
                Dim m = If(b.DataMember, "")
                Return m.Substring(m.LastIndexOf("."c) + 1)
            End If
            Dim lbl = TryCast(c, XRLabel)
            If lbl Is Nothing OrElse Not lbl.Summary.Active Then Return Nothing
            If c.SummaryColumn Is Nothing Then
                Dim t = Regex.Match(If(c.Text, ""), "^\[([^\[\]]+)\]$")
                c.SummaryColumn = If(t.Success AndAlso Not t.Groups(1).Value.StartsWith("Parameters.", StringComparison.OrdinalIgnoreCase), t.Groups(1).Value, "")
            End If
            Return If(c.SummaryColumn = "", Nothing, c.SummaryColumn)
        End Function

        ''' <summary>The value a bound control shows for row r: its parameter's, else its column's.</summary>
        Private Function ValueIn(ByVal c As XRControl, ByVal r As DataRow) As Object
            Dim b = c.DataBindings.Find("Text")
            If b IsNot Nothing AndAlso b.Parameter IsNot Nothing Then Return If(b.Parameter.Value, DBNull.Value)
            ' A binding to another table of the DataSet than the report's shows that table's first row.
            Dim m = If(b Is Nothing, "", If(b.DataMember, ""))
            If m.Contains(".") AndAlso r IsNot Nothing AndAlso r.Table.DataSet IsNot Nothing Then
                Dim otra = r.Table.DataSet.Tables(m.Substring(0, m.LastIndexOf("."c)))
                If otra IsNot Nothing AndAlso otra IsNot r.Table Then Return If(otra.Rows.Count > 0, Cell(otra.Rows(0), ColumnOf(c)), DBNull.Value)
            End If
            Return If(r Is Nothing, DBNull.Value, Cell(r, ColumnOf(c)))
        End Function

        Private Function CurrentRow() As DataRow
            Return If(current >= 0 AndAlso current < rows.Count, rows(current), Nothing)
        End Function

        ''' <summary>Bound text: the summary's result with its FormatString (else the binding's) for a
        ''' running summary; otherwise the current row's value with the binding's FormatString (else
        ''' the summary's).</summary>
        Private Function BoundText(ByVal c As XRControl) As String
            Dim b = c.DataBindings.Find("Text")
            Dim bf = If(b Is Nothing, "", b.FormatString)
            Dim lbl = TryCast(c, XRLabel)
            Dim sf = If(lbl Is Nothing, "", lbl.Summary.FormatString)
            If lbl IsNot Nothing AndAlso lbl.Summary.Active Then Return FormatValue(lbl.Summary.Result, If(String.IsNullOrEmpty(sf), bf, sf))
            Return FormatValue(ValueIn(c, CurrentRow()), If(String.IsNullOrEmpty(bf), sf, bf))
        End Function

        Private Function Expand(ByVal t As String) As String
            If String.IsNullOrEmpty(t) OrElse t.IndexOf("["c) < 0 Then Return t
            Return Regex.Replace(t, "\[([^\[\]]+)\]", Function(m As Match) Token(m.Groups(1).Value))
        End Function

        Private Function Token(ByVal name As String) As String
            If name.StartsWith("Parameters.", StringComparison.OrdinalIgnoreCase) Then
                Dim p = rpt.Parameters(name.Substring(11))
                Return If(p Is Nothing, "", FormatValue(p.Value, ""))
            End If
            Return FormatValue(If(CurrentRow() Is Nothing, Nothing, Cell(CurrentRow(), name)), "")
        End Function

        Private Function ScopeRows(ByVal running As SummaryRunning, ByVal b As Band) As IEnumerable(Of DataRow)
            Dim inDetail = TypeOf b Is DetailBand
            Dim upto = If(inDetail, current + 1, printedCount)
            Select Case running
                Case SummaryRunning.Page
                    If embedded Then Return rows.Take(upto)
                    Return If(inDetail, pageRows.Concat({rows(current)}), pageRows)
                Case SummaryRunning.Group
                    Dim g = TryCast(b, GroupBand)
                    If g IsNot Nothing AndAlso groupStart.ContainsKey(g.Level) Then Return rows.Skip(groupStart(g.Level)).Take(groupEnd(g.Level) - groupStart(g.Level) + 1)
                    If inDetail AndAlso levels.Count > 0 Then Return rows.Skip(groupStart(levels.Last)).Take(current - groupStart(levels.Last) + 1)
            End Select
            If TypeOf b Is ReportHeaderBand OrElse TypeOf b Is GroupHeaderBand Then Return rows
            Return rows.Take(upto)
        End Function

        ''' <summary>A column's value in a row (column found by name, any case); DBNull when missing.</summary>
        Friend Shared Function Cell(ByVal r As DataRow, ByVal column As String) As Object
            If String.IsNullOrEmpty(column) OrElse Not r.Table.Columns.Contains(column) Then Return DBNull.Value
            Return r(column)
        End Function

        Friend Shared Function GetTable(ByVal source As Object, ByVal member As String) As DataTable
            If TypeOf source Is DataTable Then Return DirectCast(source, DataTable)
            Dim ds = TryCast(source, DataSet)
            If ds Is Nothing Then Return Nothing
            If String.IsNullOrEmpty(member) Then Return ds.Tables.Cast(Of DataTable)().FirstOrDefault()
            Return ds.Tables(member)
        End Function

        Private Shared Function LiveRows(ByVal t As DataTable) As List(Of DataRow)
            Return t.Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted).ToList()
        End Function

        ''' <summary>DBNull and Nothing print as ""; "{0:n2}" style formats go through String.Format,
        ''' bare ones ("f0") as "{0:f0}"; all in the current culture.</summary>
        Friend Shared Function FormatValue(ByVal value As Object, ByVal fmt As String) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If String.IsNullOrEmpty(fmt) Then Return Convert.ToString(value)
            If fmt.Contains("{0") Then Return String.Format(fmt, value)
            Return String.Format("{0:" & fmt & "}", value)
        End Function

        ''' <summary>Order of two values: nulls first, numbers by value, others by their own order.</summary>
        Friend Shared Function CompareValues(ByVal a As Object, ByVal b As Object) As Integer
            Dim an = a Is Nothing OrElse IsDBNull(a)
            Dim bn = b Is Nothing OrElse IsDBNull(b)
            If an OrElse bn Then Return If(an, 0, 1) - If(bn, 0, 1)
            If IsNumber(a) AndAlso IsNumber(b) Then Return Decimal.Compare(Convert.ToDecimal(a), Convert.ToDecimal(b))
            Return Comparer.Default.Compare(a, b)
        End Function

        Private Shared Function IsNumber(ByVal v As Object) As Boolean
            Return TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Integer OrElse TypeOf v Is Long OrElse TypeOf v Is Short OrElse TypeOf v Is Byte
        End Function

        Private Class ValueComparer
            Implements IComparer(Of Object)
            Public Function Compare(ByVal a As Object, ByVal b As Object) As Integer Implements IComparer(Of Object).Compare
                Return CompareValues(a, b)
            End Function
        End Class
    End Class

End Namespace

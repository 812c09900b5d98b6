' Stand-in for DevExpress (the print preview window), written from the callers in src/: shows the
' printed pages of a report one at a time, each text where it printed, with page navigation.
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    ''' <summary>
    ''' Navigation is only stepping back and forward a page, with no zoom, printing or export as in
    ''' the DevExpress preview window.
    ''' </summary>
    Friend Class ReportPreviewForm
        Inherits Form

        Private Const Pad As Single = 16
        Private ReadOnly report As XtraReport
        Private ReadOnly canvas As New PictureBox With {.BackColor = Color.DarkGray}
        Private ReadOnly info As New Label With {.AutoSize = True, .Padding = New Padding(8, 6, 8, 0)}
        Private pageIndex As Integer

        Friend Sub New(ByVal report As XtraReport)
            Me.report = report
            Text = "Preview - " & report.GetType().Name
            Size = New Size(900, 700)
            StartPosition = FormStartPosition.CenterScreen
            Dim scroll As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = Color.DarkGray}
            scroll.Controls.Add(canvas)
            Dim bar As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 32}
            Dim prev As New Button With {.Text = "<", .Width = 40}
            Dim nxt As New Button With {.Text = ">", .Width = 40}
            AddHandler prev.Click, Sub() ShowPage(pageIndex - 1)
            AddHandler nxt.Click, Sub() ShowPage(pageIndex + 1)
            bar.Controls.AddRange(New Control() {prev, nxt, info})
            Controls.Add(scroll)
            Controls.Add(bar)
            AddHandler canvas.Paint, AddressOf PaintPage
            ShowPage(0)
        End Sub

        ''' <summary>Pixels per report unit on a 96 dpi screen.</summary>
        Private ReadOnly Property PixelsPerUnit As Single
            Get
                ' Any report unit other than tenths of a millimeter is scaled as hundredths of an
                ' inch.
                Return If(report.ReportUnit = ReportUnit.TenthsOfAMillimeter, 96.0! / 254.0!, 0.96!)
            End Get
        End Property

        Private Sub ShowPage(ByVal index As Integer)
            Dim n = report.Pages.Count
            pageIndex = Math.Max(0, Math.Min(index, n - 1))
            info.Text = If(n = 0, "No pages", String.Format("Page {0} of {1}", pageIndex + 1, n))
            If n > 0 Then
                Dim p = report.Pages(pageIndex)
                canvas.Size = New Size(CInt(p.Width * PixelsPerUnit + 2 * Pad), CInt(p.Height * PixelsPerUnit + 2 * Pad))
            End If
            canvas.Invalidate()
        End Sub

        Private Sub PaintPage(ByVal sender As Object, ByVal e As PaintEventArgs)
            If report.Pages.Count = 0 Then Return
            Dim p = report.Pages(pageIndex)
            Dim k = PixelsPerUnit
            Dim g = e.Graphics
            g.FillRectangle(Brushes.White, Pad, Pad, p.Width * k, p.Height * k)
            g.DrawRectangle(Pens.Black, Pad, Pad, p.Width * k, p.Height * k)
            For Each it In p.Bands.SelectMany(Function(b) b.Items)
                Dim rc As New RectangleF(Pad + it.Bounds.X * k, Pad + it.Bounds.Y * k, it.Bounds.Width * k, it.Bounds.Height * k)
                If it.IsLine Then
                    g.DrawLine(Pens.Black, rc.Left, rc.Top + rc.Height / 2, rc.Right, rc.Top + rc.Height / 2)
                ElseIf Not String.IsNullOrEmpty(it.Text) Then
                    Using sf As New StringFormat(If(it.Text.Contains(vbLf), 0, StringFormatFlags.NoWrap Or StringFormatFlags.NoClip))
                        Dim a = CInt(it.Alignment)
                        sf.Alignment = CType(a Mod 3, StringAlignment)
                        sf.LineAlignment = If(a < 3, StringAlignment.Near, StringAlignment.Center)
                        g.DrawString(it.Text, If(it.Font, Font), Brushes.Black, rc, sf)
                    End Using
                End If
            Next
        End Sub
    End Class

End Namespace

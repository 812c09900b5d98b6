' Shows each group's detraction percentage by dividing the running Detrac summary by the matching
' Total summary when a group footer is about to print. Each BeforePrint handler, wired through
' Handles, reads Summary.GetResult from label pairs whose summaries DevExpress has already
' accumulated for the group that is closing. It then writes the ratio as text into a PorcDetrac
' label. The Proveedor, Proyecto and General levels each compute separate Soles and Dolares
' ratios, while the Moneda level computes one. If a total is zero or negative, the label shows
' 0.00% and no division is done.
Imports DevExpress.XtraReports.UI

Partial Public Class Rpt_Documentos_Detraccion
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' txtPorcDetracMoneda is filled only in code, by GroupFooter4_BeforePrint, from the
    ''' txtDetracMoneda and txtTotalMoneda summaries.
    ''' </summary>
    Friend WithEvents txtPorcDetracMoneda As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDetracMoneda As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents txtTotalMoneda As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Proveedor, Proyecto and General each have six labels: a Total, a Detrac and a PorcDetrac
    ''' label for each of Soles and Dolares. The handlers overwrite the PorcDetrac labels, so Total
    ''' and Detrac must hold summaries over the same group range for the ratio to make sense.
    ''' </summary>
    Friend WithEvents txtTotalSolesProveedor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDetracDolaresProveedor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPorcDetracSolesProveedor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPorcDetracDolaresProveedor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTotalDolaresProveedor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDetracSolesProveedor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDetracDolaresProyecto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPorcDetracSolesProyecto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPorcDetracDolaresProyecto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTotalDolaresProyecto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTotalSolesProyecto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDetracSolesProyecto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTotalSolesGeneral As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPorcDetracSolesGeneral As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDetracDolaresGeneral As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDetracSolesGeneral As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPorcDetracDolaresGeneral As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTotalDolaresGeneral As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' Runs once per GroupFooter3 instance, so GetResult returns the totals of the group just
    ''' finished, not the report-wide totals.
    ''' </summary>
    Private Sub GroupFooter3_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooter3.BeforePrint
        ' A total of zero or less is shown as 0.00% rather than divided. This avoids an infinite
        ' or NaN result on zero and also hides negative totals.
        If txtTotalDolaresProveedor.Summary.GetResult <= 0 Then
            txtPorcDetracDolaresProveedor.Text = Format(0.0, "0.00%")
        Else
            ' The "0.00%" format multiplies by 100. For example, Detrac 180 over Total 1000 gives
            ' 0.18, which prints as 18.00%.
            txtPorcDetracDolaresProveedor.Text = Format(txtDetracDolaresProveedor.Summary.GetResult / txtTotalDolaresProveedor.Summary.GetResult, "0.00%")
        End If
        ' Soles is checked on its own, so one currency can show 0.00% while the other shows a real
        ' ratio.
        If txtTotalSolesProveedor.Summary.GetResult <= 0 Then
            txtPorcDetracSolesProveedor.Text = Format(0.0, "0.00%")
        Else
            txtPorcDetracSolesProveedor.Text = Format(txtDetracSolesProveedor.Summary.GetResult / txtTotalSolesProveedor.Summary.GetResult, "0.00%")
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the GroupFooter3 handler, applied to the Proyecto labels when
    ''' GroupFooterProyecto prints.
    ''' </summary>
    Private Sub GroupFooterProyecto_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooterProyecto.BeforePrint
        If txtTotalDolaresProyecto.Summary.GetResult <= 0 Then
            txtPorcDetracDolaresProyecto.Text = Format(0.0, "0.00%")
        Else
            txtPorcDetracDolaresProyecto.Text = Format(txtDetracDolaresProyecto.Summary.GetResult / txtTotalDolaresProyecto.Summary.GetResult, "0.00%")
        End If
        If txtTotalSolesProyecto.Summary.GetResult <= 0 Then
            txtPorcDetracSolesProyecto.Text = Format(0.0, "0.00%")
        Else
            txtPorcDetracSolesProyecto.Text = Format(txtDetracSolesProyecto.Summary.GetResult / txtTotalSolesProyecto.Summary.GetResult, "0.00%")
        End If
    End Sub

    ''' <summary>
    ''' Same rule again for the General labels, whose summaries cover whatever range GroupFooter1
    ''' closes.
    ''' </summary>
    Private Sub GroupFooter1_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooter1.BeforePrint
        If txtTotalDolaresGeneral.Summary.GetResult <= 0 Then
            txtPorcDetracDolaresGeneral.Text = Format(0.0, "0.00%")
        Else
            txtPorcDetracDolaresGeneral.Text = Format(txtDetracDolaresGeneral.Summary.GetResult / txtTotalDolaresGeneral.Summary.GetResult, "0.00%")
        End If
        If txtTotalSolesGeneral.Summary.GetResult <= 0 Then
            txtPorcDetracSolesGeneral.Text = Format(0.0, "0.00%")
        Else
            txtPorcDetracSolesGeneral.Text = Format(txtDetracSolesGeneral.Summary.GetResult / txtTotalSolesGeneral.Summary.GetResult, "0.00%")
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other footers, this one computes a single ratio that is not split by Soles and
    ''' Dolares.
    ''' </summary>
    Private Sub GroupFooter4_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooter4.BeforePrint
        If txtTotalMoneda.Summary.GetResult <= 0 Then
            txtPorcDetracMoneda.Text = Format(0.0, "0.00%")
        Else
            txtPorcDetracMoneda.Text = Format(txtDetracMoneda.Summary.GetResult / txtTotalMoneda.Summary.GetResult, "0.00%")
        End If
    End Sub

End Class

' Fills the balance labels of an inventory report built on a DevExpress XtraReport. Each of three
' group footers, just before it prints, reads the entry and exit summary results of its level's
' labels, subtracts exit from entry and writes the formatted difference into that level's balance
' label. Judged by the labels they write, the footers work at product, establishment and general
' level. A DBNull summary counts as zero, and the six label handlers are empty, so the balance
' labels print exactly what the footers set.
Imports System.Drawing.Printing
Partial Public Class Rpt_Sunat_13_1_Inventario_Permanente_Valorizado
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Each level has entry, exit and balance labels for quantity and for total cost; the footer
    ''' handlers read the Summary results of the entry and exit labels and write text into the
    ''' balance labels.
    ''' </summary>
    Friend WithEvents txtCostoTotalGeneral_Salida As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCostoTotalGeneral_Entrada As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCantidadGeneral_Salida As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCantidadGeneral_Entrada As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel52 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter2 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents GroupFooter3 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents txtCantidadProducto_Salida As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCostoTotalProducto_Salida As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents txtCostoTotalProducto_Entrada As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCantidadProducto_Entrada As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCostoTotalEstablecimiento_Salida As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCantidadEstablecimiento_Salida As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCantidadEstablecimiento_Entrada As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCostoTotalEstablecimiento_Entrada As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents txtCostoTotalProducto_Saldo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCantidadProducto_Saldo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCostoTotalEstablecimiento_Saldo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCantidadEstablecimiento_Saldo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCostoTotalGeneral_Saldo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCantidadGeneral_Saldo As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Public, unlike the other components, so code outside the class can reach the connection.
    ''' </summary>
    Public WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection

    ''' <summary>
    ''' GetResult gives the summary for the current product group, so this work belongs in the
    ''' footer's BeforePrint, after that group's detail rows are summed. IIf evaluates both
    ''' branches, so GetResult is called twice for each label. If entry is DBNull and exit is 7,
    ''' then 0.0 - 7 gives -7.00.
    ''' </summary>
    Private Sub GroupFooter1_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooter1.BeforePrint

        ''ACTUALIZAR SALDOS
        txtCantidadProducto_Saldo.Text = Format(IIf(IsDBNull(txtCantidadProducto_Entrada.Summary.GetResult), 0.0, txtCantidadProducto_Entrada.Summary.GetResult) - IIf(IsDBNull(txtCantidadProducto_Salida.Summary.GetResult), 0.0, txtCantidadProducto_Salida.Summary.GetResult), "n")
        ' The balance keeps its sign, so 10 in and 15 out prints as -5.00, while 15 in and 10
        ' out prints as 5.00. The "n" format uses group separators and two decimals in the current culture, so
        ' 1234.5 prints as 1,234.50 under en-US.
        txtCostoTotalProducto_Saldo.Text = Format(IIf(IsDBNull(txtCostoTotalProducto_Entrada.Summary.GetResult), 0.0, txtCostoTotalProducto_Entrada.Summary.GetResult) - IIf(IsDBNull(txtCostoTotalProducto_Salida.Summary.GetResult), 0.0, txtCostoTotalProducto_Salida.Summary.GetResult), "n")

    End Sub

    Private Sub GroupFooter2_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooter2.BeforePrint

        ' Uses the same subtraction as the product footer, on the establishment-level summaries;
        ' entry 120 and exit 45.5 give 74.50 under en-US.
        txtCantidadEstablecimiento_Saldo.Text = Format(IIf(IsDBNull(txtCantidadEstablecimiento_Entrada.Summary.GetResult), 0.0, txtCantidadEstablecimiento_Entrada.Summary.GetResult) - IIf(IsDBNull(txtCantidadEstablecimiento_Salida.Summary.GetResult), 0.0, txtCantidadEstablecimiento_Salida.Summary.GetResult), "n")
        ' The cost balance is computed apart from the quantity balance, so one can show 0.00 while
        ' the other does not.
        txtCostoTotalEstablecimiento_Saldo.Text = Format(IIf(IsDBNull(txtCostoTotalEstablecimiento_Entrada.Summary.GetResult), 0.0, txtCostoTotalEstablecimiento_Entrada.Summary.GetResult) - IIf(IsDBNull(txtCostoTotalEstablecimiento_Salida.Summary.GetResult), 0.0, txtCostoTotalEstablecimiento_Salida.Summary.GetResult), "n")

    End Sub

    Private Sub GroupFooter3_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooter3.BeforePrint

        ' If both general summaries are DBNull, both sides become 0.0 and the label shows 0.00
        ' rather than staying blank.
        txtCantidadGeneral_Saldo.Text = Format(IIf(IsDBNull(txtCantidadGeneral_Entrada.Summary.GetResult), 0.0, txtCantidadGeneral_Entrada.Summary.GetResult) - IIf(IsDBNull(txtCantidadGeneral_Salida.Summary.GetResult), 0.0, txtCantidadGeneral_Salida.Summary.GetResult), "n")
        txtCostoTotalGeneral_Saldo.Text = Format(IIf(IsDBNull(txtCostoTotalGeneral_Entrada.Summary.GetResult), 0.0, txtCostoTotalGeneral_Entrada.Summary.GetResult) - IIf(IsDBNull(txtCostoTotalGeneral_Salida.Summary.GetResult), 0.0, txtCostoTotalGeneral_Salida.Summary.GetResult), "n")
    End Sub

    ''' <summary>
    ''' Empty, like the five label handlers below it, so the text set by GroupFooter3_BeforePrint
    ''' prints unchanged.
    ''' </summary>
    Private Sub txtCostoTotalGeneral_Saldo_BeforePrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles txtCostoTotalGeneral_Saldo.BeforePrint
    End Sub

    Private Sub txtCostoTotalEstablecimiento_Saldo_BeforePrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles txtCostoTotalEstablecimiento_Saldo.BeforePrint
    End Sub

    ''' <summary>
    ''' Empty, so the product cost balance keeps the text set by GroupFooter1_BeforePrint.
    ''' </summary>
    Private Sub txtCostoTotalProducto_Saldo_BeforePrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles txtCostoTotalProducto_Saldo.BeforePrint

    End Sub

    Private Sub txtCantidadGeneral_Saldo_BeforePrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles txtCantidadGeneral_Saldo.BeforePrint
    End Sub

    Private Sub txtCantidadEstablecimiento_Saldo_BeforePrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles txtCantidadEstablecimiento_Saldo.BeforePrint
    End Sub

    ''' <summary>
    ''' Empty, so the product quantity balance prints as the product footer formatted it.
    ''' </summary>
    Private Sub txtCantidadProducto_Saldo_BeforePrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles txtCantidadProducto_Saldo.BeforePrint
    End Sub
End Class

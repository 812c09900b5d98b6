' Builds a SQL filter from the form's controls, loads cheque detail and summary data from it, and
' previews a report with the summary as a subreport. Imprimir writes the shared Filtro field, and
' Imprimir_Inicio reads it to fill DS and DS_R or record Msje_Error. Imprimir_Fin reads those
' fields, so it needs Imprimir_Inicio to have finished first. The progress bar and print button
' stay locked from Imprimir until Imprimir_Fin.
Imports System.ComponentModel
Imports SoluPos.BusinessEntities
Imports SoluPos.BusinessLogic

Partial Public Class Rpt_Cheques_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Imprimir()
        ' Only one run may be in flight, since every run shares the Filtro, DS and DS_R fields and
        ' RunWorkerAsync throws on a busy worker.
        If Me.BackgroundWorker1.IsBusy Then
            Me.AlertControl1.Show(Me, "Error", "Se esta procesando una impresion previa, primero debe cancelarla", "error", My.Resources.problema)
        Else
            ' Filtro is rebuilt from scratch on each call, and this base condition lets every
            ' later fragment begin with "AND".
            Filtro = "NOT a.secuencia IS NULL "
            If Me.cbBancoCuenta.EditValue <> Nothing Then
                ' The selected indice is looked up in TB_Banco_Cuenta, and each matching row adds
                ' its bank code and account, so a value with no match adds no bank condition.
                Dim FC() As DataRow = TB_Banco_Cuenta.Select("indice='" & Me.cbBancoCuenta.EditValue & "'")
                For Each row As DataRow In FC
                    Filtro = Filtro & "AND a.codigo_banco='" & row("codigo_banco") & "' AND a.cuenta_banco='" & row("cuenta_banco") & "' "
                Next
            End If
            If Me.XtraTabControl1.SelectedTabPage Is XtraTabPage1 Then
                ' With no status box checked no status condition is added, so all statuses pass.
                If Me.chEmitido.Checked Or Me.chFirmado.Checked Or Me.chEntregado.Checked Or Me.chCobrado.Checked Then
                    ' i counts the codes already written, so only the first one lacks "OR". With
                    ' Firmado and Cobrado checked this yields "AND
                    ' (ISNULL(a.codigo_estado,'')='27' OR ISNULL(a.codigo_estado,'')='28' )".
                    Dim i As Integer = 0
                    Filtro += "AND ("
                    If Me.chEmitido.Checked Then
                        If i = 0 Then
                            Filtro += "ISNULL(a.codigo_estado,'')='04' "
                        Else
                            Filtro += "OR ISNULL(a.codigo_estado,'')='04' "
                        End If
                        i += 1
                    End If
                    If Me.chFirmado.Checked Then
                        If i = 0 Then
                            Filtro += "ISNULL(a.codigo_estado,'')='27' "
                        Else
                            Filtro += "OR ISNULL(a.codigo_estado,'')='27' "
                        End If
                        i += 1
                    End If
                    If Me.chEntregado.Checked Then
                        If i = 0 Then
                            Filtro += "ISNULL(a.codigo_estado,'')='23' "
                        Else
                            Filtro += "OR ISNULL(a.codigo_estado,'')='23' "
                        End If
                        i += 1
                    End If
                    If Me.chCobrado.Checked Then
                        If i = 0 Then
                            Filtro += "ISNULL(a.codigo_estado,'')='28' "
                        Else
                            Filtro += "OR ISNULL(a.codigo_estado,'')='28' "
                        End If
                        i += 1
                    End If
                    Filtro += ")"
                End If
            ElseIf Me.XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
                ' The radio group reuses the status codes to choose which date column is filtered,
                ' and a value matching none of them adds no date condition.
                fechaIni = Me.deFechaInicio.EditValue
                fechaFin = Me.deFechaFin.EditValue
                If Me.rg.EditValue = "04" Then
                    ' The end bound is the start of the day after the last day, taken as exclusive,
                    ' so checks stamped at any time during that day still fall inside the range.
                    Filtro += "AND a.fecha_emision >= '" & Definiciones.MiFecha(fechaIni.Date) & "' AND a.fecha_emision < '" & Definiciones.MiFecha(fechaFin.Date.AddDays(1)) & "' "
                ElseIf Me.rg.EditValue = "27" Then
                    Filtro += "AND a.fecha_firma >= '" & Definiciones.MiFecha(fechaIni.Date) & "' AND a.fecha_firma < '" & Definiciones.MiFecha(fechaFin.Date.AddDays(1)) & "' "
                ElseIf Me.rg.EditValue = "23" Then
                    Filtro += "AND a.fecha_entrega >= '" & Definiciones.MiFecha(fechaIni.Date) & "' AND a.fecha_entrega < '" & Definiciones.MiFecha(fechaFin.Date.AddDays(1)) & "' "
                ElseIf Me.rg.EditValue = "28" Then
                    Filtro += "AND a.fecha_cobro >= '" & Definiciones.MiFecha(fechaIni.Date) & "' AND a.fecha_cobro < '" & Definiciones.MiFecha(fechaFin.Date.AddDays(1)) & "' "
                End If
            End If
            ' Stays locked until Imprimir_Fin re-enables it.
            Me.MarqueeProgressBarControl1.Visible = True
            Me.btnImprimir.Enabled = False
            Me.BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Public Sub Imprimir_Inicio()
        ' Cleared first so a message from an earlier run cannot block this report.
        Msje_Error = ""
        Try
            ' Both queries share one filter, so detail and summary cover the same cheques, and a
            ' failure in either is kept as a message rather than thrown.
            DS = Rpt_Cuenta_Por_Pagar_BL.Listar_Cheques(Filtro)
            DS_R = Rpt_Cuenta_Por_Pagar_BL.Listar_Cheques_Resumen(Filtro)
        Catch ex As Exception
            Msje_Error = ex.Message
        End Try
    End Sub
    Public Sub Imprimir_Fin()
        ' Restored on both the error and the success path.
        Me.MarqueeProgressBarControl1.Visible = False
        Me.btnImprimir.Enabled = True
        If Msje_Error <> "" Then
            Me.AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", Msje_Error, My.Resources.problema)
        Else
            Dim rpt1 As New Rpt_Cheques_Resumen
            rpt1.SqlConnection1.ConnectionString = General.Conexion
            rpt1.DataSource = DS_R
            Dim rpt As New Rpt_Cheques
            rpt.SqlConnection1.ConnectionString = General.Conexion
            rpt.DataSource = DS
            ' The summary report is embedded as a subreport, so only the detail report is
            ' previewed.
            rpt.XrSubreport1.ReportSource = rpt1
            rpt.ShowPreview()
        End If
    End Sub
End Class

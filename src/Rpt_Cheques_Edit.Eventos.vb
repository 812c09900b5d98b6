' Sets up and drives a cheque report form. On load it checks the user's access, fills a default
' date range and the bank-account lookup, and shows or hides the project labels from a config
' setting. Printing runs on BackgroundWorker1: DoWork runs Imprimir_Inicio off the UI thread, and
' RunWorkerCompleted finishes with Imprimir_Fin unless the work was cancelled or the form is gone.
' Closing while a print is running asks the user whether to cancel it.
Imports TelviZo.BusinessEntities.General
Imports TelviZo.BusinessEntities
Imports TelviZo.BusinessEntities.Definiciones
Imports TelviZo.BusinessLogic
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraReports.UI
Imports System.Configuration

Partial Public Class Rpt_Cheques_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent

#Region "Eventos del Formulario"

    Private Sub Rpt_Cheques_Edit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only "Yes" cancels the worker and lets the form close; "No" or "Cancel" keeps it open.
        ' The close does not wait for the worker to stop.
        If BackgroundWorker1.IsBusy() Then
            If MessageBox.Show("¿Desea Cancelar la Impresion?", "Salir", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                BackgroundWorker1.CancelAsync()
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Rpt_Cheques_Edit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicio()
    End Sub

    Private Sub btnSalir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSalir.ItemClick
        Me.Close()
    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        Me.Close()
    End Sub


    Private Sub btnImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImprimir.ItemClick
        Imprimir()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Imprimir_Inicio()
        ' CancelAsync only raises CancellationPending, and it is read after Imprimir_Inicio
        ' returns, so the work runs to the end and is then flagged as cancelled.
        e.Cancel = BackgroundWorker1.CancellationPending
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Skipping here keeps Imprimir_Fin from touching controls after the user chose to cancel
        ' and the form closed.
        If e.Cancelled OrElse Me.IsDisposed OrElse Me.Disposing Then Exit Sub
        Imprimir_Fin()
    End Sub

    Private Sub btnMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

#End Region

#Region "Procedimientos"

    Public Sub Valida_Usuario()
        Try
            ' The print button shows only with write access to the cheque report. On an error the
            ' alert appears and the visibility is left as it was.
            btnImprimir.Visibility = IIf(UsuarioBL.EsAccesible(ePrograma.Reporte_de_Cheques, eTipoAcceso.Escritura), BarItemVisibility.Always, BarItemVisibility.Never)
        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub

    Public Sub Inicio()
        Try
            Valida_Usuario()

            ' On the 17th, for example, the range runs from the 1st of this month to the current
            ' date and time.
            deFechaInicio.EditValue = New Date(Now.Year, Now.Month, 1)
            deFechaFin.EditValue = Now

            ' Any value other than "S", including a missing setting, hides both labels.
            If ConfigurationManager.AppSettings("flag_requiere_proyecto") = "S" Then
                lbProyecto.Visible = True
                lbProyectoOpcional.Visible = True
            Else
                lbProyecto.Visible = False
                lbProyectoOpcional.Visible = False
            End If

            ' The bank-account list is kept in TB_Banco_Cuenta and bound to the combo. If loading
            ' fails, the combo stays empty and the alert is shown.
            TB_Banco_Cuenta = Chequera_BL.Lista_CB_Cabecera

            cbBancoCuenta.Properties.DataSource = TB_Banco_Cuenta

        Catch ex As Exception
            AlertControl1.Show(Me, "Error", "Comuniquese con el Departamento de Soporte Tecnico del Sistema", ex.Message, My.Resources.problema)
        End Try
    End Sub


#End Region


End Class

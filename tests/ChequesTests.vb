Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports Npgsql
Imports TelviZo.BusinessEntities

''' <summary>
''' The cheque screen on the PostgreSQL database that .ci/postgres starts: rows put in by the test,
''' the screen opened, filters chosen, Imprimir pressed, and the cheques read from the preview.
''' </summary>
<TestFixture>
Public Class ChequesTests

    ''' <summary>
    ''' The connection falls back to a fixed local database when REPORTES_CONEXION is unset. Datos
    ''' copies it into General.Conexion, so the screen reads the same rows the test inserts.
    ''' </summary>
    Private Shared ReadOnly Conexion As String = If(Environment.GetEnvironmentVariable("REPORTES_CONEXION"), "Server=127.0.0.1;Database=reportes;User ID=reportes;Password=reportes")
    ''' <summary>
    ''' These are the cheque numbers Datos inserts. Cheques filters this array, so expected results
    ''' follow this order, not the printed order.
    ''' </summary>
    Private Shared ReadOnly Todos As String() = {"CHQ-EMI", "CHQ-FIR", "CHQ-ENT", "CHQ-COB", "CHQ-SIN"}
    ''' <summary>
    ''' Abrir sets this field, and EsperarCarga and Imprimir read it, so each test must call Abrir
    ''' first.
    ''' </summary>
    Private pantalla As Rpt_Cheques_Edit

    Private Shared Sub Ejecutar(ByVal sql As String, ParamArray valores As Object())
        Using cn As New NpgsqlConnection(Conexion), cmd As New NpgsqlCommand(sql, cn)
            For i As Integer = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("p" & i, If(valores(i), DBNull.Value))
            Next
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Sub Cheque(ByVal numero As String, ByVal banco As String, ByVal cuenta As String, ByVal importe As Decimal, ByVal estado As String, ByVal emision As Date, ByVal fechaEstado As Date?)
        ' Status 27 stores fechaEstado in fecha_firma and 23 in fecha_entrega. Every other status,
        ' including 04 and Nothing, uses fecha_cobro, which stays null when fechaEstado is empty.
        Dim columna As String = If(estado = "27", "fecha_firma", If(estado = "23", "fecha_entrega", "fecha_cobro"))
        ' @p0 fills both secuencia and numero_cheque. A missing fechaEstado is passed as Nothing,
        ' which Ejecutar turns into DBNull.
        Ejecutar("INSERT INTO cheque (secuencia, codigo_banco, cuenta_banco, numero_cheque, beneficiario, importe, codigo_estado, fecha_emision, " & columna & ") VALUES (@p0, @p1, @p2, @p0, 'Proveedor', @p3, @p4, @p5, @p6)",
                 numero, banco, cuenta, importe, estado, emision, If(fechaEstado.HasValue, CObj(fechaEstado.Value), Nothing))
    End Sub

    <SetUp>
    Public Sub Datos()
        ' The en-US culture makes amounts print with a period decimal separator, as the expected
        ' 700.00 and 0.00 require.
        Thread.CurrentThread.CurrentCulture = CultureInfo.GetCultureInfo("en-US")
        General.Conexion = Conexion
        General.Usuario = "prueba"
        ' Tables are emptied before each test, so every test starts from the same banks, accounts,
        ' cheques and one access row.
        Ejecutar("DELETE FROM cheque; DELETE FROM banco_cuenta; DELETE FROM banco; DELETE FROM usuario_acceso")
        Ejecutar("INSERT INTO banco VALUES ('01', 'Banco Uno'), ('02', 'Banco Dos')")
        ' Account 111 is in PEN and 222 in USD. Because of this, the one-account test expects its
        ' total under dollars and 0.00 under soles.
        Ejecutar("INSERT INTO banco_cuenta (codigo_banco, cuenta_banco, moneda) VALUES ('01', '111', 'PEN'), ('02', '222', 'USD')")
        ' This row grants the test user write access to the cheque report.
        ' Imprimir_shows_only_with_write_access deletes it to hide the button.
        Ejecutar("INSERT INTO usuario_acceso VALUES (@p0, @p1, @p2)", "prueba", CInt(ePrograma.Reporte_de_Cheques), CInt(eTipoAcceso.Escritura))
        ' Each cheque has its own status and its own dates, so any single filter selects one
        ' recognisable number. CHQ-SIN has no status, so it appears only when no status box is
        ' checked.
        Cheque("CHQ-EMI", "01", "111", 100D, "04", #3/5/2026#, Nothing)
        Cheque("CHQ-FIR", "01", "111", 200D, "27", #2/10/2026#, #3/6/2026#)
        Cheque("CHQ-ENT", "02", "222", 300D, "23", #2/11/2026#, #3/7/2026#)
        ' This cheque is cashed late on the last day of the date-range test, so that case fails if
        ' the upper bound ignores the time of day.
        Cheque("CHQ-COB", "02", "222", 400D, "28", #2/12/2026#, #3/8/2026 11:59:30 PM#)
        Cheque("CHQ-SIN", "01", "111", 500D, Nothing, #4/1/2026#, Nothing)
    End Sub

    <TearDown>
    Public Sub Cerrar()
        ' The open forms are copied to an array first, because closing a form removes it from
        ' Application.OpenForms during the loop. This also disposes previews and message boxes a
        ' test leaves open.
        For Each f As Form In Application.OpenForms.OfType(Of Form)().ToArray()
            f.Close()
            f.Dispose()
        Next
    End Sub

    Private Function Abrir() As Rpt_Cheques_Edit
        pantalla = New Rpt_Cheques_Edit()
        pantalla.Show()
        ' DoEvents processes the messages queued by showing the screen before the test reads its
        ' controls.
        Application.DoEvents()
        Return pantalla
    End Function

    ''' <summary>Lets the screen's background load end (at most a minute) and its completion run.</summary>
    Private Sub EsperarCarga()
        ' After a minute the loop gives up, so a stuck load cannot hang the run; the test then
        ' continues with whatever state exists.
        Dim limite As Date = Date.Now.AddSeconds(60)
        Do
            ' Pumping messages lets the worker's completion event run on this thread. Sleep keeps
            ' the wait from spinning.
            Application.DoEvents()
            Thread.Sleep(20)
        Loop While pantalla.BackgroundWorker1.IsBusy AndAlso Date.Now < limite
        ' One more pass handles whatever the completion handler queued, such as opening the
        ' preview.
        Application.DoEvents()
    End Sub

    ''' <summary>Presses Imprimir, waits for the load to end and returns the printed preview's text,
    ''' or Nothing when no preview opened.</summary>
    Private Function Imprimir() As String
        pantalla.btnImprimir.PerformClick()
        EsperarCarga()
        ' The preview is found by its type name. Nothing here means the load ended without one, as
        ' in the error test.
        Dim vista As Form = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "ReportPreviewForm")
        If vista Is Nothing Then Return Nothing
        ' The report that the preview window shows, kept in its private field.
        Dim reporte = CType(vista.GetType().GetField("report", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(vista), DevExpress.XtraReports.UI.XtraReport)
        ' The report is exported to a temporary text file so the assertions can search plain text.
        Dim salida As String = Path.GetTempFileName()
        reporte.ExportToText(salida)
        Return File.ReadAllText(salida)
    End Function

    ''' <summary>
    ''' Returns the known cheque numbers found in the text, so tests compare which cheques printed,
    ''' not their layout.
    ''' </summary>
    Private Shared Function Cheques(ByVal texto As String) As String()
        Return Todos.Where(Function(c) texto.Contains(c)).ToArray()
    End Function

    <Test>
    Public Sub Accounts_come_from_the_database_and_one_account_lists_its_cheques_with_the_summary()
        Abrir()
        ' The combo's DataSource is a DataTable, and its two rows are the two accounts Datos
        ' inserted.
        Dim cuentas As DataTable = CType(pantalla.cbBancoCuenta.DataSource, DataTable)
        Assert.That(cuentas.Rows.Count, [Is].EqualTo(2))
        ' The combo's value is the row's indice column, so the test looks up account 222 and
        ' assigns that row's indice.
        pantalla.cbBancoCuenta.SelectedValue = cuentas.Select("cuenta_banco = '222'")(0)("indice")
        Dim texto As String = Imprimir()
        Assert.That(Cheques(texto), [Is].EqualTo({"CHQ-ENT", "CHQ-COB"}))
        ' Account 222 holds CHQ-ENT for 300.00 and CHQ-COB for 400.00, so its total is 700.00.
        Assert.That(texto, Does.Contain("Total cuenta" & vbTab & "700.00"))
        Assert.That(texto, Does.Contain("Total soles" & vbTab & "0.00" & vbTab & "Total dólares" & vbTab & "700.00"))
    End Sub

    <Test>
    Public Sub No_status_box_lists_every_cheque()
        Abrir()
        Assert.That(Cheques(Imprimir()), [Is].EqualTo(Todos))
    End Sub

    <TestCase("chEmitido", "CHQ-EMI")>
    <TestCase("chFirmado", "CHQ-FIR")>
    <TestCase("chEntregado", "CHQ-ENT")>
    <TestCase("chCobrado", "CHQ-COB")>
    Public Sub Each_status_box_lists_the_cheques_in_that_status(ByVal caja As String, ByVal esperado As String)
        Abrir()
        ' The status boxes are searched for after the first tab page is selected.
        pantalla.XtraTabControl1.SelectedTab = pantalla.XtraTabPage1
        ' Controls.Find with True searches nested containers, so it reaches boxes inside the tab
        ' page.
        CType(pantalla.Controls.Find(caja, True)(0), CheckBox).Checked = True
        Assert.That(Cheques(Imprimir()), [Is].EqualTo({esperado}))
    End Sub

    <Test>
    Public Sub Two_status_boxes_list_the_cheques_in_either_status()
        Abrir()
        ' With two boxes checked, cheques in either status print and no others do.
        pantalla.chEmitido.Checked = True
        pantalla.chCobrado.Checked = True
        Assert.That(Cheques(Imprimir()), [Is].EqualTo({"CHQ-EMI", "CHQ-COB"}))
    End Sub

    ''' <summary>The range ends on 8 March: the cheque cashed at 23:59:30 that day is inside.</summary>
    <TestCase("04", "CHQ-EMI")>
    <TestCase("27", "CHQ-FIR")>
    <TestCase("23", "CHQ-ENT")>
    <TestCase("28", "CHQ-COB")>
    Public Sub Each_date_kind_bounds_its_own_date_column(ByVal tipo As String, ByVal esperado As String)
        Abrir()
        pantalla.XtraTabControl1.SelectedTab = pantalla.XtraTabPage2
        ' rg takes the same status codes that Cheque uses to pick a date column. For 04 the range
        ' applies to the emission date, and only CHQ-EMI was issued inside it; the others were
        ' issued before or after.
        pantalla.rg.EditValue = tipo
        pantalla.deFechaInicio.EditValue = #3/1/2026#
        pantalla.deFechaFin.EditValue = #3/8/2026#
        Assert.That(Cheques(Imprimir()), [Is].EqualTo({esperado}))
    End Sub

    ''' <summary>The database is held while the screen is closed and the question is answered Yes:
    ''' the load that ends after the close opens no preview.</summary>
    <Test>
    Public Sub Closing_during_a_print_and_answering_yes_opens_no_preview()
        Abrir()
        ' The timer polls every 50 ms for the Salir box and answers Yes by setting its
        ' DialogResult, then stops itself.
        Dim respuesta As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler respuesta.Tick, Sub()
                                       Dim pregunta As Form = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(f) f.Text = "Salir")
                                       If pregunta IsNot Nothing Then
                                           respuesta.Stop()
                                           pregunta.DialogResult = DialogResult.Yes
                                       End If
                                   End Sub
        Using cn As New NpgsqlConnection(Conexion)
            cn.Open()
            Dim bloqueo As NpgsqlTransaction = cn.BeginTransaction()
            ' LOCK TABLE inside an open transaction blocks the screen's query on cheque, so the
            ' load is still running when the screen closes.
            Call New NpgsqlCommand("LOCK TABLE cheque", cn, bloqueo).ExecuteNonQuery()
            pantalla.btnImprimir.PerformClick()
            respuesta.Start()
            pantalla.Close()
            ' Rolling back releases the lock, so the blocked load finishes only after the screen
            ' has been closed.
            bloqueo.Rollback()
        End Using
        EsperarCarga()
        ' Although the load completed after the close, the screen must be disposed and no preview
        ' may exist.
        Assert.That(pantalla.IsDisposed, [Is].True)
        Assert.That(Application.OpenForms.OfType(Of Form)().Any(Function(f) f.GetType().Name = "ReportPreviewForm"), [Is].False)
    End Sub

    <Test>
    Public Sub Imprimir_shows_only_with_write_access()
        Abrir()
        Assert.That(pantalla.btnImprimir.Available, [Is].True)
        pantalla.Close()
        ' After the grant is removed, the screen is opened again to show that access is read each
        ' time it opens.
        Ejecutar("DELETE FROM usuario_acceso")
        Abrir()
        Assert.That(pantalla.btnImprimir.Available, [Is].False)
    End Sub

    <Test>
    Public Sub A_failing_load_shows_the_error_instead_of_the_preview()
        Abrir()
        ' General.Conexion is changed after the screen opens, so the load itself is what fails
        ' against a database that does not exist.
        General.Conexion = Conexion.Replace("Database=reportes", "Database=no_existe")
        Assert.That(Imprimir(), [Is].Null)
        ' Last takes the newest Error box. Its labels must name the missing database, and the
        ' print button must be enabled again.
        Dim alerta As Form = Application.OpenForms.OfType(Of Form)().Last(Function(f) f.Text = "Error")
        Assert.That(alerta.Controls.OfType(Of Label)().Select(Function(l) l.Text), Has.Some.Contains("no_existe"))
        Assert.That(pantalla.btnImprimir.Enabled, [Is].True)
    End Sub

End Class

Imports System.Globalization
Imports System.IO
Imports System.Threading

''' <summary>
''' Each report started as the example host starts it (Reportes.Example.Program.Main with an XML
''' data file from examples/data and --out), then the printed text read back: one line per printed
''' band, the controls' texts separated by tabs, a form feed line between pages.
''' </summary>
<TestFixture>
Public Class ReportTests

    <SetUp>
    Public Sub Cultura()
        ' The en-US culture fixes number and date formatting so the expected strings match.
        Thread.CurrentThread.CurrentCulture = CultureInfo.GetCultureInfo("en-US")
    End Sub

    Friend Shared Function ImprimirArchivo(ByVal reporte As String, ByVal datos As String, ParamArray parametros As String()) As String()
        Dim salida As String = Path.GetTempFileName()
        ' Main receives the report name, the data file, any name=value parameters, then --out and
        ' the output path. A non-zero exit code fails the test before the file is read.
        Dim args As New List(Of String) From {reporte, datos}
        args.AddRange(parametros)
        args.AddRange({"--out", salida})
        Assert.That(Reportes.Example.Program.Main(args.ToArray()), [Is].EqualTo(0))
        Return File.ReadAllLines(salida)
    End Function

    Friend Shared Function Imprimir(ByVal reporte As String, ParamArray parametros As String()) As String()
        ' The data file is looked up by report name under the data folder of the test directory.
        Return ImprimirArchivo(reporte, Path.Combine(TestContext.CurrentContext.TestDirectory, "data", reporte & ".xml"), parametros)
    End Function

    ''' <summary>The printed line that starts with these texts.</summary>
    Friend Shared Function Linea(ByVal lineas As String(), ParamArray inicio As String()) As String
        ' Expected texts are joined with tabs and matched against the start of a line, so trailing
        ' cells go unchecked. The first match wins.
        Dim prefijo As String = String.Join(vbTab, inicio)
        Dim encontrada As String = lineas.FirstOrDefault(Function(l) l.StartsWith(prefijo))
        ' On failure, the message lists every printed line.
        Assert.That(encontrada, [Is].Not.Null, "no line starts with " & prefijo & vbLf & String.Join(vbLf, lineas))
        Return encontrada
    End Function

    <Test>
    Public Sub Zonas_print_one_zone_per_page_with_its_barcodes()
        ' Joining the lines and splitting on form feed gives one string per page.
        Dim paginas As String() = String.Join(vbLf, Imprimir("RPTZona")).Split(ChrW(12))
        Assert.That(paginas.Length, [Is].EqualTo(2))
        Assert.That(paginas(0), Does.Contain("A-01").And.Not.Contain("A-02"))
        Assert.That(paginas(1), Does.Contain("A-02").And.Not.Contain("A-01"))
    End Sub

    <Test>
    Public Sub Resumen_de_ventas_prints_each_document_and_the_total()
        Dim lineas As String() = Imprimir("rptResumenVentas")
        ' Each line's total is net plus tax: 100.00 + 18.00 = 118.00, and 50.00 + 9.00 = 59.00.
        ' The last line's 177.00 is their sum.
        Linea(lineas, "05/03/2026", "FAC", "F001-101", "Cliente Uno", "100.00", "18.00", "118.00")
        Linea(lineas, "12/03/2026", "BOL", "B001-7", "Cliente Dos", "50.00", "9.00", "59.00")
        Assert.That(lineas(0), Does.Match("Desde :.*01/03/2026.*Hasta :.*31/03/2026"))
        Assert.That(lineas.Last(), Does.EndWith(vbTab & "177.00"))
    End Sub

    <Test>
    Public Sub Venta_mayorista_prints_subtotals_per_customer()
        ' Footer: units, then the sums of the Neto, Cargo and Total columns.
        Dim lineas As String() = Imprimir("RPTVentaMayorista")
        ' Rows below a customer header are reached by their offset from it, so these checks depend
        ' on the band order.
        Dim i As Integer = Array.IndexOf(lineas, Linea(lineas, "Cliente:", "Bodega Central"))
        Assert.That(lineas(i + 1), Does.StartWith("30 dias" & vbTab & "F001-201"))
        Assert.That(lineas(i + 3).Split(ControlChars.Tab).Where(Function(t) t <> ""), [Is].EqualTo({"15", "1,500.00", "23.00", "900.00"}))
        i = Array.IndexOf(lineas, Linea(lineas, "Cliente:", "Minimarket Sol"))
        ' This customer's footer sits two lines below the header. With a charge of 0.00, Total
        ' equals Neto at 200.00.
        Assert.That(lineas(i + 2).Split(ControlChars.Tab).Where(Function(t) t <> ""), [Is].EqualTo({"2", "200.00", "0.00", "200.00"}))
    End Sub

    <Test>
    Public Sub Documento_de_venta_prints_items_totals_and_pivot()
        Dim lineas As String() = Imprimir("RptDocumentoVenta")
        Assert.That(lineas(0), Does.Contain("Ferreteria Norte").And.Contain("F001-301").And.Contain("02-04-2026"))
        Linea(lineas, "P-1", "Tornillo", "CJA", "2", "10.00")
        Linea(lineas, "P-2", "Tuerca", "CJA", "3", "10.00")
        ' The amount in words is followed by the summary values, and 50.00 + 9.00 is the
        ' fifty-nine spelled out.
        Linea(lineas, "CINCUENTA Y NUEVE CON 00/100", "0.00", "50.00", "9.00")
        ' Grand Total comes from the pivot printed on the document.
        Assert.That(lineas, Has.Some.Contains("Grand Total"))
    End Sub

    <Test>
    Public Sub Proforma_prints_the_request_items()
        Dim lineas As String() = Imprimir("ProformaPELSANEX")
        Assert.That(Linea(lineas, "Estimado Proveedor"), Does.Contain("SOLICITUD DE PROFORMA").And.Contain("PF-9"))
        Linea(lineas, "SOL-4", "1", "M-10", "Tela drill", "120", "MT")
        Linea(lineas, "SOL-4", "2", "M-11", "Hilo", "30", "UND")
        Assert.That(lineas, Has.Some.Contains("compras@example.com"))
    End Sub

    <Test>
    Public Sub Historial_de_liquidaciones_prints_the_company_and_each_settlement()
        Dim lineas As String() = Imprimir("RPTHistorialLiquidacionCaja")
        Assert.That(lineas(0), Does.StartWith("Distribuidora Sur" & vbTab & "20600000001"))
        ' Each settlement total sums the four amounts before it: 300.00 + 0.00 + 100.00 + 50.00 =
        ' 450.00, and 200.00 + 25.00 + 0.00 + 0.00 = 225.00.
        Linea(lineas, "Ana", "OD-1", "300.00", "0.00", "100.00", "50.00", "450.00")
        Linea(lineas, "Luis", "OD-2", "200.00", "25.00", "0.00", "0.00", "225.00")
    End Sub

    <Test>
    Public Sub Cheque_prints_payee_amount_and_date()
        Dim lineas As String() = Imprimir("Rpt_Cheque")
        ' The whole printout is one line: city, amount in words, payee, date and figure. The 50
        ' cents of 1,250.50 appear as 50/100.
        Assert.That(lineas, [Is].EqualTo({"Lima" & vbTab & "MIL DOSCIENTOS CINCUENTA CON 50/100" & vbTab & "Proveedora del Centro SRL" & vbTab & "15-06-2026" & vbTab & "1,250.50"}))
    End Sub

    <Test>
    Public Sub Retencion_Ecuador_prints_each_tax_and_the_total_withheld()
        Dim lineas As String() = Imprimir("Rpt_Comprobante_Retencion_Ecuador")
        Assert.That(lineas(0), Does.StartWith("Servicios Quito SA"))
        ' Each withheld amount is its base times the percentage: 1,000.00 × 10% = 100.00 and
        ' 120.00 × 10% = 12.00. The last line, 112.00, is their sum.
        Linea(lineas, "2026", "1,000.00", "RENTA", "303", "10.00", "100.00")
        Linea(lineas, "2026", "120.00", "IVA", "721", "10.00", "12.00")
        Assert.That(lineas.Last(), [Is].EqualTo("112.00"))
    End Sub

    <Test>
    Public Sub Letra_prints_the_bill_with_its_amount_and_dates()
        Dim lineas As String() = Imprimir("Rpt_Letra_x_Cobrar", "girador=Textiles del Pacifico")
        ' The bill prints as a single line, with the girador parameter's value inside it.
        Assert.That(lineas.Single(), [Is].EqualTo(String.Join(vbTab, "LT-0045", "DOS MIL QUINIENTOS CON 75/100", "Confecciones Rosa EIRL", "Jr. Gamarra 500", "20444444441", "014445555", "01-08-2026", "Textiles del Pacifico SAC", "01-09-2026", "2,500.75")))
    End Sub

    <Test>
    Public Sub Orden_de_desarrollo_sums_quantities_by_colour_and_size()
        Dim lineas As String() = Imprimir("Rpt_Orden_Desarrollo_TallasyColores")
        ' Rows are colours and columns are sizes. The empty cell is a missing combination, and
        ' Grand Total sums each column: 12 + 7 = 19.
        Assert.That(lineas, [Is].EqualTo({"COLOR" & vbTab & "L" & vbTab & "M", "Azul" & vbTab & "5" & vbTab & "12", "Rojo" & vbTab & vbTab & "7", "Grand Total" & vbTab & "5" & vbTab & "19"}))
    End Sub

End Class

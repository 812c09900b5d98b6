Imports System.Globalization
Imports System.IO
Imports System.Threading

''' <summary>
''' The rules that the reports' own code holds: the detraction percentages of
''' Rpt_Documentos_Detraccion and the balances of the SUNAT 13.1 valued inventory.
''' </summary>
<TestFixture>
Public Class ReglasTests

    <SetUp>
    Public Sub Cultura()
        ' The en-US culture gives commas for thousands and periods for decimals, matching the
        ' expected strings.
        Thread.CurrentThread.CurrentCulture = CultureInfo.GetCultureInfo("en-US")
    End Sub

    Private Shared Function Valores(ByVal linea As String) As String()
        ' Empty cells and captions ending in a colon are dropped, so a totals line keeps only its
        ' values in printed order.
        Return linea.Split(ControlChars.Tab).Where(Function(t) t <> "" AndAlso Not t.EndsWith(":")).ToArray()
    End Function

    <Test>
    Public Sub Detraccion_prints_documents_by_project_supplier_and_currency()
        ' The ISO date parameters appear in the first header line as day-month-year.
        Dim lineas As String() = ReportTests.Imprimir("Rpt_Documentos_Detraccion", "fecha_inicio=2026-05-01", "fecha_fin=2026-05-31")
        Assert.That(lineas(0), Does.Contain("01-05-2026").And.Contain("31-05-2026"))
        Dim i As Integer = Array.IndexOf(lineas, "Obra Norte")
        ' The project name has a line of its own, followed by the supplier, the currency symbol
        ' and the first document. Its 4.00% is 40.00 detraction over 1,000.00 total.
        Assert.That(lineas.Skip(i + 1).Take(3), [Is].EqualTo({"Transportes Lima SAC", "S/.", String.Join(vbTab, "F001-500", "01-05-2026", "1,000.00", "40.00", "4.00%", "960.00", "Pagado", "20-05-2026")}))
    End Sub

    <Test>
    Public Sub Detraccion_percentage_is_the_ratio_of_each_groups_totals()
        Dim lineas As String() = ReportTests.Imprimir("Rpt_Documentos_Detraccion")
        ' The third kept value of each currency total line is its percentage.
        Dim moneda = lineas.Where(Function(l) l.StartsWith("Total Moneda :")).Select(Function(l) Valores(l)(2)).ToArray()
        Assert.That(moneda, [Is].EqualTo({"4.00%", "12.00%", "0.00%"}))
        ' On supplier and project total lines, the fifth and sixth kept values are the two
        ' percentage cells.
        Dim proveedor = lineas.Where(Function(l) l.StartsWith("Total Proveedor")).Select(Function(l) Valores(l).Skip(4).Take(2)).ToArray()
        Assert.That(proveedor, [Is].EqualTo({({"4.00%", "0.00%"}), ({"0.00%", "12.00%"}), ({"0.00%", "0.00%"})}))
        Dim proyecto = lineas.Where(Function(l) l.StartsWith("Total Proyecto")).Select(Function(l) Valores(l).Skip(4).Take(2)).ToArray()
        Assert.That(proyecto, [Is].EqualTo({({"4.00%", "12.00%"}), ({"0.00%", "0.00%"})}))
        ' The general soles line carries the same two percentage cells, taken over the whole
        ' report.
        Assert.That(Valores(ReportTests.Linea(lineas, "Total General S/. :")).Skip(4).Take(2), [Is].EqualTo({"12.00%", "4.00%"}))
    End Sub

    ''' <summary>Sixty documents of 1,000.00 soles (300.00 dollars) run to two pages; the general soles,
    ''' dollar and detraction totals cover both.</summary>
    <Test>
    Public Sub Detraccion_general_totals_cover_every_page()
        Dim filas As New System.Text.StringBuilder()
        ' The sixty identical rows each hold 1,000.00 total, 100.00 detraction and 900.00 net in
        ' soles, plus 300.00 and 30.00 in dollars.
        For i As Integer = 1 To 60
            filas.Append("<TB_DOCUMENTOS_DETRACCION><proyecto>P</proyecto><idproyecto>1</idproyecto><persona>Q</persona><idpersona>1</idpersona><doc>F-" & i & "</doc><mon>S/.</mon><codigo_moneda>01</codigo_moneda>" &
                "<total>1000.00</total><detraccion>100.00</detraccion><neto_pagar>900.00</neto_pagar><total_soles>1000.00</total_soles><detraccion_soles>100.00</detraccion_soles><total_dolares>300.00</total_dolares><detraccion_dolares>30.00</detraccion_dolares></TB_DOCUMENTOS_DETRACCION>")
        Next
        Dim datos As String = Path.GetTempFileName()
        File.WriteAllText(datos, "<DT_Cuentas_Por_Pagar xmlns=""http://tempuri.org/DT_Cuentas_Por_Pagar.xsd"">" & filas.ToString() & "</DT_Cuentas_Por_Pagar>")
        Dim lineas As String() = ReportTests.ImprimirArchivo("Rpt_Documentos_Detraccion", datos)
        ' Exactly one form feed line means two pages, so the general totals must include rows from
        ' both.
        Assert.That(lineas.Count(Function(l) l = ChrW(12)), [Is].EqualTo(1))
        ' 60 × 1,000.00 = 60,000.00 and 60 × 300.00 = 18,000.00. Then 60 × 30.00 = 1,800.00 and 60
        ' × 100.00 = 6,000.00. Both ratios are 10.00%, and 60 × 900.00 = 54,000.00.
        Assert.That(Valores(ReportTests.Linea(lineas, "Total General S/. :")), [Is].EqualTo({"60,000.00", "18,000.00", "1,800.00", "6,000.00", "10.00%", "10.00%", "54,000.00"}))
    End Sub

    <Test>
    Public Sub Sunat_prints_movements_by_site_and_product()
        ' periodo, ruc and empresa are name=value parameters, and all three appear in the first
        ' header line.
        Dim lineas As String() = ReportTests.Imprimir("Rpt_Sunat_13_1_Inventario_Permanente_Valorizado", "periodo=2026-01", "ruc=20100000001", "empresa=Molinos")
        Assert.That(lineas(0), Does.Contain("2026-01").And.Contain("Molinos").And.Contain("20100000001"))
        Assert.That(lineas.Where(Function(l) l.StartsWith("Establecimiento :")), [Is].EqualTo({"Establecimiento :" & vbTab & "Almacen Central", "Establecimiento :" & vbTab & "Tienda Sur"}))
        ReportTests.Linea(lineas, "05-01-2026", "01", "F001", "700", "02", "Compra", "10.00", "10.00", "100.00")
        ' An exit row leaves the three entry cells empty and fills the exit columns: 4.00 × 10.00
        ' = 40.00.
        ReportTests.Linea(lineas, "20-01-2026", "01", "F001", "701", "01", "Venta", "", "", "", "4.00", "10.00", "40.00")
    End Sub

    ''' <summary>Balance = entries - exits per product, site and report, so a deficit prints negative;
    ''' a missing sum counts as 0 (P002 has no exits, Tienda Sur no entries).</summary>
    <Test>
    Public Sub Sunat_balance_is_entries_less_exits()
        Dim lineas As String() = ReportTests.Imprimir("Rpt_Sunat_13_1_Inventario_Permanente_Valorizado")
        ' Each product total holds entry quantity and amount, exit quantity and amount, then the
        ' balance. For the first product, 10.00 − 4.00 = 6.00 and 100.00 − 40.00 = 60.00.
        Dim productos = lineas.Where(Function(l) l.StartsWith("Total Producto :")).Select(Function(l) Valores(l)).ToArray()
        Assert.That(productos, [Is].EqualTo({
            ({"10.00", "100.00", "4.00", "40.00", "6.00", "60.00"}),
            ({"5.00", "60.00", "0.00", "0.00", "5.00", "60.00"}),
            ({"0.00", "0.00", "3.00", "30.00", "-3.00", "-30.00"})}))
        ' The caption is matched exactly as the report prints it.
        Dim sitios = lineas.Where(Function(l) l.StartsWith("Total Estabecimiento :")).Select(Function(l) Valores(l)).ToArray()
        ' The first site's balance is 15.00 − 4.00 = 11.00 units. The second site has exits only,
        ' so its balance is negative.
        Assert.That(sitios, [Is].EqualTo({({"15.00", "160.00", "4.00", "40.00", "11.00", "120.00"}), ({"0.00", "0.00", "3.00", "30.00", "-3.00", "-30.00"})}))
        ' Across the report, 15.00 − 7.00 = 8.00 units and 160.00 − 70.00 = 90.00.
        Assert.That(Valores(ReportTests.Linea(lineas, "Total General :")), [Is].EqualTo({"15.00", "160.00", "7.00", "70.00", "8.00", "90.00"}))
    End Sub

End Class

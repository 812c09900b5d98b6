Imports System.Globalization
Imports System.IO

''' <summary>
''' Host of the report library: creates the report named on the command line, reads an XML file
''' into the report's own DataSet, sets name=value report parameters and shows the preview, or
''' writes the printed text to a file when --out is given. Rpt_Cheques_Edit opens the screen.
''' </summary>
Public Module Program

    Function Main(ByVal args As String()) As Integer
        If args.Length = 0 Then
            Console.Error.WriteLine("usage: Reportes.Example.exe REPORT [DATA.xml] [name=value ...] [--out FILE.txt]")
            Return 2
        End If
        Dim tipo As Type = Reflection.Assembly.Load("Reportes.Win").GetType("Reportes.Win." & args(0), False, True)
        If tipo Is Nothing Then
            Console.Error.WriteLine("no report named " & args(0))
            Return 2
        End If

        If GetType(Form).IsAssignableFrom(tipo) Then
            TelviZo.BusinessEntities.General.Usuario = System.Configuration.ConfigurationManager.AppSettings("usuario")
            Application.Run(CType(Activator.CreateInstance(tipo), Form))
            Return 0
        End If

        Dim report As DevExpress.XtraReports.UI.XtraReport = CType(Activator.CreateInstance(tipo), DevExpress.XtraReports.UI.XtraReport)
        Dim salida As String = Nothing
        Dim i As Integer = 1
        While i < args.Length
            Dim arg As String = args(i)
            If arg = "--out" AndAlso i + 1 < args.Length Then
                i += 1
                salida = args(i)
            ElseIf arg.Contains("=") Then
                Dim nombre As String = arg.Substring(0, arg.IndexOf("="c))
                Dim valor As String = arg.Substring(arg.IndexOf("="c) + 1)
                Dim parametro As DevExpress.XtraReports.Parameters.Parameter = report.Parameters(nombre)
                If parametro.Type Is GetType(Date) OrElse TypeOf parametro.Value Is Date Then
                    parametro.Value = Date.Parse(valor, CultureInfo.InvariantCulture)
                Else
                    parametro.Value = valor
                End If
            Else
                CType(report.DataSource, DataSet).ReadXml(arg)
            End If
            i += 1
        End While

        If salida IsNot Nothing Then
            report.ExportToText(salida)
        Else
            report.ShowPreview()
            If Application.OpenForms.Count > 0 Then Application.Run(Application.OpenForms(0))
        End If
        Return 0
    End Function

End Module

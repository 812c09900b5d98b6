' Declares class RPTZona with an empty body, importing SQL client, printing and DevExpress
' reporting namespaces.
Imports TelviZo.Comun
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Public Class RPTZona

End Class

''' <summary>
''' Declares the public class RptDocumentoVenta; this declaration adds no members or behavior.
''' </summary>
Public Class RptDocumentoVenta

End Class

''' <summary>
''' Declares a public class whose body is empty, adding no members here.
''' </summary>
Public Class rptResumenVentas

End Class

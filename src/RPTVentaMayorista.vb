''' <summary>
''' Declares the public class RPTVentaMayorista; this declaration adds no members or behavior.
''' </summary>
Public Class RPTVentaMayorista

End Class

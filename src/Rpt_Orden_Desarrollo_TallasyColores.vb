''' <summary>
''' Declares a public class that has no members, state or behavior.
''' </summary>
Public Class Rpt_Orden_Desarrollo_TallasyColores

End Class

''' <summary>
''' Declares a public class whose body defines no fields, methods or behavior.
''' </summary>
Public Class Rpt_Comprobante_Retencion_Ecuador

End Class

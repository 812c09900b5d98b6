''' <summary>
''' Declares a public class whose body here adds no members or behavior.
''' </summary>
Public Class Rpt_Cheque

End Class

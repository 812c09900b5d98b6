''' <summary>
''' Declares a public class that defines no members, state or behavior.
''' </summary>
Public Class ProformaPELSANEX

End Class

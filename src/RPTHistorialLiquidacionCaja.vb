' Declares the class with an empty body, adding no members here.
Imports Utilidades.Win
Public Class RPTHistorialLiquidacionCaja

End Class

''' <summary>
''' Totals in soles and in dollars of the listed cheques, printed inside Rpt_Cheques.
''' </summary>
Public Class Rpt_Cheques_Resumen

End Class

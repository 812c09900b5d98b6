''' <summary>
''' Cheque listing of Rpt_Cheques_Edit, grouped by bank account with each account's total; the
''' report footer prints Rpt_Cheques_Resumen (totals by currency) through XrSubreport1.
''' </summary>
Public Class Rpt_Cheques

End Class

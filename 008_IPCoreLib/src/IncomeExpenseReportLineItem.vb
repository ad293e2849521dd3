''' <summary>
''' Holds one report line's type label with its amount and fee.
''' </summary>
Public Class IncomeExpenseReportLineItem
    Public Type As String
    Public Amount As Double
    Public Fee As Double
End Class

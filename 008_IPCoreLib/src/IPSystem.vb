''' <summary>
''' One account row from tblIPAccounts. UniqueID keeps the AccountGUID as text.
''' </summary>
Public Class IPSystem

    Public Property AccountID As String

    Public Property DatabasePassword As String

    Public Property DatabaseServer As String

    Public Property DatabaseUsername As String

    Public Property FTPPassword As String

    Public Property FTPUsername As String

    Public Property UniqueID As String

    Public Property DatabaseName As String

    Public Property Status As String
End Class

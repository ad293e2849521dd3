' Bundles a DataSet named ReturnValue holding one empty ReturnTable with status 0 and message
' SUCCESS.
Imports System.Data
Public Class IPReturnDataset
    Public Data As New DataSet("ReturnValue")
    Public Status As Integer = 0
    Public Message As String = "SUCCESS"

    Public Sub New()
        Dim dt As New DataTable("ReturnTable")
        Data.Tables.Add(dt)
    End Sub

End Class

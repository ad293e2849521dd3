Imports System.Data.SqlClient

''' <summary>
''' The parameters that frmFindClient builds for its search procedure.
''' </summary>
Public Class SQLQueryAndParms
    Public Property SQLParms As List(Of SqlParameter)
End Class

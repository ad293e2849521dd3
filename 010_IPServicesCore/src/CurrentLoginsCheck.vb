Imports System.Data.SqlClient

''' <summary>
''' Lists the active desktop logins of one account from IPAdmin.tblLoginLog, the rows that
''' LoginStatusCheck writes and pings.
''' </summary>
Public Class CurrentLoginsCheck

    Private ReadOnly _Account As IPCoreLib.AccountInfo.c

    Public Sub New(ByVal Account As IPCoreLib.AccountInfo.c)
        _Account = Account
    End Sub

    ''' <summary>
    ''' One table, one row per active login of the account (AgencyID and UniqueID), oldest first.
    ''' </summary>
    Public Function GetCurrentLoginDetails() As DataSet
        Dim result As New DataSet
        Using cn As New SqlConnection(Globals.CreateDBConnectionStringIP("IPA1", ""))
            Using cmd As New SqlCommand("USE IPAdmin; SELECT ID, AgencyID, UniqueID, ComputerName, OSLogin, IPLogin, IPLoginLocationID, LastCheckinTime, Active, KillSwitch, Killer FROM tblLoginLog WITH (NOLOCK) WHERE Active = 1 AND AgencyID = @aid AND UniqueID = @uid ORDER BY ID", cn)
                cmd.Parameters.Add(New SqlParameter("aid", _Account.AccountID))
                cmd.Parameters.Add(New SqlParameter("uid", _Account.UniqueID))
                Using da As New SqlDataAdapter(cmd)
                    da.Fill(result)
                End Using
            End Using
        End Using
        Return result
    End Function

End Class

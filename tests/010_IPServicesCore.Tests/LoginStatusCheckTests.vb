''' <summary>
''' The desktop's login check (UserCheck service -> LoginStatusCheck): a first login takes a seat, later pings go
''' through the stored procedure sp_LoginPing, and a full account refuses another computer.
''' </summary>
Public Class LoginStatusCheckTests
    Implements IClassFixture(Of AdminServer)

    Private ReadOnly _Server As AdminServer

    Public Sub New(server As AdminServer)
        _Server = server
    End Sub

    Private Function NewAccount() As (AccountID As String, UniqueID As Guid)
        Dim account = (AccountID:=Guid.NewGuid().ToString("N").Substring(0, 8), UniqueID:=Guid.NewGuid())
        _Server.Execute("INSERT INTO tblIPAccounts (prisatroAccountNum, AccountGUID, usersAllowed) VALUES (@aid, @uid, 1)",
                        New SqlParameter("aid", account.AccountID), New SqlParameter("uid", account.UniqueID))
        Return account
    End Function

    Private Shared Function Check(accountID As String, uniqueID As Guid, computer As String, id As Integer) As DataRow
        Dim dt As New DataTable
        For Each column In {"ID", "AgencyID", "UniqueID", "ComputerName", "OSLogin", "IPLogin", "IPLoginLocationID", "Active"}
            dt.Columns.Add(column, If(column = "UniqueID", GetType(Guid), GetType(Object)))
        Next
        dt.Rows.Add(id, accountID, uniqueID, computer, "ann", "Ann", 1, True)
        Return New LoginStatusCheck(dt).CreateReturnDataSet().Tables(0).Rows(0)
    End Function

    <Fact>
    Public Sub FirstLoginTakesASeatAndPingsReportTheKillSwitch()
        Dim account = NewAccount()

        Dim first = Check(account.AccountID, account.UniqueID, "FRONTDESK", 0)
        Assert.Equal("SUCCESS", first("ErrorMessage"))
        Dim id = CInt(first("ID"))
        Assert.True(id > 0)
        Dim listed = New CurrentLoginsCheck(New IPCoreLib.AccountInfo.c With {.AccountID = account.AccountID, .UniqueID = account.UniqueID}).GetCurrentLoginDetails().Tables(0)
        Assert.Equal(id, CInt(listed.Rows.Cast(Of DataRow).Single()("ID")))

        Dim ping = Check(account.AccountID, account.UniqueID, "FRONTDESK", id)
        Assert.False(CBool(ping("KillSwitch")))

        _Server.Execute("UPDATE tblLoginLog SET KillSwitch = 1, Killer = 'Bob' WHERE ID = @id", New SqlParameter("id", id))
        ping = Check(account.AccountID, account.UniqueID, "FRONTDESK", id)
        Assert.True(CBool(ping("KillSwitch")))
        Assert.Equal("Bob", ping("Killer"))
    End Sub

    <Fact>
    Public Sub FullAccountRefusesAnotherComputer()
        Dim account = NewAccount()
        Check(account.AccountID, account.UniqueID, "FRONTDESK", 0)

        Dim second = Check(account.AccountID, account.UniqueID, "BACKOFFICE", 0)

        Assert.Equal(0, CInt(second("ID")))
        Assert.Contains("exceeded your license count", CStr(second("ErrorMessage")))
    End Sub
End Class

Imports PelvoDor.BusinessObjects

''' <summary>
''' The desktop's calls to 009 over HTTP (SOAP), for the demo account 999999 that setup-databases.sh makes: its
''' configuration, the company list of its agency database, the login ping, a supplemental saved and loaded through
''' Persistence, and an FTP error report.
''' </summary>
Public Class ServiceTests
    Implements IClassFixture(Of Services)

    Private ReadOnly _Services As Services

    Public Sub New(services As Services)
        _Services = services
    End Sub

    Private Function DemoConfiguration() As ServerConfig
        Return New IPServicesClient(_Services.Url("IPConfiguration")).GetConfiguration(Services.AuthKey, Services.DemoAccount)
    End Function

    <Fact>
    Public Sub GetConfigurationGivesTheDesktopTheDemoDatabaseOnThisMachine()
        Dim config = DemoConfiguration()

        Assert.Equal("127.0.0.1", config.SQLServer)
        Assert.Equal(_Services.SqlPort.ToString(), config.SQLPort)
        Assert.Equal("IP_IPDemo", config.DatabaseName)
        Using c As New SqlConnection(config.ConnectionString)
            c.Open()
            Using cmd As New SqlCommand("USE [IP_IPDemo]; SELECT COUNT(1) FROM agencyInfo", c)
                Assert.Equal(1, CInt(cmd.ExecuteScalar()))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub GetCompanyNamesReadsTheAgencyDatabase()
        Dim names = New DataClient(_Services.Url("Data")).GetCompanyNames(Services.AuthKey, DemoConfiguration().ToXML())

        Assert.Contains("No Company Selected", names)
    End Sub

    <Fact>
    Public Sub LoginPingTakesASeatAndAnswersLaterPings()
        ' a configured account of one seat (the demo account's zero unique ID is refused by the login check)
        Dim account As New AccountInfo With {.AccountID = Guid.NewGuid().ToString("N").Substring(0, 8), .UniqueID = Guid.NewGuid()}
        AdminExecute("INSERT INTO tblIPAccounts (prisatroAccountNum, AccountGUID, usersAllowed, accountActive) VALUES (@a, @u, 1, 1)", account)
        Try
            Dim client As New IPServicesClient(_Services.Url("UserCheck"))
            Dim first = client.LoginPing(Services.AuthKey, LoginData(account, 0, "FRONTDESK")).Tables(0).Rows(0)
            Assert.Equal("SUCCESS", first("ErrorMessage"))
            Dim id = CInt(first("ID"))
            Assert.True(id > 0)

            Dim ping = client.LoginPing(Services.AuthKey, LoginData(account, id, "FRONTDESK")).Tables(0).Rows(0)
            Assert.Equal(id, CInt(ping("ID")))
            Assert.False(CBool(ping("KillSwitch")))

            Dim other = client.LoginPing(Services.AuthKey, LoginData(account, 0, "BACKOFFICE")).Tables(0).Rows(0)
            Assert.Equal(0, CInt(other("ID")))
            Assert.Contains("exceeded your license count", CStr(other("ErrorMessage")))
        Finally
            AdminExecute("DELETE FROM tblLoginLog WHERE AgencyID = @a", account)
            AdminExecute("DELETE FROM tblIPAccounts WHERE prisatroAccountNum = @a", account)
        End Try
    End Sub

    Private Sub AdminExecute(sql As String, account As AccountInfo)
        Using c As New SqlConnection(_Services.SqlConnectionString("IPAdmin"))
            c.Open()
            Using cmd As New SqlCommand(sql, c)
                cmd.Parameters.AddWithValue("@a", account.AccountID)
                cmd.Parameters.AddWithValue("@u", account.UniqueID)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>The desktop's LoginDataParms.ToDataTable.</summary>
    Private Shared Function LoginData(account As AccountInfo, id As Integer, computer As String) As DataTable
        Dim dt As New DataTable("LoginDataParms")
        dt.Columns.Add("ID", GetType(Integer))
        dt.Columns.Add("AgencyID", GetType(String))
        dt.Columns.Add("UniqueID", GetType(Guid))
        dt.Columns.Add("ComputerName", GetType(String))
        dt.Columns.Add("OSLogin", GetType(String))
        dt.Columns.Add("IPLogin", GetType(String))
        dt.Columns.Add("IPLoginLocationID", GetType(Integer))
        dt.Columns.Add("Active", GetType(Boolean))
        dt.Rows.Add(id, account.AccountID, account.UniqueID, computer, "ann", "Ann", 1, True)
        Return dt
    End Function

    <Fact>
    Public Sub PersistenceSavesAndLoadsASupplemental()
        Dim client As New WwwServicesClient(_Services.Url("Persistence"))
        Dim configXML = DemoConfiguration().ToXML()
        Dim note = "scan " & Guid.NewGuid().ToString("N")
        Dim supp As New Supplemental(7, Supplemental.OwnerTypes.Customer, Supplemental.ObjectTypes.Image, "scan.tif", New Date(2020, 3, 4))
        supp.Description = note

        Dim id = client.SaveObject(Services.AuthKey, configXML, GetType(Supplemental).Name, supp.ToXML())
        Assert.True(id > 0)

        Dim loaded = DirectCast(New Supplemental().FromXML(client.LoadObject(Services.AuthKey, configXML, GetType(Supplemental).Name, id)), Supplemental)
        Assert.Equal(id, loaded.RecordID)
        Assert.Equal(note, loaded.Description)
        Assert.Equal("scan.tif", loaded.FileName)
        Assert.Equal(7, loaded.OwnerID)
        Assert.Equal(Supplemental.OwnerTypes.Customer, loaded.OwnerType)
        Assert.Equal(Supplemental.ObjectTypes.Image, loaded.ObjectType)
    End Sub

    <Fact>
    Public Sub ReportFTPErrorLogsTheErrorInIPAdmin()
        Dim message = "550 no such file " & Guid.NewGuid().ToString("N")

        Dim client As New WwwServicesClient(_Services.Url("ReportError"))
        client.ReportFTPError(Services.AuthKey, Services.DemoAccount.AccountID, Services.DemoAccount.UniqueID, DemoConfiguration().ToXML(), message)

        Using c As New SqlConnection(_Services.SqlConnectionString("IPAdmin"))
            c.Open()
            Using cmd As New SqlCommand("SELECT ftpUserName, prisatroAccountNum FROM tblFTPErrorLog WHERE ftpErrorDesc = @m", c)
                cmd.Parameters.AddWithValue("@m", message)
                Using r = cmd.ExecuteReader()
                    Assert.True(r.Read())
                    Assert.Equal("ipdemo", r.GetString(0))
                    Assert.Equal("999999", r.GetString(1))
                    Assert.False(r.Read())
                End Using
            End Using
        End Using
    End Sub
End Class

' Answers a client's update check in two database phases. First it reads the newest tblVersion row
' from the customer database named in the Config XML, and when the client runs a newer version
' than the one recorded there, it inserts the running version together with the user and computer.
' Then it queries IPAdmin's tblIPVersionDotNet for the highest active version the account may
' install and decides UpgradeAvailable and Mandatory from version gaps and enforcement settings.
' It returns those results with the download URL in a one-table DataSet, and optional ALFService
' log entries mark each step when VersionCheckLog is on.
Imports System.ComponentModel
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports PelvoDor.BusinessObjects
Imports PelvoDor.BusinessObjects.DataAccessLayer
Imports Microsoft.ApplicationBlocks.Data
Imports System.Data.SqlClient
Imports IPCoreLib

<System.Web.Services.WebService(Namespace:="http://versioncheck.org/")> _
<System.Web.Services.WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)> _
<System.ComponentModel.ToolboxItem(False)> _
Public Class VersionCheck
    Inherits System.Web.Services.WebService

    <WebMethod()> _
    Public Function CheckForUpdates(authKey As Guid, Account As AccountInfo.c, Config As String, RunningVersion As String, TestingMode As Boolean, UserName As String, ComputerName As String) As DataSet

        Dim versCHK As System.Guid

        Globals.AuthenticateWebCaller(authKey)

        ' The admin-check step adds its single row to this table whether that step succeeds or
        ' fails.
        Dim ReturnedData As New DataSet("ReturnValue")
        Dim ReturnTable As New DataTable("VersionAvailable")
        ReturnedData.Tables.Add(ReturnTable)
        ReturnTable.Columns.Add(New DataColumn("Major", GetType(Int32)))
        ReturnTable.Columns.Add(New DataColumn("Minor", GetType(Int32)))
        ReturnTable.Columns.Add(New DataColumn("Build", GetType(Int32)))
        ReturnTable.Columns.Add(New DataColumn("Revision", GetType(Int32)))
        ReturnTable.Columns.Add(New DataColumn("URL", GetType(String)))
        ReturnTable.Columns.Add(New DataColumn("Mandatory", GetType(Boolean)))
        ReturnTable.Columns.Add(New DataColumn("UpdatedBy", GetType(String)))
        ReturnTable.Columns.Add(New DataColumn("UpdatedTime", GetType(DateTime)))
        ReturnTable.Columns.Add(New DataColumn("UpgradeAvailable", GetType(Boolean)))
        ReturnTable.Columns.Add(New DataColumn("ErrorMessage", GetType(String)))

        Dim IPAccountRow As DataRow = ReturnTable.NewRow()

        Dim sqlVersionQuery As String
        Dim UpdatedBy As String = String.Empty
        ' Fallback time reported when the customer database has no version row or its
        ' UpdatedDateTime cannot be converted; the ToDateTime call below uses the same value as
        ' its default.
        Dim UpdatedTime As Date = New DateTime(1900, 1, 1, 0, 1, 1)

        Dim CurrentlyAvailableVersion As System.Version = Nothing
        ' The client's version string is parsed outside any Try, so a malformed RunningVersion
        ' such as "abc" makes the whole call throw before any database work.
        Dim RunningAppVersion As New System.Version(RunningVersion)
        Dim RunningServiceVersion As New System.Version(RunningVersion)
        Dim Config_Db As PelvoDor.BusinessObjects.ServerConfig = PelvoDor.BusinessObjects.ServerConfig.FromXML(Config)
        Dim UpdateAvailable As Boolean = False

        'Create logging service object
        Dim loggingService As ALFService = Nothing
        Dim loggingMessage As String = String.Empty
        Dim currentLoggingMessage As String = String.Empty
        ' Each log checkpoint writes through ALFService only when VersionCheckLog is on; otherwise
        ' loggingService stays Nothing, so every use is guarded by the same setting.
        If My.Settings.VersionCheckLog Then
            loggingService = New ALFService
            loggingMessage = "CheckForUpdates - Starting CheckForUpdates"
            loggingService.LogErrorToALF(
                Globals.AuthenticationGUID, Account.AccountID, If(Globals.IPServicesLoggingGUID Is Nothing, versCHK, CType(Globals.IPServicesLoggingGUID, Guid)),
                "2.0", "IPF1", String.Empty, "IPF1", String.Empty, String.Empty, loggingMessage, 0,
                loggingMessage, loggingMessage, String.Empty, String.Empty, Nothing)
        End If

        ' One handle serves both phases: first the customer database context, then the admin
        ' database context, each destroyed when its phase ends.
        Dim hDBConnection As Object = Nothing
        '---------------------------------------CHECKING AGENCY DATABASE FOR INSTALLABLE VERSION
        Try
            hDBConnection = SqlHelper.CreateContext(Globals.CreateDBConnectionStringIP(Config_Db.SQLServer, ""))
            ' Takes the newest tblVersion row by VersionID, with brackets in the database name
            ' doubled to keep it quoted.
            Using drCurrentVersion As SqlDataReader = SqlHelper.ExecuteReader(hDBConnection, CommandType.Text,
                                                                            String.Concat("USE [", Config_Db.DatabaseName.Replace("]", "]]"), "]; SELECT TOP 1 * FROM tblVersion WITH (nolock) ORDER BY VersionID DESC"))
                If My.Settings.VersionCheckLog Then
                    currentLoggingMessage = "CheckForUpdates - After query for IP version in customer database"
                    loggingService.LogErrorToALF(
                        Globals.AuthenticationGUID, Account.AccountID, If(Globals.IPServicesLoggingGUID Is Nothing, versCHK, CType(Globals.IPServicesLoggingGUID, Guid)),
                        "2.0", "IPF1", String.Empty, "IPF1", String.Empty, String.Empty, currentLoggingMessage, 0,
                        currentLoggingMessage, currentLoggingMessage, String.Empty, String.Empty, Nothing)
                End If
                ' With no row, UpdatedBy stays empty, UpdatedTime keeps its fallback and
                ' CurrentlyAvailableVersion stays Nothing.
                If drCurrentVersion.HasRows Then
                    drCurrentVersion.Read()

                    UpdatedBy = drCurrentVersion("UpdatedBy").ToString()
                    UpdatedTime = IPCoreLib.DataConvert.ToDateTime(
                                drCurrentVersion("UpdatedDateTime"), New DateTime(1900, 1, 1, 0, 1, 1))

                    ' A blank CurrentVersion leaves CurrentlyAvailableVersion as Nothing and
                    ' UpdateAvailable as False.
                    If Not String.IsNullOrEmpty(drCurrentVersion("CurrentVersion").ToString()) Then
                        CurrentlyAvailableVersion = New System.Version(drCurrentVersion("CurrentVersion").ToString())
                        ' The reader is closed as soon as its values are read; the later Close
                        ' covers the paths that skip this one.
                        drCurrentVersion.Close()
                        If RunningAppVersion < CurrentlyAvailableVersion Then
                            UpdateAvailable = False
                        ElseIf RunningAppVersion > CurrentlyAvailableVersion Then
                            If TestingMode Then
                                UpdateAvailable = False
                            Else
                                UpdateAvailable = True
                            End If
                        Else
                            UpdateAvailable = False
                        End If
                    End If
                End If
                drCurrentVersion.Close()
            End Using
        Catch uex As Exception
            ' Any failure while connecting, reading or parsing the stored version, such as a
            ' malformed CurrentVersion, skips the write-back, and the call continues to the admin
            ' check.
            UpdateAvailable = False
        End Try
        If My.Settings.VersionCheckLog Then
            currentLoggingMessage = "CheckForUpdates - After try/catch for query for IP version in customer database"
            loggingService.LogErrorToALF(
                Globals.AuthenticationGUID, Account.AccountID, If(Globals.IPServicesLoggingGUID Is Nothing, versCHK, CType(Globals.IPServicesLoggingGUID, Guid)),
                "2.0", "IPF1", String.Empty, "IPF1", String.Empty, String.Empty, currentLoggingMessage, 0,
                currentLoggingMessage, currentLoggingMessage, String.Empty, String.Empty, Nothing)
        End If

        'INSERT CURRENTLY RUNNING VERSION IF IT WAS UPDATED

        If UpdateAvailable Then
            ' UpdatedBy is written as "user on computer" cut to its first 50 characters, so a
            ' 60-character combination keeps only characters 1 to 50. The insert reuses the
            ' customer context, which exists whenever UpdateAvailable is True, because that flag
            ' is only set after a successful read.
            Dim userLoginCombo As String = String.Format("{0} on {1}", UserName, ComputerName)
            userLoginCombo = userLoginCombo.Substring(0, Math.Min(50, userLoginCombo.Length))
            'INSERT THE CURRENT VERSION INTO DATABASE DUE TO UPDATE
            SqlHelper.ExecuteNonQuery(hDBConnection, CommandType.Text,
                                                    String.Concat("USE [", Config_Db.DatabaseName.Replace("]", "]]"), "]; INSERT INTO tblVersion (CurrentVersion, UpdatedBy, UpdatedDateTime) VALUES (@version, @user, GETDATE())"),
                                                                   New SqlParameter("version", RunningAppVersion.ToString),
                                                                   New SqlParameter("user", userLoginCombo))
        End If

        ' The customer context is released here; the admin check below opens its own.
        If hDBConnection IsNot Nothing Then SqlHelper.DestroyContext(hDBConnection)

        If My.Settings.VersionCheckLog Then
            currentLoggingMessage = "CheckForUpdates - After insert for new IP version in customer database"
            loggingService.LogErrorToALF(
                Globals.AuthenticationGUID, Account.AccountID, If(Globals.IPServicesLoggingGUID Is Nothing, versCHK, CType(Globals.IPServicesLoggingGUID, Guid)),
                "2.0", "IPF1", String.Empty, "IPF1", String.Empty, String.Empty, currentLoggingMessage, 0,
                currentLoggingMessage, currentLoggingMessage, String.Empty, String.Empty, Nothing)
        End If

        sqlVersionQuery = String.Empty
        '------------------------------------------------ADMIN DB FOR APPROVED VERSION CHECK
        '========================================================================
        hDBConnection = SqlHelper.CreateContext(Globals.CreateDBConnectionStringIP("IPA1", ""))
        ' Both queries take the highest active version, ordered by major, minor, build and
        ' revision, for which the account appears in cRestrictionList or the list is empty; only
        ' the non-testing query also excludes rows flagged bInTesting.
        If TestingMode Then
            sqlVersionQuery = "USE IPAdmin; SELECT TOP 1 * FROM dbo.tblIPVersionDotNet WITH (nolock) WHERE bIsActive = 'True' AND (cRestrictionList LIKE @restrictions OR cRestrictionList = '') ORDER BY iMajor DESC, iMinor DESC, iBuild DESC, iRevision DESC"
        Else

            sqlVersionQuery = "USE IPAdmin; SELECT TOP 1 * FROM dbo.tblIPVersionDotNet WITH (nolock) WHERE bIsActive = 'True' AND bInTesting = 'false' AND (cRestrictionList LIKE @restrictions OR cRestrictionList = '') ORDER BY iMajor DESC, iMinor DESC, iBuild DESC, iRevision DESC"
        End If

        ' The LIKE pattern wraps the account ID in %, making it a substring test: account AB1
        ' matches a list AB1,CD2 but also a list containing XAB12.
        Using drAvailableVersions As SqlDataReader = SqlHelper.ExecuteReader(hDBConnection, CommandType.Text, sqlVersionQuery, New SqlParameter("restrictions", String.Format("%{0}%", Account.AccountID)))
            If My.Settings.VersionCheckLog Then
                currentLoggingMessage = "CheckForUpdates - After query for IP version in admin database"
                loggingService.LogErrorToALF(Globals.AuthenticationGUID, Account.AccountID, System.Guid.Empty, "2.0", "IPF1", _
                    String.Empty, "IPF1", String.Empty, String.Empty, currentLoggingMessage, 0, currentLoggingMessage, currentLoggingMessage, String.Empty, String.Empty, Nothing)
            End If

            '==================================================================          


            Dim NewVersionAvailable As Version = New Version(0, 0, 0, 0)
            Dim Mandatory As Boolean
            Dim EnforceMajor, EnforceMinor, EnforceBuild, EnforceRevision As Boolean
            Dim EnforceMajorDiff, EnforceMinorDiff, EnforceBuildDiff, EnforceRevisionDiff As Int32
            ' Default download location, replaced only when the row's cUpdateURL is non-blank
            ' after spaces are removed.
            Dim UpdateURL As String = "http://downloads.example/ip/v6_0/IP60Setup.exe"
            Dim UpgradeAvailable As Boolean = False
            Dim TestingMode_In As Boolean = False
            Dim RestrictionList As String = String.Empty
            Dim IsCurrentAccountSpecifiedInRestrictionList As Boolean = False

            Try
                If drAvailableVersions.HasRows Then

                    drAvailableVersions.Read()
                    ' Null version parts become 0, null enforcement flags default to True and null
                    ' maximum differences default to 0, so missing settings make enforcement
                    ' strictest.
                    NewVersionAvailable = New Version(DataConvert.ToInt32(drAvailableVersions("iMajor"), 0), DataConvert.ToInt32(drAvailableVersions("iMinor"), 0), DataConvert.ToInt32(drAvailableVersions("iBuild"), 0), DataConvert.ToInt32(drAvailableVersions("iRevision"), 0))
                    EnforceMajor = DataConvert.ToBoolean(drAvailableVersions("bEnforceMajor"), True)
                    EnforceMinor = DataConvert.ToBoolean(drAvailableVersions("bEnforceMinor"), True)
                    EnforceBuild = DataConvert.ToBoolean(drAvailableVersions("bEnforceBuild"), True)
                    EnforceRevision = DataConvert.ToBoolean(drAvailableVersions("bEnforceRevision"), True)
                    EnforceMajorDiff = DataConvert.ToInt32(drAvailableVersions("iMaxMajorDiff"), 0)
                    EnforceMinorDiff = DataConvert.ToInt32(drAvailableVersions("iMaxMinorDiff"), 0)
                    EnforceBuildDiff = DataConvert.ToInt32(drAvailableVersions("iMaxBuildDiff"), 0)
                    EnforceRevisionDiff = DataConvert.ToInt32(drAvailableVersions("iMaxRevisionDiff"), 0)

                    If Not String.IsNullOrEmpty(drAvailableVersions("cUpdateURL").ToString().Replace(" ", String.Empty)) Then
                        UpdateURL = drAvailableVersions("cUpdateURL").ToString()
                    End If
                    TestingMode_In = DataConvert.ToBoolean(drAvailableVersions("bInTesting"), True)
                    ' The list is upper-cased but AccountID is not, so this Contains test is
                    ' case-sensitive and matches only when the ID appears in upper case; an empty
                    ' list admits every account.
                    RestrictionList = DataConvert.ToString(drAvailableVersions("cRestrictionList"), String.Empty).ToUpper()
                    If RestrictionList.Length > 0 Then
                        IsCurrentAccountSpecifiedInRestrictionList = RestrictionList.Contains(Account.AccountID)
                    Else
                        IsCurrentAccountSpecifiedInRestrictionList = True
                    End If

                    If (RunningAppVersion < NewVersionAvailable) And ((IsCurrentAccountSpecifiedInRestrictionList And Not TestingMode_In) OrElse (TestingMode_In And (Account.AccountID.ToUpper() = "IPTEST" Or IsCurrentAccountSpecifiedInRestrictionList))) Then
                        UpgradeAvailable = True

                        If (EnforceMajor AndAlso (NewVersionAvailable.Major - RunningAppVersion.Major > EnforceMajorDiff)) OrElse (EnforceMinor AndAlso (NewVersionAvailable.Minor - RunningAppVersion.Minor > EnforceMinorDiff)) OrElse (EnforceBuild AndAlso (NewVersionAvailable.Build - RunningAppVersion.Build > EnforceBuildDiff)) OrElse (EnforceRevision AndAlso (NewVersionAvailable.Revision - RunningAppVersion.Revision > EnforceRevisionDiff)) OrElse (CurrentlyAvailableVersion > RunningAppVersion) Then
                            Mandatory = True
                        End If
                    End If

                Else
                    UpgradeAvailable = False
                    Mandatory = False
                    NewVersionAvailable = Nothing
                End If
                ' The customer-database details are reported whatever the admin check finds.
                IPAccountRow("UpdatedBy") = UpdatedBy
                IPAccountRow("UpdatedTime") = UpdatedTime

                IPAccountRow("UpgradeAvailable") = UpgradeAvailable
                IPAccountRow("Mandatory") = Mandatory
                IPAccountRow("Major") = NewVersionAvailable.Major
                IPAccountRow("Minor") = NewVersionAvailable.Minor
                IPAccountRow("Build") = NewVersionAvailable.Build
                IPAccountRow("Revision") = NewVersionAvailable.Revision
                IPAccountRow("URL") = UpdateURL
                ' SUCCESS is written only on this path; the catch writes error text instead.
                IPAccountRow("ErrorMessage") = "SUCCESS"
                ReturnTable.Rows.Add(IPAccountRow)

            Catch ex As Exception
                ' On failure the same row is added carrying the exception message, possibly with
                ' some columns already filled and the rest DBNull, so the caller still receives a
                ' row.
                If IPAccountRow IsNot Nothing Then
                    IPAccountRow("ErrorMessage") = String.Format("Error determining current available versions and upgradability. Detail: {0}", ex.Message)
                    ReturnTable.Rows.Add(IPAccountRow)
                End If
            Finally
                ' This explicit Close runs before the Using block disposes the reader.
                If drAvailableVersions IsNot Nothing Then drAvailableVersions.Close()
            End Try
        End Using
        ' Releases the admin context once the result row is built.
        If hDBConnection IsNot Nothing Then SqlHelper.DestroyContext(hDBConnection)

        If My.Settings.VersionCheckLog Then
            loggingMessage = "CheckForUpdates - End"
            loggingService.LogErrorToALF(
                Globals.AuthenticationGUID, Account.AccountID, If(Globals.IPServicesLoggingGUID Is Nothing, versCHK, CType(Globals.IPServicesLoggingGUID, Guid)),
                "2.0", "IPF1", String.Empty, "IPF1", String.Empty, String.Empty, loggingMessage, 0,
                loggingMessage, loggingMessage, String.Empty, String.Empty, Nothing)
        End If
        Return ReturnedData
    End Function
End Class

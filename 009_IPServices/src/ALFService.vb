Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols

''' <summary>
''' Summary description for ALFService
''' </summary>
<WebService(Namespace:="http://ws.example/IPServices")> _
<WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)> _
<ToolboxItem(False)> _
Public Class ALFService
    Inherits System.Web.Services.WebService

#Region "Local Constants & Enumerations"

    ''' <summary>
    ''' 5242880 bytes = 5 × 1024 × 1024, i.e. 5 MB. LogErrorToALF rejects larger attachments before
    ''' writing anything.
    ''' </summary>
    Private Const _MAX_ATTACHMENT_SIZE As Integer = 5242880
    ''' <summary>
    ''' Audit reads and writes tblAudit; Error reads and writes tblLog.
    ''' </summary>
    Public Enum LogEntryType
        ''' <summary>Audit Log Entry</summary>
        Audit = 0
        ''' <summary>Error Log Entry</summary>
        [Error] = 1
    End Enum
    ''' <summary>
    ''' Chooses the column GetFilterListFromALF lists. ChangeType and ErrorType both map to cType;
    ''' which one applies depends only on the table picked through LogType.
    ''' </summary>
    Public Enum EntryFilterType
        ''' <summary>IT Central Account Name [cPRISATROAccount]</summary>
        PRISATROAccount = 0
        ''' <summary>Application Name [cAppName]</summary>
        AppName = 1
        ''' <summary>Application Version [cAppVersion]</summary>
        AppVersion = 2
        ''' <summary>Application Location [cAppLocation]</summary>
        AppLocation = 3
        ''' <summary>User Name [cUserName]</summary>
        UserName = 4
        ''' <summary>Machine Name [cMachineName]</summary>
        MachineName = 5
        ''' <summary>Operating System [cOperatingSystem]</summary>
        OperatingSystem = 6
        ''' <summary>Change Type [cType]</summary>
        ChangeType = 7
        ''' <summary>Error Type [cType]</summary>
        ErrorType = 8
    End Enum

#End Region 'Local Constants & Enumerations

#Region "WebMethod Declarations"
    ''' <summary>
    ''' Root folder under which attachments are stored as
    ''' &lt;AppID&gt;\yyyy\MM\dd\&lt;guid&gt;.&lt;ext&gt;.
    ''' </summary>
    <WebMethod()> _
    Public Function AttachmentDirectory() As String
        Return My.Settings.ALFAttachmentDirectory
    End Function

    ''' <summary>
    ''' Lets callers check an attachment against the limit before sending it, since the limit is
    ''' enforced only after the whole request has arrived.
    ''' </summary>
    <WebMethod()> _
    Public Function MAX_ATTACHMENT_SIZE() As Integer
        Return _MAX_ATTACHMENT_SIZE
    End Function

    ''' <summary>Logs an Error at the current Post/Pre-Live Location.</summary>
    ''' <param name="AuthKey">GUID to authenticate the caller.</param>
    ''' <param name="PRISATROAccount">IT Central Account Name. Usually supplied.</param>
    ''' <param name="AppID">GUID that matches AppID listed in the tblApplication table.</param>
    ''' <param name="AppVersion">Current Application Version.</param>
    ''' <param name="AppLocation">Current Location (Dev/Staging/Live).</param>
    ''' <param name="UserName">Current User Name.</param>
    ''' <param name="MachineName">Current Machine Name.</param>
    ''' <param name="MachineIPAddress">Current Machine IP Address. Usually supplied.</param>
    ''' <param name="OperatingSystem">Current Operating System Version.</param>
    ''' <param name="ErrType">Type of Error.</param>
    ''' <param name="ErrSeverity">Error Severity Level (1-4).</param>
    ''' <param name="ErrMessage">Error Message.</param>
    ''' <param name="ErrDesc">Error Description. Usually includes StackTrace and exception errors.</param>
    ''' <param name="FileExt">Attached file extension (ex: jpg, png, xml, pdf, etc).</param>
    ''' <param name="FileData">Attached file data (ex: Byte conversion of HttpPostedFile.InputStream).</param>
    ''' <returns>Integer containing the Log ID or -1 if an error occurs.</returns>
    <WebMethod()> _
    Public Function LogErrorToALF(ByVal AuthKey As System.Guid, ByVal PRISATROAccount As String, ByVal AppID As System.Guid, ByVal AppVersion As String, _
                                  ByVal AppLocation As String, ByVal UserName As String, ByVal MachineName As String, ByVal MachineIPAddress As String, _
                                  ByVal OperatingSystem As String, ByVal ErrType As String, ByVal ErrSeverity As Integer, ByVal ErrMessage As String, _
                                  ByVal ErrDesc As String, ByVal StackTrace As String, ByVal FileExt As String, ByVal FileData As Byte()) As Integer
        ' Authentication runs before any file or database work.
        Globals.AuthenticateWebCaller(AuthKey)

        ' _logID stays -1 unless an insert returns an identity. Every failure path returns it
        ' unchanged.
        Dim _i As Integer, _logID As Integer = -1
        ' When no attachment is sent, ServerFilePath and FileName stay empty, so cFilePath is
        ' stored as Path.Combine of two empty strings, which is an empty string.
        Dim targetPath As String = String.Empty, ServerFilePath As String = String.Empty, FileName As String = String.Empty

        'Initial attempt will be to save the file to the specified network location
        If FileData IsNot Nothing Then
            Try
                ' The size is checked before any folder is created, so an oversized upload leaves
                ' nothing on disk. The exception lands in the Catch below, which reports it and
                ' returns -1 without writing a log row.
                If FileData.Length > MAX_ATTACHMENT_SIZE() Then Throw New System.Net.WebException(String.Format("File exceeds MAX_ATTACHMENT_SIZE of {0} bytes. Size of file passed: {1} bytes", MAX_ATTACHMENT_SIZE(), FileData.Length)) 'SOAP apparently doesn't report a very useful error when the server.maxRequestLength has been exceeded
                ' In a custom date format, each \\ pair is an escaped backslash. The result is
                ' year, month and day separated by single backslashes: a relative path that gives
                ' one sub-folder per day.
                ServerFilePath = Now.ToString("yyyy\\MM\\dd") 'VB.NET: yyyy\MM\dd, C#: yyyy\\MM\\dd
                ' The target folder is <ALFAttachmentDirectory>\<AppID>\<yyyy\MM\dd>, so
                ' attachments are grouped per application and per day.
                targetPath = System.IO.Path.Combine(My.Settings.ALFAttachmentDirectory, System.IO.Path.Combine(AppID.ToString, ServerFilePath))
                ' CreateDirectory also creates any missing parent folders.
                If Not IO.Directory.Exists(targetPath) Then IO.Directory.CreateDirectory(targetPath)
                ' A fresh GUID name per file means two uploads with the same extension on the same
                ' day never overwrite each other, even though FileMode.Create would replace an
                ' existing file.
                Dim guid As System.Guid = System.Guid.NewGuid()
                ' This rejects extensions containing characters not allowed in file names,
                ' including path separators. A Nothing FileExt passes this check, and
                ' String.Concat treats it as empty, giving "<guid>.".
                If FileExt IsNot Nothing AndAlso FileExt.IndexOfAny(System.IO.Path.GetInvalidFileNameChars()) >= 0 Then Throw New ArgumentException(String.Format("Invalid file extension: {0}", FileExt), "FileExt")
                FileName = String.Concat(guid.ToString(), ".", FileExt)
                Dim fs As New IO.FileStream(System.IO.Path.Combine(targetPath, FileName), System.IO.FileMode.Create)
                fs.Write(FileData, 0, FileData.Length)
                fs.Flush() : fs.Close()
            Catch ex As Exception
                ' Any attachment failure is reported and returns -1 before the database is tried,
                ' so the error itself is not logged in that case. AuthKey is masked in every
                ' report.
                Dim sb As New System.Text.StringBuilder(1024)
                With sb
                    .Append("<PRE>")
                    .AppendLine(ex.Message & vbCrLf)
                    .AppendLine("-----------------------------------------------------------------------------")
                    .AppendLine("Parameters:")
                    .AppendLine("-----------------------------------------------------------------------------")
                    .AppendLine(String.Format("AuthKey:         [{0}]", "********"))
                    .AppendLine(String.Format("PRISATROAccount:      [{0}]", PRISATROAccount))
                    .AppendLine(String.Format("AppID:           [{0}]", AppID.ToString))
                    .AppendLine(String.Format("AppVersion:      [{0}]", AppVersion))
                    .AppendLine(String.Format("AppLocation:     [{0}]", AppLocation))
                    .AppendLine(String.Format("UserName:        [{0}]", UserName))
                    .AppendLine(String.Format("MachineName:     [{0}]", MachineName))
                    .AppendLine(String.Format("OperatingSystem: [{0}]", OperatingSystem))
                    .AppendLine(String.Format("ErrType:         [{0}]", ErrType))
                    .AppendLine(String.Format("ErrSeverity:     [{0}]", ErrSeverity))
                    .AppendLine(String.Format("ErrMessage:      [{0}]", ErrMessage))
                    .AppendLine(String.Format("ErrDesc:         [{0}]", ErrDesc))
                    .AppendLine(String.Format("FilePath:        [{0}]", ServerFilePath))
                    .AppendLine(String.Format("StackTrace:      [{0}]", StackTrace))
                    .AppendLine("-----------------------------------------------------------------------------" & vbCrLf)
                    .Append(ex.ToString)
                    .Append("</PRE>")
                End With
                Dim rpt As New ReportError
                rpt.Send(String.Empty, "ALF Runtime Error", sb.ToString, Nothing)
                Return _logID
            End Try
        End If
        'Attempt to file the error 3 times before giving up and reporting the failure to one of the error addresses
        For _i = 1 To 3
            ' Each attempt opens its own connection, which is disposed at the end of that attempt
            ' whether it succeeds or fails.
            Try
                Using cn As New SqlConnection(My.Settings.ALFConnectionString)
                    cn.Open()
                    'cAppVersion will not be "cleaned", since it won't need to be searchable
                    Using cmd As SqlCommand = cn.CreateCommand
                        ' USE [ALF] selects the database regardless of the connection string's
                        ' initial catalog. SELECT @@IDENTITY returns the identity generated in
                        ' this session, which ExecuteScalar reads as the new log ID.
                        cmd.CommandText = "USE [ALF]; INSERT INTO tblLog (cPRISATROAccount, AppID, cAppVersion, cAppLocation, cUserName, cMachineName, cMachineIPAddress, cSourceIPAddress, " & _
                                          "cOperatingSystem, cType, iErrSeverity, cErrMessage, cErrDesc, cStackTrace, cFilePath) VALUES (@cPRISATROAccount, @AppID, @cAppVersion, " & _
                                          "@cAppLocation, @cUserName, @cMachineName, @cMachineIPAddress, @cSourceIPAddress, @cOperatingSystem, @cType, @iErrSeverity, " & _
                                          "@cErrMessage, @cErrDesc, @cStackTrace, @cFilePath); SELECT @@IDENTITY"
                        With cmd.Parameters
                            .AddWithValue("@cPRISATROAccount", PRISATROAccount)
                            .AddWithValue("@AppID", AppID)
                            .AddWithValue("@cAppVersion", AppVersion)
                            .AddWithValue("@cAppLocation", AppLocation)
                            .AddWithValue("@cUserName", UserName)
                            .AddWithValue("@cMachineName", MachineName)
                            .AddWithValue("@cMachineIPAddress", MachineIPAddress)
                            ' The source IP is taken from the HTTP request, whereas
                            ' MachineIPAddress is whatever the caller supplies.
                            .AddWithValue("@cSourceIPAddress", Context.Request.UserHostAddress)
                            .AddWithValue("@cOperatingSystem", OperatingSystem)
                            .AddWithValue("@cType", ErrType)
                            .AddWithValue("@iErrSeverity", ErrSeverity)
                            .AddWithValue("@cErrMessage", ErrMessage)
                            .AddWithValue("@cErrDesc", ErrDesc)
                            .AddWithValue("@cStackTrace", StackTrace)
                            ' cFilePath holds the path relative to ALFAttachmentDirectory\AppID,
                            ' e.g. yyyy\MM\dd\<guid>.jpg. The AppID folder has to be rebuilt from
                            ' the row's AppID column.
                            .AddWithValue("@cFilePath", System.IO.Path.Combine(ServerFilePath, FileName)) : End With
                        ' @@IDENTITY comes back as a decimal, and CInt converts it. Exit For ends
                        ' the retries once a row is written; the Using blocks still dispose the
                        ' command and connection.
                        _logID = CInt(cmd.ExecuteScalar)
                        Exit For
                    End Using
                End Using
            Catch ex As Exception
                ' In a single-line If, everything after Then belongs to the If, so both Sleep and
                ' Continue For run only when _i < 3. Attempts 1 and 2 wait 3 seconds and retry.
                ' Attempt 3 falls through to the report, so the worst case is two 3-second waits
                ' plus the connection and command time of three attempts.
                If _i < 3 Then System.Threading.Thread.Sleep(3000) : Continue For
                Dim sb As New System.Text.StringBuilder(1024)
                With sb
                    .Append("<PRE>")
                    .AppendLine(ex.Message & vbCrLf)
                    .AppendLine("-----------------------------------------------------------------------------")
                    .AppendLine("Parameters:")
                    .AppendLine("-----------------------------------------------------------------------------")
                    .AppendLine(String.Format("AuthKey:         [{0}]", "********"))
                    .AppendLine(String.Format("PRISATROAccount:      [{0}]", PRISATROAccount))
                    .AppendLine(String.Format("AppID:           [{0}]", AppID.ToString))
                    .AppendLine(String.Format("AppVersion:      [{0}]", AppVersion))
                    .AppendLine(String.Format("AppLocation:     [{0}]", AppLocation))
                    .AppendLine(String.Format("UserName:        [{0}]", UserName))
                    .AppendLine(String.Format("MachineName:     [{0}]", MachineName))
                    .AppendLine(String.Format("OperatingSystem: [{0}]", OperatingSystem))
                    .AppendLine(String.Format("ErrType:         [{0}]", ErrType))
                    .AppendLine(String.Format("ErrSeverity:     [{0}]", ErrSeverity))
                    .AppendLine(String.Format("ErrMessage:      [{0}]", ErrMessage))
                    .AppendLine(String.Format("ErrDesc:         [{0}]", ErrDesc))
                    .AppendLine(String.Format("FilePath:        [{0}]", ServerFilePath))
                    .AppendLine(String.Format("StackTrace:      [{0}]", StackTrace))
                    .AppendLine("-----------------------------------------------------------------------------" & vbCrLf)
                    .Append(ex.ToString)
                    .Append("</PRE>")
                End With
                Dim rpt As New ReportError
                rpt.Send(String.Empty, "ALF Runtime Error", sb.ToString, Nothing)
                ' On the final failure, the attachment already written is deleted so that no file
                ' is left without a log row. With no attachment, targetPath and FileName are both
                ' empty, the combined path is empty, and File.Exists returns False, so nothing is
                ' deleted.
                If IO.File.Exists(System.IO.Path.Combine(targetPath, FileName)) Then IO.File.Delete(System.IO.Path.Combine(targetPath, FileName))
                Return _logID
            End Try
        Next
        ' Reached only through Exit For, carrying the new ID.
        Return _logID
    End Function

    ''' <summary>Logs an Audit Trail Entry at the current Post/Pre-Live Location.</summary>
    ''' <param name="AuthKey">GUID to authenticate the caller.</param>
    ''' <param name="PRISATROAccount">IT Central Account Name. Usually supplied.</param>
    ''' <param name="AppID">GUID that matches AppID listed in the tblApplication table.</param>
    ''' <param name="AppVersion">Current Application Version.</param>
    ''' <param name="AppLocation">Current Location (Dev/Staging/Live).</param>
    ''' <param name="UserName">Current User Name.</param>
    ''' <param name="MachineName">Current Machine Name.</param>
    ''' <param name="MachineIPAddress">Current Machine IP Address. Usually supplied.</param>
    ''' <param name="OperatingSystem">Current Operating System Version.</param>
    ''' <param name="ChangeType">Type of Change.</param>
    ''' <param name="OrigValues">Snapshot of object(s) being changed. Usually XML. Can be NULL if not saved.</param>
    ''' <param name="NewValues">Snapshot of the change made. Usually XML. Can be NULL if not saved.</param>
    ''' <returns>Integer containing the Log ID or -1 if an error occurs.</returns>
    <WebMethod()> _
    Public Function LogAuditToALF(ByVal AuthKey As System.Guid, ByVal PRISATROAccount As String, ByVal AppID As System.Guid, ByVal AppVersion As String, _
                                  ByVal AppLocation As String, ByVal UserName As String, ByVal MachineName As String, ByVal MachineIPAddress As String, _
                                  ByVal OperatingSystem As String, ByVal ChangeType As String, ByVal OrigValues As String, ByVal NewValues As String) As Integer
        ' Authentication runs before the database is touched.
        Globals.AuthenticateWebCaller(AuthKey)

        ' _logID stays -1 unless the insert returns an identity.
        Dim _i As Integer, _logID As Integer = -1
        'Attempt to file the audit 3 times before giving up and reporting the failure to one of the error addresses
        For _i = 1 To 3
            Try
                Using cn As New SqlConnection(My.Settings.ALFConnectionString)
                    cn.Open()
                    'cAppVersion will not be "cleaned", since it won't need to be searchable
                    Using cmd As SqlCommand = cn.CreateCommand
                        ' Audit entries carry no attachment, so a final failure has no file to
                        ' clean up.
                        cmd.CommandText = "USE [ALF]; INSERT INTO tblAudit (cPRISATROAccount, AppID, cAppVersion, cAppLocation, cUserName, cMachineName, cMachineIPAddress, " & _
                                          "cSourceIPAddress, cOperatingSystem, cType, cOrigValues, cNewValues) VALUES (@cPRISATROAccount, @AppID, @cAppVersion, @cAppLocation, " & _
                                          "@cUserName, @cMachineName, @cMachineIPAddress, @cSourceIPAddress, @cOperatingSystem, @cType, @cOrigValues, @cNewValues); SELECT @@IDENTITY"
                        With cmd.Parameters
                            .AddWithValue("@cPRISATROAccount", PRISATROAccount)
                            .AddWithValue("@AppID", AppID)
                            .AddWithValue("@cAppVersion", AppVersion.ToString)
                            .AddWithValue("@cAppLocation", AppLocation)
                            .AddWithValue("@cUserName", UserName)
                            .AddWithValue("@cMachineName", MachineName)
                            .AddWithValue("@cMachineIPAddress", MachineIPAddress)
                            .AddWithValue("@cSourceIPAddress", Context.Request.UserHostAddress)
                            .AddWithValue("@cOperatingSystem", OperatingSystem)
                            .AddWithValue("@cType", ChangeType)
                            .AddWithValue("@cOrigValues", OrigValues)
                            .AddWithValue("@cNewValues", NewValues) : End With
                        _logID = CInt(cmd.ExecuteScalar)
                        Exit For
                    End Using
                End Using
            Catch ex As Exception
                ' Same retry rule as LogErrorToALF: two 3-second waits, then the third failure is
                ' reported and -1 is returned.
                If _i < 3 Then System.Threading.Thread.Sleep(3000) : Continue For
                Dim sb As New System.Text.StringBuilder(1024)
                With sb
                    .Append("<PRE>")
                    .AppendLine(ex.Message & vbCrLf)
                    .AppendLine("-----------------------------------------------------------------------------")
                    .AppendLine("Parameters:")
                    .AppendLine("-----------------------------------------------------------------------------")
                    .AppendLine(String.Format("AuthKey:         [{0}]", "********"))
                    .AppendLine(String.Format("PRISATROAccount:      [{0}]", PRISATROAccount))
                    .AppendLine(String.Format("AppID:           [{0}]", AppID.ToString))
                    .AppendLine(String.Format("AppVersion:      [{0}]", AppVersion))
                    .AppendLine(String.Format("AppLocation:     [{0}]", AppLocation))
                    .AppendLine(String.Format("UserName:        [{0}]", UserName))
                    .AppendLine(String.Format("MachineName:     [{0}]", MachineName))
                    .AppendLine(String.Format("OperatingSystem: [{0}]", OperatingSystem))
                    .AppendLine(String.Format("ChangeType:      [{0}]", ChangeType))
                    .AppendLine(String.Format("OrigValues:      [{0}]", OrigValues))
                    .AppendLine(String.Format("NewValues:       [{0}]", NewValues))
                    .AppendLine("-----------------------------------------------------------------------------" & vbCrLf)
                    .Append(ex.ToString)
                    .Append("</PRE>")
                End With
                Dim rpt As New ReportError
                rpt.Send(String.Empty, "ALF Runtime Error", sb.ToString, Nothing)
                Return _logID
            End Try
        Next
        Return _logID
    End Function

    ''' <summary>Gets Log or Audit Trail Entries by Date Range. Searches all fields, Entry Type, and Contains string.</summary>
    ''' <param name="AuthKey">GUID to authenticate the caller.</param>
    ''' <param name="LogType">Log type to list entries from. Log or Audit.</param>
    ''' <param name="FromDate">Date to begin showing entries. Required.</param>
    ''' <param name="ToDate">Date to list entries (inclusive web controls work great, but null time portion with ToDate.Date)</param>
    ''' <param name="PRISATROAccount">IT Central Account Name. Null if not filtered.</param>
    ''' <param name="AppID">GUID that matches AppID listed in the tblApplication table (ToString()). Null if not filtered.</param>
    ''' <param name="AppVersion">Application Version. Null if not filtered.</param>
    ''' <param name="AppLocation">Application Location. Null if not filtered.</param>
    ''' <param name="UserName">Current User Name. Null if not filtered.</param>
    ''' <param name="MachineName">Machine Name to filter by. Null if not filtered.</param>
    ''' <param name="OperatingSystem">Current Operating System Version. Null if not filtered.</param>
    ''' <param name="EntryType">Change or Error Type. Null if not filtered.</param>
    ''' <param name="Contains">Search Contains text. Null if not filtered.</param>
    ''' <returns>Optimally returns DataTable of entries if found. Returns NULL if it encounters an error during population.</returns>
    <WebMethod()> _
    Public Function GetLogEntriesFromALF(ByVal AuthKey As System.Guid, ByVal LogType As LogEntryType, ByVal FromDate As Date, ByVal ToDate As Date, _
                                         ByVal PRISATROAccount As String, ByVal AppID As String, ByVal AppVersion As String, ByVal AppLocation As String, _
                                         ByVal UserName As String, ByVal MachineName As String, ByVal OperatingSystem As String, ByVal EntryType As String, _
                                         ByVal Contains As String) As DataTable
        Globals.AuthenticateWebCaller(AuthKey)
        ' A DataTable returned from a web method needs a TableName to be serialized, hence
        ' "results".
        Dim dt As New DataTable("results")

        'Return the specific log type, in date range
        Try
            Dim _table As String = String.Empty, _fields As String = String.Empty
            ' An unrecognised LogType leaves _table and _fields empty. The SQL is then invalid, so
            ' the Catch reports it and returns Nothing.
            Select Case LogType
                'Select columns to return
                Case ALFService.LogEntryType.Audit : _table = "tblAudit"
                    ' The aliases become the column headers callers receive. Those starting with
                    ' "-" keep the raw column name.
                    _fields = "cPRISATROAccount AS [PRISATRO Account], Apps.cAppName AS [Application], cAppVersion AS [Version], cAppLocation AS [App Location], cType AS [Change Type], " & _
                              "cUserName AS [User], cMachineName AS [Machine], cOperatingSystem AS [OS], cMachineIPAddress AS [Internal IP], cSourceIPAddress AS [External IP], " & _
                              "cOrigValues AS [-cOrigValues], cNewValues AS [-cNewValues]"
                Case ALFService.LogEntryType.Error : _table = "tblLog"
                    _fields = "cPRISATROAccount AS [PRISATRO Account], Apps.cAppName AS [Application], cAppVersion AS [Version], cAppLocation AS [App Location], cType AS [Error Type], " & _
                              "iErrSeverity AS [Severity], cErrMessage AS [Message], cUserName AS [User], cMachineName AS [Machine], cOperatingSystem AS [OS], " & _
                              "cMachineIPAddress AS [Internal IP], cSourceIPAddress AS [External IP], cErrDesc AS [-cErrDesc], cStackTrace AS [-cStackTrace], cFilePath AS [-cFilePath]"
            End Select
            ' Each optional filter must be an empty string, not Nothing, to be skipped. .Length on
            ' Nothing throws, and the Catch then returns Nothing.
            Dim filter As New System.Text.StringBuilder(512), _search As New System.Text.StringBuilder(255), params As New List(Of SqlClient.SqlParameter)
            filter.Append("USE [ALF]; ")
            filter.Append("SELECT Log.dCreated AS [Date\Time] ")
            If _fields.Length > 0 Then filter.Append(", " & _fields)
            ' WITH (nolock) reads without shared locks, so results can include uncommitted rows.
            ' The inner JOIN drops any entry whose AppID has no matching tblApplication row.
            filter.Append(" FROM ") : filter.Append(_table) : filter.Append(" AS Log WITH (nolock) JOIN tblApplication AS Apps WITH (nolock) ON Log.AppID = Apps.AppID WHERE ")

            ' Start search criteria with date range to include and parameterize
            _search.Append("(Log.dCreated BETWEEN @FromDate AND @ToDate)")
            ' BETWEEN is inclusive at both ends. A ToDate at midnight of day D matches only
            ' entries created exactly at 00:00 on D; anything later on D is excluded.
            params.Add(New SqlParameter("@FromDate", FromDate))
            params.Add(New SqlParameter("@ToDate", ToDate))
            ' Add the optional field filters, if any
            If PRISATROAccount.Length > 0 Then
                ' _search always holds the date range by this point, so every added filter is
                ' joined with AND.
                If _search.Length > 0 Then _search.Append(" AND ")
                _search.Append("(cPRISATROAccount=@PRISATROAccount)")
                params.Add(New SqlParameter("@PRISATROAccount", PRISATROAccount))
            End If
            If AppID.Length > 0 Then
                If _search.Length > 0 Then _search.Append(" AND ")
                ' Log.AppID is qualified because tblApplication also has an AppID column. The
                ' string is converted to uniqueidentifier by SQL Server, so a non-GUID value makes
                ' the query fail and returns Nothing.
                _search.Append("(Log.AppID=@AppID)")
                params.Add(New SqlParameter("@AppID", AppID))
            End If
            If AppVersion.Length > 0 Then
                If _search.Length > 0 Then _search.Append(" AND ")
                _search.Append("(cAppVersion=@AppVersion)")
                params.Add(New SqlParameter("@AppVersion", AppVersion))
            End If
            If AppLocation.Length > 0 Then
                If _search.Length > 0 Then _search.Append(" AND ")
                _search.Append("(cAppLocation=@AppLocation)")
                params.Add(New SqlParameter("@AppLocation", AppLocation))
            End If
            If UserName.Length > 0 Then
                If _search.Length > 0 Then _search.Append(" AND ")
                _search.Append("(cUserName=@UserName)")
                params.Add(New SqlParameter("@UserName", UserName))
            End If
            If MachineName.Length > 0 Then
                If _search.Length > 0 Then _search.Append("AND")
                _search.Append("(cMachineName=@MachineName)")
                params.Add(New SqlParameter("@MachineName", MachineName))
            End If
            If OperatingSystem.Length > 0 Then
                If _search.Length > 0 Then _search.Append(" AND ")
                _search.Append("(cOperatingSystem=@OperatingSystem)")
                params.Add(New SqlParameter("@OperatingSystem", OperatingSystem))
            End If
            If EntryType.Length > 0 Then
                If _search.Length > 0 Then _search.Append(" AND ")
                _search.Append("(cType=@EntryType)")
                params.Add(New SqlParameter("@EntryType", EntryType))
            End If
            If Contains.Length > 0 Then
                If _search.Length > 0 Then _search.Append(" AND ")
                'Add the Contains parameter information depending on type of lookup
                Select Case LogType
                    Case ALFService.LogEntryType.Audit
                        ' '%' and '_' typed into Contains still act as LIKE wildcards. One
                        ' @Contains parameter serves every column.
                        _search.Append("((cOrigValues LIKE '%' + @Contains + '%') OR (cNewValues LIKE '%' + @Contains + '%'))")
                        params.Add(New SqlParameter("@Contains", Contains))
                    Case ALFService.LogEntryType.Error
                        _search.Append("((cErrMessage LIKE '%' + @Contains + '%') OR (cErrDesc LIKE '%' + @Contains + '%') OR (cStackTrace LIKE '%' + @Contains + '%'))")
                        params.Add(New SqlParameter("@Contains", Contains))
                End Select 'LogType
            End If
            ' Newest entries come first.
            filter.Append(_search.ToString) : filter.Append(" ORDER BY Log.dCreated DESC")
            Using cn As New SqlConnection(My.Settings.ALFConnectionString)
                cn.Open()
                Using cmd As SqlCommand = cn.CreateCommand
                    cmd.CommandText = filter.ToString
                    cmd.Parameters.AddRange(params.ToArray)
                    Using da As New SqlDataAdapter(cmd)
                        da.Fill(dt)
                    End Using
                End Using
                cn.Close() : End Using
        Catch ex As Exception
            Dim sb As New System.Text.StringBuilder(1024)
            With sb
                .Append("<PRE>")
                .AppendLine(ex.Message & vbCrLf)
                .AppendLine("-----------------------------------------------------------------------------")
                .AppendLine("Parameters:")
                .AppendLine("-----------------------------------------------------------------------------")
                .AppendLine(String.Format("AuthKey:         [{0}]", "********"))
                .AppendLine(String.Format("LogType:         [{0}]", LogType.ToString))
                .AppendLine(String.Format("FromDate:        [{0}]", FromDate.ToString))
                .AppendLine(String.Format("ToDate:          [{0}]", ToDate.ToString))
                .AppendLine(String.Format("PRISATROAccount:      [{0}]", PRISATROAccount))
                .AppendLine(String.Format("AppID:           [{0}]", AppID))
                .AppendLine(String.Format("AppVersion:      [{0}]", AppVersion))
                .AppendLine(String.Format("AppLocation:     [{0}]", AppLocation))
                .AppendLine(String.Format("UserName:        [{0}]", UserName))
                .AppendLine(String.Format("MachineName:     [{0}]", MachineName))
                .AppendLine(String.Format("OperatingSystem: [{0}]", OperatingSystem))
                .AppendLine(String.Format("EntryType:       [{0}]", EntryType))
                .AppendLine(String.Format("Contains:        [{0}]", Contains))
                .AppendLine("-----------------------------------------------------------------------------" & vbCrLf)
                .Append(ex.ToString)
                .Append("</PRE>")
            End With
            Dim rpt As New ReportError
            rpt.Send(String.Empty, "ALF Runtime Error", sb.ToString, Nothing)
            ' Nothing means failure; an empty table means no matching entries.
            Return Nothing
        End Try
        Return dt
    End Function

    ''' <summary>Queries the database for all unique filter entries (depending on the filter type ordinal) in the specified date range.
    ''' This is used to populate the filter boxes in the application. (Not to be used as the actual filter, since this is not as vetted as GetLogFromALF.)</summary>
    ''' <param name="AuthKey">GUID to authenticate the caller.</param>
    ''' <param name="LogType">Log type to list entries from. Log or Audit.</param>
    ''' <param name="FilterType">Entry Filter Type the returned List should be based on.</param>
    ''' <param name="FromDate">Date to begin showing entries. Required.</param>
    ''' <param name="ToDate">Date to list entries (inclusive web controls work great, but null time portion with ToDate.Date)</param>
    ''' <param name="AppID">GUID that matches AppID listed in the tblApplication table (ToString()). Null if not filtered.</param>
    ''' <returns>Returns generic List of String entries based on specified parameters. Returns NULL if it encounters an error during population.</returns>
    <WebMethod()> _
    Public Function GetFilterListFromALF(ByVal AuthKey As System.Guid, ByVal LogType As LogEntryType, ByVal FilterType As EntryFilterType, _
                                         ByVal FromDate As Date, ByVal ToDate As Date, ByVal AppID As String) As List(Of String)
        ' Authentication runs before the database is touched.
        Globals.AuthenticateWebCaller(AuthKey)

        Dim _list As New List(Of String)
        Try
            Dim _filterByApp As Boolean = False, _table As String = String.Empty, _field As String = String.Empty
            Select Case LogType
                Case ALFService.LogEntryType.Audit : _table = "tblAudit"
                Case ALFService.LogEntryType.Error : _table = "tblLog"
            End Select
            Select Case FilterType
                Case ALFService.EntryFilterType.PRISATROAccount : _field = "cPRISATROAccount"
                ' AppName has no single column; its query is built separately below.
                Case ALFService.EntryFilterType.AppName : 'dealt with directly in the command text below
                ' Only the version and location lists are narrowed by AppID. AppID must then be a
                ' GUID string, because New Guid throws otherwise and the method returns Nothing.
                Case ALFService.EntryFilterType.AppVersion : _filterByApp = True : _field = "cAppVersion"
                Case ALFService.EntryFilterType.AppLocation : _filterByApp = True : _field = "cAppLocation"
                Case ALFService.EntryFilterType.UserName : _field = "cUserName"
                Case ALFService.EntryFilterType.MachineName : _field = "cMachineName"
                Case ALFService.EntryFilterType.OperatingSystem : _field = "cOperatingSystem"
                Case ALFService.EntryFilterType.ChangeType, ALFService.EntryFilterType.ErrorType : _field = "cType"
            End Select
            Using cn As New SqlConnection(My.Settings.ALFConnectionString)
                cn.Open()
                Using cmd As SqlCommand = cn.CreateCommand
                    Select Case FilterType
                        Case ALFService.EntryFilterType.AppName
                            ' DISTINCT applies to the AppID and name pair, so two applications
                            ' sharing a name appear twice with different IDs.
                            cmd.CommandText = String.Format("USE [ALF]; SELECT DISTINCT Log.AppID, Apps.cAppName FROM {0} AS Log WITH (nolock) JOIN tblApplication AS Apps WITH (nolock) " & _
                                                            "ON Log.AppID = Apps.AppID WHERE Log.dCreated BETWEEN @FromDate AND @ToDate ORDER BY Apps.cAppName", _table)
                        Case Else
                            ' _field and _table come only from the fixed literals above, never
                            ' from caller text. An unrecognised FilterType leaves _field empty,
                            ' the SQL is invalid, and the method returns Nothing.
                            cmd.CommandText = String.Format("USE [ALF]; SELECT DISTINCT {0} FROM {1} WITH (nolock) WHERE dCreated BETWEEN @FromDate AND @ToDate", _field, _table)
                            If _filterByApp Then cmd.CommandText &= " AND AppID = @AppID"
                            cmd.CommandText &= " ORDER BY " & _field
                    End Select
                    With cmd.Parameters
                        .AddWithValue("@FromDate", FromDate)
                        .AddWithValue("@ToDate", ToDate)
                        If _filterByApp Then .AddWithValue("@AppID", New System.Guid(AppID))
                    End With
                    Using r = cmd.ExecuteReader
                        Select Case FilterType
                            Case ALFService.EntryFilterType.AppName
                                'cAppName|AppID
                                While r.Read
                                    ' Each entry is "name|AppID"; callers split on '|' to recover
                                    ' the ID.
                                    _list.Add(r("cAppName") & "|" & r("AppID").ToString)
                                End While
                            Case Else
                                While r.Read
                                    _list.Add(CType(r(_field), String))
                                End While
                        End Select
                        r.Close() : End Using
                End Using
                cn.Close() : End Using
        Catch ex As Exception
            Dim sb As New System.Text.StringBuilder(1024)
            With sb
                .Append("<PRE>")
                .AppendLine(ex.Message & vbCrLf)
                .AppendLine("-----------------------------------------------------------------------------")
                .AppendLine("Parameters:")
                .AppendLine("-----------------------------------------------------------------------------")
                .AppendLine(String.Format("AuthKey:     [{0}]", "********"))
                .AppendLine(String.Format("LogType:     [{0}]", LogType.ToString))
                .AppendLine(String.Format("FilterType:  [{0}]", FilterType.ToString))
                .AppendLine(String.Format("FromDate:    [{0}]", FromDate.ToString))
                .AppendLine(String.Format("ToDate:      [{0}]", ToDate.ToString))
                .AppendLine(String.Format("AppID:       [{0}]", AppID.ToString))
                .AppendLine("-----------------------------------------------------------------------------" & vbCrLf)
                .Append(ex.ToString)
                .Append("</PRE>")
            End With
            Dim rpt As New ReportError
            rpt.Send(String.Empty, "ALF Runtime Error", sb.ToString, Nothing)
            ' Nothing means failure; an empty list means no values in the range.
            Return Nothing
        End Try
        Return _list
    End Function
#End Region 'WebMethod Declarations
End Class

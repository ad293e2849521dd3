Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Data.SqlClient
Imports Microsoft.Win32

''' <summary>
''' The helpers of modGlobal that the screens call and no other piece holds: formatting and unit
''' conversion, error display, the startup steps (settings reset, connection, bridging and web
''' links, post-login load, account check, left menu bar), bank and check numbers, downloads and
''' small file, registry and shell helpers.
''' </summary>
Partial Module modGlobal

#Region " Units "

    ''' <summary>
    ''' Twips per inch: the printer's positions are given in inches times this.
    ''' </summary>
    Public Const Visio2Twips As Integer = 1440

    Private Const TwipsPerInch As Double = 1440.0R

    Private Function ScreenDpi(ByVal horizontal As Boolean) As Double
        Try
            Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                Return If(horizontal, g.DpiX, g.DpiY)
            End Using
        Catch
            Return 96.0R
        End Try
    End Function

    Public Function PixelsToTwipsX(ByVal pixels As Double) As Double
        Return pixels * TwipsPerInch / ScreenDpi(True)
    End Function

    Public Function PixelsToTwipsY(ByVal pixels As Double) As Double
        Return pixels * TwipsPerInch / ScreenDpi(False)
    End Function

    Public Function TwipsToPixelsX(ByVal twips As Double) As Integer
        Return CInt(Math.Round(twips * ScreenDpi(True) / TwipsPerInch))
    End Function

    Public Function TwipsToPixelsY(ByVal twips As Double) As Integer
        Return CInt(Math.Round(twips * ScreenDpi(False) / TwipsPerInch))
    End Function

#End Region

#Region " Text and formatting "

    ''' <summary>
    ''' VB6's Format: a number (or numeric text) with a numeric pattern such as "$###,##0.00",
    ''' "(###)###-####" or "#0.00%", a date with a date pattern. Empty or null values give "";
    ''' text that is not a number is returned as it is.
    ''' </summary>
    Public Function Vb6Format(ByVal value As Object, Optional ByVal format As String = "") As String
        If value Is Nothing OrElse IsDBNull(value) Then Return String.Empty
        If TypeOf value Is IConvertible AndAlso Not TypeOf value Is String AndAlso Not TypeOf value Is Date Then
            Dim tc As TypeCode = CType(value, IConvertible).GetTypeCode
            If tc = TypeCode.String Then value = value.ToString
            If tc = TypeCode.DateTime Then value = Convert.ToDateTime(value)
        End If
        If String.IsNullOrEmpty(format) Then Return value.ToString
        If TypeOf value Is Date Then Return Strings.Format(CDate(value), format)
        Dim s As String = value.ToString
        If s.Trim.Length = 0 Then Return String.Empty
        If Regex.IsMatch(format, "[#0]") AndAlso IsNumeric(s) Then
            Return Strings.Format(CDbl(s), format)
        End If
        If IsDate(s) AndAlso Regex.IsMatch(format, "[dmyhns]", RegexOptions.IgnoreCase) AndAlso Not Regex.IsMatch(format, "[#0]") Then
            Return Strings.Format(CDate(s), format)
        End If
        Return s
    End Function

    ''' <summary>
    ''' The first length characters (all of a shorter text); "" for Nothing.
    ''' </summary>
    Public Function StrLeft(ByVal text As String, ByVal length As Integer) As String
        If text Is Nothing Then Return String.Empty
        If length <= 0 Then Return String.Empty
        Return If(text.Length <= length, text, text.Substring(0, length))
    End Function

    ''' <summary>
    ''' A date for display with a .NET date format ("d", "g", "MM/dd/yyyy"); "" when the value is
    ''' empty, not a date, or the "no date" date (1/1/1900 or earlier).
    ''' </summary>
    Public Function ToDisplayDate(ByVal value As Object, Optional ByVal format As String = "d") As String
        If value Is Nothing OrElse IsDBNull(value) Then Return String.Empty
        Dim d As Date
        If TypeOf value Is Date Then
            d = CDate(value)
        ElseIf IsDate(value) Then
            d = CDate(value)
        Else
            Return String.Empty
        End If
        If d <= PRISATRO.Utilities.PRISATROConstants.InvalidDate Then Return String.Empty
        Return d.ToString(format)
    End Function

    ''' <summary>
    ''' A 10-digit phone number as (555) 123-4567; other text is returned trimmed.
    ''' </summary>
    Public Function FormatPhoneField(ByVal phone As String) As String
        If phone Is Nothing Then Return String.Empty
        Dim digits As String = Regex.Replace(phone, "\D", String.Empty)
        If digits.Length = 11 AndAlso digits.StartsWith("1") Then digits = digits.Substring(1)
        If digits.Length <> 10 Then Return phone.Trim
        Return String.Format("({0}) {1}-{2}", digits.Substring(0, 3), digits.Substring(3, 3), digits.Substring(6))
    End Function

    ''' <summary>
    ''' Puts the masked phone box's format on stored digits: 5551234567 gives (555)123-4567.
    ''' </summary>
    Public Function AddFormatingtoPhoneNo(ByVal phone As String) As String
        If phone Is Nothing Then Return String.Empty
        Dim digits As String = Regex.Replace(phone, "\D", String.Empty)
        If digits.Length <> 10 Then Return phone.Trim
        Return String.Format("({0}){1}-{2}", digits.Substring(0, 3), digits.Substring(3, 3), digits.Substring(6))
    End Function

    ''' <summary>
    ''' Removes the characters that may not stand in a file or description name: \ / : * ? " &lt; &gt; |
    ''' and control characters.
    ''' </summary>
    Public Function StripUnsafeValues(ByVal text As String) As String
        If text Is Nothing Then Return String.Empty
        Return Regex.Replace(text, "[\\/:\*\?""<>\|\x00-\x1F]", String.Empty).Trim
    End Function

    Public Function vldEmail(ByVal email As String) As Boolean
        If String.IsNullOrEmpty(email) Then Return False
        Return Regex.IsMatch(email.Trim, "^[^@\s]+@[^@\s]+\.[^@\s]+$")
    End Function

    Public Function vldWebAddress(ByVal address As String) As Boolean
        If String.IsNullOrEmpty(address) Then Return False
        Dim a As String = address.Trim
        If Not Regex.IsMatch(a, "^[a-z]+://", RegexOptions.IgnoreCase) Then a = "http://" & a
        Dim u As Uri = Nothing
        Return Uri.TryCreate(a, UriKind.Absolute, u) AndAlso u.Host.Contains(".")
    End Function

    ''' <summary>
    ''' Splits a one-line address "street, city, ST 12345" (or lines separated by line breaks)
    ''' into an Address.
    ''' </summary>
    Public Function parseAddress(ByVal text As String) As Address
        Dim result As New Address
        If String.IsNullOrEmpty(text) Then Return result
        Dim parts As List(Of String) = text.Split(New String() {vbCrLf, vbLf, ","}, StringSplitOptions.RemoveEmptyEntries).Select(Function(p) p.Trim).Where(Function(p) p.Length > 0).ToList
        If parts.Count = 0 Then Return result
        Dim m As Match = Regex.Match(parts.Last, "^(?<st>[A-Za-z]{2})\s+(?<zip>\d{5}(-\d{4})?)$")
        If m.Success Then
            result.State = m.Groups("st").Value.ToUpper
            result.Zip = m.Groups("zip").Value
            parts.RemoveAt(parts.Count - 1)
        End If
        If parts.Count > 1 Then
            result.City = parts.Last
            parts.RemoveAt(parts.Count - 1)
        End If
        If parts.Count > 0 Then result.Line1 = parts(0)
        If parts.Count > 1 Then result.Line2 = String.Join(", ", parts.Skip(1))
        Return result
    End Function

    ''' <summary>
    ''' Splits one line of quoted CSV: fields are separated by commas, a field in double quotes
    ''' may hold commas and doubled quotes. An unclosed quote throws InvalidDataException.
    ''' </summary>
    Public Function ParseLineQCSV(ByVal line As String) As String()
        Dim fields As New List(Of String)
        Dim sb As New StringBuilder
        Dim inQuotes As Boolean = False
        Dim i As Integer = 0
        While i < line.Length
            Dim c As Char = line(i)
            If inQuotes Then
                If c = """"c Then
                    If i + 1 < line.Length AndAlso line(i + 1) = """"c Then
                        sb.Append(""""c)
                        i += 1
                    Else
                        inQuotes = False
                    End If
                Else
                    sb.Append(c)
                End If
            ElseIf c = """"c Then
                inQuotes = True
            ElseIf c = ","c Then
                fields.Add(sb.ToString)
                sb.Clear()
            Else
                sb.Append(c)
            End If
            i += 1
        End While
        If inQuotes Then Throw New InvalidDataException("A quoted field is not closed: " & line)
        fields.Add(sb.ToString)
        Return fields.ToArray
    End Function

    ''' <summary>
    ''' The font with underline switched on or off (the link labels' hover effect).
    ''' </summary>
    Public Function FontChangeUnderline(ByVal font As Font, ByVal underline As Boolean) As Font
        If font Is Nothing Then Return Nothing
        If font.Underline = underline Then Return font
        Dim style As FontStyle = If(underline, font.Style Or FontStyle.Underline, font.Style And Not FontStyle.Underline)
        Return New Font(font, style)
    End Function

    ''' <summary>
    ''' The text the error provider shows for a control: a message of the given kind, or "" to
    ''' clear it. Errors, warnings and tips each have their own provider on the main form.
    ''' </summary>
    Public Sub SetErrorText(ByVal control As Object, ByVal text As String, ByVal kind As MessageType)
        Dim ctrl As Control = TryCast(control, Control)
        If ctrl Is Nothing Then Exit Sub
        Dim provider As ErrorProvider = GetProvider(kind)
        If provider Is Nothing Then Exit Sub
        If ctrl.InvokeRequired Then
            ctrl.Invoke(Sub() provider.SetError(ctrl, If(text, String.Empty)))
        Else
            provider.SetError(ctrl, If(text, String.Empty))
        End If
    End Sub

    Public Function GetErrorText(ByVal control As Object, ByVal kind As MessageType) As String
        Dim ctrl As Control = TryCast(control, Control)
        Dim provider As ErrorProvider = GetProvider(kind)
        If ctrl Is Nothing OrElse provider Is Nothing Then Return String.Empty
        Return If(provider.GetError(ctrl), String.Empty)
    End Function

    Private Function GetProvider(ByVal kind As MessageType) As ErrorProvider
        Select Case kind
            Case MessageType.Warning : Return frmMain.WarningProvider
            Case MessageType.Tip : Return frmMain.TipProvider
            Case Else : Return frmMain.ErrorProvider1
        End Select
    End Function

#End Region

#Region " Time and machine "

    ''' <summary>
    ''' True on a test or developer machine: testing mode is on or a debugger is attached.
    ''' </summary>
    Public Function IsTestOrDeveloperMachine() As Boolean
        Return g_bInTestingMode OrElse Debugger.IsAttached
    End Function

    ''' <summary>
    ''' The time on this workstation.
    ''' </summary>
    Public Function LocalTime() As Date
        Return Date.Now
    End Function

    ''' <summary>
    ''' The database server's clock (UTC with utc), or this workstation's when the server cannot
    ''' be asked.
    ''' </summary>
    Public Function GetServerTime(ByVal utc As Boolean) As Date
        Try
            Dim v As Object = SqlHelper.ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text, If(utc, "SELECT GETUTCDATE()", "SELECT GETDATE()"))
            If v IsNot Nothing AndAlso Not IsDBNull(v) Then Return CDate(v)
        Catch ex As Exception
            Logging.Log("Server time unavailable: " & ex.Message)
        End Try
        Return If(utc, Date.UtcNow, Date.Now)
    End Function

#End Region

#Region " Errors and system information "

    ''' <summary>
    ''' True for a database error that may pass when the action is tried again (timeout,
    ''' deadlock, lost connection).
    ''' </summary>
    Public Function ExceptionIsRetryable(ByVal ex As Exception) As Boolean
        Dim e As Exception = ex
        While e IsNot Nothing
            Dim sqlEx As SqlException = TryCast(e, SqlException)
            If sqlEx IsNot Nothing Then Return SqlHelper.SqlExceptionIsRetryable(sqlEx)
            If TypeOf e Is TimeoutException Then Return True
            e = e.InnerException
        End While
        Return False
    End Function

    ''' <summary>
    ''' The messages of an exception and its inner exceptions, one per line.
    ''' </summary>
    Public Function GetExceptionMessage(ByVal ex As Exception) As String
        Dim sb As New StringBuilder
        Dim e As Exception = ex
        While e IsNot Nothing
            sb.AppendLine(e.Message)
            e = e.InnerException
        End While
        Return sb.ToString
    End Function

    ''' <summary>
    ''' The full text of an exception (type, message, stack) and of its inner exceptions, as
    ''' HTML when asHtml.
    ''' </summary>
    Public Function CreateExceptionText(ByVal ex As Exception, ByVal asHtml As Boolean) As String
        Dim sb As New StringBuilder
        Dim e As Exception = ex
        Dim level As Integer = 0
        While e IsNot Nothing
            If level > 0 Then sb.AppendLine("---- Inner exception ----")
            sb.AppendLine(e.GetType.FullName & ": " & e.Message)
            If e.StackTrace IsNot Nothing Then sb.AppendLine(e.StackTrace)
            e = e.InnerException
            level += 1
        End While
        If Not asHtml Then Return sb.ToString
        Return "<pre>" & Net.WebUtility.HtmlEncode(sb.ToString) & "</pre>"
    End Function

    ''' <summary>
    ''' Program, account, login and machine facts for error reports.
    ''' </summary>
    Public Function GetSystemInfo(ByVal asHtml As Boolean) As String
        Dim sb As New StringBuilder
        sb.AppendLine("Program: InsurancePro " & My.Application.Info.Version.ToString)
        sb.AppendLine("Account: " & If(PRISATROAccount, String.Empty))
        sb.AppendLine("Login: " & If(currentLogin IsNot Nothing, currentLogin.Name, String.Empty))
        sb.AppendLine("Machine: " & Environment.MachineName)
        sb.AppendLine("User: " & Environment.UserName)
        sb.AppendLine("OS: " & Environment.OSVersion.ToString)
        sb.AppendLine("Runtime: " & Environment.Version.ToString)
        sb.AppendLine("Folder: " & My.Application.Info.DirectoryPath)
        sb.AppendLine("Time: " & Date.Now.ToString)
        Dim text As String = sb.ToString
        If asHtml Then Return Net.WebUtility.HtmlEncode(text).Replace(Environment.NewLine, "<br />")
        Return text
    End Function

    ''' <summary>
    ''' Saves a picture of the screen (primary screen, or all screens) as a JPEG file.
    ''' </summary>
    Public Sub TakeScreenShot(ByVal primaryScreenOnly As Boolean, ByVal fileName As String)
        Try
            Dim bounds As Rectangle = If(primaryScreenOnly, Screen.PrimaryScreen.Bounds, SystemInformation.VirtualScreen)
            Using bmp As New Bitmap(bounds.Width, bounds.Height)
                Using g As Graphics = Graphics.FromImage(bmp)
                    g.CopyFromScreen(bounds.Location, Point.Empty, bounds.Size)
                End Using
                bmp.Save(fileName, Imaging.ImageFormat.Jpeg)
            End Using
        Catch ex As Exception
            Logging.Log("Screen shot failed: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The text of an FTP client error code.
    ''' </summary>
    Public Function ErrDesc(ByVal errorCode As Object) As String
        If errorCode Is Nothing Then Return String.Empty
        If TypeOf errorCode Is Exception Then Return CType(errorCode, Exception).Message
        Return "Error " & errorCode.ToString
    End Function

#End Region

#Region " Images, files, web and shell "

    ''' <summary>
    ''' Loads a picture without keeping the file open (so it can be replaced or deleted later);
    ''' Nothing when the file is missing or not a picture.
    ''' </summary>
    Public Function LoadImageFromFile(ByVal fileName As String) As Image
        If String.IsNullOrEmpty(fileName) OrElse Not File.Exists(fileName) Then Return Nothing
        Try
            Using ms As New MemoryStream(File.ReadAllBytes(fileName))
                Using img As Image = Image.FromStream(ms)
                    Return New Bitmap(img)
                End Using
            End Using
        Catch ex As Exception
            Logging.Log(String.Format("Unable to load image {0}: {1}", fileName, ex.Message))
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Puts the agent's signature (the Signature supplemental) in the picture box; clears it
    ''' when the agent has none.
    ''' </summary>
    Public Sub LoadSignature(ByVal picture As PictureBox, ByVal agentID As Integer)
        picture.Image = Nothing
        Dim ag As Agent = gCache.Agents.GetAgentByID(agentID)
        If ag Is Nothing OrElse ag.Signature Is Nothing Then Exit Sub
        Try
            CloudStorage.CSManager.DownloadFile(ag.Signature)
            picture.Image = LoadImageFromFile(CloudStorage.CSManager.GetLocalFilePath(ag.Signature))
        Catch ex As Exception
            Logging.Log("Unable to load the signature: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the help page of a screen (by its form name) in the browser.
    ''' </summary>
    Public Sub OpenHelpByScreenContext(ByVal screenName As String)
        OpenWebPage(HelpBaseUrl & Uri.EscapeDataString(If(screenName, String.Empty)))
    End Sub

    Private Const HelpBaseUrl As String = "http://www.help-desk.example/support/IP6FAQ/afmmain.aspx?screen="

    ''' <summary>
    ''' Opens an address (web page or mailto:) with the system's handler.
    ''' </summary>
    Public Sub OpenWebPage(ByVal url As String)
        If String.IsNullOrEmpty(url) Then Exit Sub
        Try
            ' Mono's shell execute finds no handler for an address; xdg-open is the desktop's own
            If Environment.OSVersion.Platform = PlatformID.Unix Then Process.Start("xdg-open", """" & url & """") Else Process.Start(New ProcessStartInfo(url) With {.UseShellExecute = True})
        Catch ex As Exception
            Logging.Log(String.Format("Unable to open {0}: {1}", url, ex.Message))
            MessageBox.Show("Unable to open " & url & vbCrLf & ex.Message, "InsurancePro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a file of the program folder (a downloaded setup, a report page) with its handler.
    ''' </summary>
    Public Sub OpenLocalFile(ByVal fileName As String, ByVal arguments As String, ByVal windowStyle As ProcessWindowStyle)
        Dim full As String = If(Path.IsPathRooted(fileName), fileName, Path.Combine(My.Application.Info.DirectoryPath, fileName))
        Try
            Process.Start(New ProcessStartInfo(full, If(arguments, String.Empty)) With {.UseShellExecute = True, .WindowStyle = windowStyle})
        Catch ex As Exception
            Logging.Log(String.Format("Unable to open {0}: {1}", full, ex.Message))
            MessageBox.Show("Unable to open " & full & vbCrLf & ex.Message, "InsurancePro", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Runs a command-line program and waits for it to end.
    ''' </summary>
    Public Sub LaunchCommandLineApp(ByVal program As String, ByVal arguments As String, ByVal windowStyle As ProcessWindowStyle)
        Try
            Using p As Process = Process.Start(New ProcessStartInfo(program, arguments) With {.UseShellExecute = False, .WindowStyle = windowStyle, .CreateNoWindow = (windowStyle = ProcessWindowStyle.Hidden)})
                p.WaitForExit()
            End Using
        Catch ex As Exception
            Logging.Log(String.Format("Unable to run {0} {1}: {2}", program, arguments, ex.Message))
        End Try
    End Sub

    ''' <summary>
    ''' Runs a command line ("program args") and waits for it to end; returns the exit code.
    ''' </summary>
    Public Function ShellAndWait(ByVal commandLine As String) As Integer
        Return Shell32.ShellAndWait(commandLine, Nothing, Nothing)
    End Function

    ''' <summary>
    ''' Downloads a file (a setup program) into the program folder in the background with
    ''' WebDownloader, whose DownloadFileCompleted handlers open it.
    ''' </summary>
    Public Sub DownloadFile(ByVal url As String, ByVal fileName As String)
        Dim target As String = Path.Combine(My.Application.Info.DirectoryPath, fileName)
        Try
            If WebDownloader.IsBusy Then WebDownloader.CancelAsync()
            WebDownloader.DownloadFileAsync(New Uri(url), target, target)
        Catch ex As Exception
            Logging.Log(String.Format("Unable to download {0}: {1}", url, ex.Message))
            MessageBox.Show("Unable to download " & url & vbCrLf & ex.Message, "Download", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Brings a stored file into the local cache (the screens call it with the supplemental).
    ''' </summary>
    Public Sub DownloadFile(ByVal dataObject As BusinessObjects.Supplemental)
        CloudStorage.CSManager.DownloadFile(dataObject)
    End Sub

    ''' <summary>
    ''' The queued transfer of a stored file with this record ID, Nothing when none waits.
    ''' </summary>
    Public Function CheckTransferQ(ByVal recordID As Integer) As BusinessObjects.Supplemental
        Dim cf = CloudStorage.CSManager.FindQueuedFile(recordID)
        Return If(cf Is Nothing, Nothing, cf.DataObject)
    End Function

    Public Function ReadRegistryValue(ByVal hive As RegistryHive, ByVal keyName As String, ByVal valueName As String) As String
        Try
            Using baseKey As RegistryKey = RegistryKey.OpenBaseKey(hive, RegistryView.Default)
                Using key As RegistryKey = baseKey.OpenSubKey(keyName.TrimEnd("\"c))
                    If key Is Nothing Then Return String.Empty
                    Dim v As Object = key.GetValue(valueName)
                    Return If(v Is Nothing, String.Empty, v.ToString)
                End Using
            End Using
        Catch ex As Exception
            Logging.Log(String.Format("Registry read {0}\{1} failed: {2}", keyName, valueName, ex.Message))
            Return String.Empty
        End Try
    End Function

    Public Sub WriteRegistryString(ByVal hive As RegistryHive, ByVal keyName As String, ByVal valueName As String, ByVal value As String)
        Try
            Using baseKey As RegistryKey = RegistryKey.OpenBaseKey(hive, RegistryView.Default)
                Using key As RegistryKey = baseKey.OpenSubKey(keyName.TrimEnd("\"c), True)
                    If key IsNot Nothing Then key.SetValue(valueName, If(value, String.Empty), RegistryValueKind.String)
                End Using
            End Using
        Catch ex As Exception
            Logging.Log(String.Format("Registry write {0}\{1} failed: {2}", keyName, valueName, ex.Message))
        End Try
    End Sub

#End Region

#Region " Database "

    ''' <summary>
    ''' Runs a statement against the agency database, or against the connection string given.
    ''' </summary>
    Public Function ExecuteQry(ByVal sql As String, Optional ByVal connectionString As String = "") As Integer
        If String.IsNullOrEmpty(connectionString) Then connectionString = Setup.ServerConfig.ConnectionString
        If connectionString.IndexOf("Provider=", StringComparison.OrdinalIgnoreCase) >= 0 Then
            Using cnn As New OleDb.OleDbConnection(connectionString)
                cnn.Open()
                Using cmd As New OleDb.OleDbCommand(sql, cnn)
                    Return cmd.ExecuteNonQuery()
                End Using
            End Using
        End If
        Return SqlHelper.ExecuteNonQuery(connectionString, CommandType.Text, sql)
    End Function

    ''' <summary>
    ''' Makes sure the global cache is there (screens may run before startup has loaded it).
    ''' </summary>
    Public Sub CheckgCache()
        If gCache Is Nothing Then gCache = Cache.LoadCache(False)
    End Sub

    Friend Function CurrentIPSystem() As IPSystem
        Return New IPSystem With {
            .AccountID = Setup.AccountInfo.AccountID,
            .UniqueID = Setup.AccountInfo.UniqueID.ToString,
            .DatabaseServer = Setup.ServerConfig.SQLServerAndPort,
            .DatabaseName = Setup.ServerConfig.DatabaseName,
            .DatabaseUsername = Setup.ServerConfig.SQLUsername,
            .DatabasePassword = Setup.ServerConfig.SQLPassword}
    End Function

    ''' <summary>
    ''' Loads a policy with everything on it; Nothing for an unknown ID.
    ''' </summary>
    Public Function LoadPolicyHolder(ByVal clientID As Integer) As PolicyHolder
        If clientID <= 0 Then Return Nothing
        Return PolicyHolderSqlDbPersistence.LoadPolicyHolder(CurrentIPSystem(), clientID)
    End Function

    Public Function IsCommercialPolicyType(ByVal policyType As String) As Boolean
        If String.IsNullOrEmpty(policyType) Then Return False
        Dim t As String = policyType.Trim.ToUpper
        Return t.StartsWith("COMM") OrElse t.Contains("COMMERCIAL") OrElse
               {"CGL", "GL", "GENERAL LIABILITY", "BOP", "WORKERS COMP", "WORKERS COMPENSATION", "GARAGE", "INLAND MARINE", "UMBRELLA - COMMERCIAL", "BONDS"}.Contains(t)
    End Function

    ''' <summary>
    ''' Saves the company's AgencyBuzz carrier ID (found or made by the AgencyBuzz bridge).
    ''' </summary>
    Public Sub UpdateCompany(ByVal company As Company)
        SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text,
                                  "UPDATE companyInfo SET ABCompanyID = @ABCompanyID WHERE companyID = @companyID",
                                  New SqlParameter("ABCompanyID", company.ABCompanyID), New SqlParameter("companyID", company.companyID))
    End Sub

    ''' <summary>
    ''' Loads the state abbreviations into a list box or combo box.
    ''' </summary>
    Public Sub LoadStates(ByVal ctrl As Object)
        ctrl.Items.Clear()
        For Each st As String In PRISATRO.Utilities.PRISATROConstants.StateAbbreviations
            ctrl.Items.Add(st)
        Next
    End Sub

#End Region

#Region " Bank accounts and checks "

    ''' <summary>
    ''' True when a bank account is set up; otherwise offers to open the bank account setup.
    ''' </summary>
    Public Function BankAccountSetupIsComplete() As Boolean
        Dim count As Integer = CInt(SqlHelper.ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT COUNT(*) FROM bankAccounts WITH (NOLOCK)"))
        If count > 0 Then Return True
        If MessageBox.Show("No bank account has been set up yet. A bank account is needed before checks and payments can be recorded." & vbCrLf & vbCrLf &
                           "Would you like to set up a bank account now?", "Bank Account Setup", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
            frmBank.Show()
            frmBank.BringToFront()
        End If
        Return False
    End Function

    ''' <summary>
    ''' The next check number of a bank account: one past the highest of the last number used
    ''' (accStartBal) and the highest check written.
    ''' </summary>
    Public Function GetNextCheckNum(ByVal bankID As Integer) As Integer
        Dim last As Object = SqlHelper.ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text,
                                                     "SELECT accStartBal FROM bankAccounts WITH (NOLOCK) WHERE bankID = @bankID", New SqlParameter("bankID", bankID))
        Dim lastUsed As Integer = DataConvert.ToInt32(last, 0)
        Return Math.Max(lastUsed, MaxCheckNum(bankID)) + 1
    End Function

    ''' <summary>
    ''' Records checkNumber as the last number used on the bank account.
    ''' </summary>
    Public Sub SetNextCheckNum(ByVal bankID As Integer, ByVal checkNumber As Object)
        Dim n As Integer
        If Not Integer.TryParse(Convert.ToString(checkNumber).Trim, n) Then Exit Sub
        SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text,
                                  "UPDATE bankAccounts SET accStartBal = @num WHERE bankID = @bankID",
                                  New SqlParameter("num", n), New SqlParameter("bankID", bankID))
    End Sub

    ''' <summary>
    ''' True when no other check of the bank account (other than checkID) has the number.
    ''' </summary>
    Public Function ValidateCheckNum(ByVal checkNumber As Integer, ByVal bankID As Integer, ByVal checkID As Integer) As Boolean
        Dim used As Integer = CInt(SqlHelper.ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text,
                                  "SELECT COUNT(*) FROM writeCheck WITH (NOLOCK) WHERE bankID = @bankID AND checkNum = @checkNum AND checkID <> @checkID",
                                  New SqlParameter("bankID", bankID), New SqlParameter("checkNum", checkNumber.ToString), New SqlParameter("checkID", checkID)))
        Return used = 0
    End Function

    ''' <summary>
    ''' The highest check number of the bank account printed between the two dates.
    ''' </summary>
    Public Function GetLastPrintedCheckNum(ByVal bankID As Integer, ByVal fromDate As Date, ByVal toDate As Date) As Integer
        Dim v As Object = SqlHelper.ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text,
                          "SELECT MAX(chkNum) FROM writeCheck WITH (NOLOCK) WHERE bankID = @bankID AND printed <> 0 AND checkDate >= @from AND checkDate < @to",
                          New SqlParameter("bankID", bankID), New SqlParameter("from", fromDate.Date), New SqlParameter("to", toDate.Date.AddDays(1)))
        Return DataConvert.ToInt32(v, 0)
    End Function

    ''' <summary>
    ''' Changes a bank account's balance by amount: added back when credit (a check undone),
    ''' taken off otherwise (a check written).
    ''' </summary>
    Public Sub UpdateBalance(ByVal amount As Double, ByVal credit As Boolean, ByVal bankID As Integer)
        SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text,
                                  "UPDATE bankAccounts SET accBalance = ISNULL(accBalance, 0) + @change WHERE bankID = @bankID",
                                  New SqlParameter("change", If(credit, amount, -amount)), New SqlParameter("bankID", bankID))
    End Sub

    ''' <summary>
    ''' Opens the check screen on a written check.
    ''' </summary>
    Public Sub OpenWriteCheckScreen(ByVal checkID As Integer)
        Dim f As New frmWriteCheck(checkID)
        f.Show()
        f.BringToFront()
    End Sub

#End Region

#Region " Startup "

    ''' <summary>
    ''' -RESETCONFIG: forgets the account this install belongs to, so the configuration is asked
    ''' for again.
    ''' </summary>
    Public Sub ResetConfigSettings()
        My.Settings.AccountID = String.Empty
        My.Settings.UniqueID = Guid.Empty
        My.Settings.IPmainConnectionString = String.Empty
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' -RESETSETTINGS: puts the user's settings back to their defaults, keeping the account and
    ''' workstation identity.
    ''' </summary>
    Public Sub ResetUserSettings()
        Dim accountID As String = My.Settings.AccountID
        Dim uniqueID As Guid = My.Settings.UniqueID
        Dim myUniqueID As String = My.Settings.MyUniqueID
        My.Settings.Reset()
        My.Settings.AccountID = accountID
        My.Settings.UniqueID = uniqueID
        My.Settings.MyUniqueID = myUniqueID
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Points the program's data access at the server configuration: the connection string the
    ''' data controls and table adapters use.
    ''' </summary>
    Public Sub GetConnectionSettings()
        If Not Setup.ServerConfig.IsInitialized Then Exit Sub
        Dim cs As String = Setup.ServerConfig.ConnectionString
        My.Settings.IPmainConnectionString = cs
        datLoad.ConnectionString = cs
        SqlHelper.ApplicationName = "IP " & My.Application.Info.Version.ToString
    End Sub

    ''' <summary>
    ''' Handles an insurancepro:// link from the web site, e.g.
    ''' insurancepro://SendReport/1014973/1/118620: the first part is the action (its number, or
    ''' its name), the numbers after it the client ID and the report. The main form carries the
    ''' action out (NewArgumentsRecieved).
    ''' </summary>
    Public Sub HandleComingfromWeb(ByVal commandLine As IEnumerable(Of String))
        Dim link As String = commandLine.FirstOrDefault(Function(a) a.IndexOf("insurancepro://", StringComparison.OrdinalIgnoreCase) >= 0)
        If link Is Nothing Then Exit Sub
        Dim rest As String = link.Substring(link.IndexOf("insurancepro://", StringComparison.OrdinalIgnoreCase) + "insurancepro://".Length)
        Dim parts As String() = rest.Split(New Char() {"/"c}, StringSplitOptions.RemoveEmptyEntries)
        If parts.Length = 0 Then Exit Sub
        Dim action As Integer
        If Not Integer.TryParse(parts(0), action) Then
            Select Case parts(0).ToUpper
                Case "DOWNLOAD", "VIEWDOWNLOADS" : action = 1
                Case "OPENCLIENT", "CLIENT", "POLICY" : action = 2
                Case "SENDREPORT", "REPORT" : action = 3
                Case "PAYMENT", "RECEIVEPAYMENT" : action = 4
                Case "RATER" : action = 5
                Case "HELP" : action = 6
                Case "TOOLS" : action = 7
                Case "QUOTE", "NEWCLIENT" : action = 8
                Case "AGENCY" : action = 9
                Case Else : action = -1
            End Select
        End If
        Dim numbers As List(Of Integer) = parts.Skip(1).Select(Function(p) If(Integer.TryParse(p, Nothing), CInt(p), Integer.MinValue)).Where(Function(n) n <> Integer.MinValue).ToList
        intWebAction = action
        intWebClientid = If(numbers.Count > 0, numbers(0), -1)
        intreportlink = If(numbers.Count > 1, numbers(1), -1)
        Logging.Log(String.Format("Web link: action {0}, client {1}, report {2}", intWebAction, intWebClientid, intreportlink))
    End Sub

    ''' <summary>
    ''' Runs the bridge named in CMD.TXT (written from the command line): "-flag file" with a
    ''' flag of -XML/-ACORD, -ACCU/-ACCUAUTO, -FSC or -CMP/-VELSARIO, or just a bridge file. The
    ''' new client's ID goes in bridgeClient; CMD.TXT is removed so it runs once.
    ''' </summary>
    Public Sub HandleBridging(ByVal isStarting As Boolean)
        Dim cmdFile As String = Path.Combine(My.Application.Info.DirectoryPath, "CMD.TXT")
        If Not File.Exists(cmdFile) Then Exit Sub
        Dim cmd As String = File.ReadAllText(cmdFile).Trim
        Try
            File.Delete(cmdFile)
        Catch ex As Exception
            Logging.Log("CMD.TXT could not be removed: " & ex.Message)
        End Try
        If cmd.Length = 0 Then Exit Sub
        Logging.Log("Bridging command: " & cmd)

        Dim flag As String = String.Empty
        Dim fileName As String = cmd
        If cmd.StartsWith("-") Then
            Dim sp As Integer = cmd.IndexOf(" "c)
            flag = If(sp < 0, cmd, cmd.Substring(0, sp)).ToUpper
            fileName = If(sp < 0, String.Empty, cmd.Substring(sp + 1).Trim)
        End If
        fileName = fileName.Trim(""""c)
        If fileName.Length = 0 OrElse Not File.Exists(fileName) Then
            Logging.Log("No bridge file in the command: " & cmd)
            Exit Sub
        End If

        Dim source As eBridgeSource
        Select Case flag
            Case "-ACCU", "-ACCUAUTO" : source = eBridgeSource.AccuAuto
            Case "-FSC", "-FSCRATER" : source = eBridgeSource.FSC
            Case "-CMP", "-PRISATRO", "-TWE", "-VELSARIO" : source = eBridgeSource.VelsaRio
            Case Else : source = eBridgeSource.ACCORDXml
        End Select
        Dim clientID As Integer = BridgeFromFile(fileName, source)
        If clientID > 0 Then bridgeClient = clientID.ToString
    End Sub

    ''' <summary>
    ''' After the login: the general and integration options are read again for this login.
    ''' </summary>
    Public Sub PostLoginLoadConfiguration()
        UserOptions = New Setup.ConfigGeneral()
        IntegrationOptions = New Setup.ConfigIntegration(If(currentLogin IsNot Nothing, currentLogin.Name, String.Empty))
        If currentAgencyLocation IsNot Nothing Then
            frmMain.mnuLocationItm.Text = "Current Location is " & currentAgencyLocation.Name
        End If
    End Sub

    ''' <summary>
    ''' Start-up work that need not hold up the main screen: the look-up lists are brought up to
    ''' date and the file cache folder is made ready.
    ''' </summary>
    Public Sub AsyncStartupWork()
        Try
            CloudStorage.CSManager.EnsureLocalCacheExists()
            gCache.RefreshAgencyLocationsCache()
            gCache.RefreshAgentsCache()
            gCache.RefreshCompaniesCache()
            gCache.RefreshAccountCategoriesCache()
        Catch ex As Exception
            Logging.Log("Start-up work failed: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Asks the user service whether the account is active. An inactive account ends the
    ''' program; a service that cannot be reached is asked again, up to retries more times, and
    ''' then the program ends too.
    ''' </summary>
    Public Sub ValidateAccount(ByVal retries As Integer)
        Dim lastError As Exception = Nothing
        For attempt As Integer = 0 To Math.Max(0, retries)
            Try
                Dim service As IPServicesUserCheck.UserCheck = WebReferenceHelper.GetIPUserCheckAPI(IsTestOrDeveloperMachine())
                If service.HasActiveAccountRecord(IPSERVICES_AUTH, Setup.ServerConfig.ToXML()) Then Exit Sub
                MessageBox.Show("This InsurancePro account is not active. Please contact support.", "Account Not Active", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                Application.Exit()
                Exit Sub
            Catch ex As Exception
                lastError = ex
                Logging.Log("Account check failed: " & ex.Message)
            End Try
        Next
        MessageBox.Show("InsurancePro could not confirm the account." & vbCrLf & If(lastError IsNot Nothing, lastError.Message, String.Empty), "Account Check", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        Application.Exit()
    End Sub

#End Region

#Region " Downloads (IVANS) "

    ''' <summary>
    ''' Unpacks a downloaded ACORD file in place (GZip or Deflate); a file that is not packed is
    ''' copied unchanged.
    ''' </summary>
    Public Sub decompressACORD(ByVal sourceFile As String, ByVal targetFile As String)
        Dim data As Byte() = File.ReadAllBytes(sourceFile)
        Dim result As Byte() = data
        If data.Length > 2 AndAlso data(0) = &H1F AndAlso data(1) = &H8B Then
            result = Unpack(New IO.Compression.GZipStream(New MemoryStream(data), IO.Compression.CompressionMode.Decompress))
        ElseIf data.Length > 2 AndAlso data(0) = &H78 Then
            result = Unpack(New IO.Compression.DeflateStream(New MemoryStream(data, 2, data.Length - 2), IO.Compression.CompressionMode.Decompress))
        End If
        File.WriteAllBytes(targetFile, result)
    End Sub

    Private Function Unpack(ByVal s As Stream) As Byte()
        Using s
            Using ms As New MemoryStream
                s.CopyTo(ms)
                Return ms.ToArray
            End Using
        End Using
    End Function

#End Region

#Region " Opening cached files "

    ''' <summary>
    ''' Opens a file brought into the local cache; tells why when it is not there.
    ''' </summary>
    Public Sub OpenCachedFile(ByVal file As CloudStorage.CSFile)
        Dim localFile As String = CloudStorage.CSManager.GetLocalFilePath(file.DataObject)
        If String.IsNullOrEmpty(localFile) OrElse Not IO.File.Exists(localFile) Then
            Dim reason As String = If(file.Error IsNot Nothing, file.Error.ErrorMessage, "The file is not available.")
            MessageBox.Show(String.Format("Unable to open {0}. {1}", file.DataObject.FileName, reason), "Open File", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        OpenLocalFile(localFile, String.Empty, ProcessWindowStyle.Normal)
    End Sub

#End Region

#Region " Download completion "

    ''' <summary>
    ''' When a background download (DownloadFile) ends: a failure is reported; a finished file is
    ''' offered to be run.
    ''' </summary>
    Public Sub WebDownloader_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles WebDownloader.DownloadFileCompleted
        If e.Cancelled Then Exit Sub
        Dim fileName As String = TryCast(e.UserState, String)
        If e.Error IsNot Nothing Then
            Logging.Log("Download failed: " & e.Error.ToString)
            MessageBox.Show("The download failed." & vbCrLf & e.Error.Message, "Download", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If String.IsNullOrEmpty(fileName) OrElse Not File.Exists(fileName) Then Exit Sub
        If MessageBox.Show(String.Format("{0} has finished downloading. Would you like to run it now?", Path.GetFileName(fileName)), "Download Complete",
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            OpenLocalFile(fileName, String.Empty, ProcessWindowStyle.Normal)
        End If
    End Sub

#End Region


#Region " Fonts, screen and start-up details "

    Public Function FontChangeSize(ByVal font As Font, ByVal size As Single) As Font
        If font Is Nothing Then Return Nothing
        If font.Size = size Then Return font
        Return New Font(font.FontFamily, size, font.Style, font.Unit)
    End Function

    Public Function FontChangeBold(ByVal font As Font, ByVal bold As Boolean) As Font
        If font Is Nothing Then Return Nothing
        If font.Bold = bold Then Return font
        Return New Font(font, If(bold, font.Style Or FontStyle.Bold, font.Style And Not FontStyle.Bold))
    End Function

    Public Function FontChangeName(ByVal font As Font, ByVal name As String) As Font
        If font Is Nothing Then Return Nothing
        If String.Equals(font.Name, name, StringComparison.OrdinalIgnoreCase) Then Return font
        Return New Font(name, font.Size, font.Style, font.Unit)
    End Function

    ''' <summary>
    ''' True on the vendor's test machines (a TESTMODE file in the program folder).
    ''' </summary>
    Public Function IsTestMachine() As Boolean
        Return File.Exists(Path.Combine(My.Application.Info.DirectoryPath, "TESTMODE"))
    End Function

    ''' <summary>
    ''' The size a report window takes when placed at location: the rest of the main window's
    ''' client area.
    ''' </summary>
    Public Function GetReportFormSize(ByVal location As Point) As Size
        Dim area As Size = frmMain.ClientSize
        If frmMain.vbalExplorerBarCtl.Visible Then area.Width -= frmMain.vbalExplorerBarCtl.Width
        area.Height -= frmMain.MainMenu1.Height
        Return New Size(Math.Max(200, area.Width - location.X - 8), Math.Max(150, area.Height - location.Y - 8))
    End Function

    ''' <summary>
    ''' Opens the configuration screen on a settings group.
    ''' </summary>
    Public Sub OpenConfigurationScreen(ByVal group As frmConfiguration.SettingsGroup)
        frmConfiguration.DisplaySettingsGroup = group
        frmConfiguration.Show()
        frmConfiguration.BringToFront()
    End Sub

    ''' <summary>
    ''' Fills lstStates with the state abbreviations.
    ''' </summary>
    Public Sub InitializeStates()
        lstStates = PRISATRO.Utilities.PRISATROConstants.StateAbbreviations.ToArray
    End Sub

    ''' <summary>
    ''' With color blind mode on (My.Settings.ColorBlindModeEnabled) the status colors become
    ''' blue and orange instead of green and red, and the main menu shows the mode's switch.
    ''' </summary>
    Public Sub SetColorBlindMode()
        If My.Settings.ColorBlindModeEnabled Then
            g_clrSuccessColor = Color.DodgerBlue
            g_clrIntermediateColor = Color.Khaki
            g_clrFailureColor = Color.DarkOrange
            g_clrErrorTextForeColor = Color.DarkOrange
        Else
            g_clrSuccessColor = Color.Lime
            g_clrIntermediateColor = Color.Yellow
            g_clrFailureColor = Color.Red
            g_clrErrorTextForeColor = Color.Red
        End If
        frmMain.mnuColorBlindModeEnabled.Visible = My.Settings.ColorBlindModeEnabled
    End Sub

    ''' <summary>
    ''' Deletes the temporary .tt2 files (rater transfer files) left in the program and temp
    ''' folders.
    ''' </summary>
    Public Sub KillTempTT2()
        For Each folder As String In New String() {My.Application.Info.DirectoryPath, Path.GetTempPath}
            Try
                For Each f As String In Directory.GetFiles(folder, "*.tt2")
                    Try
                        File.Delete(f)
                    Catch ex As Exception
                        Logging.Log(String.Format("Unable to delete {0}: {1}", f, ex.Message))
                    End Try
                Next
            Catch ex As Exception
                Logging.Log("Unable to list temporary files: " & ex.Message)
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Asks for the agency's address when the office logged into has none yet.
    ''' </summary>
    Public Sub CheckAddress()
        If currentAgencyLocation Is Nothing Then Exit Sub
        If String.IsNullOrEmpty(If(currentAgencyLocation.AddressLine1, String.Empty).Trim) Then
            If MessageBox.Show("The agency address has not been entered yet. It is printed on receipts, checks and letters." & vbCrLf & vbCrLf &
                               "Would you like to enter it now?", "Agency Address", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                frmAgency.Show()
                frmAgency.BringToFront()
            End If
        End If
    End Sub

#End Region

End Module

''' <summary>
''' Runs a program and waits for it to end.
''' </summary>
Public NotInheritable Class Shell32

    Private Sub New()
    End Sub

    ''' <summary>
    ''' commandLine is "program arguments" (the program may be quoted); workingDirectory and
    ''' windowStyle may be Nothing. Returns the exit code.
    ''' </summary>
    Public Shared Function ShellAndWait(ByVal commandLine As String, ByVal workingDirectory As String, ByVal windowStyle As Object) As Integer
        Dim program As String, arguments As String = String.Empty
        Dim cl As String = commandLine.Trim
        If cl.StartsWith("""") Then
            Dim close As Integer = cl.IndexOf(""""c, 1)
            program = cl.Substring(1, close - 1)
            arguments = cl.Substring(close + 1).Trim
        Else
            Dim sp As Integer = cl.IndexOf(" "c)
            program = If(sp < 0, cl, cl.Substring(0, sp))
            arguments = If(sp < 0, String.Empty, cl.Substring(sp + 1))
        End If
        Dim psi As New ProcessStartInfo(program, arguments) With {.UseShellExecute = False}
        If Not String.IsNullOrEmpty(workingDirectory) Then psi.WorkingDirectory = workingDirectory
        If windowStyle IsNot Nothing Then psi.WindowStyle = CType(windowStyle, ProcessWindowStyle)
        Using p As Process = Process.Start(psi)
            p.WaitForExit()
            Return p.ExitCode
        End Using
    End Function
End Class

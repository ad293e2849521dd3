' Holds application-wide state and small helpers that the forms share: status flags, report and
' bridging settings, display constants, message templates and Win32 declarations. Every field is a
' plain module-level variable, so any form can set one and every later reader sees the last value
' written, with no locking or required order of calls. The functions take their input from
' arguments or from Setup.ServerConfig and return plain strings, numbers or flags. Only
' UpdateIPConnection and the failure message box in TestIPConnection touch the user interface.
Imports System.Collections.ObjectModel
Imports PRISATRO.Insurance.AU

Partial Module modGlobal

    Public g_CurrencyFormatInfo As System.Globalization.NumberFormatInfo
    Public Const g_strErrorReportServer As String = "errorreports.example"
    Public IPLoginData As LoginDataParms = Nothing

    ''' <summary>
    ''' Date pattern with month first and a four-digit year, matching the mm/dd/yyyy wording in the
    ''' validation message below.
    ''' </summary>
    Public Const STR_MMddyyyy As String = "MM/dd/yyyy"
    ''' <summary>
    ''' String.Format template where {0} receives the field's display name; its 1/1/1900 lower bound
    ''' is the same date as g_dtINVALID_DATE.
    ''' </summary>
    Public Const STR_ValueEnteredMustBeAValidDate As String = "The value entered for {0} must be a valid date between 1/1/1900 and 6/6/2079 and must be in the format mm/dd/yyyy"
    ''' <summary>
    ''' Its 1-to-6 range is the same bound as g_iMAX_DRIVERS and g_iMAX_CARS.
    ''' </summary>
    Public Const STR_ValueEnteredMustBeANumber1To6 As String = "The value entered for {0} must be a number from 1 to 6."
    Public Const STR_ValueEnteredMustBeAValidYear As String = "The value entered for {0} must be a valid year in the format yyyy"
    Public Const STR_CONNECTION_TIMED_OUT_RECONNECT_PROMPT As String = "The connection to the server has timed-out. Would you like to try to reconnect?"
    Public Const STR_CONNECTION_TIMEOUT As String = "Connection Timeout"
    Public Const STR_UNABLETOLOCATESIGNATURE As String = "Unable to locate signature file. This may be because the signature was deleted."
    Public Const vbInches As UInteger = 5

    Public datLoad As New IPDataControls.IPDataSet
    Public PRISATROAccount As String
    Public AuthWasSuccessful As Boolean = False
    Public AuthServerDown As Boolean = False

    ''' <summary>
    ''' Win32 edit-control message codes, meant to be sent to a text box through SendMessage.
    ''' </summary>
    Public Const EM_GETLINECOUNT As Short = 186
    Public Const EM_LINEINDEX As Short = 187
    Public Const EM_LINELENGTH As Short = 193
    Public Const EM_GETLINE As Short = 196

    ''' <summary>
    ''' SQL FROM fragment with a space at each end so it can be joined straight into a query. The
    ''' right joins keep every clientInfo row even when its agent or company row is missing, and
    ''' WITH (nolock) reads without taking shared locks.
    ''' </summary>
    Public Const allOfClientData As String = " dbo.companyInfo WITH (nolock) RIGHT JOIN (dbo.agentInfo WITH (nolock) RIGHT JOIN dbo.clientInfo WITH (nolock) ON agentInfo.agentID = clientInfo.agentID) ON companyInfo.companyID = clientInfo.companyID "

#Region "Variables"

    ' FORM SIZES AND LOCATIONS
    Public FORM_SIZE As New Size(800, 650)
    Public FORM_LOC As New Point(0, 0)
    Public RPT_FORM_SIZE As New Size(1000, 700)
    Public RPT_FORM_LOC As New Point(30, 30)

#End Region

    Public streetmarker As New List(Of String)
    Public rangedSecondaryUnits As New List(Of String)
    Public ranglessSecondaryUnits As New List(Of String)
    Public directionals As New List(Of String)
    Public Countries As New List(Of String)

    'FULL WEB DATA
    ''' <summary>
    ''' command sent from website
    ''' 0=case create (get client ID from quick entry creation)
    ''' 1=new client (get client ID from client ID in link)
    ''' set from main form via correct URL sent from website
    ''' </summary>
    ''' <remarks></remarks>
    Public intWebAction As Integer = -1
    ''' <summary>
    ''' data ID from website
    ''' only used when intWebAction last set to 1 (new client)
    ''' </summary>
    ''' <remarks></remarks>
    Public intWebClientid As Integer = -1
    ''' <summary>
    ''' command given client ID on node tree selection
    ''' </summary>
    ''' <remarks></remarks>
    Public intCITreeNode As Integer = -1
    ''' <summary>
    ''' report type to load from link
    ''' </summary>
    ''' <remarks></remarks>
    Public intreportlink As Integer = -1
    ''' <summary>
    ''' public variables for create quick entry tool to be turned into public for this main form and then global variables
    ''' </summary>
    ''' <remarks></remarks>
    Public defaultLocationid As Integer = -1

    ''' <summary>
    ''' 1440 twips make one inch, so a 0.5-inch margin is 720 twips.
    ''' </summary>
    Private Const TWIPS_PER_INCH As Single = 1440

    ''' <summary>
    ''' Form created when the module is first initialised, used only so that _graphics has a device
    ''' context to measure against.
    ''' </summary>
    Private _form As System.Windows.Forms.Form = New System.Windows.Forms.Form()
    Private _graphics As Graphics = _form.CreateGraphics()

#Region "Background workers"
    Private WithEvents Backgroundworker1 As New System.ComponentModel.BackgroundWorker
    Private WithEvents task_worker As New System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' Observable, so a listener can react as cloud-file tasks are added or removed.
    ''' </summary>
    Private tasks As New ObservableCollection(Of Threading.Tasks.Task(Of CloudStorage.CSFile))

    Private updateLog As String

#End Region

    Public Const LEFTDIST As Short = 1400
    Public Const TOPDIST As Short = 200

    ''' <summary>
    ''' Lowest accepted date, the same 1/1/1900 bound named in the date validation message.
    ''' </summary>
    Public Const g_dtINVALID_DATE As Date = #1/1/1900#

    Public Const g_iMAX_DRIVERS As Integer = 6
    Public Const g_iMAX_CARS As Integer = 6

    ''' <summary>
    ''' 120 minutes is two hours.
    ''' </summary>
    Public Const g_iRECORD_LOCK_DURATION_MINUTES As Integer = 120

    Public g_bInTestingMode As Boolean = False
    ''' <summary>
    ''' Built from Unicode code points, and each symbol pairs with the colour of the same name
    ''' below.
    ''' </summary>
    Public g_cSuccessSymbol As Char = Convert.ToChar(9830)
    Public g_cIntermediateSymbol As Char = Convert.ToChar(9679)
    Public g_cFailureSymbol As Char = Convert.ToChar(9632)

    Public g_clrSuccessColor As Color = Color.Lime
    Public g_clrIntermediateColor As Color = Color.Yellow
    Public g_clrFailureColor As Color = Color.Red
    Public g_clrErrorTextForeColor As Color = Color.Red
    Public g_clrErrorTextBackColor As Color = Color.Transparent

    ''' <summary>
    ''' Assigning Nothing to a TimeSpan gives TimeSpan.Zero, so the offset starts at no difference.
    ''' </summary>
    Public g_tsActualTimeOffset As TimeSpan = Nothing

    Public showPreview As Boolean = False
    Public dontShowPopupAgain As Boolean = False
    Public rptType As String = String.Empty
    Public rptSubTitle As String = String.Empty
    Public rptQuery As String = String.Empty
    Public rptPrintSummary As Boolean
    Public Printer As Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.Printer


    'new check stuff
    Public clickedOnReceivePayment As Boolean

    'system stuff
    Public firstRunInNewVersion As Boolean = False

    'new bridging
    Public justBridged As Boolean
    Public simTesting As Boolean ' purely for testing automated system processing with live data
    Public bridgeClient As String = String.Empty
    Public processingBridged As Boolean
    Public choosingClient As Boolean
    Public chooseClientsAll As Boolean
    Public chosenClient As String
    Public chosenPolicyNum As String
    Public ftpFileRemote As String
    Public ftpFileLocal As String
    Public ftpGet As Boolean
    Public otd As Short
    Public CheckEntries As New List(Of clsCheckRegPrint) 'list of cancelled checks
    Public d As String 'defaultagentid
    Public dbIsDemo As Boolean
    Public BrowsePath As String
    Public PrintCancelled As Boolean
    Public printingAutoID As Boolean
    Public selClientID As Integer
    Public selCheckID As Integer
    Public enterDown As Boolean
    Public Const scDiff As Short = 60
    Public topForm As Short
    Public firstTime As Boolean
    Public faxT As String
    Public faxN As String
    Public sendingFax As Boolean
    Public printingRep As Boolean
    Public prnCheck As Boolean

    Public lienID As Integer
    Public selLienID As Integer
    Public lienForm As Object
    Public profileShow As Boolean
    Public viewingCustomer As Boolean
    Public SupportFlagSet As Boolean
    Public currentLogin As Agent = Nothing

    Public currentAgencyLocation As AgencyLocation = Nothing

    Public curCompanyID As Integer

    Public UserOptions As InsurancePro.Setup.ConfigGeneral

    Public IntegrationOptions As InsurancePro.Setup.ConfigIntegration

    Public WithEvents WebDownloader As New Net.WebClient

    Public lstStates() As String

    Public IPSERVICES_AUTH As New Guid("{00000000-0000-0000-0000-000000000001}")
    Public IPAPI_AUTH As New Guid("{00000000-0000-0000-0000-000000000002}")
    Public Const CHILKAT_UNLOCK As String = "YOUR_CHILKAT_UNLOCK_CODE"
    Public gCache As Cache

    Public isPasswordExpired As Boolean = False
    Public Const COMMISSIONNOTCALCULATED As String = "Commissions on policies where commissions are paid monthly are not auto calculated."

    Private gAlfAuthenticate As New Guid("{00000000-0000-0000-0000-000000000001}")
    Private gIPAflProdID As New Guid("{00000000-0000-0000-0000-000000000003}")

    ''' <summary>
    ''' The &amp; suffix gives this declaration a Long return type.
    ''' </summary>
    Public Declare Function GetDesktopWindow& Lib "user32" ()

    ''' <summary>
    ''' The AnsiBStr attribute has the string marshalled as an ANSI BSTR when the copy runs.
    ''' </summary>
    Private Declare Sub CopyMemory Lib "kernel32.dll" Alias "RtlMoveMemory" (<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.AnsiBStr)> ByRef Destination As String, ByRef Source As Short, ByVal Length As Integer)

    '*** POSTING MESSAGE DIRECTLY TO TEXTBOX
    Public Declare Function SendMessage& Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByRef lParam As Integer)

    Public Declare Function ShellExecute& Lib "shell32" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer)
    ''' <summary>
    ''' ANSI INI-file APIs: the caller supplies a preallocated buffer and its size in nSize, and the
    ''' function writes the value into that buffer.
    ''' </summary>
    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    Private Declare Function GetVersionExA Lib "kernel32" (ByRef lpVersionInformation As OSVERSIONINFO) As Short

    ''' <summary>
    ''' Binds to the OLE Automation VarFormat function; the formatted text comes back through the
    ''' ByRef BStr result, and the Integer return is the HRESULT.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("oleaut32.dll", CharSet:=System.Runtime.InteropServices.CharSet.Unicode)>
    Private Function VarFormat(ByRef expr As Object, format As String, firstDay As Integer, firstWeek As Integer, flags As Integer, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByRef result As String) As Integer
    End Function

#Region "System information"

    ''' <summary>
    ''' Maps Environment.OSVersion to a short label, first by platform family and then by major and
    ''' minor version; for example NT 6.1 becomes "Windows 7". Any combination without a Case keeps
    ''' the OSVersion.ToString() text set at the start.
    ''' </summary>
    Public Function GetOSName() As String

        Dim osInfo As OperatingSystem = Environment.OSVersion
        Dim strOSName As String = Environment.OSVersion.ToString()
        Select Case osInfo.Platform
            ' The 9x family is identified by minor version alone: 0, 10 and 90.
            Case PlatformID.Win32Windows
                Select Case osInfo.Version.Minor
                    Case 0
                        strOSName = "Win 95"
                    Case 10
                        If osInfo.Version.Revision.ToString() = "2222A" Then
                            strOSName = "Win 98 SE"
                        Else
                            strOSName = "Win 98"
                        End If
                    Case 90
                        strOSName = "Windows ME"
                End Select

            Case PlatformID.Win32NT
                Select Case osInfo.Version.Major
                    Case 3
                        strOSName = "NT 3.51"
                    Case 4
                        strOSName = "NT 4.0"
                    Case 5
                        Select Case osInfo.Version.Minor
                            Case 0
                                strOSName = "Win2k"
                            Case 1
                                strOSName = "XP"
                            Case 2
                                strOSName = "Win2k3 Server"
                        End Select
                    Case 6
                        Select Case osInfo.Version.Minor
                            Case 0
                                strOSName = "Vista"
                            Case 1
                                strOSName = "Windows 7"
                            Case 2
                                strOSName = "Windows 8"
                            Case 3
                                strOSName = "Windows 8.1"
                        End Select
                    Case 10
                        Select Case osInfo.Version.Minor
                            Case 0
                                strOSName = "Windows 10"
                            Case 1

                        End Select

                End Select

        End Select
        Return strOSName
    End Function

    ''' <summary>
    ''' Reads the service-pack text through GetVersionExA and shortens it, so "Service Pack 3"
    ''' becomes "SP3". An empty string means the call filled in no service-pack text.
    ''' </summary>
    Public Function GetServicePack() As String
        Dim osInfo As OSVERSIONINFO = New OSVERSIONINFO()
        ' GetVersionExA reads this size field to know which structure layout it was given, so it
        ' must be set before the call.
        osInfo.dwOSVersionInfoSize = 148
        Dim os As Short = GetVersionExA(osInfo)
        If Len(osInfo.szCSDVersion) = 0 Then Return String.Empty
        Return osInfo.szCSDVersion.Replace("Service Pack ", "SP")
    End Function

    ''' <summary>
    ''' Resolves this machine's own host name and returns the first IPv4 address in the answer.
    ''' Returns an empty string when the list is empty or holds only IPv6 addresses.
    ''' </summary>
    Public Function GetIPAddress() As String
        Dim strIPAddress As String
        strIPAddress = String.Empty
        If System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName()).AddressList.Length > 0 Then
            ' The filter on InterNetwork skips IPv6 entries, and the Return inside the loop stops
            ' at the first match.
            For Each ip As System.Net.IPAddress In System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName()).AddressList.Where(Function(ipa) ipa.AddressFamily = Net.Sockets.AddressFamily.InterNetwork)
                Return ip.ToString()
            Next
        End If
        Return String.Empty
    End Function
#End Region

#Region "Value Parsing"

    ''' <summary>
    ''' Extracts a number from loosely formatted text by keeping only digits and dots, then
    ''' converting with Val. A leading "-" or "(" marks the value negative, so "(1,234.50)" gives
    ''' "-1234.50" and then -1234.5. Because the argument is ByRef, the caller's string is left
    ''' trimmed. Text with no digits gives Val("") = 0.
    ''' </summary>
    Public Function valueFromString(ByRef str_Renamed As String) As Double
        Dim strVal As String = String.Empty
        Dim ivalue, ilen As Short
        str_Renamed = Trim(str_Renamed)
        ' The sign is written before the digit scan, since the scan drops "-", "(" and every other
        ' non-digit character.
        If Mid(str_Renamed, 1, 1) = "-" Or Mid(str_Renamed, 1, 1) = "(" Then strVal += "-"
        ilen = CShort(Len(str_Renamed))
        For ivalue = 1 To ilen
            If IsNumeric(Mid(str_Renamed, ivalue, 1)) Or Mid(str_Renamed, ivalue, 1) = "." Then strVal += Mid(str_Renamed, ivalue, 1)
        Next
        Return Val(strVal)
    End Function
#End Region

#Region "ComboBox Validation"

    ''' <summary>
    ''' Returns False when the typed text matches any item, comparing both sides upper-cased so case
    ''' does not matter. Returns True otherwise, including for a box with no items.
    ''' </summary>
    Public Function CboNotInList(ByRef box As ComboBox) As Boolean
        Dim i As Short

        For i = 0 To CShort(box.Items.Count - 1)
            If box.Items(i).ToString.ToUpper = box.Text.ToUpper Then
                Return False
            End If
        Next
        Return True

    End Function

#End Region

#Region "Online Connection"

    ''' <summary>
    ''' Shows the online button and writes the configured SQL user name into the menu text on
    ''' frmMain. Any exception from reaching those controls is logged and turned into a False
    ''' return.
    ''' </summary>
    Public Function UpdateIPConnection() As Boolean
        Try
            frmMain.btnOnline.Visible = True
            frmMain.mnuOnlineInfo.Text = "Connected to Online Database as " & Setup.ServerConfig.SQLUsername
            Return True
        Catch ex As Exception
            Logging.Log(ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Convenience overload that tests the connection settings saved in Setup.ServerConfig, with
    ''' the FTP check and message box left at their defaults.
    ''' </summary>
    Public Function TestIPConnection() As Boolean
        Return TestIPConnection(Setup.ServerConfig.SQLServerAndPort, Setup.ServerConfig.SQLUsername, Setup.ServerConfig.SQLPassword, Setup.ServerConfig.FTPServer, Setup.ServerConfig.FTPUsername, Setup.ServerConfig.FTPPassword)
    End Function


    ''' <summary>
    ''' Builds a SqlClient connection string from the arguments and tries to open and close one
    ''' connection. The return is True only if Open succeeds. A failure is logged, its message is
    ''' gathered into errstr, and a critical message box shows it when showMsg is True.
    ''' </summary>
    Public Function TestIPConnection(ByVal ipserver As String, ByVal ipuser As String, ByVal ippwd As String, ByVal ftpserver As String, ByVal ftpuser As String, ByVal ftppwd As String, Optional checkFtp As Boolean = True, Optional showMsg As Boolean = True) As Boolean

        Dim connected As Boolean
        Dim connstr As String
        Dim errstr As String = String.Empty
        connected = True

        ' Appends port 1855 in SqlClient's "server,port" form unless that text already appears in
        ' the argument. For example, "dbhost" becomes "dbhost,1855;Persist Security
        ' Info=True;Encrypt=True" after the next two checks.
        If ipserver.Contains("1855") = False Then
            ipserver += ",1855"
        End If

        If ipserver.Contains("Persist Security Info=True") = False Then
            ipserver += ";Persist Security Info=True"
        End If

        If ipserver.Contains("Encrypt=True") = False Then
            ipserver += ";Encrypt=True"
        End If

        ' Doubling each single quote keeps a quote inside a user name or password from closing the
        ' quoted value. If() turns a Nothing argument into an empty string before Replace runs.
        connstr = "Data Source=" & ipserver & ";User Id='" & If(ipuser, "").Replace("'", "''") & "';Password='" & If(ippwd, "").Replace("'", "''") & "';"

        Try
            Dim dbCon As New SqlClient.SqlConnection(connstr)
            dbCon.Open()
            'using the connect string
            dbCon.Close()
            dbCon.Dispose()
            errstr += "Connected to the Database successfully!" & vbCrLf & vbCrLf

        Catch ex As SqlClient.SqlException
            Logging.Log(ex.ToString)
            errstr += "Error connecting." & vbCrLf
            errstr = errstr & "Error description: " & ex.Message & vbCrLf & vbCrLf

            connected = False
        Catch ex As Exception
            Logging.Log(ex.ToString)
            errstr += "Error connecting." & vbCrLf
            errstr = errstr & "Error description: " & ex.Message & vbCrLf & vbCrLf

            connected = False
        End Try

        If connected = False And showMsg = True Then MsgBox("Invalid connection settings. Please check your settings and try again." & vbCrLf & vbCrLf & errstr, MsgBoxStyle.Critical, "Invalid connection")
        Return connected
    End Function
#End Region

    ''' <summary>
    ''' Returns the number of days in pDate's month as text. February gives "29" whenever the year
    ''' divides evenly by 4, for example 2024, and "28" otherwise, for example 2023.
    ''' </summary>
    Public Function numDays(ByRef pDate As DateTime) As String
        Dim strRst As String = String.Empty

        Select Case Month(pDate)
            Case 1, 3, 5, 7, 8, 10, 12
                strRst = "31"
            Case 4, 6, 9, 11
                strRst = "30"
            Case 2
                If Year(pDate) Mod 4 = 0 Then
                    strRst = "29"
                Else : strRst = "28"
                End If
        End Select
        Return strRst
    End Function

    ''' <summary>
    ''' Opens a file or address with the shell's default action for sTopic, using the desktop window
    ''' as the owner handle. On Unix the call is handed to OpenWebPage and the function returns its
    ''' default value of 0.
    ''' </summary>
    Public Function RunShellExecute(ByRef sTopic As String, _
                                    ByRef sFile As Object, _
                                    ByRef sParams As Object, ByRef sDirectory As Object, _
                                    ByRef nShowCmd As Integer) As Integer


        ' Mono has no user32/shell32 to call: the desktop's own handler (xdg-open) opens the file or address
        If Environment.OSVersion.Platform = PlatformID.Unix Then OpenWebPage(CStr(sFile)) : Exit Function
        RunShellExecute = ShellExecute(GetDesktopWindow, sTopic, CStr(sFile), CStr(sParams), CStr(sDirectory), nShowCmd)

    End Function

End Module

Imports InsurancePro.Setup
Imports InsurancePro.CloudStorage
Imports InsurancePro.IPServicesUserCheck
Imports PRISATROWebServices.IntegrationServices


Namespace My


    Partial Friend Class MyApplication


        Public Property IsRestarting As Boolean = False
        Public Property IsStarting As Boolean = True
        Public Property IsReconfigured As Boolean = False


#Region " INITIALIZE "


        ''' <summary>
        ''' Consumes configflag.txt from the program folder, expecting exactly two non-empty parts,
        ''' "account;guid". The file is deleted in Finally whether or not it parsed, so a bad flag
        ''' is tried only once and then discarded.
        ''' </summary>
        Private Sub CheckConfigFlag()

            ' check for a config flag
            If IO.File.Exists(IO.Path.Combine(My.Application.Info.DirectoryPath, "configflag.txt")) Then
                Try
                    Dim contents As String() = IO.File.ReadAllText(IO.Path.Combine(My.Application.Info.DirectoryPath, "configflag.txt")).Split(New String() {";"}, StringSplitOptions.RemoveEmptyEntries)
                    ' RemoveEmptyEntries means "a;;b" still counts as two parts. Any other count
                    ' stores nothing, but IsReconfigured is still set so the cache reloads.
                    If contents.Length = 2 Then

                        ' read config values
                        My.Settings.AccountID = contents(0)
                        ' New Guid throws FormatException on malformed text. By then AccountID has
                        ' already been changed in memory but not saved, and IsReconfigured stays
                        ' False.
                        My.Settings.UniqueID = New Guid(contents(1))

                        ' save settings
                        My.Settings.Save()

                    End If

                    ' set flag for cache refresh
                    Me.IsReconfigured = True

                Catch ex As Exception
                    Logging.Log(ex.ToString)
                Finally

                    ' delete the config flag
                    IO.File.Delete(IO.Path.Combine(My.Application.Info.DirectoryPath, "configflag.txt"))

                End Try
            End If

        End Sub

        ''' <summary>
        ''' Must run before AccountInfo.Init and ServerConfig.Init so a reset is in place before
        ''' configuration is read. Only the first argument is examined, case-insensitively.
        ''' </summary>
        Private Sub HandleConfigCommandLineArgs(ByRef CommandLine As Collections.ObjectModel.ReadOnlyCollection(Of String))
            Try
                If CommandLine.Count > 0 Then
                    Select Case CommandLine(0).ToUpper
                        Case "-RESETCONFIG"

                            ' reset config
                            modGlobal.ResetConfigSettings()

                        Case "-RESETSETTINGS"

                            ' reset user config
                            modGlobal.ResetUserSettings()

                    End Select
                End If
            Catch ex As Exception
                Logging.Log(ex.ToString)
                MessageBox.Show(ex.Message, "An Error Has Occurred..", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        End Sub

        ''' <summary>
        ''' Called at startup and again from StartupNextInstance when a second launch hands its
        ''' arguments to the running copy.
        ''' </summary>
        Private Sub HandleCommandLineArgs(ByRef CommandLine As Collections.ObjectModel.ReadOnlyCollection(Of String))
            Try
                Logging.Log("Inside Handle Commandline Args")
                Logging.Log("Commandline.count = " & CommandLine.Count.ToString())

                If CommandLine.Count > 0 Then
                    ' NOTE: Instructions on formatting can be found in modBridge.vb
                    Logging.Log("Commandline = " & CommandLine(0).ToString())

                    ' a command line URL will open a browser when double-clicked, handle it
                    'InsurancePro://SendReport/1014973/1/118620
                    If CommandLine(0).Contains("insurancepro://") Then

                        Logging.Log("Commandline has insurancepro// in it")
                        ' The whole argument collection is passed, not just the first item.
                        modGlobal.HandleComingfromWeb(CommandLine)
                    Else
                        ' Flags are compared in upper case, so "-accu" and "-ACCU" both bridge
                        ' from AccuAuto.
                        Select Case CommandLine(0).ToUpper
                            Case "-CMP", "-PRISATRO", "-TWE", "-VELSARIO" ' Bridge from VelsaRio
                                TryBridge(CommandLine, eBridgeSource.VelsaRio)
                            Case "-ACCUAUTO", "-ACCU" ' Bridge from AccuAuto
                                TryBridge(CommandLine, eBridgeSource.AccuAuto)
                            Case "-FSC", "-FSCRATER" ' Bridge from FSCRATER
                                TryBridge(CommandLine, eBridgeSource.FSC)
                            ' These two are handled by HandleConfigCommandLineArgs during startup.
                            ' They are listed here only to keep them out of Case Else, which would
                            ' write CMD.TXT and run the general bridging. A second launch with
                            ' either flag does nothing, because StartupNextInstance never calls
                            ' HandleConfigCommandLineArgs.
                            Case "-RESETCONFIG" ' Reset config settings, prevents loop in HandleConfigCommandLineArgs
                            Case "-RESETSETTINGS" ' user settings reset prevents loop in HandleConfigCommandLineArgs
                            Case Else ' In any case that the -[source] does not match
                                ' handle formatting

                                Dim newCommands As String = String.Empty
                                ' account for lost spaces
                                For Each line As String In CommandLine
                                    ' Rejoins the arguments with single spaces, e.g. {"-X", "a b",
                                    ' "c"} becomes "-X a b c". Original quoting and repeated
                                    ' spaces are not restored.
                                    If Not String.IsNullOrEmpty(newCommands) Then newCommands &= " "
                                    newCommands &= line
                                Next

                                ' write a temp file with the command line in it
                                ' that way it can be captured by scripts and other
                                ' apps without issue with the spaces, etc.
                                ' ALSO: it means that the command string can be passed
                                ' counter to commands used on the desktop in situations
                                ' where the argument would normally parse that is needed
                                IO.File.WriteAllText(IO.Path.Combine(My.Application.Info.DirectoryPath(), "CMD.TXT"), newCommands)

                                ' this case also server the general application argument parsing support

                                Logging.Log("Jump to the case else condition")
                                ' CMD.TXT is written before this call, so it already holds the
                                ' current command string when bridging runs.
                                modGlobal.HandleBridging(My.Application.IsStarting)

                        End Select
                    End If
                Else
                    Logging.Log("Jump to the else condition")
                    ' A launch with no arguments also goes through HandleBridging.
                    modGlobal.HandleBridging(My.Application.IsStarting)
                End If

                ' Only while already running. During startup a bridged client ID is left in
                ' bridgeClient and the bridge screen is not shown here.
                If Not My.Application.IsStarting Then
                    If bridgeClient.Length > 0 Then
                        ' we are bridging, show the bridge screen now
                        processingBridged = True
                        ' Close follows right after Show, so anything the bridge screen does must
                        ' complete while it is being shown.
                        frmBridge.Show()

                        frmBridge.Close()

                        ' if we are already running, reset bridgeClient to avoid processing it when it is reset
                        justBridged = True
                    End If
                End If
            Catch ex As Exception
                Logging.Log(ex.ToString)
                MessageBox.Show(ex.Message, "An Error Has Occurred..", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        End Sub

        ''' <summary>
        ''' CommandLine(1) must name an existing file, and any further arguments are ignored. A
        ''' missing or unreadable file gets a warning. A failed bridge (-1) leaves bridgeClient
        ''' unchanged with no message, and the program opens normally.
        ''' </summary>
        Private Sub TryBridge(ByRef CommandLine As Collections.ObjectModel.ReadOnlyCollection(Of String), ByVal BridgeSource As eBridgeSource)
            If CommandLine.Count > 1 Then
                If IO.File.Exists(CommandLine(1)) Then
                    Dim bRet As Integer = BridgeFromFile(CommandLine(1), BridgeSource)
                    If bRet = -1 Then
                        ' bridge failed, just open normally
                    Else
                        ' The returned client ID is kept as text, e.g. 1014973 becomes "1014973".
                        bridgeClient = CStr(bRet)
                        ' ClientID was returned.

                    End If
                Else
                    MessageBox.Show("The specified file does not exist or cannot be accessed. [" & CommandLine(1) & "]", "Bridge Failed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Else
                MessageBox.Show("A bridge file was not specified.", "Bridge Failed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End Sub

#End Region

#Region " EVENTS "

        ''' <summary>
        ''' Reports the logout only when a login was recorded.
        ''' </summary>
        Private Sub MyApplication_Shutdown(sender As Object, e As EventArgs) Handles Me.Shutdown

            If IPLoginData IsNot Nothing Then
                Dim service As UserCheck = WebReferenceHelper.GetIPUserCheckAPI(modGlobal.IsTestOrDeveloperMachine())

                ' Active must be cleared before ToDataTable so the ping carries the logged-out
                ' state.
                IPLoginData.Active = False

                service.LoginPing(IPSERVICES_AUTH, IPLoginData.ToDataTable)
            End If

        End Sub

        ''' <summary>
        ''' Order matters. TLS is set before any web call. Settings are reloaded and upgraded before
        ''' MyUniqueID is read. The config flag and reset arguments are applied before account and
        ''' server config load. Server config loads before connection settings. The cache loads
        ''' after IsReconfigured is known. File transfers start after AccountInfo supplies UniqueID.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup

            ' initialize HTTP security protocol
            Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12

            ' Sets TLS 1.2 again and caps service points at 6. Assigning SecurityProtocol replaces
            ' the whole set, so only TLS 1.2 is allowed.
            SetWebServiceSecurity()

            ' show the splash screen
            Dim frmLoading As New IPSplashScreen

            ' The splash appears only when there is at least one argument and it is not a web
            ' link. A plain launch with no arguments shows no splash.
            If e.CommandLine.Count > 0 Then
                If Not e.CommandLine(0).Contains("insurancepro://") Then
                    frmLoading.Show()
                End If
            End If

            ' initialize logging
            Logging.Initialize()
            Logging.Log("============================INSURANCEPRO STARTUP============================")

            ' reload Settings to get any saved settings
            Logging.Log("Settings Reload")
            My.Settings.Reload()

            Logging.Log("Upgrade Settings Check")
            ' Upgrade copies user settings from the previous installed version. Clearing the flag
            ' and saving makes this happen once per version.
            If My.Settings.UpgradeSettings Then
                firstRunInNewVersion = True
                My.Settings.Upgrade()
                My.Settings.UpgradeSettings = False
                ' Save immediately so that any upgraded settings aren't lost in an early crash.
                My.Settings.Save()
            End If


            ' save the configured uid to disk
            Logging.Log("Saving Configured UID")

            ' Generated once and saved, so the ID stays the same across runs.
            If String.IsNullOrEmpty(My.Settings.MyUniqueID) Then
                My.Settings.MyUniqueID = System.Guid.NewGuid.ToString()
                My.Settings.Save()
            End If


            ' set sqlhelper to a longer timeout
            SqlHelper.ConnectionTimeout = 45

            ' check config flag
            Logging.Log("Checking Config Flag")
            CheckConfigFlag()

            ' perform config stuff
            Logging.Log("Handle Config Command Line Args")
            HandleConfigCommandLineArgs(e.CommandLine)

            ' retrieve the account information
            Logging.Log("Get Account Information")
            Setup.AccountInfo.Init()

            ' retrieve the server configuration
            Logging.Log("Get Server Configuration Information")
            Setup.ServerConfig.Init()

            ' set the database connection settings to the
            ' server configuration settings
            Logging.Log("Get Connection Settings")
            modGlobal.GetConnectionSettings()

            ' load integration settings
            Logging.Log("Get Integration Settings")
            modGlobal.IntegrationOptions = New Setup.ConfigIntegration()

            ' load the cache
            Logging.Log("Load cache")
            ' A config flag read this run forces a cache refresh.
            gCache = Cache.LoadCache(Me.IsReconfigured)

            ' Rebuild Cache if a new account has logged into the same install directory 
            If gCache.AccountID <> Nothing AndAlso gCache.AccountID <> AccountInfo.AccountID Then
                ' Reached only when the cache already carries an account and it differs from the
                ' current one. A cache with no account ID is neither rebuilt nor stamped.
                gCache.RebuildCache()

                ' Stamped after the rebuild so the next start does not rebuild again.
                gCache.AccountID = AccountInfo.AccountID
            End If

            ' load user config
            Logging.Log("Load general configuration")
            modGlobal.UserOptions = New Setup.ConfigGeneral()

            'setup background file transfer system
            Logging.Log("Initialize background file transfer system")
            ' Needs AccountInfo.Init to have run first, since it takes AccountInfo.UniqueID.
            CSManager.Init(AccountInfo.UniqueID)

            ' With this set, callers wait for each transfer to finish.
            CSManager.TransfersAreSynchronous = True

            Logging.Log("Handle command line args")
            Logging.Log(e.CommandLine.ToString())

            ' handle inserts from VelsaRio
            HandleCommandLineArgs(e.CommandLine)

            ' close the splash window
            Logging.Log("Close loading screen, load main screen.")
            frmLoading.Close()

            Logging.Log("============================INSURANCEPRO END STARTUP============================")
        End Sub

        Private Sub SetWebServiceSecurity()

            Net.ServicePointManager.MaxServicePoints = 6

            ' set security protocol type for backend web service calls
            System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12

        End Sub

#Disable Warning IDE0051 ' Remove unused private members
        ''' <summary>
        ''' Because IsSingleInstance is set, a second launch raises this event in the running copy
        ''' with the new arguments, and no second process stays open.
        ''' </summary>
        Private Sub MyApplication_StartupNextInstance(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance
#Enable Warning IDE0051 ' Remove unused private members
            ' handle command line args when already running
            HandleCommandLineArgs(e.CommandLine)

            ' get a reference to the form
            Dim frm As frmMain = CType(My.Application.OpenForms(frmMain.Name), frmMain)

            ' OpenForms lookup by name returns Nothing if the main form is closed, so the new
            ' arguments are only logged.
            If frm IsNot Nothing Then
                ' incorporate any updates into the running version
                frm.NewArgumentsRecieved(intWebAction, intreportlink, intWebClientid)
            Else
                Logging.Log("frmMain not found in Application.OpenForms.")
            End If
        End Sub

#Disable Warning IDE0051 ' Remove unused private members
        ''' <summary>
        ''' ExitApplication starts as True, so every branch that does not set it to False ends the
        ''' program. The checks match on message text, which is case-sensitive except for "adding
        ''' the tip".
        ''' </summary>
        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
#Enable Warning IDE0051 ' Remove unused private members
            Try
                ' log every single unhandled exception
                Logging.Log(e.Exception.ToString())

                ' Exact, case-sensitive match on the message.
                If e.Exception.Message = "Printer error." Then
                    MessageBox.Show("There is a problem that is preventing InsurancePro from printing this form." & vbTab & vbCrLf & vbCrLf & "Here is a list of some common causes and solutions for this problem:" & vbCrLf & vbCrLf & "  • Your printer may be powered off or, if networked, may not be online." & vbCrLf & vbCrLf & "      Physically switch the printer on. If the printer is networked, verify that" & vbCrLf & "      the printer is connected to the network and that you have sufficient" & vbCrLf & "      rights to access the printer." & vbCrLf & vbCrLf & "  • Your printer may have a paper jam or may be out of paper." & vbCrLf & vbCrLf & "      Physically check the printer's paper path and paper supply tray." & vbCrLf & vbCrLf & "  • You may have two printers installed using the same printer name." & vbCrLf & vbCrLf & "      Open the Control Panel, double-click the Printers icon, and verify" & vbCrLf & "      that all of your installed printers have unique names. You may be" & vbCrLf & "      required to uninstall/delete a printer with a duplicate name and" & vbCrLf & "      then reinstall it using a new name." & vbCrLf & vbCrLf & "  • You may not have a printer installed in the Windows Control Panel." & vbCrLf & vbCrLf & "      Open the Control Panel, double-click the Printers icon, and choose" & vbCrLf & "      ""Add Printer"" to install a printer." & vbCrLf & vbCrLf & "  • You've tried to print a form to a printer that can only accept text." & vbCrLf & vbCrLf & "      Switch to an installed printer that can print both graphics and text.", _
                            "Printer Error", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Warning)

                    ' prevent the application from closing
                    e.ExitApplication = False
                ElseIf e.Exception.Message.ToLower.StartsWith("adding the tip") Then
                    Exit Sub
                ElseIf (TypeOf e.Exception Is IO.FileNotFoundException OrElse _
                        TypeOf e.Exception Is InvalidOperationException) AndAlso _
                        e.Exception.Message.Contains("Could not load file or assembly") Then

                    ' A dependent reference (PowerPacks or ReportViewer) is not available to InsurancePro

                    If e.Exception.Message.Contains("Microsoft.VisualBasic.PowerPacks") Then
                        If MessageBox.Show("Microsoft Visual Basic Power Packs is not installed on your system and is required for parts of the InsurancePro software." & vbTab & vbCrLf & vbCrLf & _
                                           "Would you like InsurancePro to download and install this software now?",
                                      "Install Missing Software", _
                                      MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then

                            ' begin download
                            modGlobal.DownloadFile("https://downloads.example/downloads/ip/visualbasicpowerpackssetup.exe", "VisualBasicPowerPacksSetup.exe")
                            ' inform user of download
                            MessageBox.Show("InsurancePro is now downloading Microsoft Visual Basic " & vbTab & vbCrLf &
                                          "Power Packs and will begin installation when the download " & vbCrLf &
                                          "is complete." & vbCrLf & vbCrLf &
                                          "After the software is installed you will need to restart " & vbCrLf &
                                          "InsurancePro for the changes to take effect.",
                                      "Download in Progress", MessageBoxButtons.OK, MessageBoxIcon.Information)

                        End If
                    ElseIf e.Exception.Message.Contains("Microsoft.ReportViewer.WinForms") Then
                        ' Report Viewer 2010 is a new dependency in InsurancePro.Desktop. If there is an issue with this referece on launch
                        ' provide the user the option to download it or cancel the program.
                        If MessageBox.Show("Microsoft Report Viewer 2010 is not installed on your system and is required for parts of the InsurancePro software." & vbTab & vbCrLf & vbCrLf & _
                                           "Would you like InsurancePro to download and install this software now?",
                                      "Install Missing Software", _
                                      MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then

                            ' begin download
                            modGlobal.DownloadFile("https://downloads.example/downloads/ip/ReportViewer.exe", "ReportViewer.exe")
                            ' inform user of download
                            MessageBox.Show("InsurancePro is now downloading Microsoft Report Viewer " & vbTab & vbCrLf &
                                          "and will begin installation when the download is complete." & vbCrLf & vbCrLf &
                                          "After the software is installed you will need to restart " & vbCrLf &
                                          "InsurancePro for the changes to take effect.",
                                      "Download in Progress", MessageBoxButtons.OK, MessageBoxIcon.Information)

                        End If
                    End If

                    ' prevent the application from closing
                    e.ExitApplication = False

                ElseIf TypeOf e.Exception Is MissingMethodException AndAlso _
                        e.Exception.Message = "Method not found: 'System.String System.Windows.Forms.OpenFileDialog.get_SafeFileName()'." Then

                    ' This message text is raised when OpenFileDialog.SafeFileName is missing.
                    MessageBox.Show("Microsoft .NET Framework 2.0 SP1 or higher is required for this functionality.", "Install Missing Software", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' prevent the application from closing
                    e.ExitApplication = False

                ElseIf e.Exception.Message.Contains("Control array element") AndAlso _
                        e.Exception.Message.Contains("doesn't exist.") Then
                    ' Dismissed silently: no message, and the program keeps running.
                    e.ExitApplication = False
                ElseIf e.Exception.Message.Contains("An existing connection was forcibly closed by the remote host") Then
                    ' database connection is closed due to maintainence or other weirdness at database server
                    MessageBox.Show("The connection to the InsurancePro Data Server was closed. This could be due to a time out or maintainence work on the server side. " & vbCrLf & vbCrLf & _
                                    "Please try to complete your operation again. If you receive this message again, please shut down and restart InsurancePro.", _
                                    "Server-Side Connection Closed", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                    ' prevent the application from closing
                    e.ExitApplication = False

                    ' reopen the application window in it's last state
                    If Settings.isMaximized Then frmMainMenu.WindowState = FormWindowState.Maximized

                Else
                    ' construct and display the exception text
                    Dim sEx As String = GetExceptionMessage(e.Exception)

                    'Send PRISATRO the error text
                    Dim bIgnorable As Boolean = False

                    ' show a loader so we can make sure this is not allowed to hang the app
                    ' while sending an email
                    frmLoading.Show()
                    frmLoading.Label2.Text = "Generating" & vbCrLf & "Error Report"
                    ' Lets the label repaint before the email send blocks the UI thread.
                    My.Application.DoEvents()

                    'Send slient notice to support.
                    SendErrorReportEmail(String.Empty, _
                                       "InsurancePro Runtime Error", _
                                       e.Exception, _
                                       Nothing, Nothing)

                    ' close the loading screen
                    frmLoading.Close()
                    ' Processes the close so the loader disappears before the error dialog opens.
                    My.Application.DoEvents()

                    ' create a normal window box
                    Dim msg As New frmErrorReport

                    ' The dialog's Yes result keeps the program running. Any other result saves
                    ' settings, reports logout and exits.
                    msg.lblDisplay.Text = "An error report has been emailed to PRISATRO Tech Support. PRISATRO Support might contact you if it is required. We apologize for any inconvenience." & vbCrLf & vbCrLf & "Would you like to continue using InsurancePro? Click No to exit the program."
                    msg.lblNote.Text = "NOTE: Unexpected errors may cause the application to stop working properly. "

                    ' set the text with preformatted html directly (better than transforming it twice)
                    msg.wbErrorDetails.DocumentText = (sEx & CreateExceptionText(e.Exception, False)).Replace(e.Exception.Message, "<font color=red style=""font-size:10pt;"">" & e.Exception.Message & "</font>")

                    ' show a custom message form that allows the user to return to InsurancePro or exit the application
                    If msg.ShowDialog() = DialogResult.Yes Then
                        ' allow InsurancePro to continue running, this exception is ignorable
                        e.ExitApplication = False
                    Else
                        ' save the user settings
                        MySettingsProperty.Settings.Save()


                        ' End stops the process at once, so the Shutdown event and
                        ' SaveMySettingsOnExit never run. That is why settings are saved and the
                        ' logout is sent here.
                        If IPLoginData IsNot Nothing Then
                            Dim service As UserCheck = WebReferenceHelper.GetIPUserCheckAPI(modGlobal.IsTestOrDeveloperMachine())

                            IPLoginData.Active = False

                            service.LoginPing(IPSERVICES_AUTH, IPLoginData.ToDataTable)
                        End If

                        ' runtime error, the application cannot or should not continue running
                        End
                    End If

                End If

            Catch ex As Exception
                ' Anything thrown while handling the error is only logged, so the handler itself
                ' never raises.
                Logging.Log(ex.ToString)
            End Try
        End Sub

#End Region

    End Class

End Namespace

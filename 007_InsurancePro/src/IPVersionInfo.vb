' Checks a remote version service for a newer application release and guides the user through
' downloading and installing it. CheckForUpdates stores the service's answer in shared fields,
' then hands off to ForceLatestUpdate for mandatory releases or GetLatestUpdate for optional ones.
' Both of those call DownloadUpdate, which reroutes the shared downloader's completion event to
' ApplicationUpdate_DownloadFileCompleted. After a successful download the setup file is launched
' and the process ends, either at once or after StartForcedShutDown runs the two-minute countdown
' in the timer handler. All state is shared, and UpdateInProgress stops a second check from
' starting while an update is under way.
Imports System.ComponentModel

Public Class IPVersionInfo

	Private Shared m_bEnforceMajor As Boolean = True
	Private Shared m_bEnforceMinor As Boolean = True
	Private Shared m_bEnforceBuild As Boolean = True
	Private Shared m_bEnforceRevision As Boolean = True

	''' <summary>
	''' Last-updated details from the service; these are filled in only by a successful check.
	''' </summary>
	Private Shared m_dUpdatedDateTime As Date = PRISATRO.Utilities.PRISATROConstants.InvalidDate
	Private Shared m_iMaxMajorDiff As Integer = 0
	Private Shared m_iMaxMinorDiff As Integer = 0
	Private Shared m_iMaxBuildDiff As Integer = 0
	Private Shared m_iMaxRevisionDiff As Integer = 0
	''' <summary>
	''' Seconds left in the forced-shutdown countdown. 120 matches the two minutes promised in
	''' StartForcedShutDown's message, and the timer handler decrements it once per tick.
	''' </summary>
	Private Shared m_iTimeRemaining As Integer = 120
	Private Shared m_strUpdatedBy As String = String.Empty

	''' <summary>
	''' Set as soon as the optional-update prompt is shown, whatever the answer, so later checks in
	''' this session do not ask again about an optional release.
	''' </summary>
	Private Shared m_bUserHasAnsweredOptionalUpdate As Boolean = False

	''' <summary>
	''' Declared WithEvents so the Handles clause on m_UpdateTimer_Elapsed attaches to it; it only
	''' runs after StartForcedShutDown calls Start.
	''' </summary>
	Public Shared WithEvents m_UpdateTimer As New System.Timers.Timer(1000)	'Executes every 1000 milliseconds or every second

	Private Shared m_bDatabaseVersionDiffers As Boolean = False

	''' <summary>
	''' Returns True when the check completed, including when an update flow was started or one is
	''' already running. Returns False when the service reported an error or any exception occurred;
	''' in that case an error report is emailed instead of throwing.
	''' </summary>
	Public Shared Function CheckForUpdates(Optional ByVal bUserOrTimerInitiatedCheck As Boolean = False, Optional ByVal bShouldNotifyIfNoneAreAvailable As Boolean = True) As Boolean

		Try
			' Skips all network work while a download or countdown is running, and the caller sees
			' success.
			If UpdateInProgress Then Return True

			m_dLastChecked = DateAndTime.Now
			' Stored so the download and forced-update paths can tell whether a person or the
			' timer asked for this check.
			m_bUserOrTimerInitiatedCheck = bUserOrTimerInitiatedCheck
			Dim dsCheck As DataSet = Nothing
			Dim drResult As DataRow

			Using apiVersion = WebReferenceHelper.GetVersionCheckApi(IsTestOrDeveloperMachine())

				Dim oAccountInfo As New IPServicesVersionCheck.AccountInfo
				oAccountInfo.AccountID = Setup.AccountInfo.AccountID
				oAccountInfo.UniqueID = Setup.AccountInfo.UniqueID

				Dim iRetryAttempts As Integer = 1
				Dim bIsValueAssigned As Boolean = False

				' Loops until the service call returns; only DNS name-resolution failures are
				' retried.
				Do Until bIsValueAssigned

					Try
						dsCheck = apiVersion.CheckForUpdates(IPSERVICES_AUTH, oAccountInfo, Setup.ServerConfig.ToXML(), My.Application.Info.Version.ToString(), g_bInTestingMode, Security.Principal.WindowsIdentity.GetCurrent.Name, Environment.MachineName)
						bIsValueAssigned = True

					Catch oNetException As System.Net.WebException
						Select Case oNetException.Status
							' Retries happen immediately. The counter starts at 1, and failures at
							' 1, 2 and 3 each increment it and retry. The fourth failure (counter
							' 4) is rethrown, so at most four calls are made.
							Case Net.WebExceptionStatus.NameResolutionFailure
								'Retry the exception for up to 3 times
								If iRetryAttempts <= 3 Then
									'Try again
									iRetryAttempts += 1
								Else
									Throw oNetException
								End If
							Case Else
								' Any other web failure goes straight to the outer handler.
								Throw
						End Select

					End Try

				Loop

			End Using

			' Only the first row of the first table is read; a missing table or row raises and is
			' reported by the outer Catch.
			drResult = dsCheck.Tables(0).Rows(0)

			' The ErrorMessage column doubles as a status flag: the text SUCCESS, in any letter
			' case, means the remaining columns are valid.
			If DataConvert.ToString(drResult("ErrorMessage"), String.Empty).ToUpper = "SUCCESS" Then
				'Create a new version object to store the latest version #
				m_oLatestVersion = New System.Version( _
					DataConvert.ToInt32(drResult("Major"), 0), _
					DataConvert.ToInt32(drResult("Minor"), 0), _
					DataConvert.ToInt32(drResult("Build"), 0), _
					DataConvert.ToInt32(drResult("Revision"), 0))

				m_bUpdateIsMandatory = DataConvert.ToBoolean(drResult("Mandatory"), False)
				m_strUpdateURL = DataConvert.ToString(drResult("URL"), String.Empty)
				m_strUpdatedBy = DataConvert.ToString(drResult("UpdatedBy"), String.Empty)
				' A row with no usable time falls back to 1900-01-01 00:01:01.
				m_dUpdatedDateTime = DataConvert.ToDateTime(drResult("UpdatedTime"), New Date(1900, 1, 1, 0, 1, 1))
				'Determine if a new version is available
				m_bNewVersionAvailable = DataConvert.ToBoolean(drResult("UpgradeAvailable"), False)
			Else
				' A non-success row is reported with its message and leaves the previously stored
				' version fields untouched.
				SendErrorReportEmail(String.Format("Error checking for updates. Details:{0}", DataConvert.ToString(drResult("ErrorMessage"), "Invalid error message provided")), "InsurancePro Runtime Error", Nothing, Nothing, Nothing)

				Return False
			End If

			' Mandatory releases are handled first and ignore both the admin-only option and
			' whether the user already answered a prompt.
			If m_bNewVersionAvailable AndAlso m_bUpdateIsMandatory Then
				ForceLatestUpdate()
				Return True

			ElseIf m_bNewVersionAvailable AndAlso (Not UserOptions.OnlyAdminsCanUpdate OrElse (UserOptions.OnlyAdminsCanUpdate AndAlso currentLogin.IsAdmin)) AndAlso Not m_bUserHasAnsweredOptionalUpdate Then

				' Reached only for an optional release when the user may update (any user if
				' OnlyAdminsCanUpdate is off, otherwise only admins) and has not yet answered the
				' prompt this session.
				GetLatestUpdate()
				Return True

			ElseIf UserOrTimerInitiatedCheck AndAlso bShouldNotifyIfNoneAreAvailable Then
				' Shown only for manual or timer checks that asked to be notified, so silent
				' checks stay quiet.
				System.Windows.Forms.MessageBox.Show("There are no updates available at this time." & vbTab, "No Updates Available", MessageBoxButtons.OK, MessageBoxIcon.Information)

			End If

			Return True

		Catch ex As Exception
			SendErrorReportEmail(ex.ToString, "InsurancePro Runtime Error", Nothing, Nothing, Nothing)
			Return False

		End Try

	End Function

	''' <summary>
	''' Swaps the shared downloader's general completion handler for the update handler, so the
	''' finished file is treated as an installer rather than an ordinary download.
	''' </summary>
	Public Shared Sub DownloadUpdate()

		RemoveHandler modGlobal.WebDownloader.DownloadFileCompleted, AddressOf WebDownloader_DownloadFileCompleted
		AddHandler modGlobal.WebDownloader.DownloadFileCompleted, AddressOf ApplicationUpdate_DownloadFileCompleted

		modGlobal.DownloadFile(UpdateURL, String.Format("ipsetup{0}.exe", LatestVersion.ToString))

	End Sub

	''' <summary>
	''' Runs when the update download finishes, is cancelled or fails. On success it restores the
	''' general handler, then either launches the installer now or starts the countdown. On cancel
	''' or error it informs the user and, for a mandatory update from a check nobody asked for, ends
	''' the process.
	''' </summary>
	Public Shared Sub ApplicationUpdate_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
		If e.Cancelled Then
			System.Windows.Forms.MessageBox.Show("The current file download has been cancelled." & vbTab, "Download Cancelled", MessageBoxButtons.OK, MessageBoxIcon.Information)

			' A mandatory update found by a check no one requested cannot be skipped, so
			' cancelling it quits the application.
			If Not UserOrTimerInitiatedCheck AndAlso UpdateIsMandatory Then End

		ElseIf Not e.Error Is Nothing Then
			SendErrorReportEmail("The above customer is having difficulties downloading the latest application update and may require assistance.", "InsurancePro Error - Application Updates Issue", e.Error, Nothing, Nothing)

			Logging.Log(e.Error.ToString())

			' Error text is matched by message prefix so that a file locked by another process
			' gets a specific explanation; all other errors get the generic message.
			If e.Error.Message.StartsWith("An exception occurred during a WebClient request.") Then
				If e.Error.InnerException IsNot Nothing Then
					If e.Error.InnerException.Message.StartsWith("The process cannot access the file") AndAlso e.Error.InnerException.Message.EndsWith("because it is being used by another process.") Then
						System.Windows.Forms.MessageBox.Show("An error occurred while processing the current file download and " & vbNewLine & _
						 "the download has been stopped." & vbNewLine & vbNewLine & _
						 "Something is preventing InsurancePro from writing the update file " & vbNewLine & _
						 "to disk." & vbNewLine & vbNewLine & _
						 "This can happen if an update is already in progress or another " & vbNewLine & _
						 "application, such as a virus scanner, is blocking access to the " & vbNewLine & _
						 "update file." & vbNewLine & vbNewLine & _
						 "Error description: " & vbNewLine & _
						 e.Error.Message & " ---> " & e.Error.InnerException.Message, "Error Downloading File", MessageBoxButtons.OK, MessageBoxIcon.Error)

					Else
						System.Windows.Forms.MessageBox.Show("An error occurred while processing the current file download and the download has been stopped." & vbTab & vbNewLine & vbNewLine & _
						 "Error description: " & vbNewLine & _
						 e.Error.Message & " ---> " & e.Error.InnerException.Message, "Error Downloading File", MessageBoxButtons.OK, MessageBoxIcon.Error)

					End If
				Else
					System.Windows.Forms.MessageBox.Show("An error occurred while processing the current file download and the download has been stopped." & vbTab & vbNewLine & vbNewLine & _
					  "Error description: " & vbNewLine & _
					  e.Error.Message, "Error Downloading File", MessageBoxButtons.OK, MessageBoxIcon.Error)

				End If
			Else
				System.Windows.Forms.MessageBox.Show("An error occurred while processing the current file download and the download has been stopped." & vbTab & vbNewLine & vbNewLine & _
				  "Error description: " & vbNewLine & _
				  e.Error.Message, "Error Downloading File", MessageBoxButtons.OK, MessageBoxIcon.Error)

			End If

			' Same rule as for cancellation: a failed download of a mandatory, unrequested update
			' ends the process.
			If Not UserOrTimerInitiatedCheck AndAlso UpdateIsMandatory Then End

		Else
			'Add a new event handler that alerts the user of the download being complete'
			RemoveHandler modGlobal.WebDownloader.DownloadFileCompleted, AddressOf ApplicationUpdate_DownloadFileCompleted
			' Hands the shared downloader back to its normal completion handler for later
			' downloads.
			AddHandler modGlobal.WebDownloader.DownloadFileCompleted, AddressOf WebDownloader_DownloadFileCompleted

			CType(My.Application.OpenForms("frmMain"), frmMain).statusDownload.Text = "Initializing Update Installation.."

			If Not UserOrTimerInitiatedCheck AndAlso UpdateIsMandatory Then System.Windows.Forms.MessageBox.Show("The application update download is complete." & vbNewLine & vbNewLine & "InsurancePro must now close in order to apply it." & vbTab, "Download Complete", MessageBoxButtons.OK, MessageBoxIcon.Warning)

			' OrElse short-circuits, so for a mandatory update from an unrequested check the
			' Yes/No question is never shown and installation proceeds. Otherwise the user
			' chooses, with No as the default button.
			If (Not UserOrTimerInitiatedCheck AndAlso UpdateIsMandatory) OrElse System.Windows.Forms.MessageBox.Show("The application update has finished downloading and InsurancePro " & vbNewLine & _
			  "needs to close in order to apply the update." & vbNewLine & vbNewLine & _
			  "Are you ready to close InsurancePro and apply this update now?", "Download Complete", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

				CType(My.Application.OpenForms("frmMain"), frmMain).statusDownload.Text = "Initializing Update Installation.."

				' Lets the status bar repaint before the modal message blocks the UI thread.
				System.Windows.Forms.Application.DoEvents()

				System.Windows.Forms.MessageBox.Show("InsurancePro will now close in order to apply application updates." & vbNewLine & vbNewLine & _
				 "It can take a few moments for the setup wizard to appear. Once" & vbNewLine & _
				 "the setup wizard finishes updating your files, InsurancePro will" & vbNewLine & _
				 "be automatically restarted.", "Application Updates", MessageBoxButtons.OK, MessageBoxIcon.Warning)

				' Launches the downloaded installer by the same versioned name DownloadUpdate
				' used. The End that follows terminates the process so the installer can replace
				' the files.
				modGlobal.OpenLocalFile(String.Format("ipsetup{0}.exe", LatestVersion.ToString), "", ProcessWindowStyle.Normal)
				End

			Else
				' Declining only postpones installation: the countdown still closes the
				' application and runs the installer.
				StartForcedShutDown()
			End If
		End If
	End Sub

	''' <summary>
	''' Asks about an optional update. The in-progress flag is set before the prompt so that another
	''' check returns early, and it is cleared only if the user declines.
	''' </summary>
	Public Shared Sub GetLatestUpdate()
		m_bUpdateInProgress = True
		m_bUserHasAnsweredOptionalUpdate = True

		If System.Windows.Forms.MessageBox.Show("A new update is available for download!" & vbNewLine & vbNewLine & _
			  "InsurancePro can download this update for you while you " & vbTab & vbNewLine & _
			  "continue to work." & vbNewLine & vbNewLine & _
			  "Would you like to update InsurancePro to v" & LatestVersion.ToString & " now?", "New Update Available", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then

			Logging.Log(String.Format("Application is out of date and an update was found. User [ALLOWED] update from [{0}] to [{1}]", My.Application.Info.Version.ToString, LatestVersion.ToString))

			' The download runs asynchronously, so this method returns while it continues;
			' ApplicationUpdate_DownloadFileCompleted handles completion.
			DownloadUpdate()

			System.Windows.Forms.MessageBox.Show("InsurancePro is downloading your application update and you will " & vbNewLine & _
			  "be notified when the download is complete." & vbNewLine & vbNewLine & _
			  "You can view the status of the download in the lower right corner " & vbNewLine & _
			  "of the main application window.", "Update in Progress", MessageBoxButtons.OK, MessageBoxIcon.Information)
		Else
			' Recorded for other callers; the answered flag set above is what stops repeat
			' prompts.
			m_bUserDeclinedOptionalUpdate = True
			m_bUpdateInProgress = False
			Logging.Log(String.Format("Application is out of date and an update was found. User [DENIED] update from [{0}] to [{1}]", My.Application.Info.Version.ToString, LatestVersion.ToString))
		End If

	End Sub

	''' <summary>
	''' Handles a mandatory update. When a person or the timer asked for the check, the download
	''' starts without asking. Otherwise the user is asked, and refusing ends the process.
	''' </summary>
	Public Shared Sub ForceLatestUpdate()
		m_bUpdateInProgress = True

		' Re-enables the main form so the prompt and status bar are usable.
		frmMain.Enabled = True

		If UserOrTimerInitiatedCheck Then

			Logging.Log(String.Format("Application is out of date and a [MANDATORY] update was found. User [FORCED] to update from [{0}] to [{1}]", My.Application.Info.Version.ToString, LatestVersion.ToString))

			DownloadUpdate()

			' The wording switches on DatabaseVersionDiffers to explain that the database was
			' already moved to a newer version.
			System.Windows.Forms.MessageBox.Show(If(DatabaseVersionDiffers, "A mandatory update must be installed in order to continue using " & vbTab & vbNewLine & _
				 "InsurancePro and to prevent data loss because another user has " & vbNewLine & _
				 "updated your database to a newer version.", "A mandatory update was found and must be installed in order " & vbTab & vbNewLine & _
				 "to continue using InsurancePro.") & vbNewLine & vbNewLine & _
				 "InsurancePro is downloading your application update and you will " & vbNewLine & _
				 "be notified when the download is complete." & vbNewLine & vbNewLine & _
				 "You can view the status of the download in the lower right " & vbNewLine & _
				 "corner of the main application window.", "Mandatory Update Available", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

		Else
			If System.Windows.Forms.MessageBox.Show(If(DatabaseVersionDiffers, "A mandatory update must be installed in order to continue using " & vbTab & vbNewLine & _
				  "InsurancePro and to prevent data loss because another user has " & vbNewLine & _
				  "updated your database to a newer version.", "A mandatory update was found and must be installed in order " & vbTab & vbNewLine & _
				  "to continue using InsurancePro.") & vbNewLine & vbNewLine & _
				  "Would you like to update InsurancePro to v" & LatestVersion.ToString & " now?", "Mandatory Update Available", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then

				Logging.Log(String.Format("Application is out of date and a [MANDATORY] update was found. User [ALLOWED] forcing update from [{0}] to [{1}]", My.Application.Info.Version.ToString, LatestVersion.ToString))

				DownloadUpdate()

				System.Windows.Forms.MessageBox.Show("InsurancePro is downloading your application update and you will " & vbNewLine & _
				  "be notified when the download is complete." & vbNewLine & vbNewLine & _
				  "You can view the status of the download in the lower right " & vbNewLine & _
				  "corner of the main application window.", "Update in Progress", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Else
				' Refusing a mandatory update logs the choice, and the End that follows terminates
				' the process.
				Logging.Log(String.Format("Application is out of date and a [MANDATORY] update was found. User [DENIED] forcing update from [{0}] to [{1}]", My.Application.Info.Version.ToString, LatestVersion.ToString))

				End
			End If
		End If
	End Sub

	''' <summary>
	''' Called when the user postpones installing a downloaded update. The message is shown before
	''' the timer starts, so the countdown begins only after it is dismissed.
	''' </summary>
	Public Shared Sub StartForcedShutDown()
		CType(My.Application.OpenForms("frmMain"), frmMain).statusDownload.Text = "Initializing Update Installation.."

		System.Windows.Forms.MessageBox.Show("The installation of this application update will be delayed for two (2) " & vbNewLine & _
		  "minutes after which InsurancePro will automatically shutdown to apply" & vbNewLine & _
		  "the update." & vbNewLine & vbNewLine & _
		  "Please save any changes you have made to prepare for this update." & vbNewLine & vbNewLine & _
		  "The remaining time can be seen in the lower right corner of the main" & vbNewLine & _
		  "application window.", "Update Installation Delayed", MessageBoxButtons.OK, MessageBoxIcon.Warning)

		' Each one-second tick of m_UpdateTimer runs m_UpdateTimer_Elapsed.
		m_UpdateTimer.Start()
	End Sub

	Public Shared ReadOnly Property DatabaseVersionDiffers() As Boolean
		<System.Diagnostics.DebuggerStepThrough()> _
		Get
			Return m_bDatabaseVersionDiffers
		End Get
	End Property
	Private Shared m_dLastChecked As Date = Nothing
	Public Shared ReadOnly Property LastChecked() As Date
		<System.Diagnostics.DebuggerStepThrough()> _
		Get
			' Set at the start of every check that does not return early because an update is in
			' progress.
			Return m_dLastChecked
		End Get
	End Property

	Private Shared m_oLatestVersion As System.Version = Nothing
	Public Shared ReadOnly Property LatestVersion() As System.Version
		<System.Diagnostics.DebuggerStepThrough()> _
		Get
			' Nothing until the first successful check.
			Return m_oLatestVersion
		End Get
	End Property

	Private Shared m_bNewVersionAvailable As Boolean = False
	Public Shared ReadOnly Property NewVersionAvailable() As Boolean
		<System.Diagnostics.DebuggerStepThrough()> _
		Get
			Return m_bNewVersionAvailable
		End Get
	End Property

	Private Shared m_bUpdateIsMandatory As Boolean = False
	Public Shared ReadOnly Property UpdateIsMandatory() As Boolean
		<System.Diagnostics.DebuggerStepThrough()> _
		Get
			Return m_bUpdateIsMandatory
		End Get
	End Property

	Private Shared m_bUpdateInProgress As Boolean = False
	Public Shared ReadOnly Property UpdateInProgress() As Boolean
		<System.Diagnostics.DebuggerStepThrough()> _
		Get
			' While this is True, CheckForUpdates returns immediately.
			Return m_bUpdateInProgress
		End Get
	End Property

	Private Shared m_bUserDeclinedOptionalUpdate As Boolean = False
	Public Shared ReadOnly Property UserDeclinedOptionalUpdate() As Boolean
		<System.Diagnostics.DebuggerStepThrough()> _
		Get
			Return m_bUserDeclinedOptionalUpdate
		End Get
	End Property

	Private Shared m_bUserOrTimerInitiatedCheck As Boolean = False
	Public Shared ReadOnly Property UserOrTimerInitiatedCheck() As Boolean
		<System.Diagnostics.DebuggerStepThrough()> _
		Get
			Return m_bUserOrTimerInitiatedCheck
		End Get
	End Property

	''' <summary>
	''' Default used until a successful check replaces it with the service's URL.
	''' </summary>
	Private Shared m_strUpdateURL As String = "http://updates.example/ipsetup.exe"
	Public Shared ReadOnly Property UpdateURL() As String
		<System.Diagnostics.DebuggerStepThrough()> _
		Get
			Return m_strUpdateURL
		End Get
	End Property

	''' <summary>
	''' Counts down once per second. With 75 seconds left, 75 \ 60 = 1 and 75 - 60 = 15, so the
	''' status shows "1 min 15 sec"; under a minute, only seconds appear. When the counter reaches
	''' 0, the next tick stops the timer and launches the installer.
	''' </summary>
	Private Shared Sub m_UpdateTimer_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles m_UpdateTimer.Elapsed

		If m_iTimeRemaining > 0 Then
			Dim iMinutes As Integer = 0
			Dim iSeconds As Integer = 0

			iMinutes = m_iTimeRemaining \ 60
			iSeconds = m_iTimeRemaining - (iMinutes * 60)

			CType(My.Application.OpenForms("frmMain"), frmMain).statusDownload.Text = "InsurancePro will automatically close in "

			If iMinutes > 0 Then CType(My.Application.OpenForms("frmMain"), frmMain).statusDownload.Text &= iMinutes & " min "
			CType(My.Application.OpenForms("frmMain"), frmMain).statusDownload.Text &= iSeconds & " sec "

			m_iTimeRemaining -= 1

			System.Windows.Forms.Application.DoEvents()

		Else
			' Stopped first so no further ticks run while the closing message is open.
			m_UpdateTimer.Stop()

			CType(My.Application.OpenForms("frmMain"), frmMain).statusDownload.Text = "Initializing Update Installation.."

			System.Windows.Forms.Application.DoEvents()

			System.Windows.Forms.MessageBox.Show("InsurancePro will now close in order to apply application updates." & vbTab & vbNewLine & vbNewLine & _
			  "It can take a few minutes for the setup wizard to appear. Once" & vbNewLine & _
			  "the setup wizard finishes updating your files, InsurancePro will" & vbNewLine & _
			  "be automatically restarted.", "Application Updates", MessageBoxButtons.OK, MessageBoxIcon.Warning)

			' Uses the same versioned file name the download saved, then End terminates the
			' process.
			modGlobal.OpenLocalFile(String.Format("ipsetup{0}.exe", LatestVersion.ToString), "", ProcessWindowStyle.Normal)
			End

		End If
	End Sub

End Class

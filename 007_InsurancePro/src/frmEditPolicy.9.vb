' Part of the policy edit form: it fills the form's lookup lists from the database and a vehicle
' web service, locks commission fields once a commission is paid, applies checked endorsements,
' and shows modal panels over a darkened snapshot of the form. LoadGeneralComboBoxes builds the
' Agencies, Agents and Companies lists so that each one lines up index for index with its combo
' box. RefreshCompanyCommissions and SetInitialCommissionAccess later read those lists and the
' policy holder in m_oPolicyHolder. ShowLightBoxDialog and HideLightBoxDialog work as a pair,
' switching pnlMain between disabled and enabled around each dialog panel.
Imports System.Text
Imports InsurancePro.Commissions

Partial Public Class frmEditPolicy
   Inherits System.Windows.Forms.Form

#Region " Member Variables "
#End Region

#Region " Methods "
   ''' <summary>
   ''' Locks the editing controls for any commission already marked paid, so it cannot be
   ''' recalculated or typed over. When Policy.Commissions is Nothing, all three text boxes and
   ''' calculate buttons stay enabled.
   ''' </summary>
   Private Sub SetInitialCommissionAccess()
      Dim oInitialAgencyCommission As Commission
      Dim oInitialAgentCommission As Commission
      Dim oInitialAgent2Commission As Commission

      Dim bDisableAgency As Boolean = False
      Dim bDisableAgent As Boolean = False
      Dim bDisableAgent2 As Boolean = False

      ' A single paid record for an agent is enough to lock that agent's fields, because the flags
      ' are only ever set to True.
      If m_oPolicyHolder.Policy.Commissions IsNot Nothing Then
         If m_oPolicyHolder.Policy.Commissions.InitialAgencyCommission IsNot Nothing Then
            bDisableAgency = m_oPolicyHolder.Policy.Commissions.InitialAgencyCommission.CommissionPaid
         End If

         For Each oInitialAgentCommission In m_oPolicyHolder.Policy.Commissions.InitialAgentCommission
            ' Because this is ElseIf, a record whose AgentID equals both AgentLinkID and
            ' AgentLinkID2 only locks the first agent's fields.
            If oInitialAgentCommission.AgentID = m_oPolicyHolder.AgentLinkID AndAlso oInitialAgentCommission.CommissionPaid Then
               bDisableAgent = True
            ElseIf oInitialAgentCommission.AgentID = m_oPolicyHolder.AgentLinkID2 AndAlso oInitialAgentCommission.CommissionPaid Then
               bDisableAgent2 = True
            End If
         Next
      End If

      txtCommission.Enabled = Not bDisableAgency
      btnCalcAgencyComm.Enabled = Not bDisableAgency

      txtAgentComm.Enabled = Not bDisableAgent
      btnCalcAgentComm.Enabled = Not bDisableAgent

      txtAgentComm2.Enabled = Not bDisableAgent2
      btnCalcAgentComm2.Enabled = Not bDisableAgent2
   End Sub

   ''' <summary>
   ''' Reloads every lookup combo from scratch by clearing items and SelectedIndex before each
   ''' refill, so calling it again does not duplicate entries. Agencies, Agents and Companies are
   ''' filled in the same order as their combos, and later code uses a combo's SelectedIndex to
   ''' index straight into them.
   ''' </summary>
   Private Sub LoadGeneralComboBoxes()
      Dim dr As SqlClient.SqlDataReader = Nothing
      Dim oAgent As ListClasses.AgentInfo
      Dim oCompany As ListClasses.CompanyInfo
      Dim oAgency As Company

      ' Chooses which agency rows to load: all non-deleted ones when the login allows all
      ' locations, the login's assigned locations when its agencyID is 999, and otherwise only the
      ' current agency location, passed as a parameter.
      If currentLogin.AllowAllLocations = False Then
         If currentLogin.agencyID = 999 Then
            Dim sbLocationIDs = New StringBuilder
            For Each oAssignedLocation As AssignedLocations In currentLogin.locationids
               If Not oAssignedLocation.deleted Then
                  ' Builds a comma list from the ids of non-deleted assigned locations, e.g. ids 3
                  ' and 7 give "3,7,". The next line cuts the trailing comma, leaving "3,7" for
                  ' the IN clause.
                  sbLocationIDs.Append(oAssignedLocation.agencyId.ToString & ",")
               End If
            Next
            sbLocationIDs.Remove(sbLocationIDs.Length - 1, 1)
            dr = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT agencyID, agencyName, agencyAddressLine1, aaLocID FROM agencyInfo WITH (nolock) WHERE agencyID  in (" & sbLocationIDs.ToString & ")")
         Else
            dr = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT agencyID, agencyName, agencyAddressLine1, aaLocID FROM agencyInfo WITH (nolock) WHERE agencyID = @agencyID", New SqlClient.SqlParameter("@agencyID", currentAgencyLocation.RecordID))
         End If
      Else
         dr = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT agencyID, agencyName, agencyAddressLine1, aaLocID FROM agencyInfo WITH (nolock) WHERE Deleted = 0")
      End If

      Me.Agencies.Clear()
      cboAgencyLocation.SelectedIndex = -1
      cboAgencyLocation.Items.Clear()
      Do While dr.Read
         ' The combo shows the address or the name depending on the user option, but Agencies
         ' always stores both, so the same index finds the full record.
         If UserOptions.DisplayAgencyName = False Then
            cboAgencyLocation.Items.Add(dr("agencyAddressLine1").ToString)
         Else
            cboAgencyLocation.Items.Add(dr("agencyName").ToString)
         End If
         Me.Agencies.Add(New ListClasses.AgencyInfo(DataConvert.ToInt32(dr("agencyID"), PRISATRO.Utilities.PRISATROConstants.InvalidNum), dr("agencyName").ToString, dr("agencyAddressLine1").ToString, dr("aaLocID").ToString))
      Loop
      If dr Is Nothing = False Then
         dr.Close()
         dr = Nothing
      End If
      ' Sets Text rather than SelectedIndex, so the current location is shown by matching its
      ' address or name in the same display mode used above.
      If UserOptions.DisplayAgencyName = False Then
         cboAgencyLocation.Text = currentAgencyLocation.AddressLine1
      Else
         cboAgencyLocation.Text = currentAgencyLocation.Name
      End If

      dr = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT agentID, agentName, agentFlatFee, agentCommPercent FROM agentInfo WITH (nolock) WHERE NOT agentName IS NULL AND agentName <> '' AND agentActive <> 0 ORDER BY agentName")
      Me.Agents.Clear()

      cboAgent.SelectedIndex = -1
      cboAgent.Items.Clear()
      cboAgent2.SelectedIndex = -1
      cboAgent2.Items.Clear()

      Do While dr.Read
         Me.Agents.Add(New ListClasses.AgentInfo(DataConvert.ToInt32(dr("agentID"), PRISATRO.Utilities.PRISATROConstants.InvalidNum), dr("agentName").ToString, DataConvert.ToDouble(dr("agentFlatFee"), 0), DataConvert.ToDouble(dr("agentCommPercent"), 0)))
      Loop
      If dr Is Nothing = False Then
         dr.Close()
         dr = Nothing
      End If

      ' Sentinel with RecordID -1: it is replaced only if a row named "No Agent Selected" (any
      ' case) exists. That row is then moved to index 0 so the first combo entry is the empty
      ' choice.
      oAgent = New ListClasses.AgentInfo(-1, String.Empty, 0.0, 0.0)

      For Each oAgentItem As ListClasses.AgentInfo In Me.Agents
         If oAgentItem.Name.ToUpper = "NO AGENT SELECTED" Then
            oAgent = oAgentItem
            Me.Agents.Remove(oAgentItem)
            Exit For
         End If
      Next

      ' A missing placeholder is logged and reported by email, and loading goes on with the agents
      ' in name order.
      If oAgent.RecordID = -1 Then
         Logging.Log("No Agent Selected is not in this customer's list.")
         SendErrorReportEmail("No Agent Selected is not in this customer's list.", "InsurancePro Runtime Error - No Agent Selected missing")
      ElseIf oAgent.Name.ToUpper = "NO AGENT SELECTED" Then
         Me.Agents.Insert(0, oAgent)
      End If

      For Each oAgentItem As ListClasses.AgentInfo In Me.Agents
         cboAgent.Items.Add(oAgentItem.Name)
         cboAgent2.Items.Add(oAgentItem.Name)
      Next

      ' A new policy with no agent linked yet defaults to the logged-in user, matched by name
      ' against the agent list.
      If currentLogin.RecordID > 0 AndAlso Me.IsNewPolicy = True AndAlso Me.PolicyHolder.AgentLinkID < 1 Then
         cboAgent.SelectedItem = currentLogin.Name
      Else
         Try
            ' If no agent has the linked id, FirstOrDefault returns Nothing and reading .Name
            ' throws. The Catch then falls back to index 0, the placeholder.
            cboAgent.SelectedItem = Me.Agents.FirstOrDefault(Function(x) x.RecordID = Me.PolicyHolder.AgentLinkID).Name
            If cboAgent.SelectedItem Is Nothing Then cboAgent.SelectedIndex = 0
         Catch
            cboAgent.SelectedIndex = 0
         End Try
      End If
      ' The second agent always starts on the first entry, with no lookup by AgentLinkID2.
      cboAgent2.SelectedIndex = 0

      dr = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT DISTINCT(carrier) FROM Carriers WITH (nolock) WHERE NOT carrier IS NULL AND carrier <> '' ORDER BY carrier")
      cboCarrier.SelectedIndex = -1
      cboCarrier2.SelectedIndex = -1
      cboCarrier.Items.Clear()
      cboCarrier2.Items.Clear()
      Do While dr.Read
         cboCarrier.Items.Add(dr("carrier").ToString)
         cboCarrier2.Items.Add(dr("carrier").ToString)
      Loop
      If dr Is Nothing = False Then
         dr.Close()
         dr = Nothing
      End If

      dr = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT companyID, coName, commBase, commissionPercent, MGA FROM companyInfo WITH (nolock) WHERE companyInfo.Deleted = 0 AND NOT coName IS NULL AND coName <> '' ORDER BY coName")
      Me.Companies.Clear()
      cboCompany.SelectedIndex = -1
      cboCompany.Items.Clear()
      ' The placeholder is added to the combo by hand and skipped when read from the rows, so it
      ' appears only once at index 0. The matching row is still added to Companies and is moved to
      ' index 0 below, keeping combo index n aligned with Companies(n).
      cboCompany.Items.Add("No Company Selected")
      Do While dr.Read
         If dr("coName").ToString.ToUpper <> "NO COMPANY SELECTED" Then
            cboCompany.Items.Add(dr("coName").ToString)
         End If
         Me.Companies.Add(New ListClasses.CompanyInfo(DataConvert.ToInt32(dr("companyID"), PRISATRO.Utilities.PRISATROConstants.InvalidNum), dr("coName").ToString, DataConvert.ToBoolean(dr("commbase"), False), DataConvert.ToDouble(dr("commissionPercent"), 0), DataConvert.ToBoolean(dr("MGA"), False)))
      Loop
      If dr Is Nothing = False Then
         dr.Close()
         dr = Nothing
      End If

      ' A new CompanyInfo is used as the fallback. Its Name must not be Nothing for the ToUpper
      ' check below to work.
      oCompany = New ListClasses.CompanyInfo
      For Each oCompanyItem As ListClasses.CompanyInfo In Me.Companies
         If oCompanyItem.Name.ToUpper = "NO COMPANY SELECTED" Then
            oCompany = oCompanyItem
            Me.Companies.Remove(oCompanyItem)
            Exit For
         End If
      Next

      If oCompany.Name.ToUpper = "NO COMPANY SELECTED" Then
         Me.Companies.Insert(0, oCompany)
      End If


      ' The policy's company is looked up in the cache and rebuilt as a CompanyInfo, converting
      ' numeric flags to Boolean. Contains and IndexOf then match it through CompanyInfo's
      ' equality comparison. If no match is found, index 0 is selected.
      oAgency = gCache.Companies.GetCompany(m_oPolicyHolder.CompanyLinkID)

      If oAgency IsNot Nothing Then
         Dim oCompanyInfo As New ListClasses.CompanyInfo(oAgency.companyID, oAgency.coName, oAgency.commBase <> 0, oAgency.commissionPercent, oAgency.MGA <> 0)

         If Me.Companies.Contains(oCompanyInfo) Then
            Dim i As Integer = Me.Companies.IndexOf(oCompanyInfo)
            cboCompany.SelectedIndex = i
         Else
            cboCompany.SelectedIndex = 0
         End If
      Else
         cboCompany.SelectedIndex = 0
      End If

      dr = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT cov FROM Coverages WITH (nolock) WHERE cov IS NOT NULL AND cov <> '' ORDER BY cov")

      cboCoverage.Items.Clear()
      Do While dr.Read
         cboCoverage.Items.Add(dr("cov").ToString)
      Loop
      If dr Is Nothing = False Then
         dr.Close()
         dr = Nothing
      End If

      dr = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT DISTINCT(finCo) FROM finCompany WITH (nolock) WHERE finCo IS NOT NULL AND finCo <> '' ORDER BY finCo")
      cboFinanceCompany.Items.Clear()
      Do While dr.Read
         cboFinanceCompany.Items.Add(dr("finCo").ToString)
      Loop
      If dr Is Nothing = False Then
         dr.Close()
         dr = Nothing
      End If

      ' The referral source choices come from the DownPayType table.
      dr = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT type FROM DownPayType WITH (nolock) WHERE type IS NOT NULL AND type <> '' ORDER BY type")
      cboReferralSource.Items.Clear()
      Do While dr.Read
         cboReferralSource.Items.Add(dr("type").ToString)
      Loop
      If dr Is Nothing = False Then
         dr.Close()
         dr = Nothing
      End If

      cboHOUsage.DataSource = [Enum].GetValues(GetType(HOPolicy.UsageType))

      ' Each state and education combo gets its own data source, so selecting in one does not move
      ' the others.
      LoadStates(cboState)
      LoadStates(cboDrvStateLicensed)
      LoadStates(cboDrvSR22State)
      cboLanguage.SelectedIndex = 0
      cboEmailStatus.SelectedIndex = 0

      LoadEducLevel(cboDrvEdLevel)
      LoadEducLevel(cboOwnEdLevel)
      LoadEducLevel(cboConInfoEdLevel)
      LoadEducLevel(cboHHEdLevel)
   End Sub
   ''' <summary>
   ''' Binds the combo to a fixed code-to-description map. Users see the Value text, while
   ''' SelectedValue gives the Key code; for example, choosing "High School" yields "HS". The first
   ''' entry, a single space, serves as the blank choice.
   ''' </summary>
   Private Sub LoadEducLevel(ByVal cboEducation As System.Windows.Forms.ComboBox)
      Try
         Dim educationLevels As New Dictionary(Of String, String)

         educationLevels.Add(" ", " ")
         educationLevels.Add("1YCOL", "1 year of College, no degree")
         educationLevels.Add("2YCOL", "2 years of College, no degree")
         educationLevels.Add("3YCOL", "3 years of College, no degree")
         educationLevels.Add("4YCOL", "4 years of College, no degree")
         educationLevels.Add("AS", "Associate Degree")
         educationLevels.Add("BA", "Bachelor's In Arts")
         educationLevels.Add("BS", "Bachelor's In Science")
         educationLevels.Add("DDS", "Doctor of Dentistry")
         educationLevels.Add("DVM", "Doctor of Veterinary Medicine")
         educationLevels.Add("GED", "General Educational Diploma (GED)")
         educationLevels.Add("HS", "High School")
         educationLevels.Add("JD", "Law Degree")
         educationLevels.Add("LTHSD", "Less than High School Diploma")
         educationLevels.Add("MD", "Doctor of Medicine")
         educationLevels.Add("MS", "Master's Degree")
         educationLevels.Add("PG", "Post Graduate")
         educationLevels.Add("PHD", "Doctorate, PhD")
         educationLevels.Add("SOCOL", "Some College - No Degree")
         educationLevels.Add("UNK", "Unknown")
         educationLevels.Add("VT", "Vocational/Technical")

         cboEducation.DataSource = New BindingSource(educationLevels, Nothing)
         cboEducation.DisplayMember = "Value"
         cboEducation.ValueMember = "Key"
      Catch ex As Exception
         Throw
      End Try
   End Sub
   ''' <summary>
   ''' Fills cboMake from the vehicle web service. The tooltip shows "Loading.." and DoEvents lets
   ''' it paint before the blocking call.
   ''' </summary>
   Private Sub LoadVehicleMakes()
      MainToolTip.SetToolTip(Me.cboMake, "Loading..")
      Application.DoEvents()

      Dim oVINHelper As New com.zenlatro.www.VINHelper
      Dim sMakes As String = String.Empty
      Dim sMakeList As Array = Nothing

      ' Turns off the HTTP Expect: 100-continue handshake for later requests, so request bodies
      ' are sent without waiting for an interim server reply.
      System.Net.ServicePointManager.Expect100Continue = False

      ' Makes are requested for the year two before the current one, e.g. current year Y gives Y -
      ' 2.
      Dim iModelYear As Integer = (LocalTime.Date.Year - 2)

      Dim oExitLoop As Boolean = False

      ' Retries until the call succeeds or the user picks Cancel. Only WebException is caught
      ' here. On Cancel the method returns at once, leaving the combo's old items and the
      ' "Loading.." tooltip in place.
      While oExitLoop = False
         Try
            sMakes = CStr(oVINHelper.GetMakers("YOUR-VINHELPER-ACCOUNT-ID", iModelYear))
            oExitLoop = True
         Catch ex As System.Net.WebException
            SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error - VINHelper Issues", ex)
            If MessageBox.Show("The following error occurred while attempting to get a current list of Vehicle Makes:" & vbNewLine & vbNewLine & ex.Message, "VIN Helper Web Service - Makes", MessageBoxButtons.RetryCancel, MessageBoxIcon.Stop) = Windows.Forms.DialogResult.Cancel Then
               Exit Sub
            End If
         End Try
      End While


      ' The service returns one comma-separated string. Double quotes are removed before
      ' splitting, so "\"A\",\"B\"" becomes the two items A and B.
      sMakeList = sMakes.Replace(Chr(34), String.Empty).Split(CChar(","))
      Me.cboMake.Items.Clear()
      Me.cboMake.Items.AddRange(sMakeList)
      MainToolTip.SetToolTip(Me.cboMake, String.Empty)
   End Sub
   ''' <summary>
   ''' Same retry and parsing pattern as LoadVehicleMakes, but for the given make. The year comes
   ''' from txtYear, with the current year minus two as the default argument when the text cannot be
   ''' converted.
   ''' </summary>
   Private Sub LoadVehicleModels(ByVal Make As String)
      MainToolTip.SetToolTip(Me.cboModel, "Loading..")
      Application.DoEvents()

      Dim oVINHelper As New com.zenlatro.www.VINHelper
      Dim sModels As String = String.Empty
      Dim sModelList As Array = Nothing
      Dim iModelYear As Integer = DataConvert.ToInt32(Me.txtYear.Text, LocalTime.Date.Year - 2)

      System.Net.ServicePointManager.Expect100Continue = False

      Dim oExitLoop As Boolean = False

      While oExitLoop = False
         Try
            sModels = oVINHelper.GetModels("YOUR-VINHELPER-ACCOUNT-ID", iModelYear, Make)
            oExitLoop = True
         Catch ex As System.Net.WebException
            SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error - VINHelper Issues", ex)
            If MessageBox.Show("The following error occurred while attempting to get a current list of Vehicle Models:" & vbNewLine & vbNewLine & ex.Message, "VIN Helper Web Service - Models", MessageBoxButtons.RetryCancel, MessageBoxIcon.Stop) = Windows.Forms.DialogResult.Cancel Then
               Exit Sub
            End If
         End Try
      End While

      sModelList = sModels.Replace(Chr(34), String.Empty).Split(CChar(","))
      Me.cboModel.Items.Clear()
      Me.cboModel.Items.AddRange(sModelList)
      MainToolTip.SetToolTip(Me.cboModel, String.Empty)
   End Sub
   ''' <summary>
   ''' Loads the commission table for the selected company into rgvCommissions. Index 0 is the "No
   ''' Company Selected" entry, so nothing is loaded for it. The id comes from Companies at the
   ''' combo's index, which depends on the alignment set up in LoadGeneralComboBoxes.
   ''' </summary>
   Private Sub RefreshCompanyCommissions(Optional ByVal b2ndAttempt As Boolean = False)
      If Me.cboCompany.SelectedIndex = 0 Then Exit Sub

      Dim oPRISATRODatabase As New PRISATRO.Utilities.Database.PRISATRODatabase(InsurancePro.Setup.ServerConfig.ConnectionString)
      Dim dr As SqlClient.SqlDataReader = Nothing
      Try
         dr = oPRISATRODatabase.ExecSqlStatement("SELECT Type AS [Description], newPercent AS [New], renewPercent AS [Renew] FROM CommPer WITH (nolock) WHERE companyID = " & Me.Companies(Me.cboCompany.SelectedIndex).RecordID)

         Me.rgvCommissions.MasterGridViewTemplate.LoadFrom(dr)
         dr.Close()

         ' Marks the first row current so the grid opens with a selection.
         If Me.rgvCommissions.RowCount > 0 Then Me.rgvCommissions.Rows(0).IsCurrent = True
      Catch ex As Exception
         Logging.Log(ex.ToString)
         If dr IsNot Nothing Then dr.Close()
         ' One retry only: the nested call passes True, so a second failure is logged and nothing
         ' more. Each call closes its own database object in its Finally.
         If b2ndAttempt = False Then RefreshCompanyCommissions(True)
      Finally
         oPRISATRODatabase.CloseConnection()
      End Try
   End Sub
   ''' <summary>
   ''' Copies a new monthly payment from the checked endorsements into txtMonthlyPayment.
   ''' CheckedIndices are visited in ascending order and each non-zero value overwrites the last, so
   ''' the highest checked index wins. For example, checked items with 50 and 0 give "50.00", and
   ''' with 50 and 62.5 give "62.50". If every value is zero, the text box is left unchanged.
   ''' </summary>
   Public Sub SetNewMonthlyPayment()

      Dim dblPayment As Double = 0.0

      For Each i As Integer In lstEndorsements.CheckedIndices
         If Me(i).NewMonthlyPayment <> 0.0 Then dblPayment = Me(i).NewMonthlyPayment
      Next

      If dblPayment <> 0.0 Then
         Me.txtMonthlyPayment.Text = dblPayment.ToString("F2")
      End If
   End Sub
   ''' <summary>
   ''' Gathers the item Me(i) for each checked index into a new Endorsements collection and saves it
   ''' through the web service for this policy holder. Any failure is emailed, logged and then
   ''' rethrown to the caller.
   ''' </summary>
   Public Sub SaveEndorsements()
      Dim oEndorsements As Endorsements

      Try
         'We are storing endorsements within a Class On Policy. 

         oEndorsements = New Endorsements

         For Each i As Integer In lstEndorsements.CheckedIndices
            oEndorsements.Items.Add(Me(i))
         Next

         oEndorsements.SaveEndorsementsWebService(Me.PolicyHolder)
      Catch ex As Exception
         SendErrorReportEmail(Nothing, "InsurancePro - Runtime Error Encountered", ex)
         Logging.Log(ex.ToString)
         Throw
      End Try
   End Sub
   ''' <summary>
   ''' Shows a panel as a modal-looking dialog over a darkened image of the form. Returns False
   ''' without changing anything while the form is minimized.
   ''' </summary>
   Public Function ShowLightBoxDialog(ByVal oDialogPanel As System.Windows.Forms.Panel, Optional ByVal X As Integer = -999, Optional ByVal Y As Integer = -999) As Boolean

      If Me.WindowState = FormWindowState.Minimized Then
         Return False
      End If

      ' Hides any dialog already open, so only one panel is shown at a time.
      HideLightBoxDialog()

      ' -999 means "not given". Both X and Y must be supplied to place the panel; otherwise it is
      ' centered, e.g. client height 600 and panel height 200 give Top 200.
      If X <> -999 AndAlso Y <> -999 Then
         'Popup window at specified location
         oDialogPanel.Top = Y
         oDialogPanel.Left = X
      Else
         'Popup window in center of page
         oDialogPanel.Top = CInt((Me.ClientSize.Height / 2) - (oDialogPanel.Height / 2))
         oDialogPanel.Left = CInt((Me.ClientSize.Width / 2) - (oDialogPanel.Width / 2))
      End If

      With Me

         Using bm As New Bitmap(Me.Width, Me.Height)

            'Capture image of entire form
            Me.DrawToBitmap(bm, New Rectangle(0, 0, Me.Width, Me.Height))

            Using shadowBitmap As New Bitmap(Me.ClientSize.Width, Me.ClientSize.Height)

               'Calculate the offset because DrawToBitmap gets image + titlebar + borders
               Dim p As New Point(0, 0)
               p = Me.PointToScreen(p)
               ' DrawToBitmap includes the border and title bar, so these offsets are the distance
               ' from the window corner to the client corner. The copy below starts at that point,
               ' so the backdrop lines up with the controls underneath.
               Dim offsetX As Integer = p.X - Me.Left 'Left border
               Dim offsetY As Integer = p.Y - Me.Top 'Titlebar+borders

               Dim boundingRect As Rectangle = Me.ClientRectangle

               'Darken the background image and draw the dialog's shadow and border
               Using g As Graphics = Graphics.FromImage(shadowBitmap)
                  ' Alpha 80 of 255 dims the snapshot. The border is solid, and the shadow, at
                  ' alpha 128, is darker than the dim layer.
                  Dim shadowBrush As New SolidBrush(Color.FromArgb(80, Color.Black))
                  Dim borderBrush As New SolidBrush(Color.Black)
                  Dim lighterShadowBrush As New SolidBrush(Color.FromArgb(128, Color.Black))

                  'First, draw the screenshot (darkened) on the smaller image
                  g.DrawImage(bm, 0, 0, New Rectangle(offsetX, offsetY, Me.ClientSize.Width, Me.ClientSize.Height), GraphicsUnit.Pixel)
                  'Next, draw a darkening rectangle over the whole image
                  g.FillRectangle(shadowBrush, boundingRect)

                  'Draw a border
                  boundingRect = oDialogPanel.Bounds
                  ' Grows the panel bounds by one pixel on every side, giving a 1-pixel black
                  ' frame around the panel.
                  boundingRect.X = boundingRect.X - 1
                  boundingRect.Y = boundingRect.Y - 1
                  boundingRect.Height = boundingRect.Height + 2
                  boundingRect.Width = boundingRect.Width + 2
                  g.FillRectangle(borderBrush, boundingRect)

                  'Draw a shadow for the dialog
                  boundingRect = oDialogPanel.Bounds
                  ' The shadow is shifted 5 pixels right and down and is 3 pixels larger, so it
                  ' shows past the bottom-right edges.
                  boundingRect.X = boundingRect.X + 5
                  boundingRect.Y = boundingRect.Y + 5
                  boundingRect.Height = boundingRect.Height + 3
                  boundingRect.Width = boundingRect.Width + 3
                  g.FillRectangle(lighterShadowBrush, boundingRect)

                  shadowBrush.Dispose()
                  borderBrush.Dispose()
                  lighterShadowBrush.Dispose()
               End Using
               ' Disposes the previous backdrop before replacing it, so repeated dialogs do not
               ' pile up bitmaps.
               If pnlLightBox.BackgroundImage IsNot Nothing Then
                  pnlLightBox.BackgroundImage.Dispose()
               End If
               'Make this image the backdrop for the "lightbox" panel
               pnlLightBox.BackgroundImage = New Bitmap(shadowBitmap)
            End Using
         End Using

         ' Disabling pnlMain blocks input to the form behind the dialog until HideLightBoxDialog
         ' enables it again.
         pnlMain.Enabled = False

         pnlLightBox.Top = 0
         pnlLightBox.Left = 0

         pnlLightBox.Show()
         pnlLightBox.BringToFront()

         oDialogPanel.Show()
         oDialogPanel.BringToFront()
         ' Tag, when set, holds the key of the child control to focus first.
         If oDialogPanel.Tag IsNot Nothing Then oDialogPanel.Controls(oDialogPanel.Tag.ToString).Focus()

      End With

      'Return control to the caller
      Return True

   End Function
   ''' <summary>
   ''' Undoes ShowLightBoxDialog by hiding the backdrop, enabling pnlMain again and hiding every
   ''' child of pnlLightBox. Each child is treated as a Panel, so dialogs are expected to live
   ''' inside pnlLightBox.
   ''' </summary>
   Public Sub HideLightBoxDialog()
      Me.pnlLightBox.Visible = False
      Me.pnlMain.Enabled = True

      For Each oDialogPanel As Panel In pnlLightBox.Controls
         oDialogPanel.Hide()
      Next

   End Sub

#End Region

End Class

''' <summary>
''' Fills an on-screen state form from one client's stored record, or reopens a saved copy, and
''' colors whichever field has focus. Load sets the form's layout, wires the menu handlers and
''' paints text boxes light yellow. When NewForm is set, it queries the client row for selClientID
''' and copies names, address, licence, policy and up to four vehicles into numbered text boxes;
''' otherwise it calls LoadSavedForm. The Enter and Leave handlers swap highlight colors and record
''' LastFocus, which the check box handler reads back. Print shows the print dialog, waits for
''' frmMain to become enabled again, then prints unless PrintCancelled is set.
''' </summary>
Friend Class frmFR44
	Inherits frmLegacyACORDForm
	
	Private Sub frmFR44_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		
		' LastFocus is reset to 0 on every activation, so until a text box is entered,
		' ctlCheck_Enter recolors TextBox(0).
		LastFocus = 0
		
	End Sub
	
	Private Sub frmFR44_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim ctl As Control
		
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		
		topForm = - 1
		
		' 'set active form based on menu selection
		Me.Location = FORM_LOC
		
		Me.Size = New System.Drawing.Size(800, 650)
		WriteCount = False
		LongFormName = "VA State Form FR44"
		
		' These handlers are attached with AddHandler rather than Handles, so each run of Load
		' adds another subscription to these menu items.
		AddHandler mnuSaveAs.Click, AddressOf SaveAsHandler
		
		AddHandler mnuClose.Click, AddressOf CloseClickHandler

        ' The connection string has to be set before Refresh2 runs the query below.
        datLoad.ConnectionString = Setup.ServerConfig.ConnectionString		
		
		
		' Me.Controls lists only the form's direct children, so text boxes placed inside panels or
		' other containers are not painted here.
		For Each ctl In Me.Controls
			If TypeOf ctl Is System.Windows.Forms.TextBox Then
				CType(ctl, System.Windows.Forms.TextBox).BackColor = System.Drawing.Color.LightYellow
			End If
		Next ctl
		
		' The signature picture starts hidden and is shown through ToggleSignature from cmdSign.
		Me.picSign.Visible = False
        If NewForm Then
            With datLoad
                ' The RIGHT JOINs keep the clientInfo row even when no agent or company row
                ' matches, leaving coName empty. Rows flagged Deleted = 1 are excluded.
                ' selClientID is appended directly into the SQL text. The dl1 column is produced
                ' by FieldValueDecryptor between the EncryptionPreQuery and EncryptionPostQuery
                ' text.
                .RecordSource = EncryptionPreQuery() & _
                "select applicantName, addressStreet, AddressCity, AddressState, AddressZip, policyEffDate, policyExpDate, policyType, policyNum, coName," & _
                FieldValueDecryptor("DL1_enc", "dl1", "") & _
                ",dlstate1, dob1,vin1,year1,make1,vin2,year2,make2,vin3,year3,make3,vin4,year4,make4 " & _
                "from  dbo.companyInfo WITH (nolock) RIGHT JOIN (dbo.agentInfo WITH (nolock) RIGHT JOIN dbo.clientInfo WITH (nolock) ON agentInfo.agentID = clientInfo.agentID) ON companyInfo.companyID = clientInfo.companyID" & _
                " where (Clientinfo.Deleted = 0 or Clientinfo.Deleted is null) and clientId = " & selClientID & ";" & EncryptionPostQuery()
                .Refresh2()
                With .RecordSet
                    If Not .EOF Then
                        If Not String.IsNullOrEmpty(.Fields("applicantName").Value.ToString.Trim) Then
                            ' The name is split on single spaces, and the word count picks the
                            ' layout. For example, "john a smith" gives 3 words: _TextBox_1 =
                            ' John, _TextBox_2 = A, _TextBox_0 = Smith. With five or more words
                            ' nothing is filled. Doubled spaces create empty words that raise the
                            ' count.
                            Dim names() As String = Split(.Fields("applicantName").Value.ToString, " ")
                            Select Case names.Count
                                Case 1
                                    _TextBox_0.Text = StrConv(names.ElementAt(0).ToString.Trim, VbStrConv.ProperCase)
                                Case 2
                                    _TextBox_1.Text = StrConv(names.ElementAt(0).ToString.Trim, VbStrConv.ProperCase)
                                    _TextBox_0.Text = StrConv(names.ElementAt(1).ToString.Trim, VbStrConv.ProperCase)
                                Case 3
                                    _TextBox_1.Text = StrConv(names.ElementAt(0).ToString.Trim, VbStrConv.ProperCase)
                                    _TextBox_2.Text = StrConv(names.ElementAt(1).ToString.Trim, VbStrConv.ProperCase)
                                    _TextBox_0.Text = StrConv(names.ElementAt(2).ToString.Trim, VbStrConv.ProperCase)
                                Case 4
                                    _TextBox_1.Text = StrConv(names.ElementAt(0).ToString.Trim, VbStrConv.ProperCase)
                                    _TextBox_2.Text = StrConv(names.ElementAt(1).ToString.Trim, VbStrConv.ProperCase)
                                    _TextBox_0.Text = StrConv(names.ElementAt(2).ToString.Trim, VbStrConv.ProperCase)
                                    ' The fourth word is trimmed but keeps its original casing.
                                    _TextBox_3.Text = names.ElementAt(3).ToString.Trim
                            End Select
                        End If
                        ' Each field is copied only if it is non-blank after trimming. A DBNull
                        ' value turns into an empty string through ToString, so it is skipped the
                        ' same way.
                        If Not String.IsNullOrEmpty(.Fields("addressStreet").Value.ToString.Trim) Then _TextBox_4.Text = .Fields("addressStreet").Value.ToString.Trim
                        If Not String.IsNullOrEmpty(.Fields("AddressCity").Value.ToString.Trim) Then _TextBox_5.Text = .Fields("AddressCity").Value.ToString.Trim
                        If Not String.IsNullOrEmpty(.Fields("AddressState").Value.ToString.Trim) Then _TextBox_6.Text = .Fields("AddressState").Value.ToString.Trim
                        If Not String.IsNullOrEmpty(.Fields("AddressZip").Value.ToString.Trim) Then _TextBox_7.Text = .Fields("AddressZip").Value.ToString.Trim
                        If Not String.IsNullOrEmpty(.Fields("dl1").Value.ToString.Trim) Then _TextBox_8.Text = .Fields("dl1").Value.ToString.Trim
                        If Not String.IsNullOrEmpty(.Fields("dlstate1").Value.ToString.Trim) Then _TextBox_9.Text = .Fields("dlstate1").Value.ToString.Trim
                        ' Dates must also pass IsDate before ToDisplayDate formats them with "d".
                        ' A non-date value leaves the box empty.
                        If Not String.IsNullOrEmpty(.Fields("dob1").Value.ToString.Trim) AndAlso IsDate(.Fields("dob1").Value) Then _TextBox_10.Text = ToDisplayDate(.Fields("dob1").Value, "d")
                        If Not String.IsNullOrEmpty(.Fields("coName").Value.ToString.Trim) Then _TextBox_11.Text = .Fields("coName").Value.ToString.Trim
                        If Not String.IsNullOrEmpty(.Fields("policyNum").Value.ToString.Trim) Then _TextBox_14.Text = .Fields("policyNum").Value.ToString.Trim
                        If Not String.IsNullOrEmpty(.Fields("policyEffDate").Value.ToString.Trim) AndAlso IsDate(.Fields("policyEffDate").Value) Then _TextBox_15.Text = ToDisplayDate(.Fields("policyEffDate").Value, "d")
                        If Not String.IsNullOrEmpty(.Fields("Year1").Value.ToString.Trim) Then _TextBox_17.Text = .Fields("Year1").Value.ToString.Trim
                        If Not String.IsNullOrEmpty(.Fields("VIN1").Value.ToString.Trim) Then _TextBox_19.Text = .Fields("VIN1").Value.ToString.Trim
                        If Not String.IsNullOrEmpty(.Fields("Make1").Value.ToString.Trim) Then _TextBox_18.Text = .Fields("Make1").Value.ToString.Trim
                        ' For vehicles 2 to 4, a blank value paints that box white instead of
                        ' light yellow. Vehicle 1 boxes stay yellow. Leaving any of these boxes
                        ' later resets it to light yellow through TextBox_Leave.
                        If Not String.IsNullOrEmpty(.Fields("Year2").Value.ToString.Trim) Then _TextBox_20.Text = .Fields("Year2").Value.ToString.Trim Else _TextBox_20.BackColor = System.Drawing.Color.White
                        If Not String.IsNullOrEmpty(.Fields("VIN2").Value.ToString.Trim) Then _TextBox_22.Text = .Fields("VIN2").Value.ToString.Trim Else _TextBox_22.BackColor = System.Drawing.Color.White
                        If Not String.IsNullOrEmpty(.Fields("Make2").Value.ToString.Trim) Then _TextBox_21.Text = .Fields("Make2").Value.ToString.Trim Else _TextBox_21.BackColor = System.Drawing.Color.White
                        If Not String.IsNullOrEmpty(.Fields("Year3").Value.ToString.Trim) Then _TextBox_23.Text = .Fields("Year3").Value.ToString.Trim Else _TextBox_23.BackColor = System.Drawing.Color.White
                        If Not String.IsNullOrEmpty(.Fields("VIN3").Value.ToString.Trim) Then _TextBox_25.Text = .Fields("VIN3").Value.ToString.Trim Else _TextBox_25.BackColor = System.Drawing.Color.White
                        If Not String.IsNullOrEmpty(.Fields("Make3").Value.ToString.Trim) Then _TextBox_24.Text = .Fields("Make3").Value.ToString.Trim Else _TextBox_24.BackColor = System.Drawing.Color.White

                        If Not String.IsNullOrEmpty(.Fields("Year4").Value.ToString.Trim) Then _TextBox_26.Text = .Fields("Year4").Value.ToString.Trim Else _TextBox_26.BackColor = System.Drawing.Color.White
                        If Not String.IsNullOrEmpty(.Fields("VIN4").Value.ToString.Trim) Then _TextBox_28.Text = .Fields("VIN4").Value.ToString.Trim Else _TextBox_28.BackColor = System.Drawing.Color.White
                        If Not String.IsNullOrEmpty(.Fields("Make4").Value.ToString.Trim) Then _TextBox_27.Text = .Fields("Make4").Value.ToString.Trim Else _TextBox_27.BackColor = System.Drawing.Color.White

                    Else
                        ' With no matching client row, Load stops and the text boxes stay empty.
                        Exit Sub
                    End If
                End With
            End With
        Else
            ' For forms that are not new, the field values come from LoadSavedForm instead of the
            ' database.
            LoadSavedForm()
        End If
	End Sub
	
	Private Sub TextBox_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles _TextBox_0.Enter, _TextBox_1.Enter, _TextBox_2.Enter, _TextBox_3.Enter, _TextBox_4.Enter, _TextBox_5.Enter, _TextBox_6.Enter, _TextBox_8.Enter, _TextBox_9.Enter, _TextBox_10.Enter, _TextBox_11.Enter, _TextBox_12.Enter, _TextBox_13.Enter, _TextBox_14.Enter, _TextBox_15.Enter, _TextBox_17.Enter, _TextBox_18.Enter, _TextBox_19.Enter, _TextBox_20.Enter, _TextBox_22.Enter, _TextBox_25.Enter, _TextBox_28.Enter, _TextBox_21.Enter, _TextBox_23.Enter, _TextBox_24.Enter, _TextBox_26.Enter, _TextBox_27.Enter, _TextBox_30.Enter
        Dim tb As System.Windows.Forms.TextBox = CType(eventSender, System.Windows.Forms.TextBox)
        ' The TabIndex, not a name suffix, is stored in LastFocus. ctlCheck_Enter passes it to
        ' TextBox(...), so a box's tab order decides which box gets recolored there.
        Dim Index As Integer = tb.TabIndex
		tb.BackColor = System.Drawing.Color.Lime
		LastFocus = Index
        ' Selecting the whole text means typing replaces the existing value.
        tb.SelectionStart = 0
        tb.SelectionLength = Len(tb.Text)
    End Sub
    Private Sub TextBox_Leave(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles _TextBox_0.Leave, _TextBox_1.Leave, _TextBox_2.Leave, _TextBox_3.Leave, _TextBox_4.Leave, _TextBox_5.Leave, _TextBox_6.Leave, _TextBox_8.Leave, _TextBox_9.Leave, _TextBox_10.Leave, _TextBox_11.Leave, _TextBox_12.Leave, _TextBox_13.Leave, _TextBox_14.Leave, _TextBox_15.Leave, _TextBox_17.Leave, _TextBox_18.Leave, _TextBox_19.Leave, _TextBox_20.Leave, _TextBox_22.Leave, _TextBox_25.Leave, _TextBox_28.Leave, _TextBox_21.Leave, _TextBox_23.Leave, _TextBox_24.Leave, _TextBox_26.Leave, _TextBox_27.Leave, _TextBox_30.Leave
        Dim tb As System.Windows.Forms.TextBox = CType(eventSender, System.Windows.Forms.TextBox)
		' The box always returns to light yellow, even one that Load had painted white.
		tb.BackColor = System.Drawing.Color.LightYellow
	End Sub
	
	Private Sub ctlCheck_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Check.Enter
		Dim Index As Short = Check.GetIndex(CType(eventSender, System.Windows.Forms.CheckBox))
        ' The last text box entered is painted plain Yellow, not light yellow, so it still shows
        ' where the user came from while a check box has focus.
        TextBox(CType(LastFocus, Short)).BackColor = System.Drawing.Color.Yellow
        CType(eventSender, System.Windows.Forms.CheckBox).BackColor = System.Drawing.Color.Lime
	End Sub
	
	Private Sub ctlCheck_Leave(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Check.Leave
		Dim Index As Short = Check.GetIndex(CType(eventSender, System.Windows.Forms.CheckBox))
		CType(eventSender, System.Windows.Forms.CheckBox).BackColor = System.Drawing.Color.LightYellow
	End Sub
	
	Public Sub mnuPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPrint.Click
		' Image1 is scrolled into view and focused before the print dialog opens.
		Panel1.ScrollControlIntoView(Image1)
		Image1.Focus()
		frmPrtDlg.ShowDialog()
		
		' The loop keeps processing Windows messages until frmMain.Enabled is True. Only after
		' that is PrintCancelled read.
		Do While Not frmMain.Enabled
            Application.DoEvents()
        Loop 

        If Not PrintCancelled Then
            ' The whole form is passed to PrintAccForm, with Nothing and two False flags as its
            ' other arguments.
            PrintAccForm(Me, Nothing, False, False)
        End If

    End Sub

    Private Sub cmdSign_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSign.Click
        ' Signature display is handled by the base form's ToggleSignature.
        Me.ToggleSignature()
    End Sub

    Private Sub cmdNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNext.Click
        ' Moving to another signature is left to the base form's GetNextSignature.
        Me.GetNextSignature()
    End Sub

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Each new instance becomes an MDI child of frmMain, and frmMain is shown from inside this
        ' constructor.
        Me.MdiParent = frmMain
        frmMain.Show()

        ' Add any initialization after the InitializeComponent() call.
    End Sub
End Class

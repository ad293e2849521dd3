''' <summary>
''' Request to reinstate a cancelled policy: the cancellation date, the date asked for, the payment sent and the insured's statement of no loss since cancellation.
''' </summary>
Partial Friend Class frmReinstate
    Inherits InsurancePro.frmLegacyACORDForm

    Private Sub frmReinstate_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        topForm = -1
        Me.Location = FORM_LOC
        ' The window is smaller than the page. Panel1 scrolls to show the rest.
        Me.Size = New System.Drawing.Size(800, 650)
        LongFormName = "Reinstatement Request"

        AddHandler mnuSaveAs.Click, AddressOf SaveAsHandler
        AddHandler mnuClose.Click, AddressOf CloseClickHandler
        ' The page is scrolled back to its title before it prints.
        PrintingScrollingControl = Panel1
        PrintingControlToView = lblTitle
        PrintingFocusControl = TextBox(0)
        AddHandler mnuPrint.Click, AddressOf PrintHandler

        ' A new form is filled from the agency and the client record. Otherwise the saved values
        ' are loaded.
        If NewForm Then
            FillNewForm()
        Else
            LoadSavedForm()
        End If
    End Sub

    Private Sub FillNewForm()
        If currentAgencyLocation IsNot Nothing Then
            TextBox(0).Text = currentAgencyLocation.Name
            TextBox(4).Text = currentAgencyLocation.AddressLine1
            TextBox(5).Text = currentAgencyLocation.City & ", " & currentAgencyLocation.State & " " & currentAgencyLocation.Zip
            TextBox(1).Text = currentAgencyLocation.Phone1
            TextBox(2).Text = currentAgencyLocation.Fax
        End If
        TextBox(3).Text = ToDisplayDate(LocalTime, "d")

        Dim Sql As String = "SELECT ci.applicantName, ci.addressStreet, ci.addressCity, ci.addressState, ci.addressZip, ci.homePhone, ci.policyNum, ci.policyEffDate, ci.policyExpDate, co.coName, ci.polCanDate" & _
            " FROM dbo.clientInfo ci WITH (NOLOCK) LEFT JOIN dbo.companyInfo co WITH (NOLOCK) ON co.companyID = ci.companyID" & _
            " WHERE (ci.Deleted = 0 OR ci.Deleted IS NULL) AND ci.clientID = @clientID;"

        Using Reader As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, Sql, New SqlClient.SqlParameter("@clientID", ClientID))
            ' With no matching client row only the agency fields are filled.
            If Not Reader.Read() Then Exit Sub
            TextBox(6).Text = DataConvert.ToString(Reader("applicantName")).Trim
            TextBox(9).Text = DataConvert.ToString(Reader("addressStreet")).Trim
            TextBox(10).Text = DataConvert.ToString(Reader("addressCity")).Trim & ", " & DataConvert.ToString(Reader("addressState")).Trim & " " & DataConvert.ToString(Reader("addressZip")).Trim
            TextBox(7).Text = DataConvert.ToString(Reader("homePhone")).Trim
            TextBox(8).Text = DataConvert.ToString(Reader("policyNum")).Trim
            TextBox(11).Text = DataConvert.ToString(Reader("coName")).Trim
            TextBox(12).Text = ToDisplayDate(Reader("policyEffDate"), "d")
            TextBox(13).Text = ToDisplayDate(Reader("policyExpDate"), "d")
            TextBox(14).Text = ToDisplayDate(Reader("polCanDate"), "d")
        End Using
    End Sub

    Private Sub TextBox_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox.Enter
        Dim Index As Short = TextBox.GetIndex(eventSender)
        TextBox(Index).BackColor = System.Drawing.Color.Lime
        LastFocus = Index
        ' All text is selected on entry so that typing replaces a prefilled value.
        TextBox(Index).SelectionStart = 0
        TextBox(Index).SelectionLength = Len(TextBox(Index).Text)
    End Sub

    Private Sub TextBox_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox.Leave
        Dim Index As Short = TextBox.GetIndex(eventSender)
        TextBox(Index).BackColor = System.Drawing.Color.White
    End Sub
End Class

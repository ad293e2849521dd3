''' <summary>
''' Fax cover sheet from the agency to the client's insurance company: to, from, fax numbers, page count and notes.
''' </summary>
Partial Friend Class frmFaxCover
    Inherits InsurancePro.frmLegacyACORDForm

    Private Sub frmFaxCover_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        topForm = -1
        Me.Location = FORM_LOC
        ' The window is smaller than the page. Panel1 scrolls to show the rest.
        Me.Size = New System.Drawing.Size(800, 650)
        LongFormName = "Fax Cover Sheet"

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
        If currentLogin IsNot Nothing Then TextBox(6).Text = currentLogin.Name

        ' The fax goes to the client's insurance company, about the client's policy.
        Dim Sql As String = "SELECT ci.applicantName, ci.policyNum, co.coName, co.coPhone1, co.coFax" & _
            " FROM dbo.clientInfo ci WITH (NOLOCK) LEFT JOIN dbo.companyInfo co WITH (NOLOCK) ON co.companyID = ci.companyID" & _
            " WHERE (ci.Deleted = 0 OR ci.Deleted IS NULL) AND ci.clientID = @clientID;"

        Using Reader As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, Sql, New SqlClient.SqlParameter("@clientID", ClientID))
            ' With no matching client row only the agency fields are filled.
            If Not Reader.Read() Then Exit Sub
            TextBox(8).Text = DataConvert.ToString(Reader("coName")).Trim
            TextBox(10).Text = DataConvert.ToString(Reader("coPhone1")).Trim
            TextBox(9).Text = DataConvert.ToString(Reader("coFax")).Trim
            TextBox(12).Text = DataConvert.ToString(Reader("applicantName")).Trim & " - Policy " & DataConvert.ToString(Reader("policyNum")).Trim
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

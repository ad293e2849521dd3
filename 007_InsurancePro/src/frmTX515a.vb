''' <summary>
''' Texas named driver exclusion (form TX 515A): the driver excluded from the Texas auto policy, the exclusion agreement and the lines for the insured's and the driver's signatures.
''' </summary>
Partial Friend Class frmTX515a
    Inherits InsurancePro.frmLegacyACORDForm

    Private Sub frmTX515a_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        topForm = -1
        Me.Location = FORM_LOC
        ' The window is smaller than the page. Panel1 scrolls to show the rest.
        Me.Size = New System.Drawing.Size(800, 650)
        LongFormName = "Texas Exclusion Form 515A"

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

        Dim Sql As String = EncryptionPreQuery() & _
            "SELECT ci.applicantName, ci.addressStreet, ci.addressCity, ci.addressState, ci.addressZip, ci.homePhone, ci.policyNum, ci.policyEffDate, ci.policyExpDate, co.coName," & _
            " ci.drExclude1, ci.drExclude2, ci.drExclude3, ci.drExclude4, ci.fName1, ci.fName2, ci.fName3, ci.fName4, ci.lName1, ci.lName2, ci.lName3, ci.lName4," & _
            " ci.dob1, ci.dob2, ci.dob3, ci.dob4, ci.relation1, ci.relation2, ci.relation3, ci.relation4, ci.dlstate1, ci.dlstate2, ci.dlstate3, ci.dlstate4, " & _
            FieldValueDecryptor("DL1_enc", "dl1", "ci") & ", " & FieldValueDecryptor("DL2_enc", "dl2", "ci") & ", " & _
            FieldValueDecryptor("DL3_enc", "dl3", "ci") & ", " & FieldValueDecryptor("DL4_enc", "dl4", "ci") & _
            " FROM dbo.clientInfo ci WITH (NOLOCK) LEFT JOIN dbo.companyInfo co WITH (NOLOCK) ON co.companyID = ci.companyID" & _
            " WHERE (ci.Deleted = 0 OR ci.Deleted IS NULL) AND ci.clientID = @clientID;" & EncryptionPostQuery()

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
            ' The first driver marked excluded on the client record is the one named on the form.
            For n As Integer = 1 To 4
                If DataConvert.ToInt32(Reader("drExclude" & n), 0) <> 0 Then
                    TextBox(15).Text = Trim(DataConvert.ToString(Reader("fName" & n)).Trim & " " & DataConvert.ToString(Reader("lName" & n)).Trim)
                    TextBox(16).Text = DataConvert.ToString(Reader("dob" & n)).Trim
                    TextBox(17).Text = DataConvert.ToString(Reader("relation" & n)).Trim
                    TextBox(18).Text = DataConvert.ToString(Reader("dl" & n)).Trim
                    TextBox(19).Text = DataConvert.ToString(Reader("dlstate" & n)).Trim
                    Exit For
                End If
            Next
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

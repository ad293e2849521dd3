''' <summary>
''' Indiana SR-50 certificate of compliance: the company's statement that the driver's policy was in force on the date of an accident or violation, filled from the client's first driver and vehicle.
''' </summary>
Partial Friend Class frmSR50
    Inherits InsurancePro.frmLegacyACORDForm

    Private Sub frmSR50_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        topForm = -1
        Me.Location = FORM_LOC
        ' The window is smaller than the page. Panel1 scrolls to show the rest.
        Me.Size = New System.Drawing.Size(800, 650)
        LongFormName = "IN State Form SR-50"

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
            "SELECT ci.fName1, ci.lName1, ci.dob1, " & FieldValueDecryptor("DL1_enc", "dl1", "ci") & ", ci.dlstate1, ci.addressStreet, ci.addressCity, ci.addressState, ci.addressZip," & _
            " ci.year1, ci.make1, ci.model1, ci.vin1, ci.policyNum, ci.policyEffDate, ci.policyExpDate, ci.bodily, ci.property, co.coName" & _
            " FROM dbo.clientInfo ci WITH (NOLOCK) LEFT JOIN dbo.companyInfo co WITH (NOLOCK) ON co.companyID = ci.companyID" & _
            " WHERE (ci.Deleted = 0 OR ci.Deleted IS NULL) AND ci.clientID = @clientID;" & EncryptionPostQuery()

        Using Reader As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, Sql, New SqlClient.SqlParameter("@clientID", ClientID))
            ' With no matching client row only the agency fields are filled.
            If Not Reader.Read() Then Exit Sub
            TextBox(7).Text = DataConvert.ToString(Reader("fName1")).Trim
            TextBox(6).Text = DataConvert.ToString(Reader("lName1")).Trim
            TextBox(9).Text = DataConvert.ToString(Reader("dob1")).Trim
            TextBox(12).Text = DataConvert.ToString(Reader("dl1")).Trim
            TextBox(13).Text = DataConvert.ToString(Reader("dlstate1")).Trim
            TextBox(10).Text = DataConvert.ToString(Reader("addressStreet")).Trim
            TextBox(11).Text = DataConvert.ToString(Reader("addressCity")).Trim & ", " & DataConvert.ToString(Reader("addressState")).Trim & " " & DataConvert.ToString(Reader("addressZip")).Trim
            TextBox(15).Text = DataConvert.ToString(Reader("year1")).Trim
            TextBox(16).Text = DataConvert.ToString(Reader("make1")).Trim
            TextBox(17).Text = DataConvert.ToString(Reader("model1")).Trim
            TextBox(18).Text = DataConvert.ToString(Reader("vin1")).Trim
            TextBox(19).Text = DataConvert.ToString(Reader("coName")).Trim
            TextBox(20).Text = DataConvert.ToString(Reader("policyNum")).Trim
            TextBox(21).Text = ToDisplayDate(Reader("policyEffDate"), "d")
            TextBox(22).Text = ToDisplayDate(Reader("policyExpDate"), "d")
            TextBox(23).Text = DataConvert.ToString(Reader("bodily")).Trim
            TextBox(24).Text = DataConvert.ToString(Reader("property")).Trim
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

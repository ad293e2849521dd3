''' <summary>
''' Saves the legacy ACORD forms. A form is one text file in the local cloud-storage cache, kept
''' as a client's saved form (tblSupplementals, ObjectType Form, ObjectName the form's long name)
''' and uploaded to cloud storage. The file holds the pages in order, each page as
''' MultiPageForm.LoadSavedForm reads it back: the two count lines when the page writes counts,
''' one line per text box (a multiline box as "lines_first line" and the further lines), one line
''' per check box (its CheckState) and, on a signatured page, the signature record or NONE.
''' </summary>
Public Module modLegacyACORDForms

    ''' <summary>
    ''' Saves one page given by its control arrays and gives back the saved form's record. With
    ''' NewForm, or before the first save, a new record is added; its description is asked for,
    ''' unless the save has just created the client, when the form's name serves. Otherwise the
    ''' file of FormID is rewritten.
    ''' </summary>
    Public Function GlobalSaveForm(ByVal TextBoxes As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray, ByVal CheckBoxes As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray, ByVal FormID As Integer, ByVal ClientID As Integer, ByVal LongFormName As String, ByVal NewForm As Boolean, ByVal WriteCount As Boolean, ByVal ZeroBasedControlIndexes As Boolean, ByVal ClientCreated As Boolean, ByVal SignaturedForm As ISignaturedForm) As Integer
        Return SaveFormFile(FormID, ClientID, LongFormName, NewForm, ClientCreated,
                            Sub(writer) WritePage(writer, TextBoxes, CheckBoxes, WriteCount, ZeroBasedControlIndexes, SignaturedForm))
    End Function

    ''' <summary>
    ''' Saves the pages of a form, first page first, in one file, as GlobalSaveForm does for one
    ''' page, and gives every page the saved record as its FormID. WriteCount and
    ''' ZeroBasedControlIndexes are the first page's; each further page writes by its own.
    ''' </summary>
    Public Function GlobalSaveMultipageForm(ByVal FormPages() As frmLegacyACORDForm, ByVal FormID As Integer, ByVal ClientID As Integer, ByVal LongFormName As String, ByVal NewForm As Boolean, ByVal WriteCount As Boolean, ByVal ZeroBasedControlIndexes As Boolean, ByVal ClientCreated As Boolean) As Integer
        Dim SavedID As Integer = SaveFormFile(FormID, ClientID, LongFormName, NewForm, ClientCreated,
            Sub(writer)
                For i As Integer = 0 To FormPages.Length - 1
                    Dim Page As frmLegacyACORDForm = FormPages(i)
                    Dim ChkProperty As Reflection.PropertyInfo = Page.GetType().GetProperty("Check")
                    Dim CheckBoxes As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray = Nothing
                    If ChkProperty IsNot Nothing Then CheckBoxes = ChkProperty.GetValue(Page, Nothing)
                    WritePage(writer, Page.GetType().GetProperty("TextBox").GetValue(Page, Nothing), CheckBoxes,
                              If(i = 0, WriteCount, Page.WriteCount), If(i = 0, ZeroBasedControlIndexes, Page.ZeroBasedControlIndexes),
                              TryCast(Page, ISignaturedForm))
                Next
            End Sub)
        For Each Page As frmLegacyACORDForm In FormPages
            Page.FormID = SavedID
        Next
        Return SavedID
    End Function

    Private Function SaveFormFile(ByVal FormID As Integer, ByVal ClientID As Integer, ByVal LongFormName As String, ByVal NewForm As Boolean, ByVal ClientCreated As Boolean, ByVal writePages As Action(Of IO.TextWriter)) As Integer
        Dim SavedForm As BusinessObjects.Supplemental
        If NewForm OrElse FormID < 1 Then
            SavedForm = New BusinessObjects.Supplemental(ClientID, BusinessObjects.Supplemental.OwnerTypes.ClientInfo, BusinessObjects.Supplemental.ObjectTypes.Form, CloudStorage.CSManager.GetNewFileNameWithRelativePath("txt"), LocalTime)
            SavedForm.ObjectName = LongFormName
            If ClientCreated Then
                SavedForm.Description = LongFormName
            Else
                Dim strDescript As String = String.Empty
                Do While strDescript = String.Empty
                    strDescript = GetInput("Please enter a description for this saved form:", "Enter a Description", 255)
                Loop
                SavedForm.Description = StripUnsafeValues(strDescript)
            End If
        Else
            SavedForm = New BusinessObjects.Supplemental(FormID)
            DataManager.LoadObject(SavedForm)
        End If

        CloudStorage.CSManager.EnsureLocalCacheExists()
        Dim LocalFile As String = CloudStorage.CSManager.GetLocalFilePath(SavedForm)
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(LocalFile))
        Using writer As New IO.StreamWriter(LocalFile, False)
            writePages(writer)
        End Using

        SavedForm.DateModified = Date.Now
        SavedForm.Workstation = System.Windows.Forms.SystemInformation.ComputerName
        SavedForm.Agentid = currentLogin.RecordID
        SavedForm.IPAddress = GetIPAddress()
        ' Saved before the upload so a new form has its record ID to give back.
        DataManager.SaveObject(SavedForm)
        CloudStorage.CSManager.UploadFile(SavedForm, Nothing)
        Return SavedForm.RecordID
    End Function

    Private Sub WritePage(ByVal writer As IO.TextWriter, ByVal TextBoxes As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray, ByVal CheckBoxes As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray, ByVal WriteCount As Boolean, ByVal ZeroBasedControlIndexes As Boolean, ByVal SignaturedForm As ISignaturedForm)
        If WriteCount Then
            writer.WriteLine(TextBoxes.Count)
            writer.WriteLine(If(CheckBoxes Is Nothing, 0, CheckBoxes.Count))
        End If

        Dim startIndex As Integer = If(ZeroBasedControlIndexes, 0, 1)
        Dim endIndex As Integer = If(ZeroBasedControlIndexes, TextBoxes.Count - 1, TextBoxes.Count)
        For c As Integer = startIndex To endIndex
            Dim Box As System.Windows.Forms.TextBox = TextBoxes(CShort(c))
            Dim Text As String = If(Box Is Nothing, String.Empty, Box.Text)
            If Box IsNot Nothing AndAlso Box.Multiline Then
                Dim Lines() As String = Text.Replace(vbCrLf, vbLf).Split(New Char() {vbLf(0)})
                writer.WriteLine(Lines.Length & "_" & Lines(0))
                For l As Integer = 1 To Lines.Length - 1
                    writer.WriteLine(Lines(l))
                Next
            Else
                writer.WriteLine(Text)
            End If
        Next

        If CheckBoxes IsNot Nothing Then
            startIndex = If(ZeroBasedControlIndexes, 0, 1)
            endIndex = If(ZeroBasedControlIndexes, CheckBoxes.Count - 1, CheckBoxes.Count)
            For c As Integer = startIndex To endIndex
                Dim Box As System.Windows.Forms.CheckBox = CheckBoxes(CShort(c))
                writer.WriteLine(If(Box Is Nothing, 0, CInt(Box.CheckState)))
            Next
        End If

        If SignaturedForm IsNot Nothing Then
            writer.WriteLine(If(SignaturedForm.SignatureID > 0, SignaturedForm.SignatureID.ToString, "NONE"))
        End If
    End Sub

    ''' <summary>
    ''' Fills a new endorsement page's heading, whose text boxes the endorsement pages share: the agency
    ''' (0 to 5, with today's date in 3) and the client and policy (6 to 13) from the client record.
    ''' </summary>
    Public Sub FillEndorsementHeader(ByVal TextBox As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray, ByVal ClientID As Integer)
        If currentAgencyLocation IsNot Nothing Then
            TextBox(0).Text = currentAgencyLocation.Name
            TextBox(4).Text = currentAgencyLocation.AddressLine1
            TextBox(5).Text = currentAgencyLocation.City & ", " & currentAgencyLocation.State & " " & currentAgencyLocation.Zip
            TextBox(1).Text = currentAgencyLocation.Phone1
            TextBox(2).Text = currentAgencyLocation.Fax
        End If
        TextBox(3).Text = ToDisplayDate(LocalTime, "d")

        Dim Sql As String = "SELECT ci.applicantName, ci.addressStreet, ci.addressCity, ci.addressState, ci.addressZip, ci.homePhone, ci.policyNum, ci.policyEffDate, ci.policyExpDate, co.coName" & _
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
        End Using
    End Sub

    ''' <summary>
    ''' Fills the excluded driver (15 to 19) of a new exclusion page: the first driver marked excluded on the
    ''' client record.
    ''' </summary>
    Public Sub FillExcludedDriver(ByVal TextBox As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray, ByVal ClientID As Integer)
        Dim Sql As String = EncryptionPreQuery() & _
            "SELECT ci.drExclude1, ci.drExclude2, ci.drExclude3, ci.drExclude4, ci.fName1, ci.fName2, ci.fName3, ci.fName4, ci.lName1, ci.lName2, ci.lName3, ci.lName4," & _
            " ci.dob1, ci.dob2, ci.dob3, ci.dob4, ci.relation1, ci.relation2, ci.relation3, ci.relation4, ci.dlstate1, ci.dlstate2, ci.dlstate3, ci.dlstate4, " & _
            FieldValueDecryptor("DL1_enc", "dl1", "ci") & ", " & FieldValueDecryptor("DL2_enc", "dl2", "ci") & ", " & _
            FieldValueDecryptor("DL3_enc", "dl3", "ci") & ", " & FieldValueDecryptor("DL4_enc", "dl4", "ci") & _
            " FROM dbo.clientInfo ci WITH (NOLOCK)" & _
            " WHERE (ci.Deleted = 0 OR ci.Deleted IS NULL) AND ci.clientID = @clientID;" & EncryptionPostQuery()

        Using Reader As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, Sql, New SqlClient.SqlParameter("@clientID", ClientID))
            If Not Reader.Read() Then Exit Sub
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

End Module

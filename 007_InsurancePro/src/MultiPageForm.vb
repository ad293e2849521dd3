' Groups the separate windows of one multi-page form into a single object so they can be loaded,
' saved, paged through and closed together. Pages are keyed by page number from 1, and the methods
' index them 1 to Pages.Count, so the keys must be contiguous. LoadSavedForm reads one text file
' in sequence across all pages. It fills text boxes, check boxes and an optional signature image
' in page order. SaveForm passes the same pages, in the same order, to GlobalSaveMultipageForm,
' and the other methods only switch Visible or close pages.
Imports InsurancePro.BusinessObjects

Public Class MultiPageForm
    Public Property Pages As Dictionary(Of Integer, frmLegacyACORDForm)
    ''' <summary>
    ''' Setting this copies the value to every page already in Pages, so pages added later keep
    ''' their own value; reading it returns only the value last stored here.
    ''' </summary>
    Public Property NewForm As Boolean
        Get
            Return _NewForm
        End Get
        Set(value As Boolean)
            For Each FormPage In Pages.Values
                FormPage.NewForm = value
            Next
            _NewForm = value
        End Set
    End Property
    Private _NewForm As Boolean

    Sub New()
        Pages = New Dictionary(Of Integer, frmLegacyACORDForm)
    End Sub

    ''' <summary>
    ''' Loads the Supplemental record for FormID and resolves its local file path. If a file exists
    ''' there, it fills each page's controls from it; if the file is missing, the pages are left
    ''' untouched and no message is shown.
    ''' </summary>
    Public Sub LoadSavedForm(ByVal FormID As Integer)
        Dim Supp As New Supplemental(FormID)
        DataManager.LoadObject(Supp)
        Dim LocalFilePath As String = CloudStorage.CSManager.GetLocalFilePath(Supp)
        If IO.File.Exists(LocalFilePath) Then
            Try
                'Open the file
                Using reader As IO.TextReader = IO.File.OpenText(LocalFilePath)
                    Dim TextBoxes As VB6.TextBoxArray = Nothing
                    Dim CheckBoxes As VB6.CheckBoxArray = Nothing
                    Dim ChkProperty As Reflection.PropertyInfo = Nothing

                    ' Each page reads its data in this order: two count lines when WriteCount is
                    ' set, one entry per text box, one line per check box, then one signature
                    ' line. Reading any of these out of step shifts every later value onto the
                    ' wrong control.
                    For i As Integer = 1 To Pages.Count
                        ' Controls are reached by reflection; GetProperty returns Nothing for a
                        ' page with no TextBox property, and the GetValue call then fails into the
                        ' Catch.
                        TextBoxes = Pages(i).GetType().GetProperty("TextBox").GetValue(Pages(i), Nothing)
                        ChkProperty = Pages(i).GetType().GetProperty("Check")
                        CheckBoxes = Nothing
                        If ChkProperty IsNot Nothing Then
                            CheckBoxes = ChkProperty.GetValue(Pages(i), Nothing)
                        End If

                        If Pages(i).WriteCount Then
                            reader.ReadLine()
                            reader.ReadLine()
                        End If

                        ' For a page with 5 text boxes this runs 0 to 4 when
                        ' ZeroBasedControlIndexes is set and 1 to 5 otherwise.
                        Dim startControlIndex As Integer = If(Pages(i).ZeroBasedControlIndexes, 0, 1)
                        Dim endControlIndex As Integer = If(Pages(i).ZeroBasedControlIndexes, TextBoxes.Count - 1, TextBoxes.Count)

                        For c As Integer = startControlIndex To endControlIndex
                            If TextBoxes(c).Multiline Then
                                Dim sb As New System.Text.StringBuilder()
                                Dim line As String = reader.ReadLine()
                                ' A multiline value is stored as its line count, an underscore and
                                ' its first line, followed by the other lines. For example,
                                ' "3_Dear sir" plus two more lines becomes a trimmed three-line
                                ' text, and a line without an underscore is the whole value.
                                Dim lineParts() As String = line.Split(New Char() {"_"c})
                                If lineParts.Count > 1 Then
                                    Dim ParagraphSize As Integer = Integer.Parse(lineParts(0))

                                    sb.Append(lineParts(1) & Environment.NewLine)

                                    For cntr As Integer = 2 To ParagraphSize
                                        sb.Append(reader.ReadLine() & Environment.NewLine)
                                    Next
                                    TextBoxes(c).Text = sb.ToString().Trim
                                Else
                                    TextBoxes(c).Text = line
                                End If
                            Else
                                TextBoxes(c).Text = reader.ReadLine()
                            End If
                        Next
                        If Not IsNothing(CheckBoxes) Then
                            Dim startControlIndex1 As Integer = If(Pages(i).ZeroBasedControlIndexes, 0, 1)
                            Dim endControlIndex1 As Integer = If(Pages(i).ZeroBasedControlIndexes, CheckBoxes.Count - 1, CheckBoxes.Count)
                            For c As Integer = startControlIndex1 To endControlIndex1
                                Dim CheckboxText As String = reader.ReadLine
                                ' Val turns the line into a number cast to CheckState, so "1"
                                ' checks the box and "0" unchecks it.
                                CheckBoxes(CType(c, Global.System.Int16)).CheckState = CType(Global.Microsoft.VisualBasic.Val(CheckboxText), Global.System.Windows.Forms.CheckState)
                            Next
                        End If
                        Dim SignaturedPage As ISignaturedForm = TryCast(Pages(i), ISignaturedForm)

                        ' This line is read only for pages implementing ISignaturedForm and only
                        ' while data remains; a blank line or NONE in any case means no signature.
                        If SignaturedPage IsNot Nothing AndAlso reader.Peek > -1 Then
                            Dim signatureLine As String = reader.ReadLine
                            If signatureLine.Length > 0 AndAlso signatureLine.ToUpper <> "NONE" Then
                                SignaturedPage.SignatureID = DataConvert.ToInt32(signatureLine, -1)
                                ' A line that is not a number is treated as a path, and its file
                                ' name is looked up among client signature-file supplementals to
                                ' recover the ID.
                                If SignaturedPage.SignatureID = -1 Then
                                    SignaturedPage.SignatureID = CInt(SqlHelper.ExecuteScalar(InsurancePro.Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT id FROM dbo.tblSupplementals WITH (NOLOCK) WHERE ObjectType = @ObjectType AND OwnerType = @OwnerType AND FileName = @FileName", New SqlClient.SqlParameter("@ObjectType", Supplemental.ObjectTypes.SigFile), New SqlClient.SqlParameter("@OwnerType", Supplemental.OwnerTypes.Client), New SqlClient.SqlParameter("@FileName", IO.Path.GetFileName(signatureLine))))
                                End If
                                ' A non-positive ID, or a record whose RecordID is not positive,
                                ' shows a warning and falls back to sample.gif.
                                If SignaturedPage.SignatureID > 0 Then
                                    Dim SigFile As New Supplemental(SignaturedPage.SignatureID)
                                    DataManager.LoadObject(SigFile)
                                    If SigFile.RecordID > 0 Then
                                        CloudStorage.CSManager.DownloadFile(SigFile)
                                        SignaturedPage.UseSignatureButton.Text = "No Sign"
                                        SignaturedPage.NextSignatureButton.Visible = currentLogin.IsAdmin
                                        SignaturedPage.SignatureBox.Show()
                                        SignaturedPage.SignatureBox.Image = LoadImageFromFile(CloudStorage.CSManager.GetLocalFilePath(SigFile))
                                        ImageManipulation.modImageManipulation.ConvertToGrayScale(SignaturedPage.SignatureBox.Image) 'Make sure we always start Black and White.
                                    Else
                                        MessageBox.Show("Unable to locate signature file. This may be because the signature was deleted.")
                                        SignaturedPage.SignatureBox.Image = LoadImageFromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "sample.gif"))
                                    End If
                                Else
                                    MessageBox.Show("Unable to locate signature file. This may be because the signature was deleted.")
                                    SignaturedPage.SignatureBox.Image = LoadImageFromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "sample.gif"))
                                End If
                            End If
                        End If
                    Next
                    reader.Close()
                End Using
            Catch ex As Exception
                Logging.Log(ex.ToString)
                MessageBox.Show(ex.Message, "An error has occurred.." & vbTab, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Copies the pages into a zero-based array with page 1 at index 0. The save uses only page 1's
    ''' ID, client, name and format flags.
    ''' </summary>
    Public Sub SaveForm()
        Dim FormPages(Pages.Count - 1) As frmLegacyACORDForm
        For x As Integer = 1 To Pages.Count
            FormPages(x - 1) = Pages(x)
        Next

        'Ok, so we need to determine what form type this is.
        GlobalSaveMultipageForm(FormPages, Pages(1).FormID, _
                                Pages(1).ClientID, Pages(1).LongFormName, Pages(1).NewForm, Pages(1).WriteCount, _
                                Pages(1).ZeroBasedControlIndexes, False)

        'Reset the NewForm property
        For Each FormPage In Pages.Values
            ' Only the pages are reset here; this object's own NewForm value is not changed.
            FormPage.NewForm = False
        Next
    End Sub
    ''' <summary>
    ''' Hides the first visible page and shows the next, wrapping round. With two pages, page 2
    ''' visible leads to page 1, and with none visible page 1 is shown.
    ''' </summary>
    Public Sub ShowNextPage()
        Dim CurPageNum As Integer = 0
        For x As Integer = 1 To Pages.Count
            If Pages(x).Visible Then
                CurPageNum = x
                Pages(x).Visible = False
                Exit For
            End If
        Next
        If CurPageNum = 0 Or CurPageNum + 1 > Pages.Count Then
            Pages(1).Visible = True
        Else
            Pages(CurPageNum + 1).Visible = True
        End If

    End Sub

    Public Sub ShowSpecificPage(ByVal PageNumber As Integer)
        'First one type, close all the rest of the pages

        For Each FormPage In Pages.Values
            FormPage.Visible = False
        Next
        ' All pages are already hidden, so a PageNumber missing from Pages throws
        ' KeyNotFoundException and leaves no page visible.
        Pages(PageNumber).Visible = True
    End Sub

    ''' <summary>
    ''' Closes every page except sender, matched by window handle, and sets ClosingForm before Close
    ''' so it is already true while that close runs. Any exception, such as a sender that is not a
    ''' frmLegacyACORDForm, stops the loop and is discarded.
    ''' </summary>
    Public Sub CloseForms(sender As Object)
        Try

            Dim FrmSender As frmLegacyACORDForm = CType(sender, frmLegacyACORDForm)
            For Each FormPage In Pages.Values
                If FormPage.Handle <> FrmSender.Handle Then
                    FormPage.ClosingForm = True
                    FormPage.Close()
                End If
            Next
        Catch
        End Try
    End Sub

End Class

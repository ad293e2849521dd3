' Fills a PDF receipt template with the values of one PaymentReceipt and writes the result to a
' file. Save finds the newest matching template record in the database and loads it. LoadFile then
' downloads the template from cloud storage and reads it into a PdfReader, asking the user whether
' to keep retrying. Save stamps the receipt values into the template's named form fields, flattens
' the form and writes the result. The receipt is supplied to the constructor and is read only by
' Save, so it must be fully populated before Save is called.
Imports iTextSharp.text.pdf
Imports InsurancePro.CloudStorage
Imports InsurancePro.BusinessObjects
Imports InsurancePro.Setup
Imports InsurancePro.DataConvert
Imports System.Data.SqlClient
Imports System.IO

Public Class PaymentReceipt
	Public Property ReceiptNumber As String
	Public Property TransactionDate As DateTime
	Public Property Type As String
	Public Property PayerName As String
	Public Property Address As String
	Public Property PolicyNumber As String
	Public Property CompanyName As String
	Public Property PaymentMethod As String
	Public Property CheckNumber As String
	Public Property PrimaryAgent As String
	Public Property ReceivingAgent As String
	Public Property AgencyFee As Double
	Public Property TotalPaymentExpected As Double
	Public Property LocationName As String
	Public Property LocationAddress As String
	Public Property LocationCityStateZip As String
	Public Property LocationPhone As String
	Public Property LocationFax As String

End Class

Public Class PaymentReceiptPdf
#Region "Declarations"
#End Region

#Region "Constructors"
	Public Sub New(ByVal paymentReceipt As PaymentReceipt)
		_PaymentReceipt = paymentReceipt
	End Sub

#End Region

#Region "Public Properties"
	Private _PaymentReceipt As PaymentReceipt

#End Region

#Region "Private Methods"
	''' <summary>
	''' Returns Nothing when the user declines further tries or every try fails. If the download
	''' throws nothing but leaves no local file, the If is skipped and Nothing is returned at once,
	''' with no retry.
	''' </summary>
	Private Function LoadFile(ByVal file As Supplemental) As PdfReader
		Dim Tries As Integer = 0
		Dim MaxTries As Integer = 5
		Dim pdfr As PdfReader = Nothing

		' Tries rises only on an exception, so this loop ends through a Return or an Exit Do
		' rather than through its condition.
		Do Until Tries > MaxTries
			Try
				'Attempt to download the file from the cloud server to the local drive
				CSManager.DownloadFile(file)

				'Check that it has been successfully download - throws no exception, just fails
				If IO.File.Exists(CSManager.GetLocalFilePath(file)) Then
					'Attempt to read the file from the local file system
					Using br As New System.IO.BinaryReader(System.IO.File.OpenRead(CSManager.GetLocalFilePath(file)))
						' Copying the bytes into memory lets the Using blocks close the local file
						' once the reader has been built.
						Dim byteArray As Byte() = br.ReadBytes(br.BaseStream.Length)
						Using mem As New MemoryStream(byteArray, 0, byteArray.Length)
							pdfr = New PdfReader(mem)

							'Clean up
							mem.Close()
							br.Close()
							mem.Dispose()
							br.Dispose()
						End Using
					End Using
				End If

				'* Force garbage collection
				GC.Collect()

				'Return
				Return pdfr
			Catch ex As Exception
				' Each failure is counted here. The first failure prompts the user, the second
				' through fourth retry silently, and the fifth gives up, so the download is
				' attempted at most five times.
				Tries += 1
				If Tries >= MaxTries Then 'Give up
					Dim msg As String = String.Format("Error opening letter for editing. Record: {0} / Filename: {1} / Exception: {2}",
													  file.RecordID, file.FileName, ex.ToString)
					Logging.Log(msg)
					modGlobal.SendErrorReportEmail(msg, "InsurancePro Runtime Error", Nothing, Nothing, Nothing)
					MessageBox.Show("InsurancePro was unable to open the file for editing.  A blank letter has been provided for you in its place.")
					Exit Do
				ElseIf Tries = 1 Then 'Ask the user
					If MessageBox.Show("InsurancePro was unable to open the file for editing.  Would you like to continue to try to load the file?  This may take some time.", "File Download Error", MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.No Then
						Dim msg As String = String.Format("Error opening letter for editing, customer skipped additional tries. Record: {0} / Filename: {1} / Exception: {2}",
														  file.RecordID, file.FileName, ex.ToString)
						Logging.Log(msg)
						modGlobal.SendErrorReportEmail(msg, "InsurancePro Runtime Error", Nothing, Nothing, Nothing)
						Exit Do
					End If
				End If
			End Try
		Loop

		Return Nothing
	End Function

#End Region

#Region "Public Methods"
	''' <summary>
	''' Builds the pdf and saves it to the filename provided.
	''' </summary>
	''' <param name="filename"></param>
	''' <returns>true if successful</returns>
	Public Function Save(ByVal filename As String) As Boolean
		' Picks the highest id among non-deleted Document supplementals with OwnerType None and
		' this exact description. When no row matches, the -1 fallback is what the check below
		' treats as a missing template.
		Dim paymentReceiptPdfTemplateRecordId As Integer = ToInt32(SqlHelper.ExecuteScalar(ServerConfig.ConnectionString, CommandType.Text, "SELECT TOP 1 id FROM dbo.tblSupplementals WITH (NOLOCK) WHERE [Deleted] = 0 AND OwnerType = @OwnerType AND ObjectType = @ObjectType AND Description = @Description ORDER BY id DESC",
												 New SqlParameter("@OwnerType", Supplemental.OwnerTypes.None),
												 New SqlParameter("@ObjectType", Supplemental.ObjectTypes.Document),
												 New SqlParameter("@Description", "Payment Receipt PDF")), -1)
		If paymentReceiptPdfTemplateRecordId < 0 Then
			Dim Msg = "InsurancePro was unable to find the Payment Receipt PDF template."
			MessageBox.Show(Msg)
			Logging.Log(Msg)
			Return False
		End If

		Dim file As New Supplemental(paymentReceiptPdfTemplateRecordId)
		DataManager.LoadObject(file)

		Dim savePath As String = filename

		Dim pdfr As PdfReader = LoadFile(file)

		' FileMode.Create replaces any existing file at this path.
		Dim fs As New FileStream(savePath, FileMode.Create)
		Dim stamper As New PdfStamper(pdfr, fs)

		Dim formFields As AcroFields = stamper.AcroFields

		' Each name must match a form field in the template. In iTextSharp, a name missing from
		' the template leaves nothing filled and raises no error.
		formFields.SetField("ReceiptNumber", _PaymentReceipt.ReceiptNumber)
		' "g" gives the short date followed by the short time, formatted in the current culture.
		formFields.SetField("TransactionDate", String.Format("{0:g}", _PaymentReceipt.TransactionDate))
		formFields.SetField("PaymentType", _PaymentReceipt.Type)
		formFields.SetField("PayerName", _PaymentReceipt.PayerName)
		formFields.SetField("PayerAddress", _PaymentReceipt.Address)
		formFields.SetField("PolicyNumber", _PaymentReceipt.PolicyNumber)
		formFields.SetField("CompanyName", _PaymentReceipt.CompanyName)
		formFields.SetField("PaymentMethod", _PaymentReceipt.PaymentMethod)
		formFields.SetField("ReceivingAgent", _PaymentReceipt.ReceivingAgent)
		' "c" formats as currency in the current culture; for example, 12.5 becomes $12.50 under
		' en-US.
		formFields.SetField("AgencyFee", String.Format("{0:c}", _PaymentReceipt.AgencyFee))
		formFields.SetField("TotalPaymentExpected", String.Format("{0:c}", _PaymentReceipt.TotalPaymentExpected))
		formFields.SetField("LocationName", _PaymentReceipt.LocationName)
		formFields.SetField("LocationAddress", _PaymentReceipt.LocationAddress)
		formFields.SetField("LocationCityStateZip", _PaymentReceipt.LocationCityStateZip)
		formFields.SetField("LocationPhone", _PaymentReceipt.LocationPhone)
		formFields.SetField("LocationFax", _PaymentReceipt.LocationFax)

		' Flattening turns the filled fields into fixed page content, so the saved receipt no
		' longer has editable fields.
		stamper.FormFlattening = True

		' Close writes the finished PDF to the file stream.
		stamper.Close()

		' Finding the template is the only failure that returns False.
		Return True
	End Function
#End Region

End Class

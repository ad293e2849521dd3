' Drives one scan request from start to finished file: BeginScan checks the target name, performs
' one-time driver setup and shows frmScanSetup. It then either hands the chosen settings to the
' TWAIN or WIA class's ScanToPDF, or acquires pages itself through the form's Twain control. Pages
' acquired here are written to temporary BMP files. CompressAndSaveScan shrinks each one to
' whichever of TIFF, PNG or JPEG is smallest, and SaveScan merges them into a PDF or a multi-frame
' image. All state is Shared: the initialized flag, application name and testing-mode flag live
' across calls, and BeginScan clears testing mode before returning its result.
Option Explicit On
Option Strict On

Public Class Utility
  ''' <summary>
  ''' Colour depth shared by the TWAIN and WIA settings; BeginScan maps the form's black-and-white,
  ''' grayscale and color radio buttons onto it.
  ''' </summary>
  Public Enum PixelType
    BW
    Grayscale
    Color
  End Enum
  ''' <summary>
  ''' Set by Initialize so that driver registration and log setup happen on the first BeginScan
  ''' only.
  ''' </summary>
  Private Shared m_bInitialized As Boolean = False
  ''' <summary>
  ''' When true, SaveScan logs each page's size, resolution and format to debug.txt.
  ''' </summary>
  Private Shared m_bInTestingMode As Boolean = False
  Private Shared m_strApplicationName As String = String.Empty
  Public Shared Property ApplicationName() As String
    Set(ByVal value As String)
      m_strApplicationName = value
    End Set
    Get
      Return m_strApplicationName
    End Get
  End Property
  Public Shared Property InTestingMode() As Boolean
    Set(ByVal value As Boolean)
      m_bInTestingMode = value
    End Set
    Get
      Return m_bInTestingMode
    End Get
  End Property
  ''' <summary>
  ''' Registers the TWAIN component and configures its log. Logging is enabled only if Ctrl, Alt and
  ''' Shift are all held at that moment, and the log goes to TWAINlog.txt beside the executable.
  ''' </summary>
  Private Shared Sub Initialize(Optional ByVal strApplicationName As String = "")
    m_strApplicationName = strApplicationName
    TWAIN.Register()
    TWAIN.VSTwain1.IsLoggingEnabled = My.Computer.Keyboard.CtrlKeyDown AndAlso My.Computer.Keyboard.AltKeyDown AndAlso My.Computer.Keyboard.ShiftKeyDown
    TWAIN.VSTwain1.LogFilePath = IO.Path.Combine(My.Application.Info.DirectoryPath, "TWAINlog.txt")
    m_bInitialized = True
  End Sub
  ''' <summary>
  ''' Returns False for an empty file name, no attached sources, a cancelled dialog or scanner
  ''' choice, no returned pages, or a caught error; otherwise the result comes from the chosen scan
  ''' path.
  ''' </summary>
  Public Shared Function BeginScan(ByVal strFileName As String, Optional ByVal strApplicationName As String = "") As Boolean
    Dim bResult As Boolean
    If (strFileName.Length = 0) Then
      WriteToDebugFile("Scanning Failed: No File Name was specified.")
      Return False
    End If
    If Not m_bInitialized Then Initialize(strApplicationName)
    ' Testing mode stays on if already set, and is also enabled by holding Shift or by a
    ' testing.txt file in the application folder.
    m_bInTestingMode = (m_bInTestingMode OrElse My.Computer.Keyboard.ShiftKeyDown OrElse IO.File.Exists(IO.Path.Combine(My.Application.Info.DirectoryPath, "testing.txt")))
    ' A blank name keeps whatever name an earlier call stored.
    If Not String.IsNullOrEmpty(strApplicationName) Then
      m_strApplicationName = strApplicationName
    End If
    bResult = True
    Dim frm As New frmScanSetup()
    Try
      ' The form's Twain control lists sources before the dialog opens, so a machine with no
      ' devices gets a message and False without seeing the setup form.
      If frm.Twain.Sources.Count = 0 Then
        bResult = False
        MessageBox.Show("There are no scanning devices attached.", "Scanning Error: No Devices Found", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Exit Try
      End If
      frm.Twain.AppName = m_strApplicationName
      frm.ShowDialog()
      If frm.DialogResult = Windows.Forms.DialogResult.Cancel Then
        bResult = False
        Exit Try
      End If
      ' The IP-driver option delegates scanning to the TWAIN or WIA class; otherwise the Else
      ' branch acquires pages directly through the form's Twain control.
      If frm.rbUseIPDriver.Checked Then
        If frm.rbUsingTWAIN.Checked Then
          TWAIN.UseADF = frm.rbUsingADF.Checked
          TWAIN.UseDuplexer = frm.chkUsingDuplexer.Checked
          TWAIN.UseFlatBed = frm.rbUsingFlatbed.Checked
          TWAIN.InvertColors = frm.chkInvertColors.Checked
          TWAIN.ScanningMultiplePages = frm.chkHasMultiplePages.Checked
          ' Each trackbar step adds 50 dpi to a 100 dpi base, e.g. Value 2 gives 100 + 2 * 50 =
          ' 200 dpi.
          TWAIN.Resolution = 100 + frm.trkResolution.Value * 50
          If frm.rbBlackWhite.Checked Then
            TWAIN.PixelType = PixelType.BW
          ElseIf frm.rbGrayScale.Checked Then
            TWAIN.PixelType = PixelType.Grayscale
          Else
            TWAIN.PixelType = PixelType.Color
          End If
          bResult = TWAIN.ScanToPDF(strFileName)
        Else
          WIA.UseADF = frm.rbUsingADF.Checked
          WIA.UseDuplexer = frm.chkUsingDuplexer.Checked
          WIA.UseFlatBed = frm.rbUsingFlatbed.Checked
          WIA.InvertColors = frm.chkInvertColors.Checked
          WIA.ScanningMultiplePages = frm.chkHasMultiplePages.Checked
          WIA.Resolution = 100 + frm.trkResolution.Value * 50
          If frm.rbBlackWhite.Checked Then
            WIA.PixelType = PixelType.BW
          ElseIf frm.rbGrayScale.Checked Then
            WIA.PixelType = PixelType.Grayscale
          Else
            WIA.PixelType = PixelType.Color
          End If
          bResult = WIA.ScanToPDF(strFileName)
        End If
        ' StopDevice runs after either branch, including the WIA one.
        TWAIN.VSTwain1.StopDevice()
      Else
        Try
          frm.Twain.SelectScanner()
          ' Exit Try leaves only this inner Try; control then reaches the outer Finally, which
          ' still disposes the form.
          If frm.Twain.LastError.ReturnCode = DTI.ImageMan.Twain.ReturnCode.Cancel Then
            bResult = False
            Exit Try
          End If
          frm.Twain.MaxPages = -1
          frm.Twain.ShowIndicators = True
          frm.Twain.UserInterface = DTI.ImageMan.Twain.UserInterfaces.ShowAllControls
          Dim imgScan As Image = Nothing
          Dim acquiredImages As New List(Of String)
          ' ScanPage is called until it returns Nothing. Each page is saved as BMP to its own
          ' temporary file and disposed at once, so acquiredImages holds paths in scan order
          ' rather than bitmaps.
          imgScan = frm.Twain.ScanPage
          Do While imgScan IsNot Nothing
            acquiredImages.Add(IO.Path.GetTempFileName)
            imgScan.Save(acquiredImages((acquiredImages.Count - 1)), System.Drawing.Imaging.ImageFormat.Bmp)
            imgScan.Dispose()
            imgScan = frm.Twain.ScanPage
          Loop
          ' The source is closed before the files are processed, whether or not any page arrived.
          frm.Twain.CloseSource()
          If acquiredImages.Count > 0 Then
            bResult = True
            ' The saved-format setting is upper-cased, so pdf and PDF match alike; TIF and JPEG
            ' are accepted as aliases.
            Select Case My.Settings.SaveType.ToUpper
              Case "PDF"
                Utility.CompressAndSaveScan(strFileName, acquiredImages, "application/pdf")
              Case "TIFF", "TIF"
                Utility.CompressAndSaveScan(strFileName, acquiredImages, "image/tiff")
              Case "BMP"
                Utility.CompressAndSaveScan(strFileName, acquiredImages, "image/bmp")
              Case "GIF"
                Utility.CompressAndSaveScan(strFileName, acquiredImages, "image/gif")
              Case "JPG", "JPEG"
                Utility.CompressAndSaveScan(strFileName, acquiredImages, "image/jpg")
            End Select
          Else
            bResult = False
            MessageBox.Show("There were no images returned from the scanning device.", "Scanning Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
          End If
        Catch ex As Exception
          ' The error is logged in full and the source closed before the message is shown, so the
          ' device is not left open.
          Utility.WriteToDebugFile(ex.ToString)
          frm.Twain.CloseSource()
          bResult = False
          MessageBox.Show(ex.Message, "Scanning Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
      End If
    Finally
      ' Runs on every exit from the outer Try, including the early Exit Try paths.
      frm.Dispose()
      frm = Nothing
    End Try
    m_bInTestingMode = False
    Return bResult
  End Function
  Protected Friend Shared Function WriteToDebugFile(ByVal lineToWrite As String) As Boolean
    Try
      Dim FileName As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "debug.txt")
      ' Each entry is prefixed with a timestamp whose milliseconds are zero-padded to three digits
      ' (7 ms becomes 007) and is followed by a blank line. Any failure returns False instead of
      ' throwing, so logging never interrupts a scan.
      System.IO.File.AppendAllText(FileName, "(" & Now.ToString("MM/dd/yyyy HH:mm:ss") & "." & Now.Millisecond.ToString.PadLeft(3, "0"c) & ") " & lineToWrite & vbCrLf & vbCrLf)
      Return True
    Catch ex As Exception
      Return False
    End Try
  End Function
  ''' <summary>
  ''' Pages are compressed in place, then passed as the same list of paths to SaveScan.
  ''' </summary>
  Protected Friend Shared Sub CompressAndSaveScan(ByVal fileName As String, ByVal acquiredImages As List(Of String), Optional ByVal mimeType As String = "image/tiff")
    ' Attempt to compress each image from the source list of image files
    ' selecting the smallest file
    Try
      ' The Try wraps the whole loop, so one file that fails to compress stops compression of the
      ' rest. The error is logged and SaveScan still runs on the files as they are.
      For Each file As String In acquiredImages
        CompressToSmallestFile(file)
      Next
    Catch ex As System.Exception
      WriteToDebugFile(ex.ToString)
    End Try

    SaveScan(fileName, acquiredImages, mimeType)
  End Sub

  ''' <summary>
  ''' Re-encodes the image as TIFF, PNG and JPEG siblings, keeps the smallest and moves it over the
  ''' original path, so the file keeps its name but may change format. For example TIFF 900 KB, PNG
  ''' 400 KB and JPEG 500 KB keeps the PNG; ties keep the earlier format because the comparisons are
  ''' strict.
  ''' </summary>
  Protected Friend Shared Sub CompressToSmallestFile(ByVal fileName As String)
    Dim bmp As New Bitmap(fileName)
    Dim FI As IO.FileInfo = Nothing
    Dim FI_PNG As IO.FileInfo = Nothing
    Dim FI_JPG As IO.FileInfo = Nothing
    bmp.Save(fileName & ".tif", Imaging.ImageFormat.Tiff)
    FI = New IO.FileInfo(fileName & ".tif")

    bmp.Save(fileName & ".png", Imaging.ImageFormat.Png)
    FI_PNG = New IO.FileInfo(fileName & ".png")

    If FI_PNG.Length < FI.Length Then
      IO.File.Delete(FI.FullName)
      FI = FI_PNG
    Else
      IO.File.Delete(FI_PNG.FullName)
    End If

    bmp.Save(fileName & ".jpg", Imaging.ImageFormat.Jpeg)
    FI_JPG = New IO.FileInfo(fileName & ".jpg")

    If FI_JPG.Length < FI.Length Then
      IO.File.Delete(FI.FullName)
      FI = FI_JPG
    Else
      IO.File.Delete(FI_JPG.FullName)
    End If
    ' A Bitmap loaded from a file keeps that file open, so it must be disposed before the original
    ' is deleted and replaced.
    bmp.Dispose()
    bmp = Nothing

    IO.File.Delete(fileName)
    IO.File.Move(FI.FullName, fileName)
  End Sub

  ''' <summary>
  ''' Throws when the list is empty. Otherwise it writes every page into one output file and deletes
  ''' each temporary page file as it is consumed.
  ''' </summary>
  Protected Friend Shared Sub SaveScan(ByVal fileName As String, ByVal acquiredImages As List(Of String), Optional ByVal mimeType As String = "image/tiff")
    If acquiredImages.Count < 1 Then
      Throw New Exception("No images captured")
    Else
      If mimeType = "application/pdf" Then
        ' Use PdfSharp to save the scan
        Dim pdfDoc As PdfSharp.Pdf.PdfDocument = Nothing
        Dim pdfPage As PdfSharp.Pdf.PdfPage = Nothing
        Dim xPdfPage As PdfSharp.Drawing.XGraphics = Nothing
        Dim xPdfImage As PdfSharp.Drawing.XImage = Nothing
        Dim bmp As Bitmap
        ' Create a new PDF document
        pdfDoc = New PdfSharp.Pdf.PdfDocument
        ' This makes the PDF file smaller without loss of quality
        pdfDoc.Options.CompressContentStreams = True
        For Each imageFile As String In acquiredImages

          bmp = New Bitmap(imageFile)
          ' Page properties are logged only in testing mode, with GetImageFormat supplying a
          ' readable format name.
          If m_bInTestingMode Then
            WriteToDebugFile(String.Format("Adding image to {0} with these properties:" & vbCrLf _
                                           & "Dimensions:   W {1} x H {2} (Pixels)" & vbCrLf _
                                           & "Resolution:   H {3} x V {4}" & vbCrLf _
                                           & "Pixel Format: {5}" & vbCrLf _
                                           & "Raw Format:   {6} {7}", fileName, bmp.Width, bmp.Height, bmp.HorizontalResolution, bmp.VerticalResolution, bmp.PixelFormat.ToString, GetImageFormat(bmp.RawFormat), bmp.RawFormat.ToString))
          End If
          ' Create a new page
          pdfPage = pdfDoc.AddPage

          ' A page size is picked only when the pixel dimensions match exactly; e.g. 1700 x 2200
          ' is Letter, which is 8.5 x 11 inches at 200 dpi. Other sizes keep the default size of a
          ' new page.
          If (bmp.Height = 2800 AndAlso bmp.Width = 1700) Then
            pdfPage.Size = PdfSharp.PageSize.Legal
          End If

          If (bmp.Height = 2200 AndAlso bmp.Width = 1700) Then
            pdfPage.Size = PdfSharp.PageSize.Letter
          End If

          If (bmp.Height = 2339 AndAlso bmp.Width = 1654) Then
            pdfPage.Size = PdfSharp.PageSize.A4
          End If

          If (bmp.Height = 1654 AndAlso bmp.Width = 1165) Then
            pdfPage.Size = PdfSharp.PageSize.A5
          End If

          If (bmp.Height = 2100 AndAlso bmp.Width = 1450) Then
            pdfPage.Size = PdfSharp.PageSize.Executive
          End If

          xPdfPage = PdfSharp.Drawing.XGraphics.FromPdfPage(pdfPage)
          ' PDFsharp 6 takes the page image as PNG bytes rather than as a GDI+ image.
          Dim pngStream As New IO.MemoryStream() : bmp.Save(pngStream, Imaging.ImageFormat.Png)
          xPdfImage = PdfSharp.Drawing.XImage.FromStream(pngStream)
          ' The image is drawn at the top-left corner at its own size rather than stretched to fit
          ' the page.
          xPdfPage.DrawImage(xPdfImage, 0, 0)
          ' Dispose of objects used
          xPdfImage.Dispose()
          xPdfImage = Nothing
          xPdfPage.Dispose()
          xPdfPage = Nothing
          pdfPage.Close()
          bmp.Dispose()
          bmp = Nothing
          ' Delete the temp file that was used to create this page
          IO.File.Delete(imageFile)
        Next
        ' Save the PDF
        pdfDoc.Save(fileName)
        ' Close and dispose the PDF
        pdfDoc.Close()
        pdfDoc.Dispose()
      Else
        ' Non-PDF formats are written as one multi-frame image using the encoder found for the
        ' MIME type. The first page starts the file with MultiFrame, later pages are appended with
        ' FrameDimensionPage, and a final Flush completes it.
        Dim imgEncoder As Imaging.ImageCodecInfo = GetEncoderInfo(mimeType)
        Dim encoder As System.Drawing.Imaging.Encoder = System.Drawing.Imaging.Encoder.SaveFlag
        Dim encoderParms As New Imaging.EncoderParameters(1)
        Dim imgScan As Bitmap = Nothing
        Dim imgCurrent As Bitmap
        ' TIFF Specific
        For Each imageFile As String In acquiredImages
          imgCurrent = New Bitmap(imageFile)
          If imgScan Is Nothing Then
            ' Save the (potentially) first page of the Multi-Page TIFF
            imgScan = imgCurrent
            encoderParms.Param(0) = New Imaging.EncoderParameter(encoder, CLng(Imaging.EncoderValue.MultiFrame))
            imgScan.Save(fileName, imgEncoder, encoderParms)
          Else
            ' Save the (potentially) second+ page of the Multi-Page TIFF
            encoderParms.Param(0) = New Imaging.EncoderParameter(encoder, CLng(Imaging.EncoderValue.FrameDimensionPage))
            imgScan.SaveAdd(imgCurrent, encoderParms)
          End If
          imgCurrent.Dispose()
          imgCurrent = Nothing
          IO.File.Delete(imageFile)
        Next

        ' Complete the multi-page save
        encoderParms.Param(0) = New Imaging.EncoderParameter(encoder, CLng(Imaging.EncoderValue.Flush))
        imgScan.SaveAdd(encoderParms)
      End If
    End If
  End Sub

  ''' <summary>
  ''' Linear search for the installed GDI+ encoder whose MimeType equals the argument exactly;
  ''' returns Nothing when none matches.
  ''' </summary>
  Protected Friend Shared Function GetEncoderInfo(ByVal mimeType As String) As System.Drawing.Imaging.ImageCodecInfo
    Dim j As Integer
    Dim encoders As Imaging.ImageCodecInfo()
    encoders = System.Drawing.Imaging.ImageCodecInfo.GetImageEncoders()
    For j = 0 To encoders.Length - 1
      Dim imgEncoder As Imaging.ImageCodecInfo = encoders(j)
      If imgEncoder.MimeType = mimeType Then
        Return imgEncoder
      End If
    Next j
    Return Nothing
  End Function

  ''' <summary>
  ''' Maps a raw format to a label for the testing-mode log using ImageFormat.Equals, which compares
  ''' the formats' GUIDs; anything unmatched gives UNKNOWN.
  ''' </summary>
  Protected Friend Shared Function GetImageFormat(ByVal rawFormat As Imaging.ImageFormat) As Object
    If rawFormat.Equals(Imaging.ImageFormat.Bmp) Then
      Return "BMP"
    End If
    If rawFormat.Equals(Imaging.ImageFormat.Emf) Then
      Return "EMF"
    End If
    If rawFormat.Equals(Imaging.ImageFormat.Exif) Then
      Return "EXIF"
    End If
    If rawFormat.Equals(Imaging.ImageFormat.Gif) Then
      Return "GIF"
    End If
    If rawFormat.Equals(Imaging.ImageFormat.Icon) Then
      Return "ICON"
    End If
    If rawFormat.Equals(Imaging.ImageFormat.Jpeg) Then
      Return "JPG/JPEG"
    End If
    If rawFormat.Equals(Imaging.ImageFormat.MemoryBmp) Then
      Return "MEMORY BMP"
    End If
    If rawFormat.Equals(Imaging.ImageFormat.Png) Then
      Return "PNG"
    End If
    If rawFormat.Equals(Imaging.ImageFormat.Tiff) Then
      Return "TIF/TIFF"
    End If
    If rawFormat.Equals(Imaging.ImageFormat.Wmf) Then
      Return "WMF"
    End If
    Return "UNKNOWN"
  End Function

End Class

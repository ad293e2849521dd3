' Drives a TWAIN scanner through one shared VSTwain object and turns the pages it acquires into a
' PDF. Callers run Register first to create that object, then set the shared options (feeder,
' flatbed, duplex, pixel type, resolution, color inversion, multi-page) and call ScanToPDF.
' ScanToPDF starts the device and hands off to ScanFromADF or ScanFromFlatbed. Each of those opens
' the chosen source, runs DetectDeviceType and then SetCapabilities, writes each acquired image to
' a temporary BMP file and passes the file list to Utility.CompressAndSaveScan. Device errors are
' logged to the debug file and shown in a message box, and the caller gets False.
Imports System.IO
Imports DTI.ImageMan.Twain

''' <summary>
''' Every member is Shared, so all callers work on the same settings and the same device object.
''' VSTwain1 stays Nothing until Register runs, so any member that touches the device must be called
''' after Register.
''' </summary>
Public Class TWAIN
    ''' <summary>
    ''' The kind of hardware DetectDeviceType finds. SetCapabilities uses it to choose which feeder
    ''' settings to write.
    ''' </summary>
    Public Enum DeviceType
        Flatbed
        FlatbedWithADF
        ADF
    End Enum
    ''' <summary>
    ''' The single device object that every method here reads and configures.
    ''' </summary>
    Public Shared WithEvents VSTwain1 As Vintasoft.Twain.VSTwain

    ''' <summary>
    ''' When True, ScanToPDF takes the feeder path and never looks at UseFlatBed. On a
    ''' FlatbedWithADF device it also turns the feeder and auto-feed on.
    ''' </summary>
    Private Shared m_bUseADF As Boolean = False
    ''' <summary>
    ''' Read only when UseADF is False. If both flags are False, ScanToPDF starts the device, scans
    ''' nothing and returns False.
    ''' </summary>
    Private Shared m_bUseFlatBed As Boolean = False
    ''' <summary>
    ''' Applied only when the device reports a duplex mode other than DUP_NONE.
    ''' </summary>
    Private Shared m_bUseDuplexer As Boolean = False
    ''' <summary>
    ''' Affects only the flatbed path, where it adds the "first" wording and the loop that asks for
    ''' more pages.
    ''' </summary>
    Private Shared m_bScanningMultiplePages As Boolean = False
    ''' <summary>
    ''' Read by SetCapabilities: True selects VanillaMinBlack and False selects ChocolateMinWhite.
    ''' </summary>
    Private Shared m_bInvertColors As Boolean = False
    Private Shared m_ePixelType As Utility.PixelType = Utility.PixelType.BW
    ''' <summary>
    ''' Stays FlatbedWithADF until DetectDeviceType overwrites it. If the source reports neither a
    ''' feeder nor a flatbed, the previous value is kept.
    ''' </summary>
    Private Shared m_eScannerType As DeviceType = DeviceType.FlatbedWithADF
    ''' <summary>
    ''' The requested resolution. SetCapabilities sets inches as the unit first and falls back to
    ''' 100, 150 or 200 when the device does not list this value.
    ''' </summary>
    Private Shared m_iResolution As Integer = 200

    ''' <summary>
    ''' Must run before any other member that uses VSTwain1, because it is the only place that
    ''' object is created.
    ''' </summary>
    Public Shared Sub Register()

        Dim settings As Vintasoft.Twain.TwainGlobalSettings = New Vintasoft.Twain.TwainGlobalSettings()
        ' Registers the library licence in the global settings before the VSTwain object is
        ' constructed.
        settings.Register("Example Licensee Inc.", "licensee@company.example", "<VINTASOFT_REGISTRATION_KEY>")

        VSTwain1 = New Vintasoft.Twain.VSTwain()
        ' The name the application gives to the TWAIN sources.
        VSTwain1.AppProductName = Utility.ApplicationName
    End Sub
    ''' <summary>
    ''' This property and the ones below only read and write the fields. Nothing reaches the device
    ''' until SetCapabilities reads them during a scan.
    ''' </summary>
    Public Shared Property UseADF() As Boolean
        Get
            Return m_bUseADF
        End Get
        Set(ByVal Value As Boolean)
            m_bUseADF = Value
        End Set
    End Property
    Public Shared Property UseDuplexer() As Boolean
        Get
            Return m_bUseDuplexer
        End Get
        Set(ByVal Value As Boolean)
            m_bUseDuplexer = Value
        End Set
    End Property
    Public Shared Property UseFlatBed() As Boolean
        Get
            Return m_bUseFlatBed
        End Get
        Set(ByVal Value As Boolean)
            m_bUseFlatBed = Value
        End Set
    End Property
    Public Shared Property InvertColors() As Boolean
        Get
            Return m_bInvertColors
        End Get
        Set(ByVal Value As Boolean)
            m_bInvertColors = Value
        End Set
    End Property
    Public Shared Property PixelType() As Utility.PixelType
        Get
            Return m_ePixelType
        End Get
        Set(ByVal Value As Utility.PixelType)
            m_ePixelType = Value
        End Set
    End Property
    Public Shared Property Resolution() As Integer
        Get
            Return m_iResolution
        End Get
        Set(ByVal Value As Integer)
            m_iResolution = Value
        End Set
    End Property
    Public Shared Property ScannerType() As DeviceType
        Get
            Return m_eScannerType
        End Get
        Set(ByVal Value As DeviceType)
            m_eScannerType = Value
        End Set
    End Property
    Public Shared Property ScanningMultiplePages() As Boolean
        Get
            Return m_bScanningMultiplePages
        End Get
        Set(ByVal Value As Boolean)
            m_bScanningMultiplePages = Value
        End Set
    End Property
    ''' <summary>
    ''' Both scan paths call this after OpenDataSource, so the presence flags come from the open
    ''' source. The combined case is tested first. Otherwise a feeder-plus-flatbed device would be
    ''' caught by the feeder-only test and classed as ADF.
    ''' </summary>
    Private Shared Sub DetectDeviceType()
        If VSTwain1.FeederPresent AndAlso VSTwain1.FlatbedPresent Then
            ScannerType = DeviceType.FlatbedWithADF
            Return
        End If
        If VSTwain1.FeederPresent Then
            ScannerType = DeviceType.ADF
            Return
        End If
        If VSTwain1.FlatbedPresent Then
            ScannerType = DeviceType.Flatbed
            Return
        End If
    End Sub
    ''' <summary>
    ''' Returns True when the VSTwain object lists at least one TWAIN source. Zero sources gives
    ''' False.
    ''' </summary>
    Public Shared Function ScannerIsAttached() As Boolean
        If VSTwain1.SourcesCount > 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Each setting has its own Try, so a TwainException on one setting is logged and the rest are
    ''' still applied. Most blocks write a value only when GetCapUsageMode reports Set. Pixel type
    ''' comes before pixel flavor, and the unit of measure comes before resolution.
    ''' </summary>
    Private Shared Sub SetCapabilities()
        ' update IAutomaticBorderDetection capability
        Try
            ' Assigning Capability picks the capability that the later GetCapUsageMode, CapType,
            ' CapValue and SetCap calls act on. That is why each block starts by assigning it.
            VSTwain1.Capability = Vintasoft.Twain.CapabilityType.CapAutomaticBorderDetection
            If VSTwain1.GetCapUsageMode() = Vintasoft.Twain.DeviceCapabilityUsageMode.Set Then
                VSTwain1.CapType = Vintasoft.Twain.CapType.OneValue
                VSTwain1.CapValue = False
                VSTwain1.SetCap()
            End If
        Catch err As Vintasoft.Twain.TwainException
            Utility.WriteToDebugFile("Setting the IAutomaticBorderDetection capability is not supported on this device." & vbCrLf & err.ToString)
        End Try

        ' update IAutomaticDeskew capability
        Try
            VSTwain1.Capability = Vintasoft.Twain.CapabilityType.CapAutomaticDeskew
            If VSTwain1.GetCapUsageMode() = Vintasoft.Twain.DeviceCapabilityUsageMode.Set Then
                VSTwain1.CapType = Vintasoft.Twain.CapType.OneValue
                VSTwain1.CapValue = True
                VSTwain1.SetCap()
            End If
        Catch err As Vintasoft.Twain.TwainException
            Utility.WriteToDebugFile("Setting the IAutomaticDeskew capability is not supported on this device." & vbCrLf & err.ToString)
        End Try

        ' Set auto size to false
        Try
            VSTwain1.Capability = Vintasoft.Twain.CapabilityType.CapAutoSize
            If VSTwain1.GetCapUsageMode() = Vintasoft.Twain.DeviceCapabilityUsageMode.Set Then
                VSTwain1.AutoSize = Vintasoft.Twain.AutoSize.None
            End If
        Catch err As Vintasoft.Twain.TwainException
            Utility.WriteToDebugFile("Setting the AutoSize capability is not supported on this device." & vbCrLf & err.ToString)
        End Try

        ' Set auto bright to true
        Try
            VSTwain1.Capability = Vintasoft.Twain.CapabilityType.CapAutoBright
            If VSTwain1.GetCapUsageMode() = Vintasoft.Twain.DeviceCapabilityUsageMode.Set Then
                VSTwain1.AutoBright = True
            End If
        Catch err As Vintasoft.Twain.TwainException
            Utility.WriteToDebugFile("Setting the IAutoBright capability is not supported on this device." & vbCrLf & err.ToString)
        End Try

        ' Set pixel type
        Try
            VSTwain1.Capability = Vintasoft.Twain.CapabilityType.CapIPixelType
            If VSTwain1.GetCapUsageMode() = Vintasoft.Twain.DeviceCapabilityUsageMode.Set Then
                ' A Utility.PixelType value outside these three cases writes nothing, and the
                ' device keeps its current pixel type.
                Select Case PixelType
                    Case Utility.PixelType.BW
                        VSTwain1.PixelType = Vintasoft.Twain.PixelType.BW
                    Case Utility.PixelType.Grayscale
                        VSTwain1.PixelType = Vintasoft.Twain.PixelType.Grayscale
                    Case Utility.PixelType.Color
                        ' The application's Color setting maps to the device's RGB type.
                        VSTwain1.PixelType = Vintasoft.Twain.PixelType.RGB
                End Select
            End If
        Catch err As Vintasoft.Twain.TwainException
            Utility.WriteToDebugFile("Setting the PixelType capability is not supported on this device." & vbCrLf & err.ToString)
        End Try

        ' Set pixel flavor
        Try
            VSTwain1.Capability = Vintasoft.Twain.CapabilityType.CapIPixelFlavor
            If VSTwain1.GetCapUsageMode() = Vintasoft.Twain.DeviceCapabilityUsageMode.Set Then
                If InvertColors Then
                    VSTwain1.PixelFlavor = Vintasoft.Twain.PixelFlavor.VanillaMinBlack
                Else
                    VSTwain1.PixelFlavor = Vintasoft.Twain.PixelFlavor.ChocolateMinWhite
                End If
            End If
        Catch err As Vintasoft.Twain.TwainException
            Utility.WriteToDebugFile("Setting the PixelFlavor capability is not supported on this device." & vbCrLf & err.ToString)
        End Try

        ' Set unit of measure to inches
        Try
            ' This is written without a usage-mode check. A device that rejects it lands in the
            ' Catch below.
            VSTwain1.UnitOfMeasure = Vintasoft.Twain.UnitOfMeasure.Inches

        Catch err As Vintasoft.Twain.TwainException
            Utility.WriteToDebugFile("Setting the UnitOfMeasure capability is not supported on this device." & vbCrLf & err.ToString)
        End Try

        ' Set resolution
        Try
            ' Example: with Resolution 300 and a device list of {100, 200, 600}, 300 is missing,
            ' so 100 is used. With a list of {75, 300} and Resolution 200, none of 200, 100, 150
            ' or 200 is listed, so the device resolution is left unchanged. An empty list writes
            ' the requested value directly.
            Dim resolutions() As Integer = VSTwain1.GetResolutions()
            If resolutions.Length = 0 Then
                VSTwain1.Resolution = Resolution
            Else
                If Array.IndexOf(resolutions, Resolution) <> -1 Then
                    VSTwain1.Resolution = Resolution
                Else
                    If Array.IndexOf(resolutions, 100) <> -1 Then
                        VSTwain1.Resolution = 100
                    Else
                        If Array.IndexOf(resolutions, 150) <> -1 Then
                            VSTwain1.Resolution = 150
                        Else
                            If Array.IndexOf(resolutions, 200) <> -1 Then
                                VSTwain1.Resolution = 200
                            End If
                        End If
                    End If
                End If
            End If
        Catch err As Vintasoft.Twain.TwainException
            Utility.WriteToDebugFile("Setting the Resolution capability is not supported on this device." & vbCrLf & err.ToString)
        End Try

        ' Set duplex scanning if available
        If VSTwain1.Duplex <> Vintasoft.Twain.DuplexMode.DUP_NONE Then
            Try
                If UseDuplexer = True Then
                    VSTwain1.DuplexEnabled = True
                Else
                    VSTwain1.DuplexEnabled = False
                End If
            Catch err As Vintasoft.Twain.TwainException
                Utility.WriteToDebugFile("Setting the DuplexEnabled capability is not supported on this device." & vbCrLf & err.ToString)
            End Try
        End If


        ' Flatbed writes no feeder settings. ADF turns on auto-feed whatever UseADF says.
        ' FlatbedWithADF turns the feeder and auto-feed on or off together, following UseADF.
        Select Case ScannerType
            Case DeviceType.Flatbed

            Case DeviceType.ADF
                Try
                    VSTwain1.Capability = Vintasoft.Twain.CapabilityType.CapAutoFeed
                    If VSTwain1.GetCapUsageMode() = Vintasoft.Twain.DeviceCapabilityUsageMode.Set Then
                        VSTwain1.AutoFeed = True
                    End If
                Catch err As Vintasoft.Twain.TwainException
                    Utility.WriteToDebugFile("Setting the AutoFeed capability is not supported on this device." & vbCrLf & err.ToString)
                End Try
            Case DeviceType.FlatbedWithADF
                If UseADF Then
                    Try
                        VSTwain1.Capability = Vintasoft.Twain.CapabilityType.CapFeederEnabled
                        If VSTwain1.GetCapUsageMode() = Vintasoft.Twain.DeviceCapabilityUsageMode.Set Then
                            VSTwain1.FeederEnabled = True
                        End If
                    Catch err As Vintasoft.Twain.TwainException
                        Utility.WriteToDebugFile("Setting the FeederEnabled capability is not supported on this device." & vbCrLf & err.ToString)
                    End Try

                    Try
                        VSTwain1.Capability = Vintasoft.Twain.CapabilityType.CapAutoFeed
                        If VSTwain1.GetCapUsageMode() = Vintasoft.Twain.DeviceCapabilityUsageMode.Set Then
                            VSTwain1.AutoFeed = True
                        End If
                    Catch err As Vintasoft.Twain.TwainException
                        Utility.WriteToDebugFile("Setting the AutoFeed capability is not supported on this device." & vbCrLf & err.ToString)
                    End Try
                Else
                    Try
                        VSTwain1.Capability = Vintasoft.Twain.CapabilityType.CapFeederEnabled
                        If VSTwain1.GetCapUsageMode() = Vintasoft.Twain.DeviceCapabilityUsageMode.Set Then
                            VSTwain1.FeederEnabled = False
                        End If
                    Catch err As Vintasoft.Twain.TwainException
                        Utility.WriteToDebugFile("Setting the FeederEnabled capability is not supported on this device." & vbCrLf & err.ToString)
                    End Try

                    Try
                        VSTwain1.Capability = Vintasoft.Twain.CapabilityType.CapAutoFeed
                        If VSTwain1.GetCapUsageMode() = Vintasoft.Twain.DeviceCapabilityUsageMode.Set Then
                            VSTwain1.AutoFeed = False
                        End If
                    Catch err As Vintasoft.Twain.TwainException
                        Utility.WriteToDebugFile("Setting the AutoFeed capability is not supported on this device." & vbCrLf & err.ToString)
                    End Try

                End If
        End Select
    End Sub
    ''' <summary>
    ''' Returns True only when the chosen path completes. In multi-page flatbed mode the result
    ''' comes from the first scan alone, because later calls' results are not kept.
    ''' </summary>
    Public Shared Function ScanToPDF(ByVal strFileName As String) As Boolean
        ScanToPDF = False
        Try
            VSTwain1.StartDevice()
            ' The feeder path takes priority and returns at once, so the flatbed prompts are never
            ' shown when UseADF is True.
            If UseADF Then
                'Scan from ADF
                ScanToPDF = ScanFromADF(strFileName)
                Exit Function
            End If

            If UseFlatBed Then
                'Scan from Flatbed
                System.Windows.Forms.MessageBox.Show("Place the " & IIf(ScanningMultiplePages = True, "first ", String.Empty) & "document on the scanning device then click OK to start scanning." _
                                              , "Waiting for Document", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
                ScanToPDF = ScanFromFlatbed(strFileName)
                If ScanningMultiplePages Then
                    Dim boolDoneScanning As Boolean = False
                    Do Until boolDoneScanning
                        If System.Windows.Forms.MessageBox.Show("Do you have any more pages to append to this document?" _
                                                     , "Multi-page Flatbed Scanning", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                            System.Windows.Forms.MessageBox.Show("Place the next document on the scanning device then click OK to continue." _
                                                             , "Waiting for Next Document", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
                            ' Passing False skips the source selection dialog, so later pages use
                            ' the source chosen for the first page.
                            ScanFromFlatbed(strFileName, False)
                        Else
                            boolDoneScanning = True
                        End If
                    Loop
                End If
            End If
        Catch err As Vintasoft.Twain.TwainException
            ' Catches TwainException from StartDevice and from either scan path. Other exception
            ' types are not caught here and reach the caller.
            Utility.WriteToDebugFile(err.ToString())
            System.Windows.Forms.MessageBox.Show(err.Message, "Scanning Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
            ScanToPDF = False
        End Try
    End Function
    ''' <summary>
    ''' Shows the source selection dialog unless bShowSelectDevice is False. Cancelling it returns
    ''' False before any source is opened. Images are acquired one per AcquireModal call, saved as
    ''' BMP temp files, then combined into one document.
    ''' </summary>
    Private Shared Function ScanFromADF(ByVal strFileName As String, Optional ByVal bShowSelectDevice As Boolean = True) As Boolean
        If bShowSelectDevice Then
            If VSTwain1.SelectSource() = False Then
                Return False
            End If
        End If

        Dim websImageFileNames As New List(Of String)

        With VSTwain1
            ' hide the user interface.
            .ShowUI = False
            ' make sure the user interface is dispayed modally.
            .ModalUI = True
            .DisableAfterAcquire = True
            .TransferMode = Vintasoft.Twain.TransferMode.Native
            ' set max count of the images that will be acquired.
            .MaxImages = 1
            .AutoCleanBuffer = True
            ' Open the data source.
            .OpenDataSource()
            ' These run after OpenDataSource so the device type and capabilities are read from,
            ' and written to, the open source.
            DetectDeviceType()
            SetCapabilities()
            ' In TWAIN, -1 means the application accepts as many pages as the feeder supplies.
            .XferCount = -1
            .PdfDocumentInfo.Author = Utility.ApplicationName
            .PdfDocumentInfo.Creator = String.Format("VintaSoftTWAIN.NET v{0}", VSTwain1.Version)
            .PdfImageCompression = Vintasoft.Twain.PdfImageCompression.Auto
            .PdfMultiPage = True

            ' If the feeder is empty, nothing is acquired. CompressAndSaveScan then gets an empty
            ' list, and the method still returns True unless that call throws.
            If .FeederLoaded Then
                While .AcquireModal() = True

                    Try
                        ' Save the image in a temp file.
                        websImageFileNames.Add(Path.GetTempFileName())
                        Dim fs As New FileStream(websImageFileNames(websImageFileNames.Count - 1), FileMode.Open, FileAccess.ReadWrite, FileShare.Read)
                        .SaveImageToStream(0, fs, Vintasoft.Twain.ImageFileFormat.Bmp)
                        fs.Close()

                    Catch err As Vintasoft.Twain.TwainException
                        Utility.WriteToDebugFile(err.ToString())
                        System.Windows.Forms.MessageBox.Show(err.Message, "Scanning Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
                        ' A failure on any page ends the scan with False, and no document is
                        ' written for the pages already saved.
                        Return False
                    End Try
                End While
            End If
        End With

        ' Catches every exception type, so any failure while building the document is logged,
        ' shown and reported as False.
        Try
            'Create the document.
            Utility.CompressAndSaveScan(strFileName, websImageFileNames, "application/pdf")

        Catch exp As Exception
            Utility.WriteToDebugFile(exp.ToString())
            System.Windows.Forms.MessageBox.Show(exp.Message, "Scanning Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
            Return False

        End Try

        Return True
    End Function
    ''' <summary>
    ''' Follows the same steps as ScanFromADF, except ModalUI is not set, XferCount is 1 and there
    ''' is no FeederLoaded check. ScanToPDF calls it again with bShowSelectDevice False for each
    ''' extra page.
    ''' </summary>
    Private Shared Function ScanFromFlatbed(ByVal strFileName As String, Optional ByVal bShowSelectDevice As Boolean = True) As Boolean
        If bShowSelectDevice Then
            If VSTwain1.SelectSource() = False Then
                Return False
            End If
        End If

        Dim websImageFileNames As New List(Of String)

        With VSTwain1
            ' hide the user interface.
            .ShowUI = False
            .DisableAfterAcquire = True
            .TransferMode = Vintasoft.Twain.TransferMode.Native
            ' set max count of the images that will be acquired.
            .MaxImages = 1
            .AutoCleanBuffer = True
            ' Open the data source.
            .OpenDataSource()
            DetectDeviceType()
            SetCapabilities()
            ' Asks the source for a single page per acquisition, which suits one sheet on the
            ' glass.
            .XferCount = 1
            .PdfDocumentInfo.Author = Utility.ApplicationName
            .PdfDocumentInfo.Creator = String.Format("VintaSoftTWAIN.NET v{0}", VSTwain1.Version)
            .PdfImageCompression = Vintasoft.Twain.PdfImageCompression.Auto
            .PdfMultiPage = True

            ' Keeps saving images for as long as AcquireModal reports that one was acquired.
            While .AcquireModal() = True
                Try
                    ' Save the image in a temp file.
                    websImageFileNames.Add(Path.GetTempFileName())
                    Dim fs As New FileStream(websImageFileNames(websImageFileNames.Count - 1), FileMode.Open, FileAccess.ReadWrite, FileShare.Read)
                    .SaveImageToStream(0, fs, Vintasoft.Twain.ImageFileFormat.Bmp)
                    fs.Close()

                Catch err As Vintasoft.Twain.TwainException
                    Utility.WriteToDebugFile(err.ToString())
                    System.Windows.Forms.MessageBox.Show(err.Message, "Scanning Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
                    ' A failed save stops the flatbed scan at once with False, and no document is
                    ' created.
                    Return False
                End Try
            End While
        End With

        Try
            'Create the document.
            Utility.CompressAndSaveScan(strFileName, websImageFileNames, "application/pdf")

        Catch exp As Exception
            ' Any error from CompressAndSaveScan is logged and shown here, and the method returns
            ' False.
            Utility.WriteToDebugFile(exp.ToString())
            System.Windows.Forms.MessageBox.Show(exp.Message, "Scanning Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
            Return False

        End Try

        Return True
    End Function
End Class

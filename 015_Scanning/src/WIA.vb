' Holds the shared settings and helpers for scanning through Windows Image Acquisition.
' Utility.BeginScan assigns the feeder, duplexer, flatbed, color, page and resolution properties
' before calling WIA.ScanToPDF. Every field is Shared, so values persist between scans and across
' callers until they are set again. SelectScanner chooses a device through the WIA CommonDialog
' and keeps it in m_oScanner, and COM failures are turned into user messages through
' WIACOMErrorCode and GetErrorMessage. The enums name WIA property IDs and flag values, which
' FlagIsSet tests bit by bit.
Option Explicit On
Option Strict On

Public Class WIA
  ''' <summary>
  ''' Device property IDs for the paper-handling capabilities and the current readiness status.
  ''' </summary>
  Public Enum WiaDevicePropertyIDs
    DocumentHandlingCapabilities = 3086
    DocumentHandlingStatus = 3087
  End Enum
  Public Enum DocumentHandlingCapabilities
    FeederDocumentDetectionPresent = 0
    FlatbedDocumentDetectionPresent = 0
    DocumentDetectionByScanOnly = 0
    DuplexerInstalled = 0
    FeederInstalled = 0
    FlatbedInstalled = 0
  End Enum
  ''' <summary>
  ''' Bit flags, so several may be set at once. FlatbedReady takes the value after 1, which is 2,
  ''' giving six distinct bits from 1 through 32.
  ''' </summary>
  Public Enum DocumentHandlingStatus
    FeederReady = 1
    FlatbedReady
    DuplexerReady = 4
    FlatbedCoverUp = 8
    PathCoverUp = 16
    PaperJam = 32
  End Enum
  Public Enum CurrentIntent
    NONE = 0
    ImageTypeColor = 1
    ImageTypeGrayscale = 2
    ImageTypeText = 4
    ''' <summary>
    ''' 15 covers the four low bits, so an And with it isolates the image-type part of an intent
    ''' value.
    ''' </summary>
    ImageTypeMask = 15

    MinimizeSize = 65536
    MaximizeQuality = &H20000
    SizeMask = &H40000
    BestPreview = &HF0000
  End Enum
  Public Enum PhotometricInterpretation
    White_Is_0_Black_Is_1 = 0
    White_Is_1_Black_Is_0 = 1
  End Enum
  Public Enum PixelFlavor
    Vanilla = 0
    Chocolate = 1
  End Enum
  Public Enum WiaItemPropertyIDs
    CurrentIntent = 6146

    HorizontalExtent = 6151
    VerticalExtent = 6152
    ''' <summary>
    ''' The _XP names share IDs 6147 and 6148 with the plain names, so either spelling yields the
    ''' same property.
    ''' </summary>
    HorizontalResolutionDPI_XP = 6147
    VerticalResolutionDPI_XP = 6148
    HorizontalResolutionDPI = 6147
    VerticalResolutionDPI = 6148
    HorizontalStartPosition = 6149
    VerticalStartPosition = 6150

    PhotometricInterpretation = 6153
    PixelFlavor = 6153
  End Enum

  ''' <summary>
  ''' Values are COM HRESULTs; SelectScanner casts COMException.ErrorCode to this type so that
  ''' GetErrorMessage can pick a message.
  ''' </summary>
  Public Enum WIACOMErrorCode
    ' An unknown error has occurred with the Windows Image Acquisition (WIA) device.
    WIA_ERROR_GENERAL_ERROR = &H80210001
    ' There is a paper jam in the scanner's document feeder.
    WIA_ERROR_PAPER_JAM = &H80210002
    ' The user requested a scan and there are no documents left in the document feeder.
    WIA_ERROR_PAPER_EMPTY = &H80210003
    ' There is an unspecified problem with the scanner's document feeder.
    WIA_ERROR_PAPER_PROBLEM = &H80210004
    ' The WIA device is not online.
    WIA_ERROR_OFFLINE = &H80210005
    ' The WIA device is busy.
    WIA_ERROR_BUSY = &H80210006
    ' The WIA device is warming up.
    WIA_ERROR_WARMING_UP = &H80210007
    ' An unspecified error has occurred with the WIA device that requires user intervention.
    WIA_ERROR_USER_INTERVENTION = &H80210008
    ' The WIA device was deleted. It can no longer be accessed.
    WIA_ERROR_ITEM_DELETED = &H80210009
    ' An unspecified error occurred during an attempted communication with the WIA
    ' device.
    WIA_ERROR_DEVICE_COMMUNICATION = &H8021000A
    ' The device does not support this command.
    WIA_ERROR_INVALID_COMMAND = &H8021000B
    ' There is an incorrect setting on the WIA device.
    WIA_ERROR_INCORRECT_HARDWARE_SETTING = &H8021000C
    ' The scanner head is locked.
    WIA_ERROR_DEVICE_LOCKED = &H8021000D
    ' The device driver threw an exception.
    WIA_ERROR_EXCEPTION_IN_DRIVER = &H8021000E
    ' The response from the driver is invalid.
    WIA_ERROR_INVALID_DRIVER_RESPONSE = &H8021000F
  End Enum

  '-----private member variables------------------
  Private Shared m_bUseADF As Boolean = False
  Private Shared m_bUseFlatBed As Boolean = False
  Private Shared m_bUseDuplexer As Boolean = False
  Private Shared m_bScanningMultiplePages As Boolean = False
  Private Shared m_bInvertColors As Boolean = False
  ''' <summary>
  ''' Resolution defaults to 200 dpi and pixel type to black and white until Utility.BeginScan
  ''' assigns them.
  ''' </summary>
  Private Shared m_iResolution As Integer = 200
  Private Shared m_ePixelType As Utility.PixelType = Utility.PixelType.BW
  Private Shared m_bDuplexerReady As Boolean = False
  Private Shared m_bFeederReady As Boolean = False
  Private Shared m_bFlatbedReady As Boolean = False
  Private Shared m_bIntentSet As Boolean = False
  Private Shared m_bPromptUserForPages As Boolean = False
  '-----WIA objects------------------
  Private Shared WithEvents m_oScanner As Global.WIA.Device = Nothing

  Public Shared Property UseADF() As Boolean
    Set(ByVal value As Boolean)
      m_bUseADF = value
    End Set
    Get
      Return m_bUseADF
    End Get
  End Property
  Public Shared Property UseDuplexer() As Boolean
    Set(ByVal value As Boolean)
      m_bUseDuplexer = value
    End Set
    Get
      Return m_bUseDuplexer
    End Get
  End Property
  Public Shared Property UseFlatBed() As Boolean
    Set(ByVal value As Boolean)
      m_bUseFlatBed = value
    End Set
    Get
      Return m_bUseFlatBed
    End Get
  End Property
  Public Shared Property InvertColors() As Boolean
    Set(ByVal value As Boolean)
      m_bInvertColors = value
    End Set
    Get
      Return m_bInvertColors
    End Get
  End Property
  Public Shared Property PixelType() As Utility.PixelType
    Set(ByVal value As Utility.PixelType)
      m_ePixelType = value
    End Set
    Get
      Return m_ePixelType
    End Get
  End Property
  Public Shared Property Resolution() As Integer
    Set(ByVal value As Integer)
      m_iResolution = value
    End Set
    Get
      Return m_iResolution
    End Get
  End Property
  Public Shared Property ScanningMultiplePages() As Boolean
    Set(ByVal value As Boolean)
      m_bScanningMultiplePages = value
    End Set
    Get
      Return m_bScanningMultiplePages
    End Get
  End Property
  ''' <summary>
  ''' True when the device manager lists any WIA device; the count is not filtered by device type.
  ''' </summary>
  Public Shared Function ScannerIsAttached() As Boolean
    Dim oDeviceManager As New Global.WIA.DeviceManager()
    If oDeviceManager.DeviceInfos.Count > 0 Then
      oDeviceManager = Nothing
      Return True
    Else
      oDeviceManager = Nothing
      Return False
    End If
  End Function
  Public Shared Sub SelectScanner(Optional ByVal bShowUI As Boolean = True)
    Dim dlg As Global.WIA.CommonDialog = Nothing
    Try
      dlg = New Global.WIA.CommonDialog()
      ' With the UI flag the select dialog always appears and replaces the stored device. Without
      ' it, a device is chosen only when none is stored, and the dialog may pick a sole device
      ' without asking. CancelError False makes a cancelled dialog return Nothing instead of
      ' raising.
      If bShowUI Then
        'Show WIA Select Device dialog
        m_oScanner = dlg.ShowSelectDevice(Global.WIA.WiaDeviceType.ScannerDeviceType, True, False)
      Else
        If m_oScanner Is Nothing Then
          m_oScanner = dlg.ShowSelectDevice(Global.WIA.WiaDeviceType.ScannerDeviceType, False, False)
        End If
      End If
    Catch ex As System.Runtime.InteropServices.COMException
      Utility.WriteToDebugFile(ex.ToString)
      ' That error code gets a Retry/Cancel prompt; Retry calls SelectScanner again with the same
      ' flag, so the user can attach a device and try repeatedly until choosing Cancel.
      If ex.ErrorCode = CInt(-2145320939) Then
        If MessageBox.Show("There are no scanning devices attached.", "Scanning Error: No Devices Found", MessageBoxButtons.RetryCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Retry Then
          SelectScanner(bShowUI)
        End If
      Else
        ' Any other COM code is mapped to a readable message, and GetErrorMessage shows unlisted
        ' codes in hex.
        MessageBox.Show(GetErrorMessage(CType(ex.ErrorCode, WIACOMErrorCode)), "Scanning Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End If
    Catch ex As Exception
      Utility.WriteToDebugFile(ex.ToString)
      MessageBox.Show(ex.Message, "An error has occurred..", MessageBoxButtons.OK, MessageBoxIcon.Error)
    Finally
      dlg = Nothing
    End Try
  End Sub

  ''' <summary>
  ''' Averages red, green and blue with integer division, e.g. (255, 0, 0) gives 85. CInt widens the
  ''' first byte so the sum, up to 765, is computed as Integer. The bitmap is loaded from the file
  ''' and altered in memory only, and the caller owns the result and must dispose it.
  ''' </summary>
  Public Shared Function ConvertToGrayscale(ByVal strImageFile As String) As Bitmap
    Dim b As New Bitmap(strImageFile)
    Dim x As Integer
    Dim y As Integer
    Dim gs As Integer

    For x = 0 To b.Width - 1
      For y = 0 To b.Height - 1

        gs = (CInt(b.GetPixel(x, y).R) + b.GetPixel(x, y).G + b.GetPixel(x, y).B) \ 3

        ' Set the new pixel value
        b.SetPixel(x, y, Color.FromArgb(gs, gs, gs))
      Next
    Next

    Return b
  End Function
  ''' <summary>
  ''' True when every bit of FlagValue is already in FlagSet. For example, FlagSet 5 with FlagValue
  ''' 4 gives 5 Or 4 = 5, so True, while FlagValue 8 gives 13, so False. A zero FlagValue returns
  ''' False because it would otherwise always match.
  ''' </summary>
  Private Shared Function FlagIsSet(ByVal FlagSet As Integer, ByVal FlagValue As Integer) As Boolean
    If FlagValue = 0 Then
      Return False
    Else
      Return (FlagSet = (FlagSet Or FlagValue))
    End If
  End Function
  Private Shared Function GetErrorMessage(ByVal ErrorCode As WIACOMErrorCode) As String
    Select Case (ErrorCode)
      Case WIACOMErrorCode.WIA_ERROR_BUSY
        Return "The WIA device is busy."
      Case WIACOMErrorCode.WIA_ERROR_DEVICE_COMMUNICATION
        Return "An unspecified error occurred during an attempted communication with " & "the WIA device."
      Case WIACOMErrorCode.WIA_ERROR_DEVICE_LOCKED
        Return "The scanner head is locked."
      Case WIACOMErrorCode.WIA_ERROR_EXCEPTION_IN_DRIVER
        Return "The device driver threw an exception. Please update your device drivers. " & "If they are already updated, please reinstall the drivers."
      Case WIACOMErrorCode.WIA_ERROR_GENERAL_ERROR
        Return "An unknown error has occurred with the Windows Image Acquisition (WIA) " & _
                        "device."
      Case WIACOMErrorCode.WIA_ERROR_INCORRECT_HARDWARE_SETTING
        Return "There is an incorrect setting on the WIA device."
      Case WIACOMErrorCode.WIA_ERROR_INVALID_COMMAND
        Return "The device does not support this command."
      Case WIACOMErrorCode.WIA_ERROR_INVALID_DRIVER_RESPONSE
        Return "The response from the driver is invalid. Please update your device drivers."
      Case WIACOMErrorCode.WIA_ERROR_ITEM_DELETED
        Return "The WIA device was deleted. It can no longer be accessed."
      Case WIACOMErrorCode.WIA_ERROR_OFFLINE
        Return "The WIA device is not online."
      Case WIACOMErrorCode.WIA_ERROR_PAPER_EMPTY
        Return "The user requested a scan and there are no documents left in the document " & "feeder."
      Case WIACOMErrorCode.WIA_ERROR_PAPER_JAM
        Return "Paper is jammed in the scanner's document feeder."
      Case WIACOMErrorCode.WIA_ERROR_PAPER_PROBLEM
        Return "An unspecified problem occurred with the scanner's document feeder."
      Case WIACOMErrorCode.WIA_ERROR_USER_INTERVENTION
        Return "An unspecified error has occurred with the WIA device that requires user" & " intervention. The user should ensure that the device is turned on, online, and any cables are properly connected."
      Case WIACOMErrorCode.WIA_ERROR_WARMING_UP
        Return "The WIA device is warming up."
      Case Else
        ' {0:X} formats the enum's underlying value as hex, so an unlisted code such as &H80210010
        ' shows as 0x80210010.
        Return String.Format("Unknown error. (0x{0:X})", ErrorCode)
    End Select
  End Function
End Class

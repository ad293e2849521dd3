' Stand-in for Vintasoft.Twain (VSTwain): a TWAIN source with a feeder and a flatbed whose pages come from ScannerFolder; settings are kept but do not change the images.
Namespace Vintasoft.Twain

    Public Enum AutoSize
        None
    End Enum
    Public Enum CapType
        OneValue
    End Enum
    Public Enum CapabilityType
        CapAutoBright
        CapAutoFeed
        CapAutoSize
        CapAutomaticBorderDetection
        CapAutomaticDeskew
        CapFeederEnabled
        CapIPixelFlavor
        CapIPixelType
    End Enum
    Public Enum DeviceCapabilityUsageMode
        [Set]
    End Enum
    Public Enum DuplexMode
        DUP_NONE
    End Enum
    Public Enum ImageFileFormat
        Bmp
    End Enum
    Public Enum PdfImageCompression
        Auto
    End Enum
    Public Enum PixelFlavor
        ChocolateMinWhite
        VanillaMinBlack
    End Enum
    Public Enum PixelType
        BW
        Grayscale
        RGB
    End Enum
    Public Enum TransferMode
        Native
    End Enum
    Public Enum UnitOfMeasure
        Inches
    End Enum

    Public Class TwainException
        Inherits Exception
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    ''' <summary>Registration of the library; the stand-in has no licence of its own and keeps nothing.</summary>
    Public Class TwainGlobalSettings
        Public Sub Register(ByVal userName As String, ByVal userEmail As String, ByVal registrationCode As String)
        End Sub
    End Class

    Public Class PdfDocumentInformation
        Public Property Author As String
        Public Property Creator As String
    End Class

    Public Class VSTwain

        Private m_Pages As New List(Of String)
        Private m_NextPage As Integer
        Private m_Acquired As Integer
        Private m_Image As Bitmap

        Public Property AppProductName As String
        Public Property AutoBright As Boolean
        Public Property AutoCleanBuffer As Boolean
        Public Property AutoFeed As Boolean
        Public Property AutoSize As AutoSize
        Public Property CapType As CapType
        Public Property CapValue As Object
        Public Property Capability As CapabilityType
        Public Property DisableAfterAcquire As Boolean
        Public Property DuplexEnabled As Boolean
        Public Property FeederEnabled As Boolean
        Public Property IsLoggingEnabled As Boolean
        Public Property LogFilePath As String
        Public Property MaxImages As Integer = 1
        Public Property ModalUI As Boolean
        Public Property PdfDocumentInfo As New PdfDocumentInformation
        Public Property PdfImageCompression As PdfImageCompression
        Public Property PdfMultiPage As Boolean
        Public Property PixelFlavor As PixelFlavor
        Public Property PixelType As PixelType
        Public Property Resolution As Integer = 200
        Public Property ShowUI As Boolean
        Public Property TransferMode As TransferMode
        Public Property UnitOfMeasure As UnitOfMeasure
        ''' <summary>Pages per OpenDataSource; -1 takes all the feeder holds.</summary>
        Public Property XferCount As Integer = -1

        Public ReadOnly Property Version As String
            Get
                Return "stand-in"
            End Get
        End Property
        Public ReadOnly Property Duplex As DuplexMode
            Get
                Return DuplexMode.DUP_NONE
            End Get
        End Property
        Public ReadOnly Property FeederPresent As Boolean
            Get
                Return True
            End Get
        End Property
        Public ReadOnly Property FlatbedPresent As Boolean
            Get
                Return True
            End Get
        End Property
        ''' <summary>True while pages remain in the folder.</summary>
        Public ReadOnly Property FeederLoaded As Boolean
            Get
                Return m_NextPage < m_Pages.Count
            End Get
        End Property
        Public ReadOnly Property SourcesCount As Integer
            Get
                Return If(ScannerFolder.DeviceAttached(), 1, 0)
            End Get
        End Property

        ''' <summary>Starts a session: the folder is read again and scanning starts from its first page.</summary>
        Public Sub StartDevice()
            m_Pages = ScannerFolder.PageFiles()
            m_NextPage = 0
            Log("StartDevice: " & m_Pages.Count & " page(s) in " & ScannerFolder.FolderPath())
        End Sub

        Public Sub StopDevice()
            ClearBuffer()
            Log("StopDevice")
        End Sub

        Public Function SelectSource() As Boolean
            Return SourcesCount > 0
        End Function

        Public Sub OpenDataSource()
            If SourcesCount = 0 Then Throw New TwainException("No TWAIN source is attached.")
            m_Acquired = 0
        End Sub

        ''' <summary>The stand-in accepts every capability setting.</summary>
        Public Function GetCapUsageMode() As DeviceCapabilityUsageMode
            Return DeviceCapabilityUsageMode.Set
        End Function

        Public Sub SetCap()
            Log("SetCap " & Capability.ToString() & " = " & Convert.ToString(CapValue))
        End Sub

        ''' <summary>No list: any resolution is accepted.</summary>
        Public Function GetResolutions() As Integer()
            Return New Integer() {}
        End Function

        ''' <summary>
        ''' Takes the next page into the buffer in place of the one before (the desktop sets MaxImages 1 and AutoCleanBuffer);
        ''' False once XferCount pages were taken since OpenDataSource or the folder is used up.
        ''' </summary>
        Public Function AcquireModal() As Boolean
            If (XferCount > 0 AndAlso m_Acquired >= XferCount) OrElse m_NextPage >= m_Pages.Count Then Return False
            ClearBuffer()
            m_Image = ScannerFolder.LoadPage(m_Pages(m_NextPage))
            m_Image.SetResolution(Resolution, Resolution)
            Log("Acquired " & m_Pages(m_NextPage))
            m_NextPage += 1
            m_Acquired += 1
            Return True
        End Function

        Public Sub SaveImageToStream(ByVal index As Integer, ByVal stream As Stream, ByVal format As ImageFileFormat)
            If index <> 0 OrElse m_Image Is Nothing Then Throw New TwainException("No image at index " & index & " in the buffer.")
            m_Image.Save(stream, Imaging.ImageFormat.Bmp)
        End Sub

        Private Sub ClearBuffer()
            If m_Image IsNot Nothing Then m_Image.Dispose()
            m_Image = Nothing
        End Sub

        Private Sub Log(ByVal text As String)
            If IsLoggingEnabled AndAlso Not String.IsNullOrEmpty(LogFilePath) Then File.AppendAllText(LogFilePath, Date.Now.ToString("s") & " " & text & Environment.NewLine)
        End Sub

    End Class

End Namespace

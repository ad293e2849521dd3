' Stand-in for the WIA scripting library (DeviceManager, CommonDialog, Device, Item, ImageFile): one scanner whose pages are the image files in the folder named by the app setting ScannerImageFolder, or else by the environment variable SCANNER_IMAGE_FOLDER, in file-name order.
Imports System.Runtime.InteropServices

Namespace WIA

    Public Enum WiaDeviceType
        ScannerDeviceType = 1
    End Enum

    Friend Module ScannerFolder
        Friend Const WIA_S_NO_DEVICE_AVAILABLE As Integer = &H80210015
        Friend Const WIA_ERROR_PAPER_EMPTY As Integer = &H80210003
        Private ReadOnly ImageExtensions As String() = {".bmp", ".png", ".jpg", ".jpeg", ".gif", ".tif", ".tiff"}

        Friend Function FolderPath() As String
            Dim folder As String = System.Configuration.ConfigurationManager.AppSettings("ScannerImageFolder")
            If String.IsNullOrEmpty(folder) Then folder = Environment.GetEnvironmentVariable("SCANNER_IMAGE_FOLDER")
            Return folder
        End Function

        Friend Function DeviceAttached() As Boolean
            Return Not String.IsNullOrEmpty(FolderPath()) AndAlso Directory.Exists(FolderPath())
        End Function

        Friend Function PageFiles() As List(Of String)
            Dim files As New List(Of String)
            If DeviceAttached() Then
                For Each f As String In Directory.GetFiles(FolderPath())
                    If Array.IndexOf(ImageExtensions, Path.GetExtension(f).ToLowerInvariant()) >= 0 Then files.Add(f)
                Next
                files.Sort(StringComparer.Ordinal)
            End If
            Return files
        End Function
    End Module

    Public Class DeviceInfos
        Public ReadOnly Property Count As Integer
            Get
                Return If(ScannerFolder.DeviceAttached(), 1, 0)
            End Get
        End Property
    End Class

    Public Class DeviceManager
        Public ReadOnly Property DeviceInfos As New DeviceInfos
    End Class

    Public Class CommonDialog
        ''' <summary>The one scanner; with none attached it throws the COM error WIA gives (WIA_S_NO_DEVICE_AVAILABLE).</summary>
        Public Function ShowSelectDevice(ByVal DeviceType As WiaDeviceType, ByVal AlwaysSelectDevice As Boolean, ByVal CancelError As Boolean) As Device
            If Not ScannerFolder.DeviceAttached() Then Throw New COMException("No WIA device of the selected type is available.", ScannerFolder.WIA_S_NO_DEVICE_AVAILABLE)
            Return New Device()
        End Function
    End Class

    Public Class [Property]
        Public Sub New(ByVal id As Integer, ByVal value As Object)
            PropertyID = id
            Me.Value = value
        End Sub
        Public ReadOnly Property PropertyID As Integer
        Public Property Value As Object
    End Class

    Public Class Properties
        Inherits List(Of [Property])
    End Class

    Public Class ImageFile
        Private ReadOnly m_Image As Bitmap
        Friend Sub New(ByVal image As Bitmap)
            m_Image = image
        End Sub
        ''' <summary>Writes the page as BMP; like WIA, it will not overwrite a file.</summary>
        Public Sub SaveFile(ByVal Filename As String)
            If File.Exists(Filename) Then Throw New COMException("The file exists.", &H800700B7)
            m_Image.Save(Filename, Imaging.ImageFormat.Bmp)
        End Sub
    End Class

    ''' <summary>The scanning item of the device; its properties (resolution, intent, ...) are kept as set.</summary>
    Public Class Item
        Private ReadOnly m_Device As Device
        Public ReadOnly Property Properties As New Properties From {New [Property](6146, 0), New [Property](6147, 200), New [Property](6148, 200), New [Property](6153, 0)}
        Friend Sub New(ByVal device As Device)
            m_Device = device
        End Sub
        ''' <summary>The next page of the folder; none left gives WIA_ERROR_PAPER_EMPTY.</summary>
        Public Function Transfer(Optional ByVal FormatID As String = "") As Object
            Return New ImageFile(m_Device.NextPage())
        End Function
    End Class

    Public Class Device
        Private ReadOnly m_Pages As List(Of String) = ScannerFolder.PageFiles()
        Private m_Next As Integer
        Private ReadOnly m_Items As New List(Of Item)

        Public Sub New()
            m_Items.Add(New Item(Me))
        End Sub

        ''' <summary>Document handling status (3087): flatbed ready (2), and feeder ready (1) while pages remain.</summary>
        Public ReadOnly Property Properties As Properties
            Get
                Return New Properties From {New [Property](3087, If(m_Next < m_Pages.Count, 3, 2))}
            End Get
        End Property

        ''' <summary>Items(1) is the scanning item (one-based, as in WIA).</summary>
        Public ReadOnly Property Items(ByVal index As Integer) As Item
            Get
                Return m_Items(index - 1)
            End Get
        End Property

        Friend Function NextPage() As Bitmap
            If m_Next >= m_Pages.Count Then Throw New COMException("There are no documents left in the document feeder.", ScannerFolder.WIA_ERROR_PAPER_EMPTY)
            m_Next += 1
            Using img As New Bitmap(m_Pages(m_Next - 1))
                Return New Bitmap(img)
            End Using
        End Function
    End Class

End Namespace

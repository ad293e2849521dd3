' Stand-in scanner device: the pages it "scans" are the image files in the folder named by the app setting ScannerImageFolder, or else by the environment variable SCANNER_IMAGE_FOLDER, taken in file-name order.
Friend Module ScannerFolder

    Private ReadOnly ImageExtensions As String() = {".bmp", ".png", ".jpg", ".jpeg", ".gif", ".tif", ".tiff"}

    Friend Function FolderPath() As String
        Dim folder As String = System.Configuration.ConfigurationManager.AppSettings("ScannerImageFolder")
        If String.IsNullOrEmpty(folder) Then folder = Environment.GetEnvironmentVariable("SCANNER_IMAGE_FOLDER")
        Return folder
    End Function

    ''' <summary>A device is attached when the folder exists.</summary>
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

    ''' <summary>Reads a page into memory, so the file is not kept open.</summary>
    Friend Function LoadPage(ByVal file As String) As Bitmap
        Using img As New Bitmap(file)
            Return New Bitmap(img)
        End Using
    End Function

End Module

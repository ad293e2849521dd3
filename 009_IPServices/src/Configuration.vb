' Supplies the downloads folder path from the DownloadsDirectory appSetting.
Imports System.Configuration

Public Module Configuration
    Public ReadOnly Property DownloadDirectory() As String
        Get
            ' Returns Nothing when the key is absent.
            Return ConfigurationManager.AppSettings("DownloadsDirectory")
        End Get
    End Property
End Module

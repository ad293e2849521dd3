''' <summary>
''' An agency database for the desktop: the desktop's server settings (Setup.ServerConfig, filled as from the
''' configuration service's answer) name it, and IPCoreLib's persistence reaches the stand-in server through
''' IP_SQLSERVER. The database is named IP_ plus the SQL user, as ServerConfig.DatabaseName makes it.
''' </summary>
Public Class DesktopDatabase
    Inherits AgencyDatabase

    Public Sub New()
        Environment.SetEnvironmentVariable("IP_SQLSERVER", "Data Source=127.0.0.1," & Port & ";User ID=iptest;Password=pw;")
        Dim sqlUser As String = DatabaseName.Substring(3)
        If Not Setup.ServerConfig.InitFromString("127.0.0.1," & Port & ";" & sqlUser & ";pw;ftp.invalid;ftp;ftp") Then
            Throw New InvalidOperationException("the desktop's server settings were set before")
        End If
    End Sub
End Class

<CollectionDefinition("desktop database")>
Public Class DesktopDatabaseCollection
    Implements ICollectionFixture(Of DesktopDatabase)
End Class

''' <summary>
''' A file stored and read back through CloudStorage and RackspaceCloudFileStorage, on the Cloud Files stand-in
''' (stubs/CloudFiles) in a folder of its own.
''' </summary>
Public Class CloudStorageTests
    Implements IDisposable

    Private ReadOnly _Root As String = Path.Combine(Path.GetTempPath(), "ipcorelib-tests-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(_Root)
        Environment.SetEnvironmentVariable("CLOUDFILES_FOLDER", Path.Combine(_Root, "cloud"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(_Root, True)
    End Sub

    Private Shared Function NewStorage() As CloudStorage
        Dim rackspace As New RackspaceCloudFileStorage
        rackspace.Initialize(New RackspaceConfiguration With {.Username = "agency", .ApiKey = "key"})
        Dim storage As New CloudStorage
        storage.AddSystem(rackspace, CloudStorage.CloudStorageSystems.RackspaceCloudFiles)
        Return storage
    End Function

    <Fact>
    Public Sub FileIsStoredEncryptedAndReadBack()
        Dim key As Byte() = Enumerable.Range(1, 32).Select(Function(i) CByte(i)).ToArray()
        Dim original = Path.Combine(_Root, "up", "policy-note.txt")
        Directory.CreateDirectory(Path.GetDirectoryName(original))
        File.WriteAllText(original, "Declarations page for policy AU-1001")
        Dim metadata As New CloudStorageMetadata
        metadata.AddMD5HashMetaData(CloudStorage.GetMd5Hash(original))

        NewStorage().UploadFile(original, "Claims/policy-note.txt", "ACC1", key, metadata)

        Dim stored = Path.Combine(_Root, "cloud", "ACC1.Claims", "policy-note.txt")
        Assert.True(File.Exists(stored))
        Assert.NotEqual(File.ReadAllBytes(original), File.ReadAllBytes(stored))

        Dim result = NewStorage().DownloadFile(Path.Combine(_Root, "down"), "Claims/policy-note.txt", "ACC1", key)

        Assert.Equal("Declarations page for policy AU-1001", File.ReadAllText(result.LocalFilename))
        Assert.Equal(CloudStorage.GetMd5Hash(original), NewStorage().DownloadMetadata("Claims/policy-note.txt", "ACC1").Metadata(CloudStorageMetadata.Md5Key))
    End Sub

    <Fact>
    Public Sub MissingFileIsReportedAsFileNotFound()
        Assert.Throws(Of FileNotFoundException)(Sub() NewStorage().DownloadFile(Path.Combine(_Root, "down"), "Claims/none.txt", "ACC2", New Byte(31) {}))
    End Sub
End Class

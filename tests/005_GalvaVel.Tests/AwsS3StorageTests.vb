''' <summary>
''' The Amazon S3 store of 005 as CloudStorage (008) drives it: object keys per account and record path, and the
''' rule that nothing reaches S3 before Initialize has the keys. (S3 itself has no stand-in here.)
''' </summary>
Public Class AwsS3StorageTests

    <Theory>
    <InlineData("A1", "p1.pdf", "A1/p1.pdf")>
    <InlineData("A1", "Claims/2020/p1.pdf", "A1.Claims.2020/p1.pdf")>
    Public Sub RecordPathMapsToObjectKey(account As String, record As String, key As String)
        Assert.Equal(key, New GalvaVel.AwsS3Storage().CreateFolderName(account, record))
    End Sub

    <Fact>
    Public Sub OperationsNeedInitializeFirst()
        Dim store As ICloudFileStorage = New GalvaVel.AwsS3Storage()
        Assert.Throws(Of InvalidOperationException)(Sub() store.DownloadMetadata("A1", "Claims\p1.pdf"))
        Assert.Throws(Of InvalidCastException)(Sub() store.Initialize(New RackspaceConfiguration()))
    End Sub
End Class

' Encrypts files to disk with an AES key before upload and decrypts downloaded files with the same
' helper.
Imports System.IO

Public Module CloudStorageEncryption
    Public Sub EncryptFile(ByVal LocalFilename As String, ByRef PrivateKey As Byte(), ByRef outNewFilename As String)
        ' With no output path, the temp folder plus the source's file name is used, and ByRef
        ' hands that path back to the caller.
        If String.IsNullOrEmpty(outNewFilename) = True Then
            Dim extension = Path.GetExtension(LocalFilename)
            outNewFilename = Path.Combine(Path.GetTempPath, Path.GetFileName(LocalFilename))
        End If
        Cryptography.AES.EncryptFileToDisk(PrivateKey, LocalFilename, outNewFilename)

    End Sub
    Public Sub DecryptFile(ByVal PrivateKey As Byte(), ByVal LocalFilename As String)
        Cryptography.AES.DecryptFileToDisk(PrivateKey, LocalFilename, "")
    End Sub
End Module

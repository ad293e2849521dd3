''' <summary>
''' Thin wrappers over Cryptography.AES. EncryptFile writes an encrypted copy, defaulting the output
''' to the temp folder under the source's file name and reporting the chosen path back through the
''' ByRef argument. DecryptFile decrypts a downloaded file using the key.
''' </summary>
Public Module CloudStorageEncryption

    Public Sub EncryptFile(LocalFilename As String, ByRef PrivateKey As Byte(), ByRef outNewFilename As String)
        If String.IsNullOrEmpty(outNewFilename) Then
            Dim extension As String = IO.Path.GetExtension(LocalFilename)
            outNewFilename = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetFileName(LocalFilename))
        End If
        Cryptography.AES.EncryptFileToDisk(PrivateKey, LocalFilename, outNewFilename)
    End Sub

    Public Sub DecryptFile(PrivateKey As Byte(), LocalFilename As String)
        Cryptography.AES.DecryptFileToDisk(PrivateKey, LocalFilename, "")
    End Sub

End Module

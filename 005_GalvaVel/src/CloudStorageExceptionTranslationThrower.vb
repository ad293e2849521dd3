''' <summary>
''' Maps provider exceptions from the storage classes onto standard .NET exceptions, and every
''' branch throws. Matching compares the lowercased full name of the runtime type, so only the exact
''' listed types are translated and subclasses are rethrown unchanged. Amazon S3 errors are split by
''' HTTP status: 404 becomes FileNotFoundException, 401 UnauthorizedAccessException, 500
''' WebException, and any other status is rethrown. Both Cloud Files not-found types become
''' FileNotFoundException. Each translation prefixes the caller's message and keeps the original as
''' the inner exception.
''' </summary>
Public Class CloudStorageExceptionTranslationThrower
    ''' <summary>
    ''' Translates the needed exceptions of the classes that inherit ICloudFileStorage
    ''' </summary>
    ''' <param name="ex"></param>
    ''' <remarks></remarks>
    Public Shared Sub ThrowTranslatedException(ex As Exception, message As String)
        Dim extype As String = ex.GetType().ToString().ToLower()
        If extype = GetType(Amazon.S3.AmazonS3Exception).ToString().ToLower() Then
            ThrowTranslatedAwsS3Exception(ex, message)
        ElseIf extype = GetType(com.mosso.cloudfiles.exceptions.ContainerNotFoundException).ToString().ToLower() Then
            Throw New IO.FileNotFoundException("Container is not found. " & message, ex)
        ElseIf extype = GetType(com.mosso.cloudfiles.exceptions.StorageItemNotFoundException).ToString().ToLower() Then
            Throw New IO.FileNotFoundException("File not found. " & message, ex)
        Else
            Throw ex
        End If
    End Sub


#Region "AmazonS3 specific"
    Private Shared Sub ThrowTranslatedAwsS3Exception(ByVal s3ex As Amazon.S3.AmazonS3Exception, message As String)
        Select Case s3ex.StatusCode
            Case Net.HttpStatusCode.NotFound
                Throw New IO.FileNotFoundException("Not found. " & message, s3ex)
            Case Net.HttpStatusCode.Unauthorized
                Throw New UnauthorizedAccessException("Not authorized. " & message, s3ex)
            Case Net.HttpStatusCode.InternalServerError
                Throw New Net.WebException("Internal server error. " & message, s3ex)
            Case Else
                Throw s3ex
        End Select
    End Sub
#End Region

End Class

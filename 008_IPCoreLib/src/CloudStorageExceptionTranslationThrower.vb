' Turns Cloud Files container or item not-found exceptions into FileNotFoundException, with the
' caller's message and the original as the inner exception; any other exception is rethrown.
Imports System.IO

Public Class CloudStorageExceptionTranslationThrower
    Public Shared Sub ThrowTranslatedException(ByVal ex As Exception, ByVal message As String)
        ' Lower-cased type names must match exactly, so subclasses of these exceptions aren't
        ' translated.
        Dim typeName = ex.GetType.ToString.ToLower
        If typeName = GetType(com.mosso.cloudfiles.exceptions.ContainerNotFoundException).ToString.ToLower Then Throw New FileNotFoundException("Container is not found. " & message, ex)
        If typeName = GetType(com.mosso.cloudfiles.exceptions.StorageItemNotFoundException).ToString.ToLower Then Throw New FileNotFoundException("File not found. " & message, ex)

        Throw ex

    End Sub
End Class

Imports System.Net

Namespace FTP

    ''' <summary>
    ''' FTP client that frmFTPCheck uses to copy forms and images to the FTP site: changes and creates
    ''' directories, reads a file's size and uploads a file into the current directory. A failed call
    ''' returns False (or throws, for GetFileSize) and leaves the reason in LastError.
    ''' </summary>
    Public Class FTPclient

        Public Event TransferProgress(ByVal nBytesTransferred As Integer)

        Private ReadOnly host As String = "localhost"
        Private ReadOnly credentials As New NetworkCredential("anonymous", String.Empty)
        Private currentDir As String = "/"

        Public Property LastError As String = String.Empty

        Private Function Request(ByVal path As String, ByVal method As String) As FtpWebRequest
            Dim req As FtpWebRequest = CType(WebRequest.Create("ftp://" & host & path), FtpWebRequest)
            req.Credentials = credentials
            req.Method = method
            Return req
        End Function

        Private Function Combine(ByVal name As String) As String
            If name.StartsWith("/") Then Return name
            Return currentDir.TrimEnd("/"c) & "/" & name
        End Function

        Public Function FtpChangeDirectory(ByVal dir As String) As Boolean
            Dim target As String = Combine(dir)
            Try
                Request(target.TrimEnd("/"c) & "/", WebRequestMethods.Ftp.ListDirectory).GetResponse().Close()
                currentDir = target
                Return True
            Catch ex As Exception
                LastError = ex.Message
                Return False
            End Try
        End Function

        Public Function FtpCreateDirectory(ByVal dir As String) As Boolean
            Try
                Request(Combine(dir), WebRequestMethods.Ftp.MakeDirectory).GetResponse().Close()
                Return True
            Catch ex As Exception
                LastError = ex.Message
                Return False
            End Try
        End Function

        Public Function GetFileSize(ByVal fileName As String) As Long
            Using resp As FtpWebResponse = CType(Request(Combine(fileName), WebRequestMethods.Ftp.GetFileSize).GetResponse(), FtpWebResponse)
                Return resp.ContentLength
            End Using
        End Function

        Public Function Upload(ByVal localFile As String, ByVal remoteFile As String) As Boolean
            Try
                Dim req As FtpWebRequest = Request(Combine(remoteFile), WebRequestMethods.Ftp.UploadFile)
                Using src As IO.Stream = IO.File.OpenRead(localFile), dst As IO.Stream = req.GetRequestStream()
                    Dim buffer(8191) As Byte
                    Dim total As Integer = 0
                    Dim n As Integer = src.Read(buffer, 0, buffer.Length)
                    While n > 0
                        dst.Write(buffer, 0, n)
                        total += n
                        RaiseEvent TransferProgress(total)
                        n = src.Read(buffer, 0, buffer.Length)
                    End While
                End Using
                req.GetResponse().Close()
                Return True
            Catch ex As Exception
                LastError = ex.Message
                Return False
            End Try
        End Function

    End Class

End Namespace

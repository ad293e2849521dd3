''' <summary>
''' Appends timestamped text lines to a log file in a given folder, and creates the folder and a
''' file headed by the log type when an instance is built. Every file operation runs under one lock
''' shared by all instances, so writers on different threads or instances never interleave. The
''' constructor must create the folder before the file, and each entry first recreates the file if
''' it has gone missing.
''' </summary>
Public Class CSErrorLog
#Region "   Constants"
    Public Shared MaxFileSize As Integer = 1 * 1024 * 1024      '1 mb
    Public Shared FileSizeToDelete As Integer = 5 * 1024 * 1024 '5 mb
    ''' <summary>
    ''' Shared rather than per instance, so the lock covers every log and not just one object.
    ''' </summary>
    Private Shared _BlockingObject As New Object
#End Region
#Region "   Variables"
    Private _DirectoryName As String
    Private _Logname As String
    Private _logtype As String
    Private Shared _DateLastCheckedFile As DateTime = New DateTime(1900, 1, 1)
#End Region
#Region "   Properties"
    Public Property DirectoryName() As String
        Get
            Return (_DirectoryName)
        End Get
        Set(ByVal value As String)
            _DirectoryName = value
        End Set
    End Property
    Public Property Logname() As String
        Get
            Return (_Logname)
        End Get
        Set(ByVal value As String)
            _Logname = value
        End Set
    End Property
    Public Property LogType() As String
        Get
            Return (_logtype)
        End Get
        Set(ByVal value As String)
            _logtype = value
        End Set
    End Property
#End Region

    Public Sub New(ByVal indirectory As String, ByVal inlogname As String, ByVal inlogtype As String)
        _DirectoryName = indirectory
        _Logname = inlogname
        _logtype = inlogtype
        CreateDirectory()
        CreateLogFile()
    End Sub

    Private Sub CreateDirectory()

        SyncLock _BlockingObject
            If Not IO.Directory.Exists(DirectoryName) Then
                IO.Directory.CreateDirectory(DirectoryName)
            End If
        End SyncLock

    End Sub

    Private Sub CreateLogFile()

        SyncLock _BlockingObject
            ' OpenOrCreate keeps an existing file instead of failing, and the log type is written
            ' as the first line.
            Using stream As New System.IO.FileStream(DirectoryName & Logname, IO.FileMode.OpenOrCreate, System.IO.FileAccess.ReadWrite)
                Dim sw As New System.IO.StreamWriter(stream)
                sw.Write(LogType & vbCrLf)
                sw.Close()
                stream.Close()
            End Using

        End SyncLock

    End Sub

    Public Sub LogEntry(ByVal LogEntry As String)

        SyncLock _BlockingObject

            ' Recreating the file here lets logging continue after the file is deleted between
            ' entries.
            If Not IO.File.Exists(DirectoryName & Logname) Then
                CreateLogFile()
            End If

            Using sw As IO.StreamWriter = IO.File.AppendText(_DirectoryName & "\" & _Logname)
                ' Each line reads short date, a space, long time, " - ", then the caller's text.
                sw.WriteLine(Date.Now.ToShortDateString() & " " & Date.Now.ToLongTimeString() & " - " & LogEntry)
                sw.Close()
            End Using

        End SyncLock

    End Sub
End Class

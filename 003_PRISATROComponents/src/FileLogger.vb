' Writes timestamped lines to a log file opened for appending. Initialize opens the stream, stores
' the level filter and logs a start line. Log formats each line, encodes it as ASCII and writes it
' under a lock on the stream. Destroy closes the stream and clears the flag, after which Log
' returns False.
Imports System.Threading
Imports System.IO

Public Class FileLogger : Implements ILogger

    Public Property LogParms As String
        Get
            Return m_strLogParms
        End Get
        Set(value As String)
            m_strLogParms = value
        End Set
    End Property

    Public Property Filename As String
        Get
            Return m_strFilename
        End Get
        Set(value As String)
            m_strFilename = value
        End Set
    End Property

    Public ReadOnly Property Initialized As Boolean
        Get
            Return m_bInitialized
        End Get
    End Property

    Private m_strLogParms As String
    Private m_strFilename As String
    Private m_bInitialized As Boolean
    Private m_fstrmStream As System.IO.FileStream

    Public Sub New()
        m_bInitialized = False
    End Sub

    ''' <summary>
    ''' FileShare.Read lets other processes read the file while it is held open for writing. The
    ''' flag is set before the start line is logged, because Log drops lines until it is set.
    ''' </summary>
    Public Function Initialize(strLogDestination As String, strLogParms As String) As Boolean Implements ILogger.Initialize
        m_fstrmStream = System.IO.File.Open(strLogDestination, FileMode.Append, FileAccess.Write, FileShare.Read)
        m_strFilename = strLogDestination
        m_bInitialized = True
        m_strLogParms = strLogParms

        Log("LOG START", "New log start")
    End Function

    Public Function ShouldLog(strLogLevel As String) As Boolean Implements ILogger.ShouldLog
        ' Matching is by substring, so with parms "ERROR,WARN" the level "WARN" gives True. The
        ' parms must already be set by Initialize or the property.
        If m_strLogParms.IndexOf(strLogLevel) <> -1 Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function Log(strTopic As String, strMessage As String) As Boolean Implements ILogger.Log

        Dim bbytContent(strTopic.Length + strMessage.Length + 100) As Byte
        Dim strFullMsg As String
        Dim ascencoder As System.Text.Encoding

        If m_bInitialized = False Then
            Return False
        End If

        strFullMsg = DateTime.Now.ToString & " - " & strTopic & " - " & strMessage & vbCrLf

        ascencoder = System.Text.Encoding.ASCII

        ascencoder.GetEncoder().GetBytes(strFullMsg.ToCharArray(), 0, strFullMsg.Length, bbytContent, 0, True)

        Monitor.Enter(m_fstrmStream)
        ' ASCII gives one byte per character, so the string length is the byte count. Locking the
        ' stream keeps lines from concurrent callers from interleaving.
        m_fstrmStream.Write(bbytContent, 0, strFullMsg.Length)
        Monitor.Exit(m_fstrmStream)

        Return True
    End Function

    Public Function Destroy() As Boolean Implements ILogger.Destroy
        m_fstrmStream.Close()
        m_bInitialized = False
    End Function

End Class

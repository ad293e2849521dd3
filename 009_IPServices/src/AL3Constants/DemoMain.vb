' Decodes fixed-layout record data. RecordHeader splits a 10-character string into a 4-character
' group designator, a 3-digit length, and three single-character fields: format flag, version and
' reserved. The H01 to H05 properties are aliases that read and write the same backing fields as
' the named properties. TransactionHeader only holds a RecordHeader that the caller assigns. The
' AL3 module expands run-length-compressed bytes from a stream into a string.
Imports System.Text

Namespace AL3Constants
Class RecordHeader
    Private m_strGroupDesignatorValue As String
    Private m_iGroupLen As Integer
    Private m_strFormatFlag As String
    Private m_strGroupVersion As String
    Private m_strReserved As String

    ''' <summary>
    ''' Private, so a RecordHeader can only be built from a data string.
    ''' </summary>
    Private Sub New() ' no default constructor

    End Sub 'New

    Public Sub New(ByVal strData As String)
        ' Only the first 10 characters are read, so any extra input is ignored; shorter input
        ' throws here before any field is set.
        If strData.Length < 10 Then
            Throw New Exception("Record Headers are 10 characters.")
        End If

        H01 = strData.Substring(0, 4)
        ' Characters 4 to 6 must parse as an integer or Convert.ToInt32 throws. For example,
        ' "ABCD042XYZ" gives designator "ABCD", length 42, flag "X", version "Y" and reserved "Z".
        H02 = Convert.ToInt32(strData.Substring(4, 3))
        H03 = strData.Substring(7, 1)
        H04 = strData.Substring(8, 1)
        H05 = strData.Substring(9, 1)
    End Sub 'New

    Public Property GroupDesignator() As String
        Get
            Return m_strGroupDesignatorValue
        End Get
        Set(ByVal value As String)
            m_strGroupDesignatorValue = value
        End Set
    End Property
    '********************************
    ' Property :    H01.
    ' Purpose :     Access to the Record Header Group Designator
    '********************************
    Public Property H01() As String
        Get
            Return GroupDesignator
        End Get
        Set(ByVal value As String)
            GroupDesignator = value
        End Set
    End Property

    Public Property GroupLength() As Integer
        Get
            Return m_iGroupLen
        End Get
        Set(ByVal value As Integer)
            m_iGroupLen = value
        End Set
    End Property
    '********************************
    ' Property :    H02.
    ' Purpose :     Access to the Record Header Data Length
    '********************************
    Public Property H02() As Integer
        Get
            Return GroupLength
        End Get
        Set(ByVal value As Integer)
            GroupLength = value
        End Set
    End Property

    Public Property FormatFlag() As String
        Get
            Return m_strFormatFlag
        End Get
        Set(ByVal value As String)
            m_strFormatFlag = value
        End Set
    End Property
    '********************************
    ' Property :    H03.
    ' Purpose :     Access to the Record Header Format Flag data (Byte 7)
    '********************************
    Public Property H03() As String
        Get
            Return FormatFlag
        End Get
        Set(ByVal value As String)
            FormatFlag = value
        End Set
    End Property

    Public Property GroupVersion() As String
        Get
            Return m_strGroupVersion
        End Get
        Set(ByVal value As String)
            m_strGroupVersion = value
        End Set
    End Property
    '********************************
    ' Property :    H04.
    ' Purpose :     Access to the Record Header Group Version
    '********************************
    Public Property H04() As String
        Get
            Return GroupVersion
        End Get
        Set(ByVal value As String)
            GroupVersion = value
        End Set
    End Property

    Public Property Reserved() As String
        Get
            Return m_strReserved
        End Get
        Set(ByVal value As String)
            m_strReserved = value
        End Set
    End Property
    '********************************
    ' Property :    H05.
    ' Purpose :     Access to the Record Header's Reserved byte
    '********************************
    Public Property H05() As String
        Get
            Return Reserved
        End Get
        Set(ByVal value As String)
            Reserved = value
        End Set
    End Property
End Class

Class TransactionHeader
    ''' <summary>
    ''' Stays Nothing until a caller assigns Header, because the constructor creates none.
    ''' </summary>
    Private m_hdrRecordHeader As RecordHeader

    Public Sub New()

    End Sub

#Region "File Header Properties"
    Public Property Header() As RecordHeader
        Get
            Return m_hdrRecordHeader
        End Get
        Set(ByVal value As RecordHeader)
            m_hdrRecordHeader = value
        End Set
    End Property
#End Region
End Class

Module AL3

    Public Function ParseAL3Data(ByVal strSource As String)
        Dim iStreamPosition As Long = 0

        Return Nothing
    End Function

    Private Function RepetitiveCharacterDecompression(ByVal strmSource As IO.Stream) As String
        Dim intCompressedLength As Long = strmSource.Length
        Dim intCounter As Long = 0
        Dim intCharacterCount As Integer
        Dim bytBuffer() As Byte = New Byte(intCompressedLength) {}
        Dim sbOutput As New Text.StringBuilder


        strmSource.Read(bytBuffer, 0, intCompressedLength)

        ' The loop stops two bytes short of the end, so the final byte is never emitted as a plain
        ' character.
        While (intCounter <= intCompressedLength - 2)
            Select Case bytBuffer(intCounter)
                ' A carriage-return byte skips itself and the byte after it, and neither reaches
                ' the output.
                Case 13     ' vbCR
                    intCounter += 2
                ' The byte value 0xFA starts a run made of the marker, two count bytes and the
                ' byte to repeat.
                Case Convert.ToByte("FA", 16)        'We're Compressed
                    ' Ends the whole decode rather than emitting a partial run when the run's
                    ' bytes would reach the stream's end.
                    If intCounter + 3 >= intCompressedLength Then
                        Exit While
                    End If
                    ' The decimal text of the two count bytes is joined and then parsed as
                    ' hexadecimal. Bytes 1 and 5 give "15", which is 21 repetitions.
                    intCharacterCount = Convert.ToInt32(bytBuffer(intCounter + 1).ToString & bytBuffer(intCounter + 2).ToString, 16)
                    ' The fourth byte of the run, converted to a character, is appended count
                    ' times.
                    sbOutput.Append(Convert.ToChar(bytBuffer(intCounter + 3)), intCharacterCount)
                    intCounter += 4
                Case Else
                    ' Any other byte becomes the character with the same code, one byte per
                    ' character.
                    sbOutput.Append(Convert.ToChar(bytBuffer(intCounter)))
                    intCounter += 1
            End Select
        End While

        Return sbOutput.ToString
    End Function

End Module
End Namespace

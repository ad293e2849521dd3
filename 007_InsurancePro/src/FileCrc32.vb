''' <summary>
''' A file to be read whole, named by its path (File).
''' </summary>
Public Class cBinaryFileStream
    Public Property File As String = String.Empty

    Public Function ReadAll() As Byte()
        Return IO.File.ReadAllBytes(File)
    End Function
End Class

''' <summary>
''' The CRC-32 (IEEE 802.3 polynomial) of a file's bytes, used as a quick file fingerprint.
''' </summary>
Public Class cCRC32
    Private Shared ReadOnly Table As UInteger() = BuildTable()

    Private Shared Function BuildTable() As UInteger()
        Dim t(255) As UInteger
        For n As UInteger = 0 To 255UI
            Dim c As UInteger = n
            For k As Integer = 0 To 7
                c = If((c And 1UI) <> 0UI, &HEDB88320UI Xor (c >> 1), c >> 1)
            Next
            t(CInt(n)) = c
        Next
        Return t
    End Function

    Public Function GetFileCrc32(ByVal stream As cBinaryFileStream) As Integer
        Dim crc As UInteger = &HFFFFFFFFUI
        For Each b As Byte In stream.ReadAll()
            crc = Table(CInt((crc Xor b) And &HFFUI)) Xor (crc >> 8)
        Next
        Return BitConverter.ToInt32(BitConverter.GetBytes(crc Xor &HFFFFFFFFUI), 0)
    End Function
End Class

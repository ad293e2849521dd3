''' <summary>
''' Carries one key/value filter pair for the form queries, with both parts defaulting to
''' String.Empty, and formats pairs as text. FormatCriteria writes a banner, then one line per pair,
''' padding each key with tabs before the bracketed value.
''' </summary>
Public Class IPFormsCriteria
    Private _Key As String = String.Empty
    Private _Value As String = String.Empty

    Public Sub New()

    End Sub

    Public Sub New(Key As String, Value As String)
        _Key = Key
        _Value = Value
    End Sub

    Public Property Key As String
        Get
            Return _Key
        End Get
        Set(value As String)
            _Key = value
        End Set
    End Property


    Public Property Value As String
        Get
            Return _Value
        End Get
        Set(value As String)
            _Value = value
        End Set
    End Property

    Public Shared Function FormatCriteria(ParamArray criteria As IPFormsCriteria()) As String

        Dim tabCount As Integer = 8
        Dim sb As New System.Text.StringBuilder(1024)
        Dim c As IPFormsCriteria

        With sb
            .AppendLine("-------------------------------------------------------------------------------------------")
            .AppendLine("IPForms Criteria")
            .AppendLine("-------------------------------------------------------------------------------------------")

            For Each c In criteria
                ' Tabs shrink by the key length divided by 4, rounded up. Starting from 8,
                ' "FORMID" (6 characters) removes 2 and leaves 6. tabCount is set once before the
                ' loop, so each pair starts from what earlier pairs left.
                tabCount -= c.Key.Length \ 4
                If c.Key.Length Mod 4 > 0 Then
                    tabCount -= 1
                End If
                .AppendLine(String.Format("{0}{1}[{2}]", c.Key, New String(ControlChars.Tab, tabCount), c.Value.ToString()))
            Next

            .AppendLine().AppendLine()
        End With


        Return sb.ToString()
    End Function

    Public Overrides Function ToString() As String
        Return String.Format("{0}:          [{1}]", Key, Value)

    End Function

End Class

''' <summary>
''' Line breaking and placement shared by PdfWordWrapper (PDF pages) and WordWrapper (printer
''' pages). Widths come from the caller's measure function, so both use the same rules.
''' </summary>
Friend Module WordWrapping

    ''' <summary>
    ''' Splits text at spaces and tabs into lines whose measured width stays within maxWidth. A
    ''' word wider than maxWidth gets a line of its own and is not cut. Empty text gives no lines.
    ''' </summary>
    Friend Function BreakLines(ByVal text As String, ByVal maxWidth As Double, ByVal measure As Func(Of String, Double)) As List(Of String())
        Dim lines As New List(Of String())
        Dim current As New List(Of String)
        For Each word As String In If(text, String.Empty).Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If current.Count > 0 AndAlso measure(String.Join(" ", current) & " " & word) > maxWidth Then
                lines.Add(current.ToArray())
                current.Clear()
            End If
            current.Add(word)
        Next
        If current.Count > 0 Then lines.Add(current.ToArray())
        Return lines
    End Function

    ''' <summary>
    ''' Where each piece of one line goes: the whole line at one X for left (0), center (1) and
    ''' right (2); for justify (3) each word, spread so the line fills maxWidth. The last line of a
    ''' paragraph and a one-word line are not spread.
    ''' </summary>
    Friend Function PlaceLine(ByVal words As String(), ByVal left As Double, ByVal maxWidth As Double, ByVal align As Integer, ByVal lastLine As Boolean, ByVal measure As Func(Of String, Double)) As List(Of KeyValuePair(Of Double, String))
        Dim pieces As New List(Of KeyValuePair(Of Double, String))
        Dim line As String = String.Join(" ", words)
        Dim lineWidth As Double = measure(line)
        Select Case align
            Case 1
                pieces.Add(New KeyValuePair(Of Double, String)(left + (maxWidth - lineWidth) / 2, line))
            Case 2
                pieces.Add(New KeyValuePair(Of Double, String)(left + maxWidth - lineWidth, line))
            Case 3
                If lastLine OrElse words.Length < 2 Then
                    pieces.Add(New KeyValuePair(Of Double, String)(left, line))
                Else
                    Dim wordsWidth As Double = 0
                    For Each w As String In words
                        wordsWidth += measure(w)
                    Next
                    Dim gap As Double = (maxWidth - wordsWidth) / (words.Length - 1)
                    Dim x As Double = left
                    For Each w As String In words
                        pieces.Add(New KeyValuePair(Of Double, String)(x, w))
                        x += measure(w) + gap
                    Next
                End If
            Case Else
                pieces.Add(New KeyValuePair(Of Double, String)(left, line))
        End Select
        Return pieces
    End Function

End Module

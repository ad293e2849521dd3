' Turns a filter condition name, a value format and a user value into SQL-style text for a client
' query. ProcessCond maps the condition name to an operator, and ProcessValue renders the value as
' a literal. ProcessConditionAndValue joins both and adds a wildcard for prefix matches.
Imports System.Text

Partial Friend Class frmSelClients
    Inherits System.Windows.Forms.Form

    Private Function ProcessValue(ByRef sFormat As String, ByRef sValue As String) As String
        Select Case sFormat
            Case "Number"
                ' Val reads only the leading number, so "12abc" gives " 12 " and non-numeric text
                ' gives " 0 ".
                Return " " & Val(sValue) & " "
            Case "Currency"
                Return " " & Val(sValue) & " "
            Case "Date"
                Return " '" & CDate(sValue) & "' "
            Case "Text"
                ' Doubling single quotes keeps the literal closed, so O'Neil becomes 'O''Neil'.
                Return " '" & Replace(sValue, "'", "''") & "' "
            Case Else
                Return " '' "
        End Select
    End Function

    Private Function ProcessCond(ByRef sCond As String) As String
        Select Case sCond
            Case "Is equal to"
                Return " = "
            Case "Is not equal to"
                Return " <> "
            Case "Does NOT have"
                Return " SPECIAL "
            Case "Starts with"
                Return " LIKE "
            Case "Greater Than"
                Return " > "
            Case "Less Than"
                Return " < "
            ' Any unrecognised condition falls back to equality.
            Case Else
                Return " = "
        End Select
    End Function

    Private Function ProcessConditionAndValue(ByRef sCond As String, ByRef sFormat As String, ByRef sValue As String) As String

        Dim sResult As New StringBuilder(String.Empty)
        sResult.Append(ProcessCond(sCond))

        Select Case sFormat
            Case "Number"
                sResult.Append(" " & Val(sValue) & " ")
            Case "Currency"
                sResult.Append(" " & Val(sValue) & " ")
            Case "Date"
                ' CDate throws on text it cannot parse as a date.
                sResult.Append(" '" & CDate(sValue) & "' ")
            Case "Text"
                ' For prefix matching with LIKE, "%" follows the escaped text, so "Sm" becomes
                ' 'Sm%'.
                If sCond = "Starts with" Then
                    sResult.Append(" '" & sValue.Replace("'", "''") & "%' ")
                Else
                    sResult.Append(" '" & sValue.Replace("'", "''") & "' ")
                End If
            Case Else
                sResult.Append(" '' ")
        End Select

        Return sResult.ToString

    End Function

End Class

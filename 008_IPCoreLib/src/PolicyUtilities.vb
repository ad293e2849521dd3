' Builds a readable audit note from the property differences between two policy holder snapshots
' and saves it through the note persistence layer. The differences come from GetChanges on the new
' holder against the original. Each difference becomes one line of the note body, written under a
' preface supplied by the caller.
Imports System.Text
Imports PRISATRO.Utilities.PRISATROUtilities

Friend Module PolicyUtilities

    Public Sub CreatePolicyChangeNote( _
        ByVal OriginalPolicyHolder As PolicyHolder, _
        ByVal NewPolicyHolder As PolicyHolder, _
        ByVal AgentMakingChange As Agent, _
        ByVal preface As String, _
        ByVal SystemConfig As IPSystem)
        Dim changes As List(Of PropertyValueChange) = NewPolicyHolder.GetChanges(OriginalPolicyHolder)
        Dim note As Note
        Dim sb As New System.Text.StringBuilder(changes.Count * 50)
        If changes.Count > 0 Then
            sb.AppendLine(preface)
            For Each p As PropertyValueChange In changes
                If p.PropertyName IsNot Nothing Then
                    ' Names starting with an asterisk are written as-is, as heading lines, with no
                    ' old or new values.
                    If p.PropertyName.StartsWith("*") Then
                        sb.AppendLine(p.PropertyName)
                    Else
                        sb.Append(" -").Append(p.PropertyName).Append(": [").Append(p.OriginalValue).Append("] -> [").Append(p.CurrentValue).AppendLine("]")
                    End If
                End If
            Next
            changes.Clear() : changes = Nothing
        Else
            ' A note is saved even when nothing changed, so each call leaves a record.
            sb.AppendLine(preface)
            sb.AppendLine()
            sb.Append("No changes were detected.")
        End If

        note = New Note(NewPolicyHolder.RecordID, AgentMakingChange.RecordID, sb.ToString)
        note.CompanyLinkID = NewPolicyHolder.CompanyLinkID
        NoteSqlDbPersistence.Save(SystemConfig, note)
    End Sub
End Module

Public Structure PropertyValueChange
    Public Property PropertyName() As String
    Public Property OriginalValue() As Object
    Public Property CurrentValue() As Object
End Structure

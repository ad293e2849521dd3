' Loads and saves BridgedNote reminders in the Reminders table, selecting rows by policy
' (clientID), by agent, or by reminderID. The load methods share one pattern: create a SqlHelper
' context, read with a parameterized query, map each row through LoadFromIDataReaderRecord, and
' destroy the context in Finally. Save inserts when RecordID is -1 and updates otherwise, clamping
' dates through ModifyNoteDate. ConvertBridgedNotesToLive drains the shared
' Globals.lstBridgedNotes list by inserting each pending note and re-saving a reloaded copy
' against a policy id. DeleteExistingNotesForNewClient removes every reminder for a clientID.
Imports System.Data.SqlClient
Public Class BridgedNoteSqlDbPersistence


    ''' <summary>
    ''' Returns an empty array, not Nothing, when the policy has no reminders, because the HasRows
    ''' guard simply skips the loop.
    ''' </summary>
    Public Shared Function LoadForPolicy(ByVal ServerConfiguration As IPSystem, ByVal PolicyID As Integer) As BridgedNote()


        Dim result As New List(Of BridgedNote)


        Dim strCN As String = Globals.CreateDBConnectionString(ServerConfiguration)
        Dim currentcontext As Object = Nothing


        currentcontext = SqlHelper.CreateContext(strCN)


        Try


            Dim cmdType As Integer = CType(CommandType.Text, Integer)
            Dim commandText = "USE " & ServerConfiguration.DatabaseName & ";SELECT * FROM Reminders WITH (NOLOCK) WHERE clientID = @id"

            Dim params As SqlParameter() = New SqlParameter(0) {}
            params(0) = New SqlParameter("id", PolicyID)


            Using sdr As SqlDataReader = SqlHelper.ExecuteReader(currentcontext, CType(cmdType, CommandType), commandText, params)
                If sdr.HasRows Then
                    Do While sdr.Read()
                        result.Add(LoadFromIDataReaderRecord(sdr))
                    Loop
                End If
            End Using

            Return result.ToArray()
        Finally


            If currentcontext IsNot Nothing Then
                SqlHelper.DestroyContext(currentcontext)
            End If
        End Try


    End Function


    ''' <summary>
    ''' Same shape as LoadForPolicy but filters on the AgentID column.
    ''' </summary>
    Public Shared Function LoadForAgent(ByVal ServerConfiguration As IPSystem, ByVal AgentID As Integer) As BridgedNote()


        Dim result As New List(Of BridgedNote)


        Dim strCN As String = Globals.CreateDBConnectionString(ServerConfiguration)
        Dim currentcontext As Object = Nothing


        currentcontext = SqlHelper.CreateContext(strCN)


        Try

            Dim cmdType As Integer = CType(CommandType.Text, Integer)
            Dim commandText = "USE " & ServerConfiguration.DatabaseName & ";SELECT * FROM Reminders WITH (NOLOCK) WHERE AgentID = @id"

            Dim params As SqlParameter() = New SqlParameter(0) {}
            params(0) = New SqlParameter("id", AgentID)


            Using sdr As SqlDataReader = SqlHelper.ExecuteReader(currentcontext, CType(cmdType, CommandType), commandText, params)
                If sdr.HasRows Then
                    Do While sdr.Read()
                        result.Add(LoadFromIDataReaderRecord(sdr))
                    Loop
                End If
            End Using

            Return result.ToArray()
        Finally


            If currentcontext IsNot Nothing Then
                SqlHelper.DestroyContext(currentcontext)
            End If
        End Try


    End Function


    ''' <summary>
    ''' Returns Nothing when no reminder has this id; callers must check before using the result.
    ''' </summary>
    Public Shared Function Load(ByVal ServerConfiguration As IPSystem, ByVal NoteId As Integer) As BridgedNote
        Dim result As BridgedNote = Nothing


        Dim strCN As String = Globals.CreateDBConnectionString(ServerConfiguration)
        Dim currentcontext As Object = Nothing

        currentcontext = SqlHelper.CreateContext(strCN)

        Try

            Dim cmdType As Integer = CType(CommandType.Text, Integer)
            Dim commandText = "USE " & ServerConfiguration.DatabaseName & ";SELECT * FROM Reminders WITH (NOLOCK) WHERE reminderID = @id"

            Dim params As SqlParameter() = New SqlParameter(0) {}
            params(0) = New SqlParameter("id", NoteId)


            Using sdr As SqlDataReader = SqlHelper.ExecuteReader(currentcontext, CType(cmdType, CommandType), commandText, params)
                If sdr.HasRows Then
                    sdr.Read()
                    result = LoadFromIDataReaderRecord(sdr)
                End If
            End Using

            Return result
        Finally

            If currentcontext IsNot Nothing Then
                SqlHelper.DestroyContext(currentcontext)
            End If

        End Try

    End Function

    ''' <summary>
    ''' Maps one reader row to a BridgedNote. The numeric, boolean and date columns use CInt, CBool
    ''' and CDate, so a DBNull in any of them raises InvalidCastException. Memo uses ToString, which
    ''' yields an empty string for DBNull. ClientID is filled from the clientID column, which Save
    ''' writes from BridgeID.
    ''' </summary>
    Public Shared Function LoadFromIDataReaderRecord(ByVal rdr As IDataReader) As BridgedNote
        Dim result As New BridgedNote()
        With result
            .RecordID = CInt(rdr.Item("reminderID"))
            .AgentLinkID = CInt((rdr.Item("agentID")))
            .CompanyLinkID = CInt(rdr.Item("companyID"))
            .ClientID = CInt((rdr.Item("clientID")))
            .Memo = rdr.Item("Memo").ToString()
            .PostDate = CDate(rdr.Item("postDate"))
            .IsReminder = CBool(rdr.Item("remind"))
            .ReminderDate = CDate(rdr.Item("remDate"))
            .IsPaymentFollowUp = CBool(rdr.Item("paymentFollow"))
            .PaymentFollowUpDate = CDate(rdr.Item("paymentDate"))
            .IsQuoteFollowUp = CBool(rdr.Item("quoteFollow"))
            .QuoteFollowUpDate = CDate(rdr.Item("quoteDate"))
            .IsRenewalFollowUp = CBool(rdr.Item("renewFollow"))
            .RenewalFollowUpDate = CDate(rdr.Item("renewDate"))
            .IsCritical = CBool(rdr.Item("critical"))
            .IsPopup = CBool(rdr.Item("popup"))
            .IsCompleted = CBool(rdr.Item("done"))
        End With
        Return result
    End Function

    ''' <summary>
    ''' A RecordID of -1 inserts the note and stores the new identity in RecordID; any other value
    ''' updates the row with that ReminderID. Save also mutates the note before writing: a
    ''' non-reminder has ReminderDate replaced by IPTime.InvalidDate, and a reminder gets PostDate
    ''' stamped with the current time.
    ''' </summary>
    Public Shared Sub Save(ByVal SystemConfig As IPSystem, ByVal Bnote As BridgedNote)
        Dim params As List(Of SqlParameter) = Nothing
        Try
            Dim strSQL As String = String.Empty
            If (Bnote.RecordID = -1) Then
                strSQL = "USE " & SystemConfig.DatabaseName & ";INSERT INTO [Reminders] " _
                & "(clientID, agentID, companyID, [Memo], postDate, remind, remDate, paymentFollow, paymentDate, " _
                & "quoteFollow, quoteDate, renewFollow, renewDate, critical, popup, done) " _
                & "VALUES (@clientID, @agentID, @companyID, @Memo, @postDate, @remind, @remDate, @paymentFollow, @paymentDate, @quoteFollow, @quoteDate, @renewFollow, @renewDate, @critical, @popup, @done) SELECT @@IDENTITY"
            Else
                strSQL = "USE " & SystemConfig.DatabaseName & ";UPDATE [Reminders] SET clientID=@clientID, agentID=@agentID, companyID=@companyID, [Memo]=@Memo, postDate=@postDate, remind=@remind, remDate=@remDate, paymentFollow=@paymentFollow, paymentDate=@paymentDate, QuoteFollow=@QuoteFollow, quoteDate=@quoteDate, renewFollow=@renewFollow, renewDate=@renewDate, critical=@critical, popup=@popup, done=@done WHERE ReminderID=@recordID"
            End If

            ' For example, a note with IsReminder False and ReminderDate set is written with
            ' remind = False and remDate = IPTime.InvalidDate, and the caller's object keeps that
            ' cleared date.
            If Bnote.IsReminder = False Then
                Bnote.ReminderDate = IPTime.InvalidDate
            Else
                Bnote.PostDate = DateTime.Now
            End If

            params = New List(Of SqlParameter)
            ' The clientID column is written from BridgeID, not ClientID, so changing BridgeID is
            ' what moves a note to another client or policy.
            params.Add(New SqlParameter("@clientID", Bnote.BridgeID))
            params.Add(New SqlParameter("@agentID", Bnote.AgentLinkID))
            params.Add(New SqlParameter("@companyID", Bnote.CompanyLinkID))
            params.Add(New SqlParameter("@Memo", Bnote.Memo))
            params.Add(New SqlParameter("@postDate", ModifyNoteDate(Bnote.PostDate)))
            params.Add(New SqlParameter("@remind", Bnote.IsReminder))
            params.Add(New SqlParameter("@remDate", ModifyNoteDate(Bnote.ReminderDate)))
            params.Add(New SqlParameter("@paymentFollow", Bnote.IsPaymentFollowUp))
            params.Add(New SqlParameter("@paymentDate", ModifyNoteDate(Bnote.PaymentFollowUpDate)))
            params.Add(New SqlParameter("@quoteFollow", Bnote.IsQuoteFollowUp))
            params.Add(New SqlParameter("@quoteDate", ModifyNoteDate(Bnote.QuoteFollowUpDate)))
            params.Add(New SqlParameter("@renewFollow", Bnote.IsRenewalFollowUp))
            params.Add(New SqlParameter("@renewDate", ModifyNoteDate(Bnote.RenewalFollowUpDate)))
            params.Add(New SqlParameter("@critical", Bnote.IsCritical))
            ' popup is always written as False regardless of IsPopup.
            params.Add(New SqlParameter("@popup", False))
            params.Add(New SqlParameter("@done", Bnote.IsCompleted))

            If Bnote.RecordID <> -1 Then
                params.Add(New SqlParameter("@recordID", Bnote.RecordID))
                ' The update path adds @recordID for the WHERE clause and discards the result, so
                ' RecordID is unchanged.
                SqlHelper.ExecuteNonQuery(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""), CommandType.Text, strSQL, params.ToArray)
            Else 'New reminder...need to get the reminderID back from inserted row
                ' The insert batch ends with SELECT @@IDENTITY, and ExecuteScalar returns that
                ' value, cast to Integer, as the note's new RecordID.
                Bnote.RecordID = CInt(SqlHelper.ExecuteScalar(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""), CommandType.Text, strSQL, params.ToArray()))
            End If

        Finally
            If params IsNot Nothing Then
                params.Clear()
            End If
            params = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Keeps dates inside DataConvert.SQL_MIN_DATE to SQL_MAX_DATE unchanged and replaces anything
    ''' outside that range with IPTime.InvalidDate, so out-of-range Date values are not sent to SQL
    ''' Server.
    ''' </summary>
    Private Shared Function ModifyNoteDate(noteDate As Date) As DateTime
        If noteDate > DataConvert.SQL_MAX_DATE Or noteDate < DataConvert.SQL_MIN_DATE Then
            Return IPTime.InvalidDate
        Else
            Return noteDate
        End If
    End Function

    ''' <summary>
    ''' For each pending note, RecordID is reset to -1 so Save inserts a new row and fills in its
    ''' id. The inserted row is then reloaded, pointed at PolicyID through BridgeID, and saved
    ''' again; because the clone carries the new RecordID, that second Save is an update. The shared
    ''' list is cleared only after every note succeeds, so an exception mid-loop leaves all of its
    ''' notes in it, including ones already inserted.
    ''' </summary>
    Public Shared Sub ConvertBridgedNotesToLive(ByVal ServerConfiguration As IPSystem, ByVal BridgeID As Integer, ByVal PolicyID As Integer)
        If Not Globals.lstBridgedNotes Is Nothing Then
            For Each bnote As BridgedNote In Globals.lstBridgedNotes
                bnote.RecordID = -1
                BridgedNoteSqlDbPersistence.Save(ServerConfiguration, bnote)
                Dim bnClone As BridgedNote = BridgedNoteSqlDbPersistence.Load(ServerConfiguration, bnote.RecordID)
                bnClone.BridgeID = PolicyID
                BridgedNoteSqlDbPersistence.Save(ServerConfiguration, bnClone)
            Next
            Globals.lstBridgedNotes.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Deletes every Reminders row whose clientID equals PolicyID. The connection names only the
    ''' server; the database is chosen by the USE prefix.
    ''' </summary>
    Public Shared Sub DeleteExistingNotesForNewClient(ByVal ServerConfiguration As IPSystem, ByVal PolicyID As Integer)
        SqlHelper.ExecuteNonQuery(Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, ""), CommandType.Text, "USE " & ServerConfiguration.DatabaseName & ";DELETE FROM Reminders WHERE clientID = @id", New SqlParameter() {New SqlParameter("id", PolicyID)})
    End Sub

End Class

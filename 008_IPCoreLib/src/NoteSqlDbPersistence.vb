' Reads and writes note records in a Reminders table on the server and database named by an
' IPSystem configuration. The three loaders open a context, run a parameterized SELECT that starts
' with a USE of the configured database, turn each row into a Note through
' LoadFromIDataReaderRecord, and release the reader and context in a Finally block. Save and
' SaveNote choose INSERT or UPDATE by whether the note's RecordID is -1. On insert they write the
' new identity back into the same Note object, and SaveNote also returns the ID. Delete removes
' one row by its ID.
Imports System.Data.SqlClient

''' <summary>
''' Has only Shared members and keeps no state between calls, so every call opens and releases its
''' own database resources.
''' </summary>
Public Class NoteSqlDbPersistence
    ''' <summary>
    ''' Returns every note whose clientID column equals PolicyID, in the order the server yields
    ''' them. With no match the result is a zero-length array, never Nothing.
    ''' </summary>
    Public Shared Function LoadForPolicy(ByVal ServerConfiguration As IPSystem, ByVal PolicyID As Integer) As Note()
        Dim notes As New List(Of Note)
        Dim ConnectionString As String = Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer)
        ' define input variables
        Dim Context As Object = Nothing
        Dim reader As SqlDataReader

        ' create a new database context
        Context = SqlHelper.CreateContext(ConnectionString)
        Try
            ' The batch switches to the configured database first, so the connection string only
            ' needs the server. WITH (NOLOCK) reads without waiting on locks, so rows from
            ' uncommitted transactions can appear.
            reader = SqlHelper.ExecuteReader(Context, CommandType.Text, "USE " + ServerConfiguration.DatabaseName + ";SELECT * FROM Reminders WITH (NOLOCK) WHERE clientID = @id", New SqlParameter("id", PolicyID))
            ' check to see if we have a record to load
            If reader.HasRows = True Then
                ' loop thru records and load an array
                Do While reader.Read = True
                    ' The row must be converted while the reader is positioned on it, before the
                    ' next Read moves on.
                    notes.Add(LoadFromIDataReaderRecord(reader))
                Loop
            End If
        Finally
            ' The reader is disposed before DestroyContext tears down the context it was read
            ' through.
            If (reader Is Nothing) = False Then
                reader.Dispose()
            End If
            SqlHelper.DestroyContext(Context)
        End Try

        Return notes.ToArray()
    End Function

    ''' <summary>
    ''' Works like LoadForPolicy but filters on the AgentID column. For example, AgentID 7 yields
    ''' all notes whose agentID is 7.
    ''' </summary>
    Public Shared Function LoadForAgent(ByVal ServerConfiguration As IPSystem, ByVal AgentID As Integer) As Note()
        Dim notes As New List(Of Note)
        Dim ConnectionString As String = Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer)
        ' define input variables
        Dim Context As Object = Nothing
        Dim reader As SqlDataReader

        ' create a new database context
        Context = SqlHelper.CreateContext(ConnectionString)
        Try
            reader = SqlHelper.ExecuteReader(Context, CommandType.Text, "USE " + ServerConfiguration.DatabaseName + ";SELECT * FROM Reminders WITH (NOLOCK) WHERE AgentID = @id", New SqlParameter("id", AgentID))
            ' check to see if we have a record to load
            If reader.HasRows = True Then
                ' loop thru records and load an array
                Do While reader.Read = True
                    notes.Add(LoadFromIDataReaderRecord(reader))
                Loop
            End If
        Finally
            If (reader Is Nothing) = False Then
                reader.Dispose()
            End If
            SqlHelper.DestroyContext(Context)
        End Try

        Return notes.ToArray()
    End Function

    ''' <summary>
    ''' Returns the note whose reminderID is NoteId, or Nothing when no row matches.
    ''' </summary>
    Public Shared Function Load([ServerConfiguration] As IPSystem, NoteId As Integer) As Note
        Dim note As Note = Nothing
        Dim ConnectionString As String = Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer)
        Dim Context As Object = Nothing
        Dim reader As SqlDataReader

        ' create a new database context
        Context = SqlHelper.CreateContext(ConnectionString)
        Try
            reader = SqlHelper.ExecuteReader(Context, CommandType.Text, "USE " + ServerConfiguration.DatabaseName + ";SELECT * FROM Reminders WITH (NOLOCK) WHERE reminderID = @id", New SqlParameter("id", NoteId))
            ' check to see if we have a record to load
            If reader.HasRows = True Then
                ' read the 1st record
                reader.Read()
                ' Only the first row is read. Any further rows with the same reminderID are
                ' ignored.
                note = LoadFromIDataReaderRecord(reader)
            End If
        Finally
            If (reader Is Nothing) = False Then
                reader.Dispose()
            End If
            SqlHelper.DestroyContext(Context)
        End Try
        ' Still Nothing here when the query found no row, so callers must check before use.
        Return note
    End Function

    ''' <summary>
    ''' Maps the current row to a new Note by column name, so every column named below must be in
    ''' the result set. The SELECT * queries supply them. The second argument of each DataConvert
    ''' call is the fallback value: -1 for IDs, an empty string for text, IPTime.InvalidDate for
    ''' dates and False for flags.
    ''' </summary>
    Public Shared Function LoadFromIDataReaderRecord(ByVal rdr As IDataReader) As Note
        Dim note As New Note()
        With note
            ' The -1 fallback is the same value that Save and SaveNote treat as a note not yet
            ' stored.
            .RecordID = DataConvert.ToInt32(rdr("reminderID"), -1)
            .AgentLinkID = DataConvert.ToInt32(rdr("agentID"), -1)
            .CompanyLinkID = DataConvert.ToInt32(rdr("companyID"), -1)
            .PolicyLinkID = DataConvert.ToInt32(rdr("clientID"), -1)
            ' ToString runs before DataConvert, and a database null turns into an empty string
            ' there, so Text is "" in that case.
            .Text = DataConvert.ToString(rdr("Memo").ToString(), "")
            .CreatedDate = DataConvert.ToDateTime(rdr("postDate"), IPTime.InvalidDate)
            .IsReminder = DataConvert.ToBoolean(rdr("remind"), False)
            .ReminderDate = DataConvert.ToDateTime(rdr("remDate"), IPTime.InvalidDate)
            .IsPaymentFollowUp = DataConvert.ToBoolean(rdr("paymentFollow"), False)
            .PaymentFollowUpDate = DataConvert.ToDateTime(rdr("paymentDate"), IPTime.InvalidDate)
            .IsQuoteFollowUp = DataConvert.ToBoolean(rdr("quoteFollow"), False)
            .QuoteFollowUpDate = DataConvert.ToDateTime(rdr("quoteDate"), IPTime.InvalidDate)
            .IsRenewalFollowUp = DataConvert.ToBoolean(rdr("renewFollow"), False)
            .RenewalFollowUpDate = DataConvert.ToDateTime(rdr("renewDate"), IPTime.InvalidDate)
            .IsCritical = DataConvert.ToBoolean(rdr("critical"), False)
            .IsPopup = DataConvert.ToBoolean(rdr("popup"), False)
            .IsCompleted = DataConvert.ToBoolean(rdr("done"), False)
        End With

        Return note
    End Function

    ''' <summary>
    ''' Inserts when RecordID is -1 and updates the row with that reminderID otherwise. After an
    ''' insert the caller's Note holds the new identity, so saving the same object again takes the
    ''' update path.
    ''' </summary>
    Public Shared Sub Save(ByVal SystemConfig As IPSystem, ByVal note As Note)
        Dim sp As List(Of SqlParameter) = Nothing

        Try
            Dim sql As String = String.Empty
            ' -1 marks a note that has never been stored.
            If note.RecordID = -1 Then
                sql = "USE " + SystemConfig.DatabaseName + ";INSERT INTO Reminders (clientID, agentID, companyID, [Memo], postDate, remind, remDate, paymentFollow, paymentDate, quoteFollow, quoteDate, renewFollow, renewDate, critical, popup, done) VALUES (@clientID, @agentID, @companyID, @Memo, @postDate, @remind, @remDate, @paymentFollow, @paymentDate, @quoteFollow, @quoteDate, @renewFollow, @renewDate, @critical, @popup, @done) SELECT @@IDENTITY"
            Else
                sql = "USE " + SystemConfig.DatabaseName + ";UPDATE Reminders SET clientID=@clientID, agentID=@agentID, companyID=@companyID, [Memo]=@Memo, postDate=@postDate, remind=@remind, remDate=@remDate, paymentFollow=@paymentFollow, paymentDate=@paymentDate, QuoteFollow=@QuoteFollow, quoteDate=@quoteDate, critical=@critical, popup=@popup, done=@done WHERE ReminderID=@recordID"
            End If
            ' define command parameters

            sp = New List(Of SqlParameter)
            ' The same parameter list serves both statements. Each name must match a placeholder
            ' in the SQL chosen above.
            sp.Add(New SqlParameter("@clientID", note.PolicyLinkID))
            sp.Add(New SqlParameter("@agentID", note.AgentLinkID))
            sp.Add(New SqlParameter("@companyID", note.CompanyLinkID))
            sp.Add(New SqlParameter("@Memo", note.Text))
            sp.Add(New SqlParameter("@postDate", note.CreatedDate))
            sp.Add(New SqlParameter("@remind", note.IsReminder))
            sp.Add(New SqlParameter("@remDate", note.ReminderDate))
            sp.Add(New SqlParameter("@paymentFollow", note.IsPaymentFollowUp))
            sp.Add(New SqlParameter("@paymentDate", note.PaymentFollowUpDate))
            sp.Add(New SqlParameter("@quoteFollow", note.IsQuoteFollowUp))
            sp.Add(New SqlParameter("@quoteDate", note.QuoteFollowUpDate))
            sp.Add(New SqlParameter("@renewFollow", note.IsRenewalFollowUp))
            sp.Add(New SqlParameter("@renewDate", note.RenewalFollowUpDate))
            sp.Add(New SqlParameter("@critical", note.IsCritical))
            sp.Add(New SqlParameter("@popup", note.IsPopup))
            sp.Add(New SqlParameter("@done", note.IsCompleted))
            ' @recordID is added only for the update, because the INSERT text has no such
            ' placeholder.
            If note.RecordID <> -1 Then
                sp.Add(New SqlParameter("@recordID", note.RecordID))
                ' The connection string gets an empty second argument, and the USE at the start of
                ' the batch selects the database.
                SqlHelper.ExecuteNonQuery(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""), CommandType.Text, sql, sp.ToArray)
            Else
                ' ExecuteScalar returns the first column of the first result, which is the value
                ' from the trailing SELECT @@IDENTITY, and CType turns it into an Integer. For
                ' example, if the new row gets identity 1523, note.RecordID becomes 1523.
                note.RecordID = CType(SqlHelper.ExecuteScalar(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""), CommandType.Text, sql, sp.ToArray), Integer)
            End If
        Finally
            ' Runs whether or not the command threw. Any exception still reaches the caller after
            ' the list is cleared.
            If (sp Is Nothing) = False Then
                sp.Clear()
            End If

            sp = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same steps as Save and also returns the resulting record ID. A note with
    ''' RecordID 42 is updated and 42 comes back, while a note with -1 is inserted and its new
    ''' identity comes back.
    ''' </summary>
    Public Shared Function SaveNote(ByVal SystemConfig As IPSystem, ByVal note As Note) As Integer

        Dim sp As List(Of SqlParameter) = Nothing
        Try

            Dim sqlCmdText As String = String.Empty
            If note.RecordID = -1 Then
                sqlCmdText = "USE " + SystemConfig.DatabaseName + ";INSERT INTO Reminders (clientID, agentID, companyID, [Memo], postDate, remind, remDate, paymentFollow, paymentDate, quoteFollow, quoteDate, renewFollow, renewDate, critical, popup, done) VALUES (@clientID, @agentID, @companyID, @Memo, @postDate, @remind, @remDate, @paymentFollow, @paymentDate, @quoteFollow, @quoteDate, @renewFollow, @renewDate, @critical, @popup, @done) SELECT @@IDENTITY"
            Else
                sqlCmdText = "USE " + SystemConfig.DatabaseName + ";UPDATE Reminders SET clientID=@clientID, agentID=@agentID, companyID=@companyID, [Memo]=@Memo, postDate=@postDate, remind=@remind, remDate=@remDate, paymentFollow=@paymentFollow, paymentDate=@paymentDate, QuoteFollow=@QuoteFollow, quoteDate=@quoteDate, critical=@critical, popup=@popup, done=@done WHERE ReminderID=@recordID"
            End If
            ' define command parameters

            sp = New List(Of SqlParameter)
            sp.Add(New SqlParameter("@clientID", note.PolicyLinkID))
            sp.Add(New SqlParameter("@agentID", note.AgentLinkID))
            sp.Add(New SqlParameter("@companyID", note.CompanyLinkID))
            sp.Add(New SqlParameter("@Memo", note.Text))
            sp.Add(New SqlParameter("@postDate", note.CreatedDate))
            sp.Add(New SqlParameter("@remind", note.IsReminder))
            sp.Add(New SqlParameter("@remDate", note.ReminderDate))
            sp.Add(New SqlParameter("@paymentFollow", note.IsPaymentFollowUp))
            sp.Add(New SqlParameter("@paymentDate", note.PaymentFollowUpDate))
            sp.Add(New SqlParameter("@quoteFollow", note.IsQuoteFollowUp))
            sp.Add(New SqlParameter("@quoteDate", note.QuoteFollowUpDate))
            sp.Add(New SqlParameter("@renewFollow", note.IsRenewalFollowUp))
            sp.Add(New SqlParameter("@renewDate", note.RenewalFollowUpDate))
            sp.Add(New SqlParameter("@critical", note.IsCritical))
            sp.Add(New SqlParameter("@popup", note.IsPopup))
            sp.Add(New SqlParameter("@done", note.IsCompleted))
            If note.RecordID <> -1 Then
                sp.Add(New SqlParameter("@recordID", note.RecordID))
                SqlHelper.ExecuteNonQuery(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""), CommandType.Text, sqlCmdText, sp.ToArray)
            Else
                note.RecordID = CType(SqlHelper.ExecuteScalar(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""), CommandType.Text, sqlCmdText, sp.ToArray), Integer)
            End If

            ' The Finally block still runs before this value reaches the caller.
            Return note.RecordID
        Finally
            If (sp Is Nothing) = False Then
                sp.Clear()
            End If

            sp = Nothing
        End Try

    End Function

    ''' <summary>
    ''' Removes the row whose ReminderID is NoteId. When no row matches, the DELETE affects nothing
    ''' and the statement itself raises no error.
    ''' </summary>
    Public Shared Sub Delete(ByVal SystemConfig As IPSystem, ByVal NoteId As Integer)
        SqlHelper.ExecuteNonQuery(Globals.CreateDBConnectionStringIP(SystemConfig.DatabaseServer, ""), CommandType.Text, "USE " + SystemConfig.DatabaseName + "; DELETE FROM Reminders WHERE ReminderID = @id", New SqlParameter("id", NoteId))
    End Sub
End Class

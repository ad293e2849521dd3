' Reads and writes rows of the emailAccounts table as EmailAccount objects. LoadAll and Load each
' open a helper context from the system's server connection string. They switch to the configured
' database with a USE prefix and pass every row read to LoadFromIDataReader, which holds the
' single column-to-property mapping. Save picks INSERT or UPDATE from the RecordID and writes the
' key returned by the batch back into the account, so a new account, once saved, is updated rather
' than inserted again. The column names in Save must stay in step with those read in
' LoadFromIDataReader.
Imports SqlHelper
Public Class EmailAccountSqlDbPersistence
    Public Shared Function LoadAll(ServerConfiguration As IPSystem) As EmailAccount()
        Dim ls As New List(Of EmailAccount)
        Dim connectionContext As Object = Nothing
        ' The database name passed here is empty; each query text selects the target database
        ' itself with its USE statement.
        Dim cs As String = Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, "")
        connectionContext = SqlHelper.CreateContext(cs)
        ' WITH (NOLOCK) reads without taking shared locks, so rows still being written by another
        ' transaction can appear; the whole table is read, in no guaranteed order.
        Using rdr = SqlHelper.ExecuteReader(connectionContext, CommandType.Text, "USE " & ServerConfiguration.DatabaseName & ";SELECT * FROM emailAccounts WITH (NOLOCK)")
            While rdr.Read
                ls.Add(LoadFromIDataReader(rdr))
            End While
        End Using
        ' The context is released only after the Using block has disposed the reader that was
        ' opened on it.
        If Not connectionContext Is Nothing Then SqlHelper.DestroyContext(connectionContext)
        Return ls.ToArray
    End Function
    ''' <summary>
    ''' Returns Nothing when no row has the given id; if several rows matched, only the first would
    ''' be mapped.
    ''' </summary>
    Public Shared Function Load(ServerConfiguration As IPSystem, id As Integer) As EmailAccount
        Dim rval As EmailAccount = Nothing
        Dim connectionContext As Object = Nothing
        Dim cs As String = Globals.CreateDBConnectionStringIP(ServerConfiguration.DatabaseServer, "")
        connectionContext = SqlHelper.CreateContext(cs)
        Using rdr = SqlHelper.ExecuteReader(connectionContext, CommandType.Text, "USE " & ServerConfiguration.DatabaseName & ";SELECT * FROM emailAccounts WITH (NOLOCK) WHERE id = @id", New SqlClient.SqlParameter("id", id))
            If rdr.Read Then
                rval = LoadFromIDataReader(rdr)
            End If
        End Using
        If Not connectionContext Is Nothing Then SqlHelper.DestroyContext(connectionContext)
        Return rval
    End Function
    ''' <summary>
    ''' Maps the reader's current row, so the caller must already have called Read and got True. The
    ''' second argument of each DataConvert call is the value used for that column when it has none;
    ''' for example, a null PopPort gives 0 and a null useSmtpAuthSameAsPop gives True, while the
    ''' other flags fall back to False.
    ''' </summary>
    Public Shared Function LoadFromIDataReader(ByVal rdr As System.Data.IDataReader) As EmailAccount
        Dim acct As New EmailAccount
        ' The id is assigned with no fallback, so a null id fails here with a cast error instead
        ' of taking a default.
        acct.RecordID = rdr("id")
        acct.POP = DataConvert.ToString(rdr("pop"), String.Empty)
        acct.AccountName = DataConvert.ToString(rdr("accountName"), String.Empty)
        acct.ShouldDeleteEmailsFromServer = DataConvert.ToBoolean(rdr("del"), False)
        ' A missing email becomes the literal text invalid value, not an empty string.
        acct.Email = DataConvert.ToString(rdr("email"), "invalid value")
        ' The notes column feeds EmailCount, and Save writes EmailCount back to notes, so the
        ' value round-trips through that column.
        acct.EmailCount = DataConvert.ToString(rdr("notes"), String.Empty)
        acct.Password = DataConvert.ToString(rdr("password"), String.Empty)
        acct.POPEncryptionType = DataConvert.ToString(rdr("popEncryptType"), String.Empty)
        acct.POPPort = DataConvert.ToInt32(rdr("PopPort"), 0)
        acct.POPUseEncryption = DataConvert.ToBoolean(rdr("popUseEncrypt"), False)
        acct.SMTP = DataConvert.ToString(rdr("smtp"), String.Empty)
        acct.SMTPAuthPassword = DataConvert.ToString(rdr("smtpAuthPassword"), String.Empty)
        acct.SMTPAuthUserID = DataConvert.ToString(rdr("smtpAuthUserID"), String.Empty)
        acct.SMTPEncryptionType = DataConvert.ToString(rdr("smtpEncryptType"), String.Empty)
        acct.SMTPPort = DataConvert.ToInt32(rdr("SmtpPort"), 0)
        acct.SMTPUseEncryption = DataConvert.ToBoolean(rdr("smtpUseEncrypt"), False)
        acct.SMTPUsesAuthentication = DataConvert.ToBoolean(rdr("smtpUsesAuth"), False)
        acct.UserID = DataConvert.ToString(rdr("userID"), String.Empty)
        acct.UseSMTPAuthLogonUsing = DataConvert.ToBoolean(rdr("useSmtpAuthLogonUsing"), False)
        acct.UseSMTPAuthSameAsPOP = DataConvert.ToBoolean(rdr("useSmtpAuthSameAsPop"), True)
        Return acct
    End Function
    ''' <summary>
    ''' A RecordID below 1 (zero or negative) marks an unsaved account and selects the INSERT;
    ''' otherwise the row with that id is updated.
    ''' </summary>
    Public Shared Sub Save(ipsys As IPSystem, ByRef account As EmailAccount)
        Dim sqlString As String = String.Empty
        If account.RecordID < 1 Then
            ' SELECT @@IDENTITY returns the last identity value created in this session, which
            ' becomes the account's new RecordID.
            sqlString = String.Format("USE {0};INSERT INTO emailAccounts (accountName, del, email, notes, password, pop, popEncryptType, PopPort, popUseEncrypt, smtp, smtpAuthPassword, smtpAuthUserID, smtpEncryptType, SmtpPort, smtpUseEncrypt, smtpUsesAuth, userID, useSmtpAuthLogonUsing, useSmtpAuthSameAsPop) VALUES (@accountName, @del, @email, @notes, @password, @pop, @popEncryptType, @PopPort, @popUseEncrypt, @smtp, @smtpAuthPassword, @smtpAuthUserID, @smtpEncryptType, @SmtpPort, @smtpUseEncrypt, @smtpUsesAuth, @userID, @useSmtpAuthLogonUsing, @useSmtpAuthSameAsPop);SELECT @@IDENTITY;", ipsys.DatabaseName)
        Else
            ' Selecting @RecordID back means both branches return a key, so the assignment below
            ' works the same way for updates.
            sqlString = String.Format("USE {0};UPDATE emailAccounts SET accountName = @accountName, del = @del, email = @email, notes = @notes, password = @password, pop = @pop, popEncryptType = @popEncryptType, PopPort = @PopPort, popUseEncrypt = @popUseEncrypt, smtp = @smtp, smtpAuthPassword = @smtpAuthPassword, smtpAuthUserID = @smtpAuthUserID, smtpEncryptType = @smtpEncryptType, SmtpPort = @SmtpPort, smtpUseEncrypt = @smtpUseEncrypt, smtpUsesAuth = @smtpUsesAuth, userID = @userID, useSmtpAuthLogonUsing = @useSmtpAuthLogonUsing, useSmtpAuthSameAsPop = @useSmtpAuthSameAsPop WHERE id = @RecordID;SELECT @RecordID", ipsys.DatabaseName)
        End If

        ' The @RecordID parameter is supplied in both cases, though only the UPDATE text refers to
        ' it; the scalar result is converted into the Integer RecordID.
        account.RecordID = SqlHelper.ExecuteScalar(Globals.CreateDBConnectionStringIP(ipsys.DatabaseServer, ""), CommandType.Text, sqlString,
                              New SqlClient.SqlParameter("@RecordID", account.RecordID),
                              New SqlClient.SqlParameter("@accountName", account.AccountName),
                              New SqlClient.SqlParameter("@del", account.ShouldDeleteEmailsFromServer),
                              New SqlClient.SqlParameter("@email", account.Email),
                              New SqlClient.SqlParameter("@notes", account.EmailCount),
                              New SqlClient.SqlParameter("@password", account.Password),
                              New SqlClient.SqlParameter("@pop", account.POP),
                              New SqlClient.SqlParameter("@popEncryptType", account.POPEncryptionType),
                              New SqlClient.SqlParameter("@PopPort", account.POPPort),
                              New SqlClient.SqlParameter("@popUseEncrypt", account.POPUseEncryption),
                              New SqlClient.SqlParameter("@smtp", account.SMTP),
                              New SqlClient.SqlParameter("@smtpAuthPassword", account.SMTPAuthPassword),
                              New SqlClient.SqlParameter("@smtpAuthUserID", account.SMTPAuthUserID),
                              New SqlClient.SqlParameter("@smtpEncryptType", account.SMTPEncryptionType),
                              New SqlClient.SqlParameter("@SmtpPort", account.SMTPPort),
                              New SqlClient.SqlParameter("@smtpUseEncrypt", account.SMTPUseEncryption),
                              New SqlClient.SqlParameter("@smtpUsesAuth", account.SMTPUsesAuthentication),
                              New SqlClient.SqlParameter("@userID", account.UserID),
                              New SqlClient.SqlParameter("@useSmtpAuthLogonUsing", account.UseSMTPAuthLogonUsing),
                              New SqlClient.SqlParameter("@useSmtpAuthSameAsPop", account.UseSMTPAuthSameAsPOP))
    End Sub
End Class

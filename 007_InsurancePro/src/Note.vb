' Maps one row of the Reminders table to a note. A note holds agent, company and client link IDs,
' memo text, a reminder flag and date, payment, quote and renewal follow-up flags with dates, and
' critical, popup and done flags. RecordID controls the lifecycle: -1, the default, means the note
' is not stored, so Save inserts, while a positive value makes Save update that row and is
' required by Load. The constructors either take an existing ID and can load it, or take policy
' and agent link IDs with text and can save at once. Load and Save both run parameterized SQL
' through SqlHelper, using the connection string from Setup.ServerConfig.
Imports System.Data.SqlClient

#Region "   Note Object Classes   "

Public Class Note
#Region "   Note Methods  "

    ''' <summary>
    ''' RecordID stays at -1, so the first Save of this instance inserts a row.
    ''' </summary>
    Sub New()

    End Sub

    ''' <summary>
    ''' RecordID is assigned before Load because Load reads it; AutoLoad with an ID below 1 makes
    ''' Load throw.
    ''' </summary>
    Sub New(ByVal RecordID As Integer, Optional ByVal AutoLoad As Boolean = False)
        Me.RecordID = RecordID
        If AutoLoad Then
            Load()
        End If
    End Sub

    ''' <summary>
    ''' With AutoSave, Save runs at once while RecordID is still -1, so it inserts a row. The
    ''' returned key is discarded and RecordID stays -1.
    ''' </summary>
    Sub New(ByVal PolicyLinkID As Integer, ByVal AgentLinkID As Integer, ByVal Text As String, Optional ByVal AutoSave As Boolean = False)
        Me.PolicyLinkID = PolicyLinkID
        Me.AgentLinkID = AgentLinkID
        Me.Text = Text
        If AutoSave Then
            Save()
        End If
    End Sub

    ''' <summary>
    ''' Fills this instance from the Reminders row whose ReminderID equals RecordID. If no row
    ''' matches, nothing changes and no error is raised. Column values are converted implicitly from
    ''' Object, so a NULL in a Date or Boolean column fails with an invalid cast.
    ''' </summary>
    Public Sub Load()
        ' Rejects -1, the unsaved default, as well as 0 and all other negative values.
        If Me.RecordID < 1 Then Throw New InvalidOperationException("RecordID must be set to a value greater than 0 before calling Load()")

        Dim reader As SqlDataReader = Nothing

        ' WITH (nolock) reads without taking shared locks, so a row that another transaction is
        ' writing can be read in an uncommitted state.
        Try
            reader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT * FROM Reminders WITH (nolock) WHERE ReminderID = @ReminderID", New SqlParameter("@ReminderID", Me.RecordID))

            If reader.Read() Then
                'get all the information from the DB
                AgentLinkID = reader.Item("agentID")
                CompanyLinkID = reader.Item("companyID")
                PolicyLinkID = reader.Item("clientID")
                Text = reader.Item("Memo").ToString
                CreatedDate = reader.Item("postDate")
                IsReminder = reader.Item("remind")
                ReminderDate = reader.Item("remDate")

                IsPaymentFollowUp = reader.Item("paymentFollow")
                PaymentFollowUpDate = reader.Item("paymentDate")

                IsQuoteFollowUp = reader.Item("quoteFollow")
                QuoteFollowUpDate = reader.Item("quoteDate")

                IsRenewalFollowUp = reader.Item("renewFollow")
                RenewalFollowUpDate = reader.Item("renewDate")


                IsCritical = reader.Item("critical")
                IsPopup = reader.Item("popup")
                IsCompleted = reader.Item("done")
            End If

            reader.Close()

        Finally
            ' Closes the reader on the exception path too, so it is released even when a read or
            ' conversion throws.
            If reader IsNot Nothing Then
                reader.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Saves the state of this object in the data source.
    ''' </summary>
    ''' <remarks>If this object did not previously exist in the data source (RecordID = -1), it will be created. Otherwise the 
    ''' existing object in the data source will be updated (RecordID > 0)</remarks>
    Public Function Save() As Integer
        ' 0 and values below -1 throw. Save does not write the new key back into RecordID, so
        ' after an insert the caller must assign the returned value to RecordID; otherwise later
        ' saves insert another row instead of updating this one.
        If Not (Me.RecordID = -1 OrElse Me.RecordID > 0) Then Throw New InvalidOperationException("RecordID must be set to -1 or a value greater than 0 before calling Save()")
        Dim cmd As String = String.Empty

        Dim params As List(Of SqlParameter) = Nothing

        Try
            If Me.RecordID = -1 Then
                ' The trailing SELECT @@IDENTITY runs in the same batch and returns the identity
                ' just generated on this connection, which ExecuteScalar hands back.
                cmd = "INSERT INTO Reminders (clientID, agentID, companyID, [Memo], postDate, remind, remDate, paymentFollow, paymentDate, quoteFollow, quoteDate, renewFollow, renewDate, critical, popup, done) VALUES (@clientID, @agentID, @companyID, @Memo, @postDate, @remind, @remDate, @paymentFollow, @paymentDate, @quoteFollow, @quoteDate, @renewFollow, @renewDate, @critical, @popup, @done) SELECT @@IDENTITY"
            Else
                cmd = "UPDATE Reminders SET clientID=@clientID, agentID=@agentID, companyID=@companyID, [Memo]=@Memo, postDate=@postDate, remind=@remind, remDate=@remDate, paymentFollow=@paymentFollow, paymentDate=@paymentDate, QuoteFollow=@QuoteFollow, quoteDate=@quoteDate, renewFollow=@renewFollow, renewDate=@renewDate, critical=@critical, popup=@popup, done=@done WHERE ReminderID=@recordID"
            End If

            params = New List(Of SqlParameter)
            params.Add(New SqlParameter("@clientID", Me.PolicyLinkID))
            params.Add(New SqlParameter("@agentID", Me.AgentLinkID))
            params.Add(New SqlParameter("@companyID", Me.CompanyLinkID))
            params.Add(New SqlParameter("@Memo", Me.Text))
            params.Add(New SqlParameter("@postDate", Me.CreatedDate))

            params.Add(New SqlParameter("@remind", Me.IsReminder))
            params.Add(New SqlParameter("@remDate", Me.ReminderDate))

            params.Add(New SqlParameter("@paymentFollow", Me.IsPaymentFollowUp))
            params.Add(New SqlParameter("@paymentDate", Me.PaymentFollowUpDate))

            params.Add(New SqlParameter("@quoteFollow", Me.IsQuoteFollowUp))
            params.Add(New SqlParameter("@quoteDate", Me.QuoteFollowUpDate))

            params.Add(New SqlParameter("@renewFollow", Me.IsRenewalFollowUp))
            params.Add(New SqlParameter("@renewDate", Me.RenewalFollowUpDate))

            params.Add(New SqlParameter("@critical", Me.IsCritical))
            params.Add(New SqlParameter("@popup", Me.IsPopup))
            params.Add(New SqlParameter("@done", Me.IsCompleted))

            If Me.RecordID = -1 Then
                ' CInt converts the numeric scalar that SQL Server returns for @@IDENTITY into the
                ' integer key.
                Return CInt(SqlHelper.ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text, cmd, params.ToArray))
            Else
                ' @recordID is added only for UPDATE, since the INSERT text has no such
                ' placeholder; it selects the row by ReminderID.
                params.Add(New SqlParameter("@recordID", Me.RecordID))
                SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text, cmd, params.ToArray)
                ' An update returns the existing key, so callers get the row ID from either
                ' branch.
                Return Me.RecordID
            End If
        Finally
            If params IsNot Nothing Then params.Clear()
            params = Nothing
        End Try

    End Function

#End Region

#Region "   Note properties    "

    ''' <summary>
    ''' -1 means not yet stored: Save inserts when it sees this value, and Load refuses it.
    ''' </summary>
    Dim _RecordID As Integer = -1
    Property RecordID() As Integer
        Get
            Return _RecordID
        End Get
        Set(ByVal value As Integer)
            _RecordID = value
        End Set
    End Property

    Dim _AgentLinkID As Integer
    Property AgentLinkID() As Integer
        Get
            Return _AgentLinkID
        End Get
        Set(ByVal value As Integer)
            _AgentLinkID = value
        End Set
    End Property

    Dim _CompanyLinkID As Integer
    Property CompanyLinkID() As Integer
        Get
            Return _CompanyLinkID
        End Get
        Set(ByVal value As Integer)
            _CompanyLinkID = value
        End Set
    End Property

    Dim _PolicyLinkID As Integer
    Property PolicyLinkID() As Integer
        Get
            Return _PolicyLinkID
        End Get
        Set(ByVal value As Integer)
            _PolicyLinkID = value
        End Set
    End Property
    ''' <summary>
    ''' Evaluated once per instance at construction, so the created date is when the object was
    ''' built, not when it was saved. Load overwrites it with postDate.
    ''' </summary>
    Dim _CreatedDate As Date = modGlobal.LocalTime
    Property CreatedDate() As Date
        Get
            Return _CreatedDate
        End Get
        Set(ByVal value As Date)
            _CreatedDate = value
        End Set
    End Property
    ''' <summary>
    ''' Neither Load nor Save reads or writes CompletedDate, so it keeps this default unless code
    ''' sets it.
    ''' </summary>
    Dim _CompletedDate As Date = New Date(1900, 1, 1)

    Property CompletedDate() As Date
        Get
            Return _CompletedDate
        End Get
        Set(ByVal value As Date)
            _CompletedDate = value
        End Set
    End Property

    Dim _IsCompleted As Boolean = False
    Property IsCompleted() As Boolean
        Get
            Return _IsCompleted
        End Get
        Set(ByVal value As Boolean)
            _IsCompleted = value
        End Set
    End Property

    Dim _IsCritical As Boolean = False
    Property IsCritical() As Boolean
        Get
            Return _IsCritical
        End Get
        Set(ByVal value As Boolean)
            _IsCritical = value
        End Set
    End Property

    Dim _IsPaymentFollowUp As Boolean = False
    Property IsPaymentFollowUp() As Boolean
        Get
            Return _IsPaymentFollowUp
        End Get
        Set(ByVal value As Boolean)
            _IsPaymentFollowUp = value
        End Set
    End Property

    Dim _IsPopup As Boolean = False
    Property IsPopup() As Boolean
        Get
            Return _IsPopup
        End Get
        Set(ByVal value As Boolean)
            _IsPopup = value
        End Set
    End Property

    Dim _IsQuoteFollowUp As Boolean = False
    Property IsQuoteFollowUp() As Boolean
        Get
            Return _IsQuoteFollowUp
        End Get
        Set(ByVal value As Boolean)
            _IsQuoteFollowUp = value
        End Set
    End Property

    Dim _IsReminder As Boolean = False
    Property IsReminder() As Boolean
        Get
            Return _IsReminder
        End Get
        Set(ByVal value As Boolean)
            _IsReminder = value
        End Set
    End Property

    Dim _IsRenewalFollowUp As Boolean = False
    Property IsRenewalFollowUp() As Boolean
        Get
            Return _IsRenewalFollowUp
        End Get
        Set(ByVal value As Boolean)
            _IsRenewalFollowUp = value
        End Set
    End Property

    Dim _PaymentFollowUpDate As Date = New Date(1900, 1, 1)
    Property PaymentFollowUpDate() As Date
        Get
            Return _PaymentFollowUpDate
        End Get
        Set(ByVal value As Date)
            _PaymentFollowUpDate = value
        End Set
    End Property
    Dim _QuoteFollowUpDate As Date = New Date(1900, 1, 1)
    Property QuoteFollowUpDate() As Date
        Get
            Return _QuoteFollowUpDate
        End Get
        Set(ByVal value As Date)
            _QuoteFollowUpDate = value
        End Set
    End Property

    ''' <summary>
    ''' Like CreatedDate, this defaults to the local time when the instance is built. Save writes it
    ''' to remDate even when IsReminder is false.
    ''' </summary>
    Dim _ReminderDate As Date = modGlobal.LocalTime
    Property ReminderDate() As Date
        Get
            Return _ReminderDate
        End Get
        Set(ByVal value As Date)
            _ReminderDate = value
        End Set
    End Property

    Dim _RenewalFollowUpDate As Date = New Date(1900, 1, 1)
    Property RenewalFollowUpDate() As Date
        Get
            Return _RenewalFollowUpDate
        End Get
        Set(ByVal value As Date)
            _RenewalFollowUpDate = value
        End Set
    End Property

    ''' <summary>
    ''' Empty by default. Load reads Memo through ToString, so a NULL memo column becomes an empty
    ''' string rather than failing.
    ''' </summary>
    Dim _Text As String = String.Empty
    Property Text() As String
        Get
            Return _Text
        End Get
        Set(ByVal value As String)
            _Text = value
        End Set
    End Property

#End Region

End Class 'of class Note
#End Region

' Holds one fee value for either a policy client or a payment, and loads it from the database,
' saves it, or deletes it there. Each type is kept in a different table and uses a different link
' column, and every SQL method uses Choose on FeeType to pick them. Property setters set a change
' flag whenever a value really changes, and Save uses that flag to skip unchanged fees. A new fee
' can also be seeded from a FeeTypes row through the template constructor. After that, Save
' inserts it and stores the identity it gets back in RecordID.
Imports System.Data.SqlClient
Imports BusinessObjects.Common
Imports PRISATRO.Utilities
Imports PRISATRO.Utilities.Database


<System.Diagnostics.DebuggerDisplay("{RecordID}:{Name}:{Amount}")> _
Public Class Fee

#Region "Enum DataFields"

    ''' <summary>
    ''' Column ordinals of a fee-value row. PaymentID, ClientID and ID all equal 2, so they name the
    ''' same position whichever link column the table has.
    ''' </summary>
    Public Enum DataFields
        feeValueID = 0
        feeID = 1
        PaymentID = 2
        ClientID = 2
        ID = 2
        Fee = 3
        Amount = 4
        AgencyFee = 5
        CompanyFee = 6
    End Enum

#End Region

#Region "Enum Types"

    ''' <summary>
    ''' The values start at 1 because they go straight into Choose, which is one-based: PolicyFee
    ''' selects the first choice and PaymentFee the second.
    ''' </summary>
    Public Enum Types
        PolicyFee = 1
        PaymentFee = 2
    End Enum

#End Region

#Region "Private Variables"

    ''' <summary>
    ''' Stays InvalidNum until the row exists; Save and Delete both test for InvalidNum to tell an
    ''' unsaved fee from a stored one.
    ''' </summary>
    Private m_iRecordID As Integer = PRISATROConstants.InvalidNum
    Private m_iFeeLinkID As Integer = PRISATROConstants.InvalidNum
    ''' <summary>
    ''' Backing field for both ClientID and PaymentID; which column it is written to depends on
    ''' FeeType.
    ''' </summary>
    Private m_iLinkID As Integer = PRISATROConstants.InvalidNum
    Private m_strFeeName As String = String.Empty
    ''' <summary>
    ''' Begins at InvalidNum but every constructor overwrites it, either through SetDefaultData or
    ''' by loading a row.
    ''' </summary>
    Private m_dAmount As Double = PRISATROConstants.InvalidNum
    Private m_bAgencyFee As Boolean = False
    Private m_bCompanyFee As Boolean = False
    Private m_bDeleted As Boolean = False
    Private m_eFeeType As Types = Types.PolicyFee
    ''' <summary>
    ''' Set by the property setters and by the constructors, and cleared only after Save succeeds or
    ''' Delete runs.
    ''' </summary>
    Private m_bDataChanged As Boolean = False

#End Region

#Region "Constructors"

    Public Sub New()
        SetDefaultData()
        ' A fresh fee has no row yet, so it is marked changed and the next Save will insert it.
        m_bDataChanged = True
    End Sub

    Public Sub New(ByVal FeeType As Types)
        ' The type is set before anything else so that later Choose calls pick the right table.
        m_eFeeType = FeeType
        SetDefaultData()
        m_bDataChanged = True
    End Sub

    Public Sub New(ByVal iRecordID As Integer, ByVal FeeType As Types)
        m_eFeeType = FeeType
        m_iLinkID = iRecordID
        SetDefaultData()
        m_bDataChanged = True
    End Sub

    ''' <summary>
    ''' When CreateFromTemplate is True, iRecordID is a FeeTypes feeID and RecordID stays
    ''' InvalidNum, so the fee saves as a new row. When it is False, iRecordID is an existing
    ''' feeValueID and the row is read into the properties.
    ''' </summary>
    Public Sub New(ByVal CreateFromTemplate As Boolean, ByVal iRecordID As Integer, ByVal FeeType As Types)
        m_eFeeType = FeeType

        If CreateFromTemplate Then
            m_iLinkID = iRecordID
        Else
            m_iRecordID = iRecordID
        End If

        If CreateFromTemplate Then
            LoadFromTemplate(iRecordID)
            m_bDataChanged = True
        Else
            ' Choose picks by type: for PolicyFee this gives table FeeValuesPolicy with column
            ' ClientID, and for PaymentFee it gives FeeValues with PaymentID.
            Dim strFeeTable As String = Choose(FeeType, "FeeValuesPolicy", "FeeValues")
            Dim strFeeColumn As String = Choose(FeeType, "ClientID", "PaymentID")

            Dim strSQL As String = String.Format("SELECT * FROM {0} (nolock) WHERE feeValueID = {1}", strFeeTable, iRecordID)
            Dim db As New PRISATRODatabase(Setup.ServerConfig.ConnectionString)
            Dim reader As SqlDataReader = Nothing
            Try
                reader = db.ExecSqlStatement(strSQL)
            Catch ex As Exception
                ' A retryable error gets one more attempt on a new database object; if that
                ' attempt fails too, the exception propagates.
                If (ExceptionIsRetryable(ex)) Then
                    db = New PRISATRODatabase(Setup.ServerConfig.ConnectionString)
                    reader = db.ExecSqlStatement(strSQL)
                Else
                    Throw
                End If
            End Try

            If reader.HasRows Then
                reader.Read()
                ' The values are assigned through the properties, so any value that differs from
                ' the default sets the change flag.
                Me.FeeLinkID = DataConvert.ToInt32(reader("feeID"), PRISATROConstants.InvalidNum)
                Me.LinkID = DataConvert.ToInt32(reader(strFeeColumn), PRISATROConstants.InvalidNum)
                Me.Name = reader("Fee").ToString()
                Me.Amount = DataConvert.ToDouble(reader("Amount"), 0)
                Me.IsAgencyFee = DataConvert.ToBoolean(reader("AgencyFee"), False)
                Me.IsCompanyFee = DataConvert.ToBoolean(reader("CompanyFee"), False)
            Else
                ' A missing row stops construction instead of returning an empty fee.
                Throw New RowNotInTableException(String.Format("The record was not found in the FeeTypes table. RecordID: {0}", iRecordID))
            End If
            reader.Close()
            db.CloseConnection()
        End If
    End Sub

#End Region

#Region "Clone and Copy"

    Public Function Clone() As Fee
        ' MemberwiseClone makes a shallow copy; every field is a value type or an immutable
        ' string, so the copy does not share state. The copy keeps RecordID, so saving it updates
        ' the same row.
        Dim newFee As Fee = CType(Me.MemberwiseClone, Fee)

        Return newFee
    End Function

    Public Function Copy() As Fee
        Return Clone()
    End Function

#End Region

#Region "Private Methods"

    ''' <summary>
    ''' Setting Name to an empty string goes through the setter, which ignores empty values, so only
    ''' Amount actually changes here.
    ''' </summary>
    Private Sub SetDefaultData()
        Name = String.Empty
        Amount = 0
    End Sub

    Private Sub LoadFromTemplate(ByVal iRecordID As Integer)
        Dim db As New PRISATRODatabase(Setup.ServerConfig.ConnectionString)
        Dim reader As SqlDataReader = db.ExecSqlStatement("SELECT * FROM FeeTypes (nolock) WHERE feeID = " & iRecordID)
        If reader.HasRows Then
            reader.Read()
            Me.FeeLinkID = iRecordID
            Me.Name = reader("Fee").ToString()
            ' A template stores its default amount in the def column, and that value becomes this
            ' fee's Amount.
            Me.Amount = DataConvert.ToDouble(reader("def"), 0)
            Me.IsAgencyFee = DataConvert.ToBoolean(reader("AgencyFee"), False)
            Me.IsCompanyFee = DataConvert.ToBoolean(reader("CompanyFee"), False)
        Else
            Throw New RowNotInTableException(String.Format("The record was not found in the FeeTypes table. RecordID: {0}", iRecordID))
        End If
        reader.Close()
        db.CloseConnection()
    End Sub

#End Region

#Region "Public Methods"

    ''' <summary>
    ''' Returns RecordID. For an insert this is the identity value the database has just assigned.
    ''' </summary>
    Public Function Save() As Integer
        If m_bDataChanged = False Then
            Return RecordID
        End If

        Dim strFeeTable As String = Choose(FeeType, "FeeValuesPolicy", "FeeValues")
        Dim strFeeColumn As String = Choose(FeeType, "ClientID", "PaymentID")

        Dim fieldnames As String = String.Format("feeID,{0},Fee,Amount,AgencyFee,CompanyFee", strFeeColumn)
        ' Builds parameter names from the field list: for PaymentFee, "feeID,PaymentID,Fee,…"
        ' becomes "@feeID,@PaymentID,@Fee,…", so the names match the parameters added below.
        Dim params As String = "@" & fieldnames.Replace(",", ",@")
        Dim updateString As String = String.Format("feeID=@feeID,{0}=@{1},Fee=@Fee,Amount=@Amount,AgencyFee=@AgencyFee,CompanyFee=@CompanyFee", strFeeColumn, strFeeColumn)

        Dim strSQL As String = String.Empty
        ' An InvalidNum RecordID means no row exists yet. The INSERT adds SELECT @@IDENTITY so the
        ' reader returns the new key.
        If (RecordID = PRISATROConstants.InvalidNum) Then
            'Inserting
            strSQL = String.Format("INSERT INTO {0} ({1}) VALUES ({2}) SELECT @@IDENTITY", strFeeTable, fieldnames, params)
        Else
            'Updating
            strSQL = String.Format("UPDATE {0} SET {1} WHERE feeValueID = {2}", strFeeTable, updateString, RecordID)
        End If

        Dim db As New PRISATRODatabase(Setup.ServerConfig.ConnectionString)
        Dim cmd As New SqlCommand(strSQL, db.Connection)

        cmd.Parameters.Add(New SqlParameter("@feeID", FeeLinkID))
        ' The link parameter is named after the chosen column, so it matches both the VALUES list
        ' and the SET clause.
        cmd.Parameters.Add(New SqlParameter("@" & strFeeColumn, LinkID))
        cmd.Parameters.Add(New SqlParameter("@Fee", Name))
        cmd.Parameters.Add(New SqlParameter("@Amount", Amount))
        cmd.Parameters.Add(New SqlParameter("@AgencyFee", IsAgencyFee))
        cmd.Parameters.Add(New SqlParameter("@CompanyFee", IsCompanyFee))

        db.Connection.Open()
        ' Both statements run inside one transaction that is committed only when execution
        ' succeeds.
        cmd.Transaction = db.Connection.BeginTransaction

        Dim r As SqlDataReader = Nothing
        Try
            If (RecordID = PRISATROConstants.InvalidNum) Then
                Try
                    r = cmd.ExecuteReader
                Catch ex As Exception
                    If (ExceptionIsRetryable(ex)) Then
                        db = New PRISATRODatabase(Setup.ServerConfig.ConnectionString)
                        db.Connection.Open()
                        cmd.Connection = db.Connection
                        r = cmd.ExecuteReader
                    Else
                        Throw
                    End If
                End Try

                ' Reads the identity from the single-value result set that SELECT @@IDENTITY
                ' produces.
                Do While r.Read
                    Me.RecordID = Integer.Parse(r.GetValue(0).ToString)
                Loop
                r.Close()
            Else
                Try
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                    If (ExceptionIsRetryable(ex)) Then
                        db = New PRISATRODatabase(Setup.ServerConfig.ConnectionString)
                        db.Connection.Open()
                        cmd.Connection = db.Connection
                        cmd.ExecuteNonQuery()
                    Else
                        Throw
                    End If
                End Try
            End If

            cmd.Transaction.Commit()
        Catch ex As Exception
            cmd.Transaction.Rollback()
            Throw
        Finally
            db.CloseConnection()
        End Try

        ' The flag is cleared only after a commit, so only a successful save marks the fee as
        ' unchanged.
        m_bDataChanged = False

        Return RecordID
    End Function

    ''' <summary>
    ''' Inserts the current name, flags and amount as a new FeeTypes row. Errors are logged and
    ''' rolled back without being rethrown. FeeLinkID changes only if the statement returns rows;
    ''' otherwise its current value comes back.
    ''' </summary>
    Private Function SaveAsTemplate(Optional ByVal RecordID As Integer = -1) As Integer
        Dim fieldnames As String = "Fee,AgencyFee,CompanyFee,def"

        Dim params As String = "@" & fieldnames.Replace(",", ",@")

        Dim strSQL As String = String.Format("INSERT INTO FeeTypes ({0}) VALUES ({1})", fieldnames, params)
        Dim db As New PRISATRODatabase(Setup.ServerConfig.ConnectionString)
        Dim cmd As New SqlCommand(strSQL, db.Connection)

        cmd.Parameters.Add(New SqlParameter("@Fee", Name))
        cmd.Parameters.Add(New SqlParameter("@AgencyFee", IsAgencyFee))
        cmd.Parameters.Add(New SqlParameter("@CompanyFee", IsCompanyFee))
        cmd.Parameters.Add(New SqlParameter("@def", Amount))

        db.Connection.Open()
        cmd.Transaction = db.Connection.BeginTransaction

        Try
            Dim r As SqlDataReader = cmd.ExecuteReader

            Do While r.Read
                Me.FeeLinkID = Integer.Parse(r.GetValue(0).ToString)
            Loop
            r.Close()

            cmd.Transaction.Commit()
        Catch ex As Exception
            Logging.Log(ex.ToString)
            cmd.Transaction.Rollback()
        Finally
            db.CloseConnection()
        End Try

        Return FeeLinkID
    End Function

    ''' <summary>
    ''' Returns False without touching the database for a fee that was never saved. Otherwise it
    ''' deletes the row by feeValueID from the table chosen by FeeType and clears the change flag.
    ''' RecordID keeps its old value.
    ''' </summary>
    Public Function Delete() As Boolean
        If (RecordID <> PRISATROConstants.InvalidNum) Then
            Dim strFeeTable As String = Choose(FeeType, "FeeValuesPolicy", "FeeValues")
            Dim strFeeColumn As String = Choose(FeeType, "ClientID", "PaymentID")

            Dim strSQL As String = String.Empty
            strSQL = String.Format("DELETE FROM {0} WHERE feeValueID = {1}", strFeeTable, RecordID)

            Using conn As New SqlConnection(Setup.ServerConfig.ConnectionString)
                conn.Open()
                Using command As SqlCommand = conn.CreateCommand
                    command.CommandText = strSQL
                    command.ExecuteNonQuery()
                End Using
                conn.Close()
            End Using

            m_bDataChanged = False

            Return True
        Else
            Return False
        End If

    End Function

#End Region

#Region "Properties"

    Public ReadOnly Property DataChanged() As Boolean
        Get
            Return m_bDataChanged
        End Get
    End Property

    Public Property Deleted() As Boolean
        Get
            Return m_bDeleted
        End Get
        Set(ByVal value As Boolean)
            ' Only a real change in the flag marks the fee as changed.
            If m_bDeleted = value Then
                Return
            End If

            m_bDataChanged = True
            m_bDeleted = value
        End Set
    End Property

    ''' <summary>
    ''' Changing the type does not set the change flag, although it changes which table Save and
    ''' Delete use.
    ''' </summary>
    Public Property FeeType() As Types
        Get
            Return m_eFeeType
        End Get
        Set(ByVal value As Types)
            m_eFeeType = value
        End Set
    End Property

    ''' <summary>
    ''' Like FeeType, this setter does not set the change flag.
    ''' </summary>
    Public Property RecordID() As Integer
        Get
            Return m_iRecordID
        End Get
        Set(ByVal value As Integer)
            m_iRecordID = value
        End Set
    End Property

    Public Property FeeLinkID() As Integer
        Get
            Return m_iFeeLinkID
        End Get
        Set(ByVal value As Integer)
            m_iFeeLinkID = value
        End Set
    End Property

    ''' <summary>
    ''' Private shared storage for the public ClientID and PaymentID, so either name reads and
    ''' writes the same value.
    ''' </summary>
    Private Property LinkID() As Integer
        Get
            Return m_iLinkID
        End Get
        Set(ByVal value As Integer)
            If (m_iLinkID = value) Then
                Return
            End If

            m_bDataChanged = True
            m_iLinkID = value
        End Set
    End Property

    Public Property ClientID() As Integer
        Get
            Return LinkID
        End Get
        Set(ByVal value As Integer)
            LinkID = value
        End Set
    End Property

    Public Property PaymentID() As Integer
        Get
            Return LinkID
        End Get
        Set(ByVal value As Integer)
            LinkID = value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return m_strFeeName
        End Get
        Set(ByVal value As String)
            ' A null or empty value is ignored, so this property can never clear a name once it is
            ' set.
            If String.IsNullOrEmpty(value) Then
                Return
            End If

            If m_strFeeName = value Then
                Return
            End If

            ' The flag is set before the length check, so a rejected value still leaves
            ' DataChanged True.
            m_bDataChanged = True

            Dim iMaxLength As Integer = 150

            If value.Length > iMaxLength Then
                Throw New ArgumentException("Value is too long and will be truncated.", New ArgumentOutOfRangeException("value", value, String.Format("Parameter can be a maximum of {0} characters in length. Parameter's length: {1}", iMaxLength, value.Length)))
            End If

            m_strFeeName = value
        End Set
    End Property

    Public Property Amount() As Double
        Get
            Return m_dAmount
        End Get
        Set(ByVal value As Double)
            ' This is an exact Double comparison, so any difference at all counts as a change.
            If m_dAmount = value Then
                Return
            End If

            m_bDataChanged = True
            m_dAmount = value
        End Set
    End Property

    Public Property IsAgencyFee() As Boolean
        Get
            Return m_bAgencyFee
        End Get
        Set(ByVal value As Boolean)
            If m_bAgencyFee = value Then
                Return
            End If

            m_bDataChanged = True
            m_bAgencyFee = value
        End Set
    End Property

    Public Property IsCompanyFee() As Boolean
        Get
            Return m_bCompanyFee
        End Get
        Set(ByVal value As Boolean)
            If m_bCompanyFee = value Then
                Return
            End If

            m_bDataChanged = True
            m_bCompanyFee = value
        End Set
    End Property

#End Region

End Class

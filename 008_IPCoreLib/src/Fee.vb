' Holds one fee record, either a policy fee or a payment fee. It is tied to a client or payment
' through one shared link ID, and to a master fee type through FeeLinkID. Most setters raise
' DataChanged only when the new value differs from the stored one, so callers can tell whether the
' fee needs saving. FeeType, RecordID, FeeLinkID and ApplyToDownPayment are stored without raising
' it. Every constructor ends by raising the flag, so a newly built fee counts as changed, and
' Clone carries the flag over to the copy.
Imports PRISATRO.Utilities
Imports PRISATRO.Utilities.Database

''' <summary>
''' A fee associated with a client or a payment.
''' </summary>
<System.Diagnostics.DebuggerDisplay("{RecordID}:{Name}:{Amount}")> _
Public Class Fee
    ''' <summary>
    ''' ClientID and ID take PaymentID's value 2 because one column holds whichever link applies, so
    ''' the members that follow continue as Fee 3, Amount 4, AgencyFee 5 and CompanyFee 6.
    ''' </summary>
    Public Enum DataFields
        feeValueID  '0
        feeID
        PaymentID
        ClientID = PaymentID
        ID = PaymentID
        Fee
        Amount
        AgencyFee
        CompanyFee
    End Enum

    ''' <summary>
    ''' PolicyFee starts at 1, which makes PaymentFee 2, so zero is not a named member.
    ''' </summary>
    Public Enum Types
        PolicyFee = 1
        PaymentFee
    End Enum


    'Member variables
    ''' <summary>
    ''' ID of specific Fee Instance associated to a client payment
    ''' </summary>
    Private m_iRecordID As Integer = PRISATRO.Utilities.PRISATROConstants.InvalidNum
    ''' <summary>
    ''' ID of specific master Fee template that appears in the Fee Type drop-down
    ''' </summary>
    ''' <remarks>
    ''' Relates to the Fee Type "feeID" enumerated in tblPaymentFeeType
    ''' </remarks>
    Private m_iFeeLinkID As Integer = PRISATRO.Utilities.PRISATROConstants.InvalidNum
    ''' <summary>
    ''' One value backs both ClientID and PaymentID, and whatever is stored reads back through
    ''' either of them.
    ''' </summary>
    Private m_iLinkID As Integer = PRISATRO.Utilities.PRISATROConstants.InvalidNum     'ClientID, PaymentID, etc.
    Private m_strFeeName As String = String.Empty
    Private m_dAmount As Double = PRISATRO.Utilities.PRISATROConstants.InvalidNum
    Private m_bAgencyFee As Boolean = False
    Private m_bCompanyFee As Boolean = False
    Private m_bDeleted As Boolean = False
    Private m_eFeeType As Types = Types.PolicyFee
    Private m_bDataChanged As Boolean = False
    Private m_bApplyToDownPayment As Boolean = False


#Region "Constructors"
    Sub New()
        SetDefaultData()
        ' The flag is raised after SetDefaultData, so it ends up set whether or not the defaults
        ' differed from the field initialisers.
        m_bDataChanged = True
    End Sub

    Sub New(ByVal FeeType As Types)
        m_eFeeType = FeeType
        SetDefaultData()
        m_bDataChanged = True
    End Sub

    Sub New(ByVal iRecordID As Integer, ByVal FeeType As Types)
        m_eFeeType = FeeType
        ' Written straight to the field, bypassing LinkID's change check, because the flag is
        ' raised unconditionally below.
        m_iLinkID = iRecordID
        SetDefaultData()
        m_bDataChanged = True
    End Sub

#End Region

    ''' <summary>
    ''' MemberwiseClone is sufficient because every field is a value type or an immutable string, so
    ''' the copy shares nothing mutable with the original.
    ''' </summary>
    Function Clone() As Fee
        Dim oClone As Fee = DirectCast(MemberwiseClone(), Fee)
        Return oClone
    End Function

    Function Copy() As Fee
        Return Clone()
    End Function

#Region "Methods"

    Private Sub SetDefaultData()
        ' The Name setter ignores empty strings, so this line leaves the name at its initial empty
        ' value.
        Name = String.Empty
        ' Replaces the InvalidNum initialiser with 0 and raises DataChanged if the two differ.
        Amount = 0
    End Sub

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
        Set(ByVal Value As Boolean)
            ' Reassigning the current value returns here, leaving DataChanged untouched.
            If (Value = m_bDeleted) Then Return
            m_bDataChanged = True
            m_bDeleted = Value
        End Set
    End Property

    Public Property FeeType() As Types
        Get
            Return m_eFeeType
        End Get
        Set(ByVal Value As Types)
            m_eFeeType = Value
        End Set
    End Property

    Public Property RecordID() As Integer
        Get
            Return m_iRecordID
        End Get
        Set(ByVal Value As Integer)
            m_iRecordID = Value
        End Set
    End Property

    ''' <summary>
    ''' ID that links to the master FeeType templates that appear in the Fee 
    ''' Type drop-down so a particular type can be changed based on the master
    ''' record. It also identifies commissionable fees (if connected with
    ''' the correct ID).
    ''' </summary>
    Public Property FeeLinkID() As Integer
        Get
            Return m_iFeeLinkID
        End Get
        Set(ByVal Value As Integer)
            m_iFeeLinkID = Value
        End Set
    End Property

    ''' <summary>
    ''' Private so that both public aliases share one change check; writing ClientID overwrites
    ''' PaymentID and the other way round.
    ''' </summary>
    Private Property LinkID() As Integer
        Get
            Return m_iLinkID
        End Get
        Set(ByVal Value As Integer)
            If (Value = m_iLinkID) Then Return
            m_bDataChanged = True
            m_iLinkID = Value
        End Set
    End Property

    Public Property ClientID() As Integer
        Get
            Return LinkID
        End Get
        Set(ByVal Value As Integer)
            LinkID = Value
        End Set
    End Property

    Public Property PaymentID() As Integer
        Get
            Return LinkID
        End Get
        Set(ByVal Value As Integer)
            LinkID = Value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return m_strFeeName
        End Get
        Set(ByVal Value As String)
            ' Nothing or an empty string is ignored without error, so the name cannot be cleared
            ' through this setter.
            If String.IsNullOrEmpty(Value) Then Return
            If (m_strFeeName = Value) Then Return
            m_bDataChanged = True
            ' A 150-character name is accepted and a 151-character one throws. DataChanged is
            ' already raised by then, so a rejected value still sets the flag while the old name
            ' is kept.
            Dim iMaxLen As Integer = 150
            If Value.Length > iMaxLen Then
                Throw New ArgumentException("Value is too long and will be truncated.", _
                new ArgumentOutOfRangeException("value", Value, String.Format("Parameter can be a maximum of {0} characters in length. Parameter's length: {1}", iMaxLen, Value.Length)))
            End If
            m_strFeeName = Value
        End Set
    End Property

    Public Property Amount() As Double
        Get
            Return m_dAmount
        End Get
        Set(ByVal Value As Double)
            ' Uses exact Double equality: assigning 10.0 over 10.0 does nothing, but a value that
            ' differs only by rounding counts as a change.
            If (m_dAmount = Value) Then Return
            m_bDataChanged = True
            m_dAmount = Value
        End Set
    End Property

    Public Property IsAgencyFee() As Boolean
        Get
            Return m_bAgencyFee
        End Get
        Set(ByVal Value As Boolean)
            If (m_bAgencyFee = Value) Then Return
            m_bDataChanged = True
            m_bAgencyFee = Value
        End Set
    End Property

    Public Property IsCompanyFee() As Boolean
        Get
            Return m_bCompanyFee
        End Get
        Set(ByVal Value As Boolean)
            If (m_bCompanyFee = Value) Then Return
            m_bDataChanged = True
            m_bCompanyFee = Value
        End Set
    End Property

    Public Property ApplyToDownPayment As Boolean
        Get
            Return m_bApplyToDownPayment
        End Get
        Set(value As Boolean)
            m_bApplyToDownPayment = value
        End Set
    End Property

#End Region

End Class

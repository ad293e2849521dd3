' Models a stored insurance policy: its dates, term, premiums, lock and deletion flags, insured
' person, endorsements and commissions. PropertyStorage attributes map the scalar properties to
' columns. The term is held twice: once as Term plus TermDuration, and once as the PolicyTerm
' label. The EffectiveDate, ExpirationDate and PolicyTerm setters keep these in step by rewriting
' each other's backing fields, so the order in which they are set changes the result. GetChanges
' compares two instances property by property, and the Services region converts an instance to and
' from XML and JSON.
Imports System.IO
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Reflection
Imports Newtonsoft.Json
Imports PRISATRO.Utilities
Imports PRISATRO.Utilities.Database
Imports System.ServiceModel


''' <summary>
''' ClassStorage names the table the record maps to, and the XmlInclude list lets the XmlSerializer
''' built for InsPolicy in FromXML also handle the listed derived policy types.
''' </summary>
<Serializable(), ClassStorage("tblPolicy"), XmlType(Namespace:="http://www.policyhub.example/data", TypeName:="InsPolicy", AnonymousType:=False), XmlRoot(ElementName:="InsPolicy"), XmlInclude(GetType(COPolicy)), XmlInclude(GetType(MHPolicy)), XmlInclude(GetType(LIFEPolicy)), XmlInclude(GetType(HOPolicy)), XmlInclude(GetType(AUPolicy)), XmlInclude(GetType(CGLPolicy)), XmlInclude(GetType(MotorcyclePolicy)), XmlInclude(GetType(HEALTHPolicy))>
Public Class InsPolicy
    Inherits BaseStoredRecord

#Region "Private Members"

    Dim m_bDeleted As Boolean = False
    Dim m_bLocked As Boolean = False
    Dim m_dPolicyFee As Double = 0.0
    Dim m_dProratedPremium As Double = 0.0
    Dim m_dInitialPremium As Double = 0.0
    ''' <summary>
    ''' Starts as Nothing, unlike Commissions, so callers of Endorsements must allow for a missing
    ''' collection.
    ''' </summary>
    Dim m_Endorsements As Endorsements = Nothing
    Dim m_Commissions As New Commissions

    ''' <summary>
    ''' Date-only value taken at construction; the constructor's PolicyTerm call derives the default
    ''' expiration from it.
    ''' </summary>
    Dim m_dtEffectiveDate As Date = IPTime.LocalTime.Date
    Dim m_dtLockedDateTime As Date = PRISATROConstants.InvalidDate
    ''' <summary>
    ''' Keeps the time of day, unlike the effective date above.
    ''' </summary>
    Dim m_dtDateCreated As Date = IPTime.LocalTime
    Dim m_dtDateCancelled As Date = PRISATRO.Utilities.PRISATROConstants.InvalidDate
    Dim m_dtExpirationDate As Date = PRISATROConstants.InvalidDate

    Dim m_iInsuredLinkID As Integer = PRISATROConstants.InvalidNum
    Dim m_iClientID As Integer = PRISATROConstants.InvalidNum
    ''' <summary>
    ''' This default and the MONTHS duration below together mean six months, matching the label the
    ''' constructor assigns.
    ''' </summary>
    Dim m_iTerm As Integer = 6
    Dim m_strLockedBy As String = String.Empty
    Dim m_strLockedByUserName As String = String.Empty
    Dim m_strRemarks As String = String.Empty
    Dim m_eTermDuration As Duration = Duration.MONTHS
    Dim m_strQuoteStatus As String = "Active"

    Dim m_Insured As Person = Nothing
    Dim _AgencyCommissionRate As Double = 0.0
    Dim m_isBridged As Boolean = False
    Dim _AgencyBuzzPolicyID As Long = -1
    ''' <summary>
    ''' Backing field for the RecordID key override; stays InvalidNum until a record ID is assigned.
    ''' </summary>
    Dim m_recordID As Integer = PRISATROConstants.InvalidNum


#End Region

#Region "Constructors"

    Public Sub New()
        MyBase.New()

        ' Field initializers have already run, so this sets Term to 6 in MONTHS and ExpirationDate
        ' to six months after the effective date.
        PolicyTerm = "6 Months"

    End Sub


#End Region

#Region "Public Methods"

    ''' <summary>
    ''' MemberwiseClone makes a shallow copy, then Insured is replaced by its own copy so edits to
    ''' the clone's person do not reach the original. Endorsements, Commissions and other reference
    ''' members stay shared. Insured must be set, since its Clone is called unconditionally.
    ''' </summary>
    Public Function Clone() As InsPolicy
        Clone = CType(MyBase.MemberwiseClone(), InsPolicy)
        Clone.Insured = Insured.Clone()
    End Function

    ''' <summary>
    ''' Same result as Clone, including the shared Endorsements and Commissions.
    ''' </summary>
    Public Function Copy() As InsPolicy
        Return Clone()
    End Function

    ''' <summary>
    ''' Returns 0.0 for no endorsement. Otherwise it passes the endorsement's premium change and
    ''' date, with this policy's effective and expiration dates, to
    ''' Endorsement.GetProratedEndorsementValue, so those dates must be current before calling.
    ''' </summary>
    Public Function GetProratedPremiumChange(ByVal endrsmt As Endorsement) As Double
        If endrsmt Is Nothing Then Return 0.0

        Return Endorsement.GetProratedEndorsementValue(endrsmt.PremiumChange, endrsmt.EndorsementDate, EffectiveDate, ExpirationDate)
    End Function

    ''' <summary>
    ''' oPolicy is the baseline: each change holds its value as OriginalValue and this instance's
    ''' value as CurrentValue. Nothing yields an empty list.
    ''' </summary>
    Public Overridable Overloads Function GetChanges(ByRef oPolicy As InsPolicy) As List(Of PropertyValueChange)
        Dim lstChanges As List(Of PropertyValueChange)
        Dim lstIDChange As List(Of PropertyValueChange)
        If (oPolicy Is Nothing) Then Return New List(Of PropertyValueChange)

        lstChanges = New List(Of PropertyValueChange)
        ' Reflects over InsPolicy itself, not the runtime type, so properties added by derived
        ' classes are not seen here; public properties inherited from BaseStoredRecord are
        ' included.
        Dim arrProperties() As PropertyInfo = GetType(InsPolicy).GetProperties
        For Each p As PropertyInfo In arrProperties

            Select Case p.Name
                Case "EffectiveDate", "ExpirationDate"
                    'handle these specially
                Case "Insured", "Endorsements", "Commissions"
                    'handled in derived class
                Case Else
                    ' Properties without a getter cannot be compared and are skipped.
                    If p.GetGetMethod Is Nothing Then Continue For
                    ' Both values are Object, so <> is the late-bound Visual Basic comparison. The
                    ' computed PolicyTerm label is compared alongside Term and TermDuration, so
                    ' one term change can be reported under more than one name.
                    If p.GetValue(Me, Nothing) <> p.GetValue(oPolicy, Nothing) Then
                        Dim oChange As PropertyValueChange
                        oChange = New PropertyValueChange
                        oChange.PropertyName = p.Name
                        oChange.OriginalValue = p.GetValue(oPolicy, Nothing)
                        oChange.CurrentValue = p.GetValue(Me, Nothing)
                        lstChanges.Add(oChange)
                    End If
            End Select

        Next
        arrProperties = Nothing


        ' The marker entry only separates the insured's changes in the list; it is added only when
        ' the insured has at least one change.
        Dim idChange As New PropertyValueChange
        idChange.PropertyName = "* Insured changes ------------------------------------------"
        ' This policy's Insured must be set, since GetChanges is called on it.
        lstIDChange = Insured.GetChanges(oPolicy.Insured)
        If (lstIDChange.Count > 0) Then
            lstChanges.Add(idChange)
            lstChanges.AddRange(lstIDChange)
        End If
        lstIDChange.Clear()
        lstIDChange = Nothing

        Return lstChanges
    End Function

    ''' <summary>
    ''' Sets Term and TermDuration from the span and returns the resulting PolicyTerm label.
    ''' DateDiff by month counts month boundaries crossed, ignoring the day of month. Example: an
    ''' end 24 months after the start gives iMonths 24, and 24 Mod 12 = 0, so Term becomes 2 in
    ''' YEARS and the label reads "24 Months". A 7-month span gives Term 7 in MONTHS, which reads
    ''' "Custom".
    ''' </summary>
    Private Function CalculatePolicyTerm(ByVal dStart As Date, ByVal dEnd As Date) As String
        Dim iMonths As Integer = CInt(DateDiff(DateInterval.Month, dStart, dEnd))

        If iMonths Mod 12 = 0 Then
            Term = CInt((iMonths / 12))
            m_eTermDuration = Duration.YEARS
        ElseIf iMonths > 0 Then
            Term = iMonths
            m_eTermDuration = Duration.MONTHS
        Else
            Term = CInt(DateDiff(DateInterval.Day, dStart, dEnd))
            m_eTermDuration = Duration.DAYS
        End If

        Return PolicyTerm
    End Function


#End Region

#Region "Public Properties"
    ''' <summary>
    ''' PropertyStorage marks each property that maps to a column with its SQL type; properties
    ''' without it, such as the dates and PolicyTerm further down, carry no column mapping in this
    ''' class.
    ''' </summary>
    <PropertyStorage(SqlDbType.DateTime)>
    Public Overridable Property DateCreated() As Date
        <DebuggerStepThrough()>
        Get
            Return m_dtDateCreated
        End Get
        <DebuggerStepThrough()>
        Set(ByVal Value As Date)
            m_dtDateCreated = Value
        End Set
    End Property
    ''' <summary>
    ''' ForeignKeyClassType ties this column to Person records; it is held apart from the Insured
    ''' object, and nothing in this class keeps the two in step.
    ''' </summary>
    <PropertyStorage(SqlDbType.Int, ForeignKeyClassType:=GetType(Person))>
    Public Overridable Property InsuredLinkID() As Integer
        <DebuggerStepThrough()>
        Get
            Return m_iInsuredLinkID
        End Get
        <DebuggerStepThrough()>
        Set(ByVal Value As Integer)
            m_iInsuredLinkID = Value
        End Set
    End Property
    ''' <summary>
    ''' Plain setter: unlike PolicyTerm, changing Term or TermDuration directly does not move
    ''' ExpirationDate.
    ''' </summary>
    <PropertyStorage(SqlDbType.Int)>
    Public Overridable Property Term() As Integer
        <DebuggerStepThrough()>
        Get
            Return m_iTerm
        End Get
        <DebuggerStepThrough()>
        Set(ByVal Value As Integer)
            m_iTerm = Value
        End Set
    End Property
    <PropertyStorage(SqlDbType.VarChar, Size:=25, EnumerationType:=GetType(Duration))>
    Public Overridable Property TermDuration() As Duration
        <DebuggerStepThrough()>
        Get
            Return m_eTermDuration
        End Get
        <DebuggerStepThrough()>
        Set(ByVal Value As Duration)
            m_eTermDuration = Value
        End Set
    End Property
    <PropertyStorage(SqlDbType.Float)>
    Public Overridable Property InitialPremium() As Double
        <DebuggerStepThrough()>
        Get
            Return m_dInitialPremium
        End Get
        <DebuggerStepThrough()>
        Set(ByVal Value As Double)
            m_dInitialPremium = Value
        End Set
    End Property

    <PropertyStorage(SqlDbType.VarChar, Size:=1024)>
    Public Overridable Property Remarks() As String
        <DebuggerStepThrough()>
        Get
            Return m_strRemarks
        End Get
        <DebuggerStepThrough()>
        Set(ByVal Value As String)
            m_strRemarks = Value
        End Set
    End Property
    ''' <summary>
    ''' The lock flag, holder, holder name and lock time are independent fields; nothing in this
    ''' class sets or clears them together.
    ''' </summary>
    <PropertyStorage(SqlDbType.Bit)>
    Public Overridable Property Locked() As Boolean
        <DebuggerStepThrough()>
        Get
            Return m_bLocked
        End Get
        <DebuggerStepThrough()>
        Set(ByVal Value As Boolean)
            m_bLocked = Value
        End Set
    End Property
    <PropertyStorage(SqlDbType.VarChar, Size:=50)>
    Public Overridable Property LockedBy() As String
        <DebuggerStepThrough()>
        Get
            Return m_strLockedBy
        End Get
        <DebuggerStepThrough()>
        Set(ByVal Value As String)
            m_strLockedBy = Value
        End Set
    End Property
    <PropertyStorage(SqlDbType.VarChar, Size:=110)>
    Public Overridable Property LockedByUserName() As String
        <DebuggerStepThrough()>
        Get
            Return m_strLockedByUserName
        End Get
        <DebuggerStepThrough()>
        Set(ByVal Value As String)
            m_strLockedByUserName = Value
        End Set
    End Property
    <PropertyStorage(SqlDbType.DateTime)>
    Public Overridable Property LockedDateTime() As Date
        <DebuggerStepThrough()>
        Get
            Return m_dtLockedDateTime
        End Get
        <DebuggerStepThrough()>
        Set(ByVal Value As Date)
            m_dtLockedDateTime = Value
        End Set
    End Property
    <PropertyStorage(SqlDbType.Bit)>
    Public Overridable Property Deleted() As Boolean
        <DebuggerStepThrough()>
        Get
            Return m_bDeleted
        End Get
        <DebuggerStepThrough()>
        Set(ByVal Value As Boolean)
            m_bDeleted = Value
        End Set
    End Property

    ''' <summary>
    ''' Carries no storage attribute; the stored link to the person is InsuredLinkID.
    ''' </summary>
    Public Overridable Property Insured() As Person
        <DebuggerStepThrough()>
        Get
            Return m_Insured
        End Get
        <DebuggerStepThrough()>
        Set(ByVal Value As Person)
            m_Insured = Value
        End Set
    End Property
    <PropertyStorage(SqlDbType.Float)>
    Public Property AgencyCommissionRate() As Double
        <DebuggerStepThrough()>
        Get
            Return _AgencyCommissionRate
        End Get
        <DebuggerStepThrough()>
        Set(value As Double)
            _AgencyCommissionRate = value
        End Set
    End Property

    Public Property Endorsements As Endorsements
        Get
            Return m_Endorsements
        End Get
        Set(value As Endorsements)
            m_Endorsements = value
        End Set
    End Property
    Public Property Commissions As Commissions
        Get
            Return m_Commissions
        End Get
        Set(value As Commissions)
            m_Commissions = value
        End Set
    End Property
    <PropertyStorage(SqlDbType.VarChar, Size:=25)>
    Public Property QuoteStatus() As String
        <DebuggerStepThrough()>
        Get
            Return m_strQuoteStatus
        End Get
        <DebuggerStepThrough()>
        Set(value As String)
            m_strQuoteStatus = value
        End Set
    End Property

    Public Property DateCancelled() As Date
        <DebuggerStepThrough()>
        Get
            Return m_dtDateCancelled
        End Get
        <DebuggerStepThrough()>
        Set(value As Date)
            ' Rejects dates outside the DataConvert SQL_MIN_DATE to SQL_MAX_DATE range before
            ' storing; the same check guards ExpirationDate and EffectiveDate.
            If (value > DataConvert.SQL_MAX_DATE OrElse
               value < DataConvert.SQL_MIN_DATE) Then
                Throw New ArgumentOutOfRangeException(String.Format("The cancellation date of {0} is invalid.", value))
            End If
            m_dtDateCancelled = value
        End Set
    End Property

    Public Property ExpirationDate() As Date
        <DebuggerStepThrough()>
        Get
            Return m_dtExpirationDate
        End Get

        Set(ByVal Value As Date)
            If (Value > DataConvert.SQL_MAX_DATE OrElse
               Value < DataConvert.SQL_MIN_DATE) Then
                Throw New ArgumentOutOfRangeException(String.Format("The expiration date of {0} is invalid.", Value))
            End If
            Dim lMonths As Long
            m_dtExpirationDate = Value

            ' Re-derives Term and TermDuration from the current effective date, so EffectiveDate
            ' must be set first. Exact multiples of 12 months above 12 become years: 24 months
            ' gives Term 2 in YEARS. Exactly 12 months fails the > 12 test and falls through to
            ' the day count of about 365, which then yields 12 MONTHS.
            lMonths = DateDiff(DateInterval.Month, m_dtEffectiveDate, m_dtExpirationDate)
            If (lMonths > 12 AndAlso lMonths Mod 12 = 0) Then
                m_iTerm = CInt(lMonths \ 12)
                m_eTermDuration = Duration.YEARS
            Else
                ' lMonths is reused here to hold days. More than 31 days gives a month term. A
                ' span of 31 days or fewer becomes a day term, so a one-month span of 28 to 31
                ' days is stored as DAYS and PolicyTerm then reads "Custom".
                lMonths = DateDiff(DateInterval.Day, m_dtEffectiveDate, m_dtExpirationDate)
                If (lMonths > 31) Then
                    m_iTerm = CInt(DateDiff(DateInterval.Month, m_dtEffectiveDate, m_dtExpirationDate))
                    m_eTermDuration = Duration.MONTHS
                Else
                    m_iTerm = CInt(lMonths)
                    m_eTermDuration = Duration.DAYS
                End If
            End If

        End Set
    End Property
    Public Property EffectiveDate() As Date
        <DebuggerStepThrough()>
        Get
            Return m_dtEffectiveDate
        End Get
        <DebuggerStepThrough()>
        Set(ByVal Value As Date)
            If (Value > DataConvert.SQL_MAX_DATE OrElse
               Value < DataConvert.SQL_MIN_DATE) Then
                Throw New ArgumentOutOfRangeException(String.Format("The effective date of {0} is invalid.", Value))
            End If
            Dim strT As String

            ' The label is checked after storing the new date. For any label other than Custom,
            ' the expiration moves to the new date plus m_iTerm months, overwriting any
            ' ExpirationDate set earlier. A Custom term keeps the old expiration, and Term is not
            ' recomputed for the changed span.
            m_dtEffectiveDate = Value
            strT = PolicyTerm.Trim.ToUpper
            If (strT = "CUSTOM") Then
                Return
            Else

                m_dtExpirationDate = m_dtEffectiveDate.AddMonths(m_iTerm)
            End If
        End Set
    End Property
    Public Property PolicyTerm() As String
        <DebuggerStepThrough()>
        Get
            Dim strT As String

            ' Only the fixed month terms map to a label, and a 1-month term drops the trailing s.
            ' YEARS terms of 1 to 3 are reported in months: Term 2 in YEARS reads "24 Months",
            ' which the setter then stores as 24 MONTHS. DAYS and any other term read "Custom".
            Select Case TermDuration
                Case Duration.MONTHS
                    Select Case Term
                        Case 1, 6, 12, 24, 36
                            strT = "Months"

                            If Term = 1 Then
                                strT = strT.Substring(0, strT.Length - 1)
                            End If

                            Return String.Format("{0} {1}", Term, strT)
                        Case Else
                            Return "Custom"
                    End Select
                Case Duration.YEARS
                    Select Case Term
                        Case 1, 2, 3
                            Return String.Format("{0} {1}", (Term * 12), "Months")
                        Case Else
                            Return "Custom"
                    End Select
                Case Else
                    Return "Custom"
            End Select
        End Get
        <DebuggerStepThrough()>
        Set(ByVal Value As String)
            ' Matching ignores case and surrounding spaces, and Value must not be Nothing. Each
            ' known label sets a month term and moves the expiration to the effective date plus
            ' that many months.
            Dim strT As String = Value.Trim.ToUpper

            If (strT = "1 MONTH") Then
                m_iTerm = 1
                m_eTermDuration = Duration.MONTHS
                m_dtExpirationDate = m_dtEffectiveDate.AddMonths(m_iTerm)
            ElseIf (strT = "6 MONTHS") Then
                m_iTerm = 6
                m_eTermDuration = Duration.MONTHS
                m_dtExpirationDate = m_dtEffectiveDate.AddMonths(m_iTerm)
            ElseIf (strT = "12 MONTHS") Then
                m_iTerm = 12
                m_eTermDuration = Duration.MONTHS
                m_dtExpirationDate = m_dtEffectiveDate.AddMonths(m_iTerm)
            ElseIf (strT = "24 MONTHS") Then
                m_iTerm = 24
                m_eTermDuration = Duration.MONTHS
                m_dtExpirationDate = m_dtEffectiveDate.AddMonths(m_iTerm)
            ElseIf (strT = "36 MONTHS") Then
                m_iTerm = 36
                m_eTermDuration = Duration.MONTHS
                m_dtExpirationDate = m_dtEffectiveDate.AddMonths(m_iTerm)
            Else
                ' Any other text, including "Custom", keeps both dates and turns the span into a
                ' day count; a span of 45 days gives Term 45 in DAYS.
                m_iTerm = CInt(DateDiff(DateInterval.Day, m_dtEffectiveDate, m_dtExpirationDate))
                m_eTermDuration = Duration.DAYS
            End If

        End Set
    End Property
    Public Property ClientID() As Integer
        Get
            Return m_iClientID
        End Get
        Set(ByVal Value As Integer)
            m_iClientID = Value
        End Set
    End Property

    Public Property isBridged() As Boolean
        Get
            Return m_isBridged
        End Get
        Set(ByVal Value As Boolean)
            m_isBridged = Value
        End Set
    End Property

    ''' <summary>
    ''' Left out of both XML and JSON serialization.
    ''' </summary>
    <XmlIgnore> <JsonIgnore()>
    Public Property AgencyBuzzPolicyID() As Long
        Get
            Return _AgencyBuzzPolicyID
        End Get
        Set(ByVal Value As Long)
            _AgencyBuzzPolicyID = Value
        End Set
    End Property
    ''' <summary>
    ''' Overrides the base key with its own backing field and marks it as the key column.
    ''' </summary>
    <PropertyStorage(SqlDbType.Int, IsKeyField:=True)>
    Public Overrides Property RecordID() As Integer
        <DebuggerStepThrough()>
        Get
            Return m_recordID
        End Get
        <DebuggerStepThrough()>
        Set(ByVal Value As Integer)
            m_recordID = Value
        End Set
    End Property

    ''' <summary>
    ''' Passes through to the base class but is hidden from XML and JSON serialization.
    ''' </summary>
    <XmlIgnore> <JsonIgnore()>
    Public Overrides Property BridgeDataStorage() As String
        Get
            Return MyBase.BridgeDataStorage
        End Get
        Set(value As String)
            MyBase.BridgeDataStorage = value
        End Set
    End Property
#End Region

#Region "Services"

    ''' <summary>
    ''' Ignores the current instance and returns a new object built by XmlSerializer, typed as
    ''' IManageable.
    ''' </summary>
    Public Function FromXML(xml As String) As IManageable
        Dim sr As New StringReader(xml)
        Dim xmlSerial As New XmlSerializer(GetType(InsPolicy))
        Return CType(xmlSerial.Deserialize(sr), IManageable)
    End Function
    Public Function ToXML() As String
        ' Builds XML by converting the Json.NET output with DeserializeXNode, so the layout
        ' follows the JSON property names and JsonIgnore, not the XmlType and XmlRoot attributes
        ' that FromXML reads.
        Dim jsonxml As XNode = JsonConvert.DeserializeXNode(JsonConvert.SerializeObject(Me, Formatting.Indented))
        Return jsonxml.ToString
    End Function

    Public Function FromJSON(json As String) As InsPolicy
        ' Json.NET creates the object with New and then runs each setter as it reads the
        ' properties, so the date and term setters apply their side effects in the JSON's property
        ' order.
        Return JsonConvert.DeserializeObject(Of InsPolicy)(json)
    End Function
    Public Function ToJSON() As String
        Return JsonConvert.SerializeObject(Me, Formatting.Indented)
    End Function
 
#End Region

End Class
''' <summary>
''' Plain holder for carrier, payment and policy-number values, with no logic and no storage or
''' serialization attributes, unlike InsPolicy.
''' </summary>
Public Class IpwnData
    Public Property CarrierName As String
    Public Property MonthlyPayment As Double
    Public Property PaymentDueDay As Double
    Public Property PolicyNumber As String
End Class

''' <summary>
''' Holds one note record made of id fields, Boolean flags, their dates and a memo. Most properties
''' carry DBFieldMapping with a column name that often differs from the property name, such as
''' RecordID on ReminderID. Both constructors call SetDefaults first, which walks every public
''' property by reflection and writes a type-based default. Strings therefore start empty rather
''' than Nothing, numbers at 0, flags False, and all dates share one fixed date.
''' </summary>
Public Class BridgedNote

    ''' <summary>
    ''' SetDefaults runs first because it would otherwise reset RecordID to 0. An id of -1 marks a
    ''' note never stored, which Save inserts.
    ''' </summary>
    Sub New(ByVal id As Integer)
        SetDefaults()
        Me.RecordID = id
    End Sub

    Sub New()
        ' Leaves RecordID at the 0 written by SetDefaults.
        SetDefaults()
    End Sub

    ''' <summary>
    ''' Me.GetType returns the runtime type, so a derived class's public properties are reset as
    ''' well. Each property must have a setter, or SetValue raises an exception and the constructor
    ''' fails.
    ''' </summary>
    Private Sub SetDefaults()
        ' Set the default value
        Dim miInfo() As Reflection.PropertyInfo = Me.GetType.GetProperties()

        For Each oPI As Reflection.PropertyInfo In miInfo
            ' Types are matched by upper-cased full name; for example, an Integer property yields
            ' "SYSTEM.INT32". Integer and Int32 are the same type, as are Date and DateTime, so
            ' each pair of labels matches one name.
            Select Case oPI.PropertyType.ToString.ToUpper
                Case GetType(String).ToString.ToUpper
                    oPI.SetValue(Me, String.Empty, Nothing)
                Case GetType(Integer).ToString.ToUpper, _
                     GetType(Int32).ToString.ToUpper
                    oPI.SetValue(Me, 0, Nothing)
                Case GetType(Double).ToString.ToUpper
                    oPI.SetValue(Me, 0, Nothing)
                Case GetType(DateTime).ToString.ToUpper, _
                    GetType(Date).ToString.ToUpper
                    ' Every date property gets the same fixed date, so an unset date can be
                    ' recognized by that value rather than by Date's minimum.
                    oPI.SetValue(Me, New Date(1900, 1, 1), Nothing)
                Case GetType(Boolean).ToString.ToUpper
                    oPI.SetValue(Me, False, Nothing)
                ' Every property of this class is String, Integer, Date or Boolean, so only
                ' properties of other types reach this branch, such as in a derived class. Passing
                ' Nothing gives reference types Nothing and value types their default.
                Case Else
                    Try
                        oPI.SetValue(Me, Nothing, Nothing)
                    Catch ex As Exception
                        ' Any failure here is rethrown as InvalidOperationException, so the
                        ' constructor fails instead of returning a partly defaulted note.
                        Throw New InvalidOperationException(String.Format("Member {0} of type {1} has no usable default value.", oPI.Name, oPI.GetType.ToString))
                    End Try
            End Select
        Next
    End Sub


    ''' <summary>
    ''' The only property a constructor sets explicitly; every other property starts from its
    ''' SetDefaults value.
    ''' </summary>
    <DBFieldMapping("ReminderID")> Public Property RecordID() As Integer
        Get
            Return _RecordID
        End Get
        Set(ByVal value As Integer)
            _RecordID = value
        End Set
    End Property
    Private _RecordID As Integer

    <DBFieldMapping("Agentid")> Public Property AgentLinkID() As Integer
        Get
            Return _AgentLinkID
        End Get
        Set(ByVal value As Integer)
            _AgentLinkID = value
        End Set
    End Property
    Private _AgentLinkID As Integer

    ''' <summary>
    ''' Unlike the properties around it, AgentName has no DBFieldMapping.
    ''' </summary>
    Public Property AgentName() As String
        Get
            Return _AgentName
        End Get
        Set(ByVal value As String)
            _AgentName = value
        End Set
    End Property
    Private _AgentName As String

    <DBFieldMapping("Companyid")> Public Property CompanyLinkID() As Integer
        Get
            Return _CompanyLinkID
        End Get
        Set(ByVal value As Integer)
            _CompanyLinkID = value
        End Set
    End Property
    Private _CompanyLinkID As Integer

    <DBFieldMapping("ClientId")> Public Property ClientID() As Integer
        Get
            Return _CLientID
        End Get
        Set(ByVal value As Integer)
            _CLientID = value
        End Set
    End Property
    Private _CLientID As Integer

    <DBFieldMapping("postDate")> Public Property PostDate() As Date
        Get
            Return _PostDate
        End Get
        Set(ByVal value As Date)
            _PostDate = value
        End Set
    End Property
    Private _PostDate As Date

    ''' <summary>
    ''' CompletedDate and IsCompleted are stored independently; nothing here keeps them consistent.
    ''' </summary>
    <DBFieldMapping("comDate")> Public Property CompletedDate() As Date
        Get
            Return _CompletedDate
        End Get
        Set(ByVal value As Date)
            _CompletedDate = value
        End Set
    End Property
    Private _CompletedDate As Date

    <DBFieldMapping("done")> Public Property IsCompleted() As Boolean
        Get
            Return _IsCompleted
        End Get
        Set(ByVal value As Boolean)
            _IsCompleted = value
        End Set
    End Property
    Private _IsCompleted As Boolean

    <DBFieldMapping("critical")> Public Property IsCritical() As Boolean
        Get
            Return _IsCritical
        End Get
        Set(ByVal value As Boolean)
            _IsCritical = value
        End Set
    End Property
    Private _IsCritical As Boolean

    ''' <summary>
    ''' Each follow-up flag has a matching date property further down. The setters store them
    ''' independently, so a flag can be True while its date still holds the default.
    ''' </summary>
    <DBFieldMapping("paymentfollow")> Public Property IsPaymentFollowUp() As Boolean
        Get
            Return _IsPaymentFollowUp
        End Get
        Set(ByVal value As Boolean)
            _IsPaymentFollowUp = value
        End Set
    End Property
    Private _IsPaymentFollowUp As Boolean

    <DBFieldMapping("popup")> Public Property IsPopup() As Boolean
        Get
            Return _IsPopup
        End Get
        Set(ByVal value As Boolean)
            _IsPopup = value
        End Set
    End Property
    Private _IsPopup As Boolean


    <DBFieldMapping("quotefollow")> Public Property IsQuoteFollowUp() As Boolean
        Get
            Return _IsQuoteFollowUp
        End Get
        Set(ByVal value As Boolean)
            _IsQuoteFollowUp = value
        End Set
    End Property
    Private _IsQuoteFollowUp As Boolean

    <DBFieldMapping("remind")> Public Property IsReminder() As Boolean
        Get
            Return _IsReminder
        End Get
        Set(ByVal value As Boolean)
            _IsReminder = value
        End Set
    End Property
    Private _IsReminder As Boolean

    <DBFieldMapping("renewFollow")> Public Property IsRenewalFollowUp() As Boolean
        Get
            Return _IsRenewalFollowUp
        End Get
        Set(ByVal value As Boolean)
            _IsRenewalFollowUp = value
        End Set
    End Property
    Private _IsRenewalFollowUp As Boolean

    <DBFieldMapping("paymentDate")> Public Property PaymentFollowUpDate() As Date
        Get
            Return _PaymentFollowUpDate
        End Get
        Set(ByVal value As Date)
            _PaymentFollowUpDate = value
        End Set
    End Property
    Private _PaymentFollowUpDate As Date

    <DBFieldMapping("quoteDate")> Public Property QuoteFollowUpDate() As Date
        Get
            Return _QuoteFollowUpDate
        End Get
        Set(ByVal value As Date)
            _QuoteFollowUpDate = value
        End Set
    End Property
    Private _QuoteFollowUpDate As Date

    <DBFieldMapping("remDate")> Public Property ReminderDate() As Date
        Get
            Return _ReminderDate
        End Get
        Set(ByVal value As Date)
            _ReminderDate = value
        End Set
    End Property
    Private _ReminderDate As Date

    <DBFieldMapping("renewDate")> Public Property RenewalFollowUpDate() As Date
        Get
            Return _RenewalFollowUpDate
        End Get
        Set(ByVal value As Date)
            _RenewalFollowUpDate = value
        End Set
    End Property
    Private _RenewalFollowUpDate As Date

    ''' <summary>
    ''' Starts as an empty string from SetDefaults, and is Nothing only if Nothing is assigned.
    ''' </summary>
    <DBFieldMapping("Memo")> Public Property Memo() As String
        Get
            Return _Memo
        End Get
        Set(ByVal value As String)
            _Memo = value
        End Set
    End Property
    Private _Memo As String


    ''' <summary>
    ''' Starts at 0, like the other id properties.
    ''' </summary>
    <DBFieldMapping("BridgeID")> Public Property BridgeID() As Integer
        Get
            Return _BridgeID
        End Get
        Set(ByVal value As Integer)
            _BridgeID = value
        End Set
    End Property
    Private _BridgeID As Integer


End Class

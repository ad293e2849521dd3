' Holds a note with link IDs for a policy, an agent and a company, its text, creation and
' completion dates, and flags and dates for a reminder and for payment, quote and renewal
' follow-ups. Every property reads and writes its private field without checks, so a flag and its
' date are not kept in step. For example, IsReminder can be True while ReminderDate still holds
' its placeholder. The three-argument constructor fills in the placeholders, and the parameterless
' one is the one the serializers use. Clone makes copies, and the Json.NET-based methods give JSON
' and XML text built from the public properties only.
Imports Newtonsoft.Json
<Serializable()>
Public Class Note

#Region "Private Fields"

    ''' <summary>
    ''' With the parameterless constructor, the dates stay at Date.MinValue, the link IDs and
    ''' RecordID at 0, and Text at Nothing.
    ''' </summary>
    Private _AgentLinkID As Integer
    Private _CompanyLinkID As Integer
    Private _CompletedDate As Date
    Private _CreatedDate As Date
    Private _IsCompleted As Boolean
    Private _IsCritical As Boolean
    Private _IsPaymentFollowUp As Boolean
    Private _IsPopup As Boolean
    Private _IsQuoteFollowUp As Boolean
    Private _IsReminder As Boolean
    Private _IsRenewalFollowUp As Boolean
    Private _PaymentFollowUpDate As Date
    Private _PolicyLinkID As Integer
    Private _QuoteFollowUpDate As Date
    Private _RecordID As Integer
    Private _ReminderDate As Date
    Private _RenewalFollowUpDate As Date
    Private _Text As String

#End Region

#Region "Public Properties"

    Public Property RecordID As Integer
        Get
            Return Me._RecordID
        End Get
        Set(ByVal value As Integer)
            Me._RecordID = value
        End Set
    End Property

    Public Property AgentLinkID As Integer
        Get
            Return Me._AgentLinkID
        End Get
        Set(ByVal value As Integer)
            Me._AgentLinkID = value
        End Set
    End Property
    Public Property CompanyLinkID As Integer
        Get
            Return Me._CompanyLinkID
        End Get
        Set(ByVal value As Integer)
            Me._CompanyLinkID = value
        End Set
    End Property
    Public Property PolicyLinkID As Integer
        Get
            Return Me._PolicyLinkID
        End Get
        Set(ByVal value As Integer)
            Me._PolicyLinkID = value
        End Set
    End Property

    Public Property CreatedDate As Date
        Get
            Return Me._CreatedDate
        End Get
        Set(ByVal value As Date)
            Me._CreatedDate = value
        End Set
    End Property
    Public Property CompletedDate As Date
        Get
            Return Me._CompletedDate
        End Get
        Set(ByVal value As Date)
            Me._CompletedDate = value
        End Set
    End Property
    Public Property IsCompleted As Boolean
        Get
            Return Me._IsCompleted
        End Get
        Set(ByVal value As Boolean)
            Me._IsCompleted = value
        End Set
    End Property

    Public Property IsCritical As Boolean
        Get
            Return Me._IsCritical
        End Get
        Set(ByVal value As Boolean)
            Me._IsCritical = value
        End Set
    End Property


    Public Property IsPaymentFollowUp As Boolean
        Get
            Return Me._IsPaymentFollowUp
        End Get
        Set(ByVal value As Boolean)
            Me._IsPaymentFollowUp = value
        End Set
    End Property
    Public Property IsPopup As Boolean
        Get
            Return Me._IsPopup
        End Get
        Set(ByVal value As Boolean)
            Me._IsPopup = value
        End Set
    End Property


    Public Property IsQuoteFollowUp As Boolean
        Get
            Return Me._IsQuoteFollowUp
        End Get
        Set(ByVal value As Boolean)
            Me._IsQuoteFollowUp = value
        End Set
    End Property
    Public Property IsReminder As Boolean
        Get
            Return Me._IsReminder
        End Get
        Set(ByVal value As Boolean)
            Me._IsReminder = value
        End Set
    End Property

    Public Property IsRenewalFollowUp As Boolean
        Get
            Return Me._IsRenewalFollowUp
        End Get
        Set(ByVal value As Boolean)
            Me._IsRenewalFollowUp = value
        End Set
    End Property


    Public Property PaymentFollowUpDate As Date
        Get
            Return Me._PaymentFollowUpDate
        End Get
        Set(ByVal value As Date)
            Me._PaymentFollowUpDate = value
        End Set
    End Property

    Public Property QuoteFollowUpDate As Date
        Get
            Return Me._QuoteFollowUpDate
        End Get
        Set(ByVal value As Date)
            Me._QuoteFollowUpDate = value
        End Set
    End Property

    Public Property ReminderDate As Date
        Get
            Return Me._ReminderDate
        End Get
        Set(ByVal value As Date)
            Me._ReminderDate = value
        End Set
    End Property
    Public Property RenewalFollowUpDate As Date
        Get
            Return Me._RenewalFollowUpDate
        End Get
        Set(ByVal value As Date)
            Me._RenewalFollowUpDate = value
        End Set
    End Property

    Public Property Text As String
        Get
            Return Me._Text
        End Get
        Set(ByVal value As String)
            Me._Text = value
        End Set
    End Property

#End Region

#Region "Constructors"

    ''' <summary>
    ''' XmlSerializer needs a public parameterless constructor, and Json.NET picks this one over the
    ''' three-argument constructor when it rebuilds a note.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' A new note (RecordID -1, so Save inserts it) posted now by agentID on the policy. The
    ''' follow-up dates start at IPTime.InvalidDate, which the datetime columns can hold.
    ''' </summary>
    Public Sub New(ByVal policyID As Integer, ByVal agentID As Integer, ByVal text As String)
        Me.RecordID = -1
        Me.PolicyLinkID = policyID
        Me.AgentLinkID = agentID
        Me.Text = text
        ' Read once here. Later edits to the note do not refresh CreatedDate.
        Me.CreatedDate = IPTime.LocalTime
        ' CompletedDate and ReminderDate get the same placeholder as the follow-up dates.
        ' CompanyLinkID and every Is* flag keep 0 and False.
        Me.CompletedDate = IPTime.InvalidDate
        Me.ReminderDate = IPTime.InvalidDate
        Me.PaymentFollowUpDate = IPTime.InvalidDate
        Me.QuoteFollowUpDate = IPTime.InvalidDate
        Me.RenewalFollowUpDate = IPTime.InvalidDate
    End Sub

#End Region

#Region "Public Functions"

    ''' <summary>
    ''' MemberwiseClone copies each field. They are all value types or immutable strings, so the
    ''' copy shares nothing mutable with the original. The cast cannot fail, because the clone has
    ''' this object's runtime type.
    ''' </summary>
    Public Function Clone() As Note
        Return TryCast(Me.MemberwiseClone(), Note)
    End Function

    ''' <summary>
    ''' Ignores this instance's data and returns a new object that XmlSerializer reads from the
    ''' given text. Malformed XML makes Deserialize throw InvalidOperationException.
    ''' </summary>
    Public Function FromXML(ByVal xml As String) As IManageable
        Return DirectCast(New Xml.Serialization.XmlSerializer(Me.GetType).Deserialize(New IO.StringReader(xml)), Note)
    End Function

    Public Function ToXML() As String
        ' Goes through JSON. Json.NET serializes the public properties, then turns that JSON into
        ' an XML node, and the node's string form is returned. The element layout therefore
        ' follows Json.NET's JSON-to-XML mapping, not XmlSerializer's.
        Dim doc As Xml.Linq.XNode = JsonConvert.DeserializeXNode(JsonConvert.SerializeObject(Me, Formatting.Indented))
        Return doc.ToString
    End Function

    ''' <summary>
    ''' Builds a fresh note without touching this one. A property missing from the JSON keeps its
    ''' type default, so an absent date comes back as Date.MinValue, not IPTime.InvalidDate.
    ''' </summary>
    Public Function FromJSON(ByVal json As String) As Note
        Return JsonConvert.DeserializeObject(Of Note)(json)
    End Function


    ''' <summary>
    ''' Writes only the public properties, indented, and FromJSON can read the result back.
    ''' </summary>
    Public Function ToJSON() As String
        Return JsonConvert.SerializeObject(Me, Formatting.Indented)
    End Function

#End Region

End Class

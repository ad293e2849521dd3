''' <summary>
''' Holds one company record as public fields. The two ID fields default to -1, the other numbers to
''' 0 and the text fields to empty strings. A few read-only flags are worked out from stored codes.
''' RecordID is a second name for companyID, and ToString returns coName, so anything that lists
''' companies by ToString shows the name.
''' </summary>
<Serializable()> Public Class Company
    Public companyID As Int32 = -1
    Public coName As String = String.Empty
    Public coAddressLine1 As String = String.Empty
    Public coAddressLine2 As String = String.Empty
    Public coAddressCity As String = String.Empty
    Public coAddressState As String = String.Empty
    Public coAddressZip As String = String.Empty
    Public coPhone1 As String = String.Empty
    Public coPhone2 As String = String.Empty
    Public coFax As String = String.Empty
    Public coContact As String = String.Empty
    Public commissionPercent As Double = 0
    Public companyNote As String = String.Empty
    Public coDirectDebit As Int32 = 0
    Public agencyCode As String = String.Empty
    Public coType As String = String.Empty
    Public commColl As Int32 = 0
    Public commBase As Int32 = 0
    Public coPayMethod As Int32 = 0
    Public email As String = String.Empty
    Public web As String = String.Empty
    Public coEmail1 As String = String.Empty
    Public coWeb As String = String.Empty
    Public aaCoID As String = String.Empty
    Public MGA As Int32 = 0
    Public Memo As String = String.Empty
    Public CollectCommOnFees As Int32 = 0
    Public CompFeeOptions As Int32 = 0
    Public ABCompanyID As Int32 = -1

    Public Function IsNoCompanySelected() As Boolean
        ' Case and surrounding spaces are ignored, so "  No Company Selected " matches. coName
        ' must not be Nothing, or ToUpper throws.
        Return Me.coName.ToUpper.Trim = "NO COMPANY SELECTED"
    End Function

    Public Property RecordID() As Integer
        Get
            Return Me.companyID
        End Get
        Set(ByVal value As Integer)
            Me.companyID = value
        End Set
    End Property

    Public ReadOnly Property PaymentMethodIsCheck() As Boolean
        Get
            ' Only code 1 gives False. The default 0 and every other value give True.
            Return (Me.coPayMethod <> 1)
        End Get
    End Property

    ''' <summary>
    ''' DateCreated and DateModified both take IPTime.LocalTime when the object is built, not when
    ''' it is stored.
    ''' </summary>
    Public Property DateCreated As Date = IPTime.LocalTime

    Public Property DateModified As Date = IPTime.LocalTime

    Public Property DateDeleted As Date = New Date(1900, 1, 1)

    Public Property DeletedBy As Integer = 0

    Public Property Deleted As Boolean = False

    Public ReadOnly Property CommissionPaidMonthly As Boolean
        Get
            ' Any non-zero commBase, negatives included, gives True.
            Return (Me.commBase <> 0)
        End Get
    End Property
    Public Overrides Function ToString() As String
        Return coName
    End Function


End Class

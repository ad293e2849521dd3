''' <summary>
''' Carries one insurance-company record as public fields plus a few wrapped properties, and can be
''' loaded from a DataRow. DefineDataTable lays out the columns that the DataRow constructor reads
''' back under the same names, so rows from a table built with it can be passed to New(dr). For the
''' columns that the DataRow constructor converts with a fallback, the parameterless constructor
''' gives the same defaults. Two derived flags interpret the integer codes coPayMethod and commBase,
''' and both the debugger display and ToString show the company name.
''' </summary>
<Serializable()> _
<System.Diagnostics.DebuggerDisplay("Name = {coName}, ID = {companyID}")> _
  Public Class Company

#Region " Local Variables "

    Public companyID As Integer
    Public coName As String
    Public coAddressLine1 As String
    Public coAddressLine2 As String
    Public coAddressCity As String
    Public coAddressState As String
    Public coAddressZip As String
    Public coPhone1 As String
    Public coPhone2 As String
    Public coFax As String
    Public coContact As String
    Public commissionPercent As Double
    Public companyNote As String
    Public coDirectDebit As Integer
    Public agencyCode As String
    Public coType As String
    Public commColl As Integer
    ''' <summary>
    ''' Any nonzero value makes CommissionPaidMonthly True.
    ''' </summary>
    Public commBase As Integer
    ''' <summary>
    ''' PaymentMethodIsCheck compares this against 1; every other value counts as check.
    ''' </summary>
    Public coPayMethod As Integer
    Public email As String
    Public web As String
    Public coEmail1 As String
    Public coWeb As String
    Public aaCoID As String  'Company's unique ID within the state.
    Public MGA As Integer    'True= company is marked as a MGA; False = company is not a MGA
    Public Memo As String
    Public CollectCommOnFees As Integer

    Private _DateCreated As Date
    Private _DateModified As Date
    ''' <summary>
    ''' Both constructors use 1/1/1900 here rather than Date.MinValue when no deletion date exists.
    ''' </summary>
    Private _DateDeleted As Date
    Private _DeletedBy As Integer
    Private _Deleted As Boolean
    Public ABCompanyID As Integer
    Public CompFeeOptions As Integer

#End Region

    ''' <summary>
    ''' Second name for the public companyID field, matching the RecordID column used by
    ''' DefineDataTable and the DataRow constructor.
    ''' </summary>
    Public Property RecordID() As Integer
        Get
            Return Me.companyID
        End Get
        Set(ByVal value As Integer)
            Me.companyID = value
        End Set
    End Property

    ''' <summary>
    ''' True for every coPayMethod except 1. The default 0 and a value such as 2 both give True,
    ''' while 1 gives False.
    ''' </summary>
    Public ReadOnly Property PaymentMethodIsCheck() As Boolean
        Get
            Return (Not (Me.coPayMethod = 1))
        End Get
    End Property

    Public Property DateCreated() As Date
        Get
            Return Me._DateCreated
        End Get
        Set(ByVal value As Date)
            Me._DateCreated = value
        End Set
    End Property

    Public Property DateModified() As Date
        Get
            Return Me._DateModified
        End Get
        Set(ByVal value As Date)
            Me._DateModified = value
        End Set
    End Property

    Public Property DateDeleted() As Date
        Get
            Return Me._DateDeleted
        End Get
        Set(ByVal value As Date)
            Me._DateDeleted = value
        End Set
    End Property

    Public Property DeletedBy() As Integer
        Get
            Return Me._DeletedBy
        End Get
        Set(ByVal value As Integer)
            Me._DeletedBy = value
        End Set
    End Property

    Public Property Deleted() As Boolean
        Get
            Return Me._Deleted
        End Get
        Set(ByVal value As Boolean)
            Me._Deleted = value
        End Set
    End Property

    ''' <summary>
    ''' Returns true if commissions are paid monthly to the agency
    ''' </summary>
    ReadOnly Property CommissionPaidMonthly As Boolean
        Get
            ' Any nonzero commBase counts, so 1 and -1 both return True and only 0 returns False.
            Return commBase <> 0
        End Get
    End Property

    ''' <summary>
    ''' Columns are read by name, so the row must come from a table that has every column
    ''' DefineDataTable adds; a missing column throws. Most values pass through DataConvert, whose
    ''' second argument is the value kept when the column has no usable data.
    ''' </summary>
    Sub New(ByVal dr As DataRow)
        ' Assigned without DataConvert, as are CollectCommOnFees and CompFeeOptions, so these
        ' three columns must hold non-null values that convert to Integer.
        companyID = dr("RecordID")
        coName = DataConvert.ToString(dr("Name"), String.Empty)
        coAddressLine1 = DataConvert.ToString(dr("Address1"), String.Empty)
        coAddressLine2 = DataConvert.ToString(dr("Address2"), String.Empty)
        coAddressCity = DataConvert.ToString(dr("City"), String.Empty)
        coAddressState = DataConvert.ToString(dr("State"), String.Empty)
        coAddressZip = DataConvert.ToString(dr("Zip"), String.Empty)
        coPhone1 = DataConvert.ToString(dr("Phone1"), String.Empty)
        coPhone2 = DataConvert.ToString(dr("Phone2"), String.Empty)
        coFax = DataConvert.ToString(dr("Fax"), String.Empty)
        coContact = DataConvert.ToString(dr("coContact"), String.Empty)
        commissionPercent = DataConvert.ToDouble(dr("commissionPercent"), 0)
        companyNote = DataConvert.ToString(dr("companyNote"), String.Empty)
        coDirectDebit = DataConvert.ToInt32(dr("coDirectDebit"), 0)
        agencyCode = DataConvert.ToString(dr("agencyCode"), String.Empty)
        coType = DataConvert.ToString(dr("coType"), String.Empty)
        commColl = DataConvert.ToInt32(dr("commColl"), 0)
        commBase = DataConvert.ToInt32(dr("commBase"), 0)
        coPayMethod = DataConvert.ToInt32(dr("coPayMethod"), 0)
        email = DataConvert.ToString(dr("email"), String.Empty)
        web = DataConvert.ToString(dr("web"), String.Empty)
        coEmail1 = DataConvert.ToString(dr("coEmail1"), String.Empty)
        coWeb = DataConvert.ToString(dr("coWeb"), String.Empty)
        aaCoID = DataConvert.ToString(dr("aaCoID"), String.Empty)
        MGA = DataConvert.ToInt32(dr("MGA"), 0)
        Memo = DataConvert.ToString(dr("Memo"), String.Empty)
        CollectCommOnFees = dr("CollectCommOnFees")
        DateCreated = DataConvert.ToDateTime(dr("DateCreated"), LocalTime())
        DateModified = DataConvert.ToDateTime(dr("DateModified"), LocalTime())
        ' The fallback is given as the string 1/1/1900, the same value the parameterless
        ' constructor builds with New Date(1900, 1, 1).
        DateDeleted = DataConvert.ToDateTime(dr("DateDeleted"), "1/1/1900")
        DeletedBy = DataConvert.ToInt32(dr("DeletedBy"), 0)
        Deleted = DataConvert.ToBoolean(dr("Deleted"), False)
        ' DBNull maps to -1. DefineDataTable types this column as Int64, but CInt narrows it to
        ' Integer, so values outside the Int32 range overflow here.
        If Not IsDBNull(dr("ABCompanyID")) Then
            ABCompanyID = CInt(dr("ABCompanyID"))
        Else
            ABCompanyID = -1
        End If
        CompFeeOptions = dr("CompFeeOptions")
    End Sub

    ''' <summary>
    ''' Mirrors the fallbacks used when loading from a row, while companyID, which has no fallback
    ''' there, starts at -1 rather than 0.
    ''' </summary>
    Sub New()
        companyID = -1
        coName = String.Empty
        coAddressLine1 = String.Empty
        coAddressLine2 = String.Empty
        coAddressCity = String.Empty
        coAddressState = String.Empty
        coAddressZip = String.Empty
        coPhone1 = String.Empty
        coPhone2 = String.Empty
        coFax = String.Empty
        coContact = String.Empty
        commissionPercent = 0
        companyNote = String.Empty
        coDirectDebit = 0
        agencyCode = String.Empty
        coType = String.Empty
        commColl = 0
        commBase = 0
        coPayMethod = 0
        email = String.Empty
        web = String.Empty
        coEmail1 = String.Empty
        coWeb = String.Empty
        aaCoID = String.Empty
        MGA = 0
        Memo = String.Empty
        CollectCommOnFees = 0
        DateCreated = LocalTime()
        DateModified = LocalTime()
        DateDeleted = New Date(1900, 1, 1)
        DeletedBy = 0
        Deleted = False
        ABCompanyID = -1
        CompFeeOptions = 0
    End Sub

    ''' <summary>
    ''' Clears any existing columns first, so calling this on a table that already has a schema
    ''' replaces that schema instead of appending to it. Names and types line up with what New(dr)
    ''' reads. Column names differ from field names in places: Name fills coName and Address1 fills
    ''' coAddressLine1.
    ''' </summary>
    Public Shared Sub DefineDataTable(ByVal dt As DataTable)

        dt.Columns.Clear()
        dt.Columns.Add(New DataColumn("RecordID", GetType(Integer)))
        dt.Columns.Add(New DataColumn("Name", GetType(String)))
        dt.Columns.Add(New DataColumn("Address1", GetType(String)))
        dt.Columns.Add(New DataColumn("Address2", GetType(String)))
        dt.Columns.Add(New DataColumn("City", GetType(String)))
        dt.Columns.Add(New DataColumn("State", GetType(String)))
        dt.Columns.Add(New DataColumn("Zip", GetType(String)))
        dt.Columns.Add(New DataColumn("Phone1", GetType(String)))
        dt.Columns.Add(New DataColumn("Phone2", GetType(String)))
        dt.Columns.Add(New DataColumn("Fax", GetType(String)))
        dt.Columns.Add(New DataColumn("coContact", GetType(String)))
        dt.Columns.Add(New DataColumn("commissionPercent", GetType(Double)))
        dt.Columns.Add(New DataColumn("companyNote", GetType(String)))
        dt.Columns.Add(New DataColumn("coDirectDebit", GetType(Integer)))
        dt.Columns.Add(New DataColumn("agencyCode", GetType(String)))
        dt.Columns.Add(New DataColumn("coType", GetType(String)))
        dt.Columns.Add(New DataColumn("commColl", GetType(Integer)))
        dt.Columns.Add(New DataColumn("commBase", GetType(Integer)))
        dt.Columns.Add(New DataColumn("coPayMethod", GetType(Integer)))
        dt.Columns.Add(New DataColumn("email", GetType(String)))
        dt.Columns.Add(New DataColumn("web", GetType(String)))
        dt.Columns.Add(New DataColumn("coEmail1", GetType(String)))
        dt.Columns.Add(New DataColumn("coWeb", GetType(String)))
        dt.Columns.Add(New DataColumn("aaCoID", GetType(String)))
        dt.Columns.Add(New DataColumn("MGA", GetType(Integer)))
        dt.Columns.Add(New DataColumn("Memo", GetType(String)))
        dt.Columns.Add(New DataColumn("CollectCommOnFees", GetType(Integer)))
        dt.Columns.Add(New DataColumn("DateCreated", GetType(Date)))
        dt.Columns.Add(New DataColumn("DateModified", GetType(Date)))
        dt.Columns.Add(New DataColumn("DateDeleted", GetType(Date)))
        dt.Columns.Add(New DataColumn("DeletedBy", GetType(Integer)))
        dt.Columns.Add(New DataColumn("Deleted", GetType(Boolean)))
        dt.Columns.Add(New DataColumn("ABCompanyID", GetType(Int64)))
        dt.Columns.Add(New DataColumn("CompFeeOptions", GetType(Integer)))

    End Sub


    ''' <summary>
    ''' Returns only the name, which is an empty string for a company built with the parameterless
    ''' constructor.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return coName
    End Function

  End Class

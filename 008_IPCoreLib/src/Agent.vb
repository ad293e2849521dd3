''' <summary>
''' An agent (user) of the agency: one agentInfo row with its assigned office locations. Each property
''' with a DBFieldMapping is a column that AgentSqlDbPersistence.Save writes; the access columns hold 1
''' for allowed and 0 for not, and an administrator has every right.
''' </summary>
<Serializable()> _
Public Class Agent

    ''' <summary>
    ''' The location ID that stands for every location.
    ''' </summary>
    Public Const AllLocations As Integer = -1

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Reads an agentInfo row (the desktop's agent list); a column the row lacks keeps its default.
    ''' </summary>
    Public Sub New(ByVal row As DataRow, Optional ByVal locations As List(Of AssignedLocations) = Nothing)
        Dim cols As DataColumnCollection = row.Table.Columns
        Dim v = Function(name As String) As Object
                    Return If(cols.Contains(name), row(name), DBNull.Value)
                End Function
        RecordID = DataConvert.ToInt32(v("agentID"), -1)
        Name = DataConvert.ToString(v("agentName"), String.Empty)
        FlatFee = DataConvert.ToDouble(v("agentFlatFee"), 0.0R)
        CommissionPercent = DataConvert.ToDouble(v("agentCommPercent"), 0.0R)
        AddressLine1 = DataConvert.ToString(v("agentAddressLine1"), String.Empty)
        agentAddressLine2 = DataConvert.ToString(v("agentAddressLine2"), String.Empty)
        agentAddressCity = DataConvert.ToString(v("agentAddressCity"), String.Empty)
        agentAddressState = DataConvert.ToString(v("agentAddressState"), String.Empty)
        agentAddressZip = DataConvert.ToString(v("agentAddressZip"), String.Empty)
        agentPhone1 = DataConvert.ToString(v("agentPhone1"), String.Empty)
        agentPhone2 = DataConvert.ToString(v("agentPhone2"), String.Empty)
        agentNotes = DataConvert.ToString(v("agentNotes"), String.Empty)
        agentPayType = DataConvert.ToString(v("agentPayType"), String.Empty)
        agentRate = DataConvert.ToInt32(v("agentRate"), 0)
        agentActive = DataConvert.ToInt32(v("agentActive"), 0)
        userID = DataConvert.ToString(v("userID"), String.Empty)
        password = DataConvert.ToString(v("password"), String.Empty)
        adminAccess = DataConvert.ToInt32(v("adminAccess"), 0)
        accessReport = DataConvert.ToInt32(v("accessReport"), 0)
        accessDeletePay = DataConvert.ToInt32(v("accessDeletePay"), 0)
        accessDaily = DataConvert.ToInt32(v("accessDaily"), 0)
        accessSetupAgency = DataConvert.ToInt32(v("accessSetupAgency"), 0)
        accessReconcile = DataConvert.ToInt32(v("accessReconcile"), 0)
        accessWriteCheck = DataConvert.ToInt32(v("accessWriteCheck"), 0)
        aaAgentID = DataConvert.ToInt32(v("aaAgentID"), 0)
        agencyID = DataConvert.ToInt32(v("agencyID"), 0)
        accessPost = DataConvert.ToInt32(v("accessPost"), 0)
        logged = DataConvert.ToInt32(v("logged"), 0)
        prefill = DataConvert.ToInt32(v("prefill"), 0)
        bLocked = DataConvert.ToInt32(v("bLocked"), 0)
        DateCreated = DataConvert.ToDateTime(v("DateCreated"), Date.MinValue)
        DateModified = DataConvert.ToDateTime(v("DateModified"), DateCreated)
        DateDeleted = DataConvert.ToDateTime(v("DateDeleted"), Date.MinValue)
        Deleted = DataConvert.ToBoolean(v("Deleted"), False)
        DeletedBy = DataConvert.ToInt32(v("DeletedBy"), 0)
        AgencyBuzzID = DataConvert.ToInt32(v("AgencyBuzzID"), -1)
        EZLynxID = DataConvert.ToString(v("EZLynxID"), String.Empty)
        VelsaRioID = DataConvert.ToString(v("VelsaRioID"), String.Empty)
        DefaultBankAccountID = DataConvert.ToInt32(v("DefaultBankAccountID"), 0)
        If cols.Contains("Title") Then Title = DataConvert.ToString(v("Title"), String.Empty)
        If cols.Contains("passwordUpdatedDate") Then passwordUpdatedDate = DataConvert.ToDateTime(v("passwordUpdatedDate"), passwordUpdatedDate)
        If locations IsNot Nothing Then locationids = locations
    End Sub

    <DBFieldMapping("agentID")> Public Property RecordID As Integer = -1
    <DBFieldMapping("agentName")> Public Property Name As String = String.Empty
    <DBFieldMapping("agentFlatFee")> Public Property FlatFee As Double
    <DBFieldMapping("agentCommPercent")> Public Property CommissionPercent As Double
    <DBFieldMapping("agentAddressLine1")> Public Property AddressLine1 As String = String.Empty
    <DBFieldMapping("agentAddressLine2")> Public Property agentAddressLine2 As String = String.Empty
    <DBFieldMapping("agentAddressCity")> Public Property agentAddressCity As String = String.Empty
    <DBFieldMapping("agentAddressState")> Public Property agentAddressState As String = String.Empty
    <DBFieldMapping("agentAddressZip")> Public Property agentAddressZip As String = String.Empty
    <DBFieldMapping("agentPhone1")> Public Property agentPhone1 As String = String.Empty
    <DBFieldMapping("agentPhone2")> Public Property agentPhone2 As String = String.Empty
    <DBFieldMapping("agentNotes")> Public Property agentNotes As String = String.Empty
    <DBFieldMapping("agentPayType")> Public Property agentPayType As String = String.Empty
    <DBFieldMapping("agentRate")> Public Property agentRate As Integer
    <DBFieldMapping("agentActive")> Public Property agentActive As Integer = 1
    <DBFieldMapping("userID")> Public Property userID As String = String.Empty
    <DBFieldMapping("password")> Public Property password As String = String.Empty
    <DBFieldMapping("adminAccess")> Public Property adminAccess As Integer
    <DBFieldMapping("accessReport")> Public Property accessReport As Integer
    <DBFieldMapping("accessDeletePay")> Public Property accessDeletePay As Integer
    <DBFieldMapping("accessDaily")> Public Property accessDaily As Integer
    <DBFieldMapping("accessSetupAgency")> Public Property accessSetupAgency As Integer
    <DBFieldMapping("accessReconcile")> Public Property accessReconcile As Integer
    <DBFieldMapping("accessWriteCheck")> Public Property accessWriteCheck As Integer
    <DBFieldMapping("aaAgentID")> Public Property aaAgentID As Integer
    <DBFieldMapping("agencyID")> Public Property agencyID As Integer
    <DBFieldMapping("accessPost")> Public Property accessPost As Integer
    <DBFieldMapping("logged")> Public Property logged As Integer
    <DBFieldMapping("prefill")> Public Property prefill As Integer
    <DBFieldMapping("bLocked")> Public Property bLocked As Integer
    <DBFieldMapping("DateCreated")> Public Property DateCreated As Date = IPTime.LocalTime
    <DBFieldMapping("DateModified")> Public Property DateModified As Date = IPTime.LocalTime
    <DBFieldMapping("DateDeleted")> Public Property DateDeleted As Date = IPTime.InvalidDate
    <DBFieldMapping("DeletedBy")> Public Property DeletedBy As Integer
    <DBFieldMapping("AgencyBuzzID")> Public Property AgencyBuzzID As Integer = -1
    <DBFieldMapping("EZLynxID")> Public Property EZLynxID As String = String.Empty
    <DBFieldMapping("VelsaRioID")> Public Property VelsaRioID As String = String.Empty
    <DBFieldMapping("DefaultBankAccountID")> Public Property DefaultBankAccountID As Integer

    Public Property Deleted As Boolean

    ''' <summary>
    ''' The agent's signature file (the desktop's saved supplemental). Never loaded or saved with the
    ''' agent (Save skips it), nor sent by the web services.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnore()>
    Public Property Signature As PelvoDor.BusinessObjects.Supplemental

    ''' <summary>
    ''' The role the screens check ("Accounting", "IT"); empty for an agent without one.
    ''' </summary>
    Public Property Title As String = String.Empty
    ''' <summary>
    ''' Set for the vendor's support login.
    ''' </summary>
    Public Property IsSupport As Boolean
    Public Property passwordUpdatedDate As Date = PRISATRO.Utilities.PRISATROConstants.InvalidDate

    ''' <summary>
    ''' The office locations the agent is assigned to (agencyId holds the location ID).
    ''' </summary>
    Public Property locationids As List(Of AssignedLocations) = New List(Of AssignedLocations)

    ''' <summary>
    ''' An agent with no location assigned may work in every location.
    ''' </summary>
    Public ReadOnly Property AllowAllLocations As Boolean
        Get
            Return locationids Is Nothing OrElse Not locationids.Any(Function(l) Not l.deleted)
        End Get
    End Property

    Public Property IsAdmin As Boolean
        Get
            Return adminAccess <> 0
        End Get
        Set(value As Boolean)
            adminAccess = If(value, 1, 0)
        End Set
    End Property

    Public ReadOnly Property HasAccessToReports As Boolean
        Get
            Return IsAdmin OrElse accessReport <> 0
        End Get
    End Property

    Public ReadOnly Property HasAccessToDailyReports As Boolean
        Get
            Return IsAdmin OrElse accessDaily <> 0
        End Get
    End Property

    Public ReadOnly Property HasAccessToSetupAgency As Boolean
        Get
            Return IsAdmin OrElse accessSetupAgency <> 0
        End Get
    End Property

    Public ReadOnly Property HasAccessToEODReport As Boolean
        Get
            Return IsAdmin OrElse accessDaily <> 0
        End Get
    End Property

    Public ReadOnly Property HasAccessToSetupAgentsCompanies As Boolean
        Get
            Return IsAdmin OrElse accessSetupAgency <> 0
        End Get
    End Property

    Public ReadOnly Property HasAccessToReconcile As Boolean
        Get
            Return IsAdmin OrElse accessReconcile <> 0
        End Get
    End Property

    Public ReadOnly Property HasAccessToWriteCheck As Boolean
        Get
            Return IsAdmin OrElse accessWriteCheck <> 0
        End Get
    End Property

    Public ReadOnly Property HasAccessToDeletePayments As Boolean
        Get
            Return IsAdmin OrElse accessDeletePay <> 0
        End Get
    End Property

    ''' <summary>
    ''' An agent with a flat fee is paid that fee per policy instead of a share of the premium.
    ''' </summary>
    Public ReadOnly Property UseFlatRate As Boolean
        Get
            Return FlatFee > 0
        End Get
    End Property

    ''' <summary>
    ''' Every agency database holds one placeholder agent named "No Agent Selected".
    ''' </summary>
    Public Function IsNoAgentSelected() As Boolean
        Return String.Equals(Name, "No Agent Selected", StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Gives every right: used for the login made when no agent is set up yet.
    ''' </summary>
    Public Sub MakeAdmin()
        adminAccess = 1
        accessReport = 1
        accessDeletePay = 1
        accessDaily = 1
        accessSetupAgency = 1
        accessReconcile = 1
        accessWriteCheck = 1
        accessPost = 1
        agentActive = 1
    End Sub

    ''' <summary>
    ''' Lists and combo boxes show the name.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Name
    End Function

    Public Overrides Function Equals(obj As Object) As Boolean
        Dim other As Agent = TryCast(obj, Agent)
        If other Is Nothing Then Return False
        Return other.RecordID = RecordID
    End Function

    Public Overrides Function GetHashCode() As Integer
        Return RecordID.GetHashCode
    End Function

End Class

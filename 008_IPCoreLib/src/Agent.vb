''' <summary>
''' An agent (user) of the agency: one agentInfo row. Each property with a DBFieldMapping is a column
''' that AgentSqlDbPersistence.Save writes; the access columns hold 1 for allowed and 0 for not.
''' </summary>
<Serializable()> _
Public Class Agent

    <DBFieldMapping("agentID")> Public Property RecordID As Integer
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
    <DBFieldMapping("agentActive")> Public Property agentActive As Integer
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

    ''' <summary>
    ''' Never loaded or saved with the agent (Save skips it).
    ''' </summary>
    Public Property Signature As Supplemental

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
            Return accessReport <> 0
        End Get
    End Property

    Public ReadOnly Property HasAccessToDailyReports As Boolean
        Get
            Return accessDaily <> 0
        End Get
    End Property

    Public ReadOnly Property HasAccessToSetupAgency As Boolean
        Get
            Return accessSetupAgency <> 0
        End Get
    End Property

    Public ReadOnly Property HasAccessToReconcile As Boolean
        Get
            Return accessReconcile <> 0
        End Get
    End Property

    Public ReadOnly Property HasAccessToWriteCheck As Boolean
        Get
            Return accessWriteCheck <> 0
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

    Public Overrides Function ToString() As String
        Return Name
    End Function

End Class

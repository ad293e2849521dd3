''' <summary>
''' Base class for the report item classes: it holds the report, agent and agency ids, a deleted
''' flag with who deleted the record and when, and creation and modification dates. Each value is a
''' plain stored property, so callers keep them consistent.
''' </summary>
Public Class baseReportObj

    Private _Reportid As Integer
    Private _AgentID As Integer
    Private _AgencyID As Integer
    Private _deleted As Boolean
    Private _DeletedBy As Integer
    Private _DeleteDate As Date
    Private _DateCreated As Date
    Private _DateModified As Date


    Public Property Reportid() As Integer
        Get
            Return _Reportid
        End Get
        Set(ByVal value As Integer)
            _Reportid = value
        End Set
    End Property

    Public Property Agentid As Integer
        Get
            Return _AgentID
        End Get
        Set(ByVal value As Integer)
            _AgentID = value
        End Set
    End Property

    Public Property AgencyId As Integer
        Get
            Return _AgencyID
        End Get
        Set(ByVal value As Integer)
            _AgencyID = value
        End Set
    End Property

    ''' <summary>
    ''' Set independently of DeletedBy and DeleteDate, so a record can be flagged without those
    ''' being filled.
    ''' </summary>
    Public Property Deleted As Boolean
        Get
            Return _deleted
        End Get
        Set(ByVal value As Boolean)
            _deleted = value
        End Set
    End Property

    Public Property DeletedBy As Integer
        Get
            Return _DeletedBy
        End Get
        Set(ByVal value As Integer)
            _DeletedBy = value
        End Set
    End Property

    ''' <summary>
    ''' Dates hold DateTime.MinValue until assigned, as their backing fields start at the Date
    ''' default.
    ''' </summary>
    Public Property DeleteDate As Date
        Get
            Return _DeleteDate
        End Get
        Set(ByVal value As Date)
            _DeleteDate = value
        End Set
    End Property

    ''' <summary>
    ''' Not stamped automatically; callers must assign it, or it stays DateTime.MinValue.
    ''' </summary>
    Public Property DateCreated As Date
        Get
            Return _DateCreated
        End Get
        Set(ByVal value As Date)
            _DateCreated = value
        End Set
    End Property

    Public Property DateModified As Date
        Get
            Return _DateModified
        End Get
        Set(ByVal value As Date)
            _DateModified = value
        End Set
    End Property


End Class

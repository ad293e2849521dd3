''' <summary>
''' Base for sending policies to an outside service. It wraps each PolicyHolder in a BridgePolicy
''' with a fresh Guid and mirrors it as a row of SendingData keyed by that Guid in RecordID.
''' Subclasses do the actual sending and the export of one record, then update rows by RecordID and
''' raise DataUpdated so a display bound to the table can refresh. Both constructors call
''' SetupDataTable, so the table exists before any row is added.
''' </summary>
Public MustInherit Class Bridge

    'Don't set defualts here.  The Constructor will kick off a call to SetupDataTable() to set the default values.
    Public Sub New()
        SetupDataTable()
    End Sub

    ''' <summary>
    ''' Field initializers run before this body, so _Policies is ready for the loop. The table is
    ''' only built afterwards, which is why FillDataTable follows SetupDataTable instead of rows
    ''' being added inside the loop.
    ''' </summary>
    Public Sub New(ByVal ph() As PolicyHolder)
        Dim bp As BridgePolicy
        bp = Nothing
        For Each pPolicy As PolicyHolder In ph
            bp = New BridgePolicy
            bp.Policy = pPolicy
            bp.ID = System.Guid.NewGuid
            _Policies.Add(bp)
        Next pPolicy

        SetupDataTable()
        FillDataTable()
    End Sub

    Private Sub SetupDataTable()
        _SendingData = New DataTable("SendingData")

        _SendingData.Columns.Add(New DataColumn("RecordID", GetType(System.Guid)))
        _SendingData.Columns.Add(New DataColumn("ApplicantName", GetType(String)))
        _SendingData.Columns.Add(New DataColumn("Progress", GetType(String)))
        _SendingData.Columns.Add(New DataColumn("URLLink", GetType(String)))
        _SendingData.Columns.Add(New DataColumn("StatusInfo", GetType(String)))

    End Sub

    ''' <summary>
    ''' Clears and rebuilds every row from _Policies, so any status already written to the table is
    ''' lost. Each row starts as Working with empty link and status text.
    ''' </summary>
    Protected Sub FillDataTable()
        Dim dr As DataRow = Nothing
        _SendingData.Rows.Clear()
        For Each bp As BridgePolicy In _Policies
            dr = _SendingData.NewRow
            dr("RecordID") = bp.ID
            dr("ApplicantName") = bp.Policy.ApplicantName
            dr("Progress") = BridgeProgress.Working
            dr("URLLink") = String.Empty
            dr("StatusInfo") = String.Empty
            _SendingData.Rows.Add(dr)
        Next bp

    End Sub

    ''' <summary>
    ''' Subclasses set Sent once a policy has been handed to the service, which lets a later batch
    ''' skip it.
    ''' </summary>
    Public Class BridgePolicy
        Public Policy As PolicyHolder = Nothing
        Public ID As System.Guid = System.Guid.Empty
        Public Sent As Boolean = False
    End Class

    Private _Policies As New List(Of BridgePolicy)
    Public Property Policies() As List(Of BridgePolicy)
        Get
            Return _Policies
        End Get
        Set(ByVal Value As List(Of BridgePolicy))
            _Policies = Value
        End Set
    End Property

    Private _SendingData As DataTable
    Public Property SendingData() As DataTable
        Get
            Return _SendingData
        End Get
        Set(ByVal value As DataTable)
            _SendingData = value
        End Set
    End Property

    Public Enum BridgeProgress
        Working
        Complete
        Failed
        Unknown
    End Enum

    Public Class DataUpdatedArgs
        Public data As DataRow

    End Class
    Public Event DataUpdated(sender As Object, dua As DataUpdatedArgs)

    Protected Sub RaiseDataUpdatedEvent(sender As Object, dua As DataUpdatedArgs)
        RaiseEvent DataUpdated(sender, dua)
    End Sub

    ''' <summary>
    ''' Sends the XML data to the carrier's or provider's web site using the web service provided.
    ''' </summary>
    Public MustOverride Sub Send()
    Protected MustOverride Sub Send(ByVal bp As InsurancePro.Bridge.BridgePolicy)
    Public MustOverride Sub SaveOutput(RefID As Guid)

    ''' <summary>
    ''' Adds the policy and its row together, keeping _Policies and SendingData in step. With
    ''' bSendNow, the protected Send runs at once for just this record.
    ''' </summary>
    Public Overridable Sub Add(pol As PolicyHolder, Optional ByVal bSendNow As Boolean = False)
        Dim bp As New Bridge.BridgePolicy
        bp.Policy = pol
        bp.ID = System.Guid.NewGuid
        _Policies.Add(bp)

        Dim dr As DataRow = _SendingData.NewRow
        dr("RecordID") = bp.ID
        dr("ApplicantName") = bp.Policy.ApplicantName
        dr("Progress") = BridgeProgress.Working
        dr("URLLink") = String.Empty
        dr("StatusInfo") = String.Empty
        _SendingData.Rows.Add(dr)

        If bSendNow Then
            Send(bp)
        End If

    End Sub
End Class

' Holds the endorsements of one policy in a list and loads them from the data web service by
' policy ID. It saves them either through the web service or by direct SQL inserts. After an
' endorsement gets its ID, its commissions are built and saved unless commissions are based on the
' agency fee. For Each over the collection walks the underlying list directly, and Items can be
' replaced wholesale.
Imports SqlHelper

Public Class Endorsements : Implements System.Collections.Generic.IEnumerable(Of Endorsement)

#Region "Constructors"

    Sub New()

    End Sub

    ''' <summary>
    ''' Asks the web service for history with a single ClientID criterion equal to PolicyID and
    ''' turns each returned row into an Endorsement, which may also load that row's commissions. A
    ''' Nothing table leaves the list empty.
    ''' </summary>
    Sub New(ByVal PolicyID As Integer)
        Me.New()
        'Now we need to query the web service to get any endorsements
        '------------------------------------------------------------
        Dim WS As InsurancePro.IPServicesData.Data = WebReferenceHelper.GetIPDataAPI(modGlobal.IsTestOrDeveloperMachine)

        Dim crits As New List(Of InsurancePro.IPServicesData.IPCriteria)
        Dim c As InsurancePro.IPServicesData.IPCriteria
        c = New InsurancePro.IPServicesData.IPCriteria()
        c.Key = "ClientID"
        c.Value = CStr(PolicyID)
        crits.Add(c)

        Dim dt As System.Data.DataTable = WS.GetEndorsementHistory(IPSERVICES_AUTH, Setup.ServerConfig.ToXML, crits.ToArray)
        Dim oEndorse As Endorsement = Nothing
        If dt IsNot Nothing Then
            For Each dr As System.Data.DataRow In dt.Rows
                oEndorse = New Endorsement(dr)
                Me.Items.Add(oEndorse)
            Next
        End If

    End Sub

#End Region

#Region "Private Variables"

    Private _Items As New List(Of Endorsement)

#End Region

#Region "Public Functions"

    ''' <summary>
    ''' Save endorsements using the web service
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SaveEndorsementsWebService(ph As PolicyHolder)
        ' Saves every item, new or not, and sets PolicyID first because Save sends it.
        ' CreateCommissions runs after Save so the commissions pick up the ID the service
        ' returned.
        For Each oEndorse As Endorsement In Items
            oEndorse.PolicyID = ph.RecordID
            oEndorse.Save()
            If modGlobal.UserOptions.CommissionBasedonAgencyFee = False Then
                oEndorse.CreateCommissions(ph)
                oEndorse.Commissions.Save()
            End If
        Next
    End Sub

    Public Sub SaveEndorsements(ph As PolicyHolder)
        Dim sSql As String = "INSERT INTO Endorsement (clientID, endDate, endType, Memo, premiumChange) VALUES (@clientID, @endDate, @endType, @Memo, @premiumChange);SELECT @@IDENTITY;"
        Dim trx As SqlClient.SqlTransaction = Nothing
        Dim params As New List(Of SqlClient.SqlParameter)

        Try
            For Each oEndorse As Endorsement In Items
                If oEndorse.ID = 0 OrElse -1 = oEndorse.ID Then
                    params.Clear()
                    params.Add(New SqlClient.SqlParameter("@clientID", ph.RecordID))
                    params.Add(New SqlClient.SqlParameter("@endDate", DataConvert.SQLFixDate(oEndorse.EndorsementDate)))
                    params.Add(New SqlClient.SqlParameter("@endType", DataConvert.SQLFixString(oEndorse.Type)))
                    params.Add(New SqlClient.SqlParameter("@Memo", DataConvert.SQLFixString(oEndorse.Text)))
                    params.Add(New SqlClient.SqlParameter("@premiumChange", oEndorse.PremiumChange))
                    Try
                        oEndorse.PolicyID = ph.RecordID
                        oEndorse.ID = ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text, sSql, params.ToArray)
                    Catch ex As Exception
                        ' A retryable failure is tried once more. A second failure, or any other
                        ' error, propagates to the caller and stops the remaining items.
                        If modGlobal.ExceptionIsRetryable(ex) Then
                            'Crap, do it again
                            oEndorse.ID = ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text, sSql, params.ToArray)
                        Else
                            Throw
                        End If
                    End Try
                    ' Runs after the ID is assigned, since each commission records the endorsement
                    ' ID.
                    If modGlobal.UserOptions.CommissionBasedonAgencyFee = False Then
                        oEndorse.CreateCommissions(ph)
                        oEndorse.Commissions.Save()
                    End If
                End If
            Next
        Catch ex As Exception
            Throw
        End Try
    End Sub

    Public Function GetTotalPremiumChanges() As Double
        Dim dblChange As Double = 0.0R
        For Each oEndorse As Endorsement In Items
            dblChange += oEndorse.PremiumChange
        Next
        Return dblChange
    End Function

    ''' <summary>
    ''' Sums each endorsement's prorated change over the given term. Example: in a 365-day term, a
    ''' change of 365 with 73 days left and another 365 dated on the effective date give 73 plus
    ''' 365, so 438.
    ''' </summary>
    Public Function GetProratedPremiumChanges(policyEffectiveDate As Date, policyExpirationDate As Date) As Double
        Dim valToReturn As Double = 0.0R
        For Each oEndorse As Endorsement In Items
            valToReturn += Endorsement.GetProratedEndorsementValue(oEndorse.PremiumChange, oEndorse.EndorsementDate, policyEffectiveDate, policyExpirationDate)
        Next
        Return valToReturn
    End Function

#End Region

#Region "Public Properties"

    Public Property Items() As List(Of Endorsement)
        Get
            Return _Items
        End Get
        Set(value As List(Of Endorsement))
            _Items = value
        End Set
    End Property

    ''' <summary>
    ''' Gives the same total as GetTotalPremiumChanges and recomputes it on every read.
    ''' </summary>
    Public ReadOnly Property NetPremiumChanges() As Double
        Get
            NetPremiumChanges = 0.0R
            For Each end0 As Endorsement In Items
                NetPremiumChanges += end0.PremiumChange
            Next
        End Get
    End Property

    Public ReadOnly Property Count() As Integer
        Get
            Return Items.Count
        End Get
    End Property

#End Region

#Region "IEnumerable Implementation"

    ''' <summary>
    ''' Returns the list's own enumerator, so adding to or removing from Items during a For Each
    ''' throws.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.Generic.IEnumerator(Of Endorsement) Implements System.Collections.Generic.IEnumerable(Of Endorsement).GetEnumerator
        Return Items.GetEnumerator()
    End Function
    Public Function GetEnumerator1() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return Items.GetEnumerator()
    End Function

#End Region

End Class

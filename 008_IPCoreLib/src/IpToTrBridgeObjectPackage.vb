''' <summary>
''' Carries one policy holder, company and agent, plus any number of fees, as one package
''' between systems. Nothing here validates or links the members to each other.
''' </summary>
Public Class IpToTrBridgeObjectPackage

#Region "Properties"

    ''' <summary>
    ''' policyHolder, company and agent stay Nothing until assigned, so readers must allow for
    ''' that.
    ''' </summary>
    Private _ph As PolicyHolder
    ''' <summary>
    ''' The Policy Holder for this request
    ''' </summary>
    ''' <value>Policy Holder Object</value>
    ''' <returns>Policy Holder Object</returns>
    ''' <remarks></remarks>
    Public Property policyHolder() As PolicyHolder
        Get
            Return _ph
        End Get
        Set(value As PolicyHolder)
            _ph = value
        End Set
    End Property

    Private _company As Company
    ''' <summary>
    ''' The Company for the given policy holder
    ''' </summary>
    ''' <value>Company Object</value>
    ''' <returns>Company Object</returns>
    ''' <remarks></remarks>
    Public Property company() As Company
        Get
            Return _company
        End Get
        Set(value As Company)
            _company = value
        End Set
    End Property

    Private _agent As Agent
    ''' <summary>
    ''' The Agent for the Policy Holder
    ''' </summary>
    ''' <value>Agent Object</value>
    ''' <returns>Agent Object</returns>
    ''' <remarks></remarks>
    Public Property agent() As Agent
        Get
            Return _agent
        End Get
        Set(value As Agent)
            _agent = value
        End Set
    End Property

    ''' <summary>
    ''' Starts as an empty list so callers can Add fees without creating it first. The setter
    ''' can still replace it with Nothing.
    ''' </summary>
    Private _fees As New System.Collections.Generic.List(Of Fee)
    Public Property fees() As List(Of Fee)
        Get
            Return _fees
        End Get
        Set(value As List(Of Fee))
            _fees = value
        End Set
    End Property
#End Region 'END Properties


End Class

' Holds client, company and agent ids plus applicant name, policy type and memo text for one
' policy record. The id setters pass the incoming Integer through DataConvert.ToInt32 with -1 as
' the fallback argument. The string setters store their values unchanged.
Imports System.Data.SqlClient


Public Class UndeletePolicyInfo

    Private _ClientID As Integer
    Private _companyID As Integer
    Private _AgentID As Integer
    Private _ApplicantName As String
    Private _policyType As String
    Private _memo As String

#Region "Properties"
    Public Property ClientID() As Integer
        Get
            Return _ClientID
        End Get
        Set(ByVal value As Integer)
            _ClientID = DataConvert.ToInt32(value, -1)
        End Set
    End Property
    Public Property companyID() As Integer
        Get
            Return _companyID
        End Get
        Set(ByVal value As Integer)
            _companyID = DataConvert.ToInt32(value, -1)
        End Set
    End Property
    Public Property AgentID() As Integer
        Get
            Return _AgentID
        End Get
        Set(ByVal value As Integer)
            _AgentID = DataConvert.ToInt32(value, -1)
        End Set
    End Property
    Public Property ApplicantName() As String
        Get
            Return _ApplicantName
        End Get
        Set(ByVal value As String)
            _ApplicantName = value
        End Set
    End Property
    Public Property policyType() As String
        Get
            Return _policyType
        End Get
        Set(ByVal value As String)
            _policyType = value
        End Set
    End Property
    Public Property memo() As String
        Get
            Return _memo
        End Get
        Set(ByVal value As String)
            _memo = value
        End Set
    End Property


#End Region
    ''' <summary>
    ''' Only the three strings are initialised. The ids keep their Integer default of 0 until set,
    ''' which differs from the -1 fallback used by the setters.
    ''' </summary>
    Public Sub New()
        _ApplicantName = String.Empty
        _policyType = String.Empty
        _memo = String.Empty
    End Sub
End Class

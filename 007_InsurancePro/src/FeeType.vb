' Holds the definition of one fee type: its name, agency and company flags, and default, minimum
' and maximum values. RecordID starts at InvalidNum and the three values start at zero. Every
' setter assigns directly, with no validation and no change tracking.
Imports System.Data.SqlClient
Imports BusinessObjects.Common
Imports PRISATRO.Utilities


<System.Diagnostics.DebuggerDisplay("{RecordID}:{Name}:{Amount}")> _
Public Class FeeType

#Region "Private Variables"

    ''' <summary>
    ''' InvalidNum marks a type that has not been given a database id.
    ''' </summary>
    Private m_iRecordID As Integer = PRISATROConstants.InvalidNum
    Private m_strName As String = String.Empty
    Private m_bAgencyFee As Boolean = False
    Private m_bCompanyFee As Boolean = False
    Private m_dDefaultValue As Double = 0.0
    Private m_dMinValue As Double = 0.0
    Private m_dMaxValue As Double = 0.0

#End Region

#Region "Constructors"

    Public Sub New()
        ' No Action
    End Sub

#End Region

#Region "Properties"

    Public Property RecordID() As Integer
        Get
            Return m_iRecordID
        End Get
        Set(ByVal value As Integer)
            m_iRecordID = value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return m_strName
        End Get
        Set(ByVal value As String)
            m_strName = value
        End Set
    End Property

    Public Property IsAgencyFee() As Boolean
        Get
            Return m_bAgencyFee
        End Get
        Set(ByVal value As Boolean)
            m_bAgencyFee = value
        End Set
    End Property

    Public Property IsCompanyFee() As Boolean
        Get
            Return m_bCompanyFee
        End Get
        Set(ByVal value As Boolean)
            m_bCompanyFee = value
        End Set
    End Property

    ''' <summary>
    ''' The amount a new fee of this type starts with. No setter checks that it lies between
    ''' MinValue and MaxValue.
    ''' </summary>
    Public Property DefaultValue() As Double
        Get
            Return m_dDefaultValue
        End Get
        Set(ByVal value As Double)
            m_dDefaultValue = value
        End Set
    End Property

    ''' <summary>
    ''' MinValue and MaxValue are stored independently, so nothing keeps MinValue at or below
    ''' MaxValue.
    ''' </summary>
    Public Property MinValue() As Double
        Get
            Return m_dMinValue
        End Get
        Set(ByVal value As Double)
            m_dMinValue = value
        End Set
    End Property

    Public Property MaxValue() As Double
        Get
            Return m_dMaxValue
        End Get
        Set(ByVal value As Double)
            m_dMaxValue = value
        End Set
    End Property

#End Region

End Class

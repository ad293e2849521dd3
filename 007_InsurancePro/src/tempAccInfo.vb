' A plain data holder with one property per field. The fields are two integer ids, a date, a
' driver number, first and last names, violation and notes text, applicant name, policy number and
' a new-client flag. It contains no logic: every property stores and returns its value unchanged.
' Nothing validates or links the fields, so callers must fill them consistently themselves.
Imports System.Data.SqlClient

Public Class tempAccInfo

    ''' <summary>
    ''' Starts at 0, because the constructor assigns nothing.
    ''' </summary>
    Private _tempAccID As Integer
    Private _Clientid As Integer

    ''' <summary>
    ''' Date is a value type, so an unset date reads as Date.MinValue rather than Nothing.
    ''' </summary>
    Private _AccDate As Date
    Private _driverNum As Integer
    Private _driverFName As String
    Private _driverLName As String
    Private _Violation As String
    Private _accNotes As String
    Private _ApplicantName As String
    Private _PolicyNum As String
    Private _NewCLient As Boolean
    ''' <summary>
    ''' No defaults are applied: strings stay Nothing, numbers 0 and the flag False until callers
    ''' set them.
    ''' </summary>
    Public Sub New()
    End Sub

    Public Property tempAccID() As Integer
        Get
            Return _tempAccID
        End Get
        Set(ByVal value As Integer)
            _tempAccID = value
        End Set
    End Property
    Public Property Clientid() As Integer
        Get
            Return _Clientid
        End Get
        Set(ByVal value As Integer)
            _Clientid = value
        End Set
    End Property
    Public Property AccDate() As Date
        Get
            Return _AccDate
        End Get
        Set(ByVal value As Date)
            _AccDate = value
        End Set
    End Property

    Public Property driverNum() As Integer
        Get
            Return _driverNum
        End Get
        Set(ByVal value As Integer)
            _driverNum = value
        End Set
    End Property
    Public Property driverFname() As String
        Get
            Return _driverFName
        End Get
        Set(ByVal value As String)
            _driverFName = value
        End Set
    End Property
    Public Property driverLname() As String
        Get
            Return _driverLName
        End Get
        Set(ByVal value As String)
            _driverLName = value
        End Set
    End Property
    Public Property Violation() As String
        Get
            Return _Violation
        End Get
        Set(ByVal value As String)
            _Violation = value
        End Set
    End Property
    Public Property AccNotes() As String
        Get
            Return _accNotes
        End Get
        Set(ByVal value As String)
            _accNotes = value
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
    Public Property PolicyNum() As String
        Get
            Return _PolicyNum
        End Get
        Set(ByVal value As String)
            _PolicyNum = value
        End Set
    End Property
    Public Property NewCLient() As Boolean
        Get
            Return _NewCLient
        End Get
        Set(ByVal value As Boolean)
            _NewCLient = value
        End Set
    End Property
End Class

' Holds one agency location record (name, address, phones, check and balance fields, dates and
' flags) and builds it in one of four ways: from defaults, as a copy of another instance, from a
' SqlDataReader row or from a DataRow. Each persisted property carries a DBFieldMapping attribute
' naming its column. The reader and row constructors read those same column names directly and
' replace database nulls with fixed defaults. The parameterless and copy constructors instead walk
' the public properties by reflection. A new property is therefore picked up by the copy
' constructor, and by the default constructor if it is Boolean, String, Integer or Date, but must
' be added by hand to the reader and row constructors.
Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Xml.Serialization
Imports PRISATROUtils.Classes
Imports PRISATROUtils.Enum
Imports PRISATROUtils.Utility

<Serializable> Public Class AgencyLocation

    Private _agencyID As Integer

    ''' <summary>
    ''' Exposed as RecordID but mapped to the agencyID column. The reader and row constructors store
    ''' -1 when that column is null, while the parameterless constructor leaves 0, so a null-ID row
    ''' can be told apart from a fresh instance.
    ''' </summary>
    <DBFieldMapping("agencyID")>
   Public Property RecordID() As Integer
      Get
         Return _agencyID
      End Get
      Set(value As Integer)
         _agencyID = value
      End Set
   End Property

   Private _agencyName As String

   <DBFieldMapping("agencyName")> Public Property Name() As String
      Get
         Return _agencyName
      End Get
      Set(value As [String])
         _agencyName = value
      End Set
   End Property

   Private _agencyAddressLine1 As String

   <DBFieldMapping("agencyAddressLine1")>
   Public Property AddressLine1() As String
      Get
         Return _agencyAddressLine1
      End Get
      Set(value As String)
         _agencyAddressLine1 = value
      End Set
   End Property

   Private _agencyAddressLine2 As String

   <DBFieldMapping("agencyAddressLine2")>
    Public Property AddressLine2() As String
      Get
         Return _agencyAddressLine2
      End Get
      Set(value As String)
         _agencyAddressLine2 = value
      End Set
   End Property

   Private _agencyAddressCity As String

   <DBFieldMapping("agencyAddressCity")> Public Property City() As String
      Get
         Return _agencyAddressCity
      End Get
      Set(value As String)
         _agencyAddressCity = value
      End Set
   End Property

   Private _agencyAddressState As String

   <DBFieldMapping("agencyAddressState")> Public Property State() As String
      Get
         Return _agencyAddressState
      End Get
      Set(value As String)
         _agencyAddressState = value
      End Set
   End Property

   Private _agencyAddressZip As String

   <DBFieldMapping("agencyAddressZip")> Public Property Zip() As String
      Get
         Return _agencyAddressZip
      End Get
      Set(value As String)
         _agencyAddressZip = value
      End Set
   End Property

   Private _agencyPhone1 As String

   <DBFieldMapping("agencyPhone1")> Public Property Phone1() As String
      Get
         Return _agencyPhone1
      End Get
      Set(value As String)
         _agencyPhone1 = value
      End Set
   End Property

   Private _agencyPhone2 As String

   <DBFieldMapping("agencyPhone2")> Public Property Phone2() As String
      Get
         Return _agencyPhone2
      End Get
      Set(value As String)
         _agencyPhone2 = value
      End Set
   End Property

   Private _agencyFax As String

   <DBFieldMapping("agencyFax")> Public Property Fax() As String
      Get
         Return _agencyFax
      End Get
      Set(value As String)
         _agencyFax = value
      End Set
   End Property

   Private _currentCheckNum As Integer

   <DBFieldMapping("currentCheckNum")>
   Public Property CurrentCheckNumber() As Integer
      Get
         Return _currentCheckNum
      End Get
      Set(value As Integer)
         _currentCheckNum = value
      End Set
   End Property

   ''' <summary>
   ''' Defaults differ by constructor: a null "first" column gives True, but the parameterless
   ''' constructor sets False like every other Boolean here.
   ''' </summary>
   Private _first As Boolean

   <DBFieldMapping("first")> Public Property First() As Boolean
      Get
         Return _first
      End Get
      Set(value As Boolean)
         _first = value
      End Set
   End Property

   ''' <summary>
   ''' Balances are kept as strings, and a null column becomes an empty string rather than "0", so
   ''' callers that parse them as numbers must handle empty.
   ''' </summary>
   Private _startBalance As String

   <DBFieldMapping("startBalance")>
   Public Property StartingBalance() As String
      Get
         Return _startBalance
      End Get
      Set(value As String)
         _startBalance = value
      End Set
   End Property

   Private _endBalance As String

   <DBFieldMapping("endBalance")>
   Public Property EndingBalance() As String
      Get
         Return _endBalance
      End Get
      Set(value As String)
         _endBalance = value
      End Set
   End Property

   ''' <summary>
   ''' A null startDate column becomes 1 January 1900, while the parameterless constructor sets
   ''' IPTime.LocalTime instead.
   ''' </summary>
   Private _startDate As Date

   <DBFieldMapping("startDate")>
   Public Property StartDate() As Date
      Get
         Return _startDate
      End Get
      Set(value As Date)
         _startDate = value
      End Set
   End Property

   Private _count As Integer

   <DBFieldMapping("count")>
   Public Property [Count]() As Integer
      Get
         Return _count
      End Get
      Set(value As Integer)
         _count = value
      End Set
   End Property

   ''' <summary>
   ''' Logo has no DBFieldMapping attribute and is read only by the DataRow constructor. The
   ''' parameterless constructor leaves it Nothing because its type matches none of the four types
   ''' it handles.
   ''' </summary>
   Private _logo As Supplemental

   Public Property Logo() As Supplemental
      Get
         Return _logo
      End Get
      Set(value As Supplemental)
         _logo = value
      End Set
   End Property

   Private _logonRequired As Boolean

   <DBFieldMapping("logonRequired")>
   Public Property LogonRequired() As Boolean
      Get
         Return _logonRequired
      End Get
      Set(value As Boolean)
         _logonRequired = value
      End Set
   End Property

   ''' <summary>
   ''' Same null rule as StartDate: 1 January 1900 from a database row, IPTime.LocalTime from the
   ''' parameterless constructor.
   ''' </summary>
   Private _expDate As Date

   <DBFieldMapping("expDate")> Public Property ExpirationDate() As Date
      Get
         Return _expDate
      End Get
      Set(value As Date)
         _expDate = value
      End Set
   End Property

   ''' <summary>
   ''' Like First, a null Registered column is read as True.
   ''' </summary>
   Private _Registered As Boolean

   <DBFieldMapping("Registered")>
   Public Property Registered() As Boolean
      Get
         Return _Registered
      End Get
      Set(value As Boolean)
         _Registered = value
      End Set
   End Property

   Private _codeName As String

   <DBFieldMapping("codeName")>
   Public Property CodeName() As String
      Get
         ' The getter returns an empty string whenever the field is Nothing or empty, so callers
         ' and the copy constructor never see Nothing here. The setter still stores whatever it is
         ' given.
         Return CStr(IIf(IsDBNull(_codeName) OrElse [String].IsNullOrEmpty(_codeName), String.Empty, _codeName))
      End Get
      Set(value As String)
         _codeName = value
      End Set
   End Property

   Private _aaLocID As String

   <DBFieldMapping("aaLocID")>
   Public Property AALocID() As String
      Get
         ' Same empty-string guard as CodeName.
         Return CStr(IIf(IsDBNull(_aaLocID) OrElse [String].IsNullOrEmpty(_aaLocID), String.Empty, _aaLocID))
      End Get
      Set(value As String)
         _aaLocID = value
      End Set
   End Property


    Private _Demo As Boolean
    ''' <summary>
    ''' Stored from the Demo column but exposed under the name IsDemo.
    ''' </summary>
    <DBFieldMapping("Demo")> Public Property IsDemo() As Boolean
        Get
            Return _Demo
        End Get
        Set(value As Boolean)
            _Demo = value
        End Set
    End Property

    Private _DateCreated As Date
    <DBFieldMapping("DateCreated")> Public Property DateCreated() As Date
        Get
            Return _DateCreated
        End Get
        Set(value As Date)
            _DateCreated = value
        End Set
    End Property

    Private _DateModified As Date
    <DBFieldMapping("DateModified")> Public Property DateModified() As Date
        Get
            Return _DateModified
        End Get
        Set(value As Date)
            _DateModified = value
        End Set
    End Property

    ''' <summary>
    ''' From a database row a null DateDeleted becomes 1/1/1900, but the parameterless constructor
    ''' gives it the current IPTime.LocalTime. On a new instance, a recent DateDeleted therefore
    ''' does not mean deletion; the Deleted flag carries that.
    ''' </summary>
    Private _DateDeleted As Date
    <DBFieldMapping("DateDeleted")> Public Property DateDeleted() As Date
        Get
            Return _DateDeleted
        End Get
        Set(value As Date)
            _DateDeleted = value
        End Set
    End Property

    Private _DeletedBy As Integer
    <DBFieldMapping("DeletedBy")> Public Property DeletedBy() As Integer
        Get
            Return _DeletedBy
        End Get
        Set(value As Integer)
            _DeletedBy = value
        End Set
    End Property

    Private _Deleted As Boolean
    <DBFieldMapping("Deleted")> Public Property Deleted() As Boolean
        Get
            Return _Deleted
        End Get
        Set(value As Boolean)
            _Deleted = value
        End Set
    End Property

    Private _DefaultBankAccountID As Integer
    <DBFieldMapping("DefaultBankAccountID")> Public Property DefaultBankAccountID() As Integer
        Get
            Return _DefaultBankAccountID
        End Get
        Set(value As Integer)
            _DefaultBankAccountID = value
        End Set
    End Property
    ''' <summary>
    ''' Auto-property set only by the DataRow constructor; it stays 0 for instances built from
    ''' defaults or from a SqlDataReader.
    ''' </summary>
    <DBFieldMapping("AgencyBuzzLocationID")> Public Property AgencyBuzzLocationID() As Integer
    ''' <summary>
    ''' Fills every public property by reflection according to its type, so a new instance has no
    ''' Nothing strings.
    ''' </summary>
    Public Sub New()
        For Each [property] As PropertyInfo In GetType(AgencyLocation).GetProperties()


            ' Compares upper-cased full type names such as "SYSTEM.BOOLEAN". A property of any
            ' other type, such as Logo's Supplemental, matches no branch and keeps its field
            ' default.
            Dim Type = [property].PropertyType.ToString().ToUpper()
            If Type = GetType(Boolean).ToString().ToUpper() Then
                Select Case [property].Name.ToUpper()
                    ' Booleans start False except a property named IsOnline (matched
                    ' case-insensitively), which starts True.
                    Case "ISONLINE" : [property].SetValue(Me, True, Nothing)
                    Case Else : [property].SetValue(Me, False, Nothing)
                End Select
            ElseIf Type = GetType(String).ToString().ToUpper() Then
                [property].SetValue(Me, System.[String].Empty, Nothing)
            ElseIf Type = GetType(Integer).ToString().ToUpper() OrElse Type = GetType(Integer).ToString().ToUpper() Then
                ' Integer properties, RecordID included, start at 0 here, not the -1 the database
                ' constructors use for a null ID.
                [property].SetValue(Me, 0, Nothing)
            ElseIf Type = GetType(Date).ToString().ToUpper() Then
                ' Each Date property gets IPTime.LocalTime, so DateCreated and DateModified
                ' describe construction time.
                [property].SetValue(Me, IPTime.LocalTime, Nothing)
            End If
        Next
    End Sub

   ''' <summary>
   ''' Copies each public property of al through its getter and setter. CodeName and AALocID pass
   ''' through their getters, so a Nothing there arrives as an empty string. Logo is assigned
   ''' whatever its getter returns, with no deep copy made here. Passing Nothing for al makes
   ''' PropertyInfo.GetValue throw.
   ''' </summary>
   Public Sub New(al As AgencyLocation)
      For Each [property] As PropertyInfo In GetType(AgencyLocation).GetProperties()
         [property].SetValue(Me, [property].GetValue(al, Nothing), Nothing)
      Next
   End Sub

   ''' <summary>
   ''' The reader must already be on a row, and every named column must exist in the result set, or
   ''' the indexer throws IndexOutOfRangeException. Logo and AgencyBuzzLocationID are not read, so
   ''' they keep Nothing and 0.
   ''' </summary>
   Public Sub New(rdr As SqlDataReader)
      ' The If operator yields an Object here, which is converted to the field's type on
      ' assignment. A null agencyID becomes -1.
      _agencyID = If(IsDBNull(rdr("agencyID")), -1, rdr("agencyID"))
      _agencyName = If(IsDBNull(rdr("agencyName")), [String].Empty, rdr("agencyName"))
      _agencyAddressLine1 = If(IsDBNull(rdr("agencyAddressLine1")), [String].Empty, rdr("agencyAddressLine1"))
      _agencyAddressLine2 = If(IsDBNull(rdr("agencyAddressLine2")), [String].Empty, rdr("agencyAddressLine2"))
      _agencyAddressCity = If(IsDBNull(rdr("agencyAddressCity")), [String].Empty, rdr("agencyAddressCity"))
      _agencyAddressState = If(IsDBNull(rdr("agencyAddressState")), [String].Empty, rdr("agencyAddressState"))
      _agencyAddressZip = If(IsDBNull(rdr("agencyAddressZip")), [String].Empty, rdr("agencyAddressZip"))
      _agencyPhone1 = If(IsDBNull(rdr("agencyPhone1")), [String].Empty, rdr("agencyPhone1"))
      _agencyPhone2 = If(IsDBNull(rdr("agencyPhone2")), [String].Empty, rdr("agencyPhone2"))
      _agencyFax = If(IsDBNull(rdr("agencyFax")), [String].Empty, rdr("agencyFax"))
      _currentCheckNum = If(IsDBNull(rdr("currentCheckNum")), 0, rdr("currentCheckNum"))
      ' Null first and Registered both default to True, unlike the other Booleans.
      _first = If(IsDBNull(rdr("first")), True, rdr("first"))
      _startBalance = If(IsDBNull(rdr("startBalance")), [String].Empty, rdr("startBalance"))
      _endBalance = If(IsDBNull(rdr("endBalance")), [String].Empty, rdr("endBalance"))
      ' The test is inverted relative to the lines above, but the effect is the same: a null date
      ' becomes 1 January 1900.
      _startDate = If(Not IsDBNull(rdr("startDate")), rdr("startDate"), New Date(1900, 1, 1))
      _count = If(IsDBNull(rdr("count")), 0, rdr("count"))
      _logonRequired = If(IsDBNull(rdr("logonRequired")), False, rdr("logonRequired"))
      _expDate = If(Not IsDBNull(rdr("expDate")), rdr("expDate"), New Date(1900, 1, 1))
      _Registered = If(IsDBNull(rdr("Registered")), True, rdr("Registered"))
      _codeName = If(IsDBNull(rdr("codeName")), [String].Empty, rdr("codeName"))
        _aaLocID = If(IsDBNull(rdr("aaLocID")), [String].Empty, rdr("aaLocID"))

        _Demo = If(IsDBNull(rdr("Demo")), False, rdr("Demo"))
        ' These go through the property setters rather than the fields, which only assign, with
        ' IPTime.LocalTime passed to DataConvert as the second argument.
        DateCreated = DataConvert.ToDateTime(rdr("DateCreated"), IPTime.LocalTime)
        DateModified = DataConvert.ToDateTime(rdr("DateModified"), IPTime.LocalTime)
        ' Here the second argument is the string "1/1/1900" rather than a Date.
        DateDeleted = DataConvert.ToDateTime(rdr("DateDeleted"), "1/1/1900")
        DeletedBy = DataConvert.ToInt32(rdr("DeletedBy"), 0)
        Deleted = DataConvert.ToBoolean(rdr("Deleted"), False)
        DefaultBankAccountID = DataConvert.ToInt32(rdr("DefaultBankAccountID"), 0)
    End Sub

   ''' <summary>
   ''' Reads the same columns as the reader constructor plus logo and AgencyBuzzLocationID. A
   ''' missing column makes the DataRow indexer throw ArgumentException, except for logo.
   ''' </summary>
   Public Sub New(dr As DataRow)
      _agencyID = If(IsDBNull(dr("agencyID")), -1, dr("agencyID"))
      _agencyName = If(IsDBNull(dr("agencyName")), [String].Empty, dr("agencyName"))
      _agencyAddressLine1 = If(IsDBNull(dr("agencyAddressLine1")), [String].Empty, dr("agencyAddressLine1"))
      _agencyAddressLine2 = If(IsDBNull(dr("agencyAddressLine2")), [String].Empty, dr("agencyAddressLine2"))
      _agencyAddressCity = If(IsDBNull(dr("agencyAddressCity")), [String].Empty, dr("agencyAddressCity"))
      _agencyAddressState = If(IsDBNull(dr("agencyAddressState")), [String].Empty, dr("agencyAddressState"))
      _agencyAddressZip = If(IsDBNull(dr("agencyAddressZip")), [String].Empty, dr("agencyAddressZip"))
      _agencyPhone1 = If(IsDBNull(dr("agencyPhone1")), [String].Empty, dr("agencyPhone1"))
      _agencyPhone2 = If(IsDBNull(dr("agencyPhone2")), [String].Empty, dr("agencyPhone2"))
      _agencyFax = If(IsDBNull(dr("agencyFax")), [String].Empty, dr("agencyFax"))
      _currentCheckNum = If(IsDBNull(dr("currentCheckNum")), 0, dr("currentCheckNum"))
      _first = If(IsDBNull(dr("first")), True, dr("first"))
      _startBalance = If(IsDBNull(dr("startBalance")), [String].Empty, dr("startBalance"))
      _endBalance = If(IsDBNull(dr("endBalance")), [String].Empty, dr("endBalance"))
      _startDate = If(Not IsDBNull(dr("startDate")), dr("startDate"), New Date(1900, 1, 1))
      _count = If(IsDBNull(dr("count")), 0, dr("count"))
      ' A table without a logo column, or a value that cannot convert to Supplemental, leaves Logo
      ' as Nothing instead of failing the whole constructor.
      Try
         _logo = If(IsDBNull(dr("logo")), Nothing, dr("logo"))
      Catch
         _logo = Nothing
      End Try
      _logonRequired = If(IsDBNull(dr("logonRequired")), False, dr("logonRequired"))
      _expDate = If(Not IsDBNull(dr("expDate")), dr("expDate"), New Date(1900, 1, 1))
      _Registered = If(IsDBNull(dr("Registered")), True, dr("Registered"))
      _codeName = If(IsDBNull(dr("codeName")), [String].Empty, dr("codeName"))
      _aaLocID = If(IsDBNull(dr("aaLocID")), [String].Empty, dr("aaLocID"))
      _Demo = If(IsDBNull(dr("Demo")), False, dr("Demo"))
      DateCreated = DataConvert.ToDateTime(dr("DateCreated"), IPTime.LocalTime)
      DateModified = DataConvert.ToDateTime(dr("DateModified"), IPTime.LocalTime)
      DateDeleted = DataConvert.ToDateTime(dr("DateDeleted"), "1/1/1900")
      DeletedBy = DataConvert.ToInt32(dr("DeletedBy"), 0)
        Deleted = DataConvert.ToBoolean(dr("Deleted"), False)
        DefaultBankAccountID = DataConvert.ToInt32(dr("DefaultBankAccountID"), 0)
        ' The column is converted with CLng before assignment to the Integer property; a null
        ' becomes 0.
        AgencyBuzzLocationID = If(IsDBNull(dr("AgencyBuzzLocationID")), 0, CLng(dr("AgencyBuzzLocationID")))
    End Sub

   ''' <summary>
   ''' Text shown when an instance is displayed directly, such as in a bound list. It is empty if
   ''' the first address line was never set.
   ''' </summary>
   Public Overrides Function ToString() As String
      Return AddressLine1
   End Function
End Class

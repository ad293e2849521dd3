' Holds one insurance company's address and phone details, filled either from constructor
' arguments or from the cached company list by ID. The ID constructor reloads the shared company
' cache when it is missing or empty, then copies the first matching company. SortWrapper pairs a
' ListView item with a column index so that SortComparer can order items by that column's text,
' ascending or descending.
Imports System.Data.SqlClient
Imports System.Windows.Forms


Public Class Insurer
    ''' <summary>
    ''' Every field starts at zero or an empty string, and that is what callers see when the ID
    ''' lookup finds nothing.
    ''' </summary>
    Private _id As Integer = 0
    Private _Name As String = String.Empty
    Private _AddressLine1 As String = String.Empty
    Private _AddressLine2 As String = String.Empty
    Private _City As String = String.Empty
    Private _State As String = String.Empty
    Private _Zip As String = String.Empty
    Private _Phone1 As String = String.Empty
    Private _Phone2 As String = String.Empty
    Private _Fax As String = String.Empty

    Public Property ID() As Integer
        Get
            Return _id
        End Get
        Set(ByVal Value As Integer)
            _id = Value
        End Set
    End Property
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal Value As String)
            _Name = Value
        End Set
    End Property
    Public Property AddressLine1() As String
        Get
            Return _AddressLine1
        End Get
        Set(ByVal Value As String)
            _AddressLine1 = Value
        End Set
    End Property
    Public Property AddressLine2() As String
        Get
            Return _AddressLine2
        End Get
        Set(ByVal Value As String)
            _AddressLine2 = Value
        End Set
    End Property
    Public Property City() As String
        Get
            Return _City
        End Get
        Set(ByVal Value As String)
            _City = Value
        End Set
    End Property
    Public Property State() As String
        Get
            Return _State
        End Get
        Set(ByVal Value As String)
            _State = Value
        End Set
    End Property
    Public Property Zip() As String
        Get
            Return _Zip
        End Get
        Set(ByVal Value As String)
            _Zip = Value
        End Set
    End Property
    Public Property Phone1() As String
        Get
            Return _Phone1
        End Get
        Set(ByVal Value As String)
            _Phone1 = Value
        End Set
    End Property
    Public Property Phone2() As String
        Get
            Return _Phone2
        End Get
        Set(ByVal Value As String)
            _Phone2 = Value
        End Set
    End Property
    Public Property Fax() As String
        Get
            Return _Fax
        End Get
        Set(ByVal Value As String)
            _Fax = Value
        End Set
    End Property

    ''' <summary>
    ''' Phone2 has no parameter here and is always left empty.
    ''' </summary>
    Public Sub New(ByVal RecordID As Integer, ByVal AgencyName As String, ByVal Address1 As String, ByVal Address2 As String, ByVal AgencyCity As String, ByVal AgencyState As String, ByVal AgencyZip As String, ByVal AgencyPhone As String, ByVal AgencyFax As String)
        _id = RecordID
        _Name = AgencyName
        _AddressLine1 = Address1
        _AddressLine2 = Address2
        _City = AgencyCity
        _State = AgencyState
        _Zip = AgencyZip
        _Phone1 = AgencyPhone
        _Phone2 = String.Empty
        _Fax = AgencyFax
    End Sub
    ''' <summary>
    ''' Fills from the global company cache and reloads it first only when it is missing or empty.
    ''' An unknown ID leaves every field at its default, and the fill's Boolean result is not
    ''' checked.
    ''' </summary>
    Public Sub New(ByVal RecordID As Integer)
        If gCache.Companies Is Nothing OrElse gCache.Companies.Count = 0 Then gCache.RefreshCompaniesCache()
        FillWithCachedRecord(RecordID)
    End Sub
    Private Function FillWithCachedRecord(ByVal RecordID As Integer) As Boolean
        ' The first company with a matching ID wins.
        Dim cpny As Company = gCache.Companies.FirstOrDefault(Function(x) x.companyID = RecordID)
        If cpny IsNot Nothing Then
            _id = cpny.companyID
            _Name = cpny.coName
            _AddressLine1 = cpny.coAddressLine1
            _AddressLine2 = cpny.coAddressLine2
            _City = cpny.coAddressCity
            _State = cpny.coAddressState
            _Zip = cpny.coAddressZip
            _Phone1 = cpny.coPhone1
            _Phone2 = cpny.coPhone2
            _Fax = cpny.coFax
            Return True
        End If

        Return False
    End Function
End Class

''' <summary>
''' Carries the item and the column that SortComparer compares; Text reads the subitem at that
''' column, which must exist.
''' </summary>
Public Class SortWrapper
    Friend sortItem As ListViewItem
    Friend sortColumn As Integer
    Sub New(ByVal Item As ListViewItem, ByVal iColumn As Integer)
        sortItem = Item
        sortColumn = iColumn
    End Sub
    Public ReadOnly Property Text() As String
        Get
            Return sortItem.SubItems.Item(sortColumn).Text
        End Get
    End Property
    Public Class SortComparer
        Implements IComparer
        Private ascending As Boolean
        Sub New(Optional ByVal asc As Boolean = True)
            ascending = asc
        End Sub
        ''' <summary>
        ''' Compares the subitem texts with String.CompareTo, which uses the current culture, and
        ''' flips the sign for descending order. Both arguments must be SortWrapper instances.
        ''' Numbers sort as text, so "10" comes before "9".
        ''' </summary>
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
            Dim sx As SortWrapper = CType(x, SortWrapper)
            Dim sy As SortWrapper = CType(y, SortWrapper)
            Dim s, t As String
            s = sx.sortItem.SubItems.Item(sx.sortColumn).Text
            t = sy.sortItem.SubItems.Item(sy.sortColumn).Text
            Return s.CompareTo(t) * IIf(ascending, 1, -1)
        End Function
    End Class
End Class

' Loads, holds and saves rows of the Accounts table as AccountCategory objects, and gathers them
' in AccountCategories, a list that can be looked up by position or by name. Reload fills the list
' by passing each data reader row to the AccountCategory reader constructor. Each AccountCategory
' then saves or deletes its own row, with an AccountID above zero marking a stored row and -1 an
' unsaved one. DefineDataTable and FillDataRow work as a pair: the first adds the columns that the
' second fills.
Imports System.Data.SqlClient

<Serializable()> Public Class AccountCategories
    Implements Generic.IEnumerable(Of AccountCategory)

    Private _Items As Generic.List(Of AccountCategory)
    Public Property Items() As Generic.List(Of AccountCategory)
        Get
            Return _Items
        End Get
        Set(ByVal Value As Generic.List(Of AccountCategory))
            _Items = Value
        End Set
    End Property

    ''' <summary>
    ''' An out-of-range index returns Nothing instead of throwing, so callers must check the result;
    ''' with 3 items, Item(3) and Item(-1) are both Nothing.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal i As Integer) As AccountCategory
        Get
            If (i >= 0) AndAlso (i < _Items.Count) Then
                Return _Items(i)
            End If

            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Matches Account without regard to case by upper-casing both sides, and returns the first
    ''' match or Nothing when no entry matches.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal Name As String) As AccountCategory
        Get
            For Each cat As AccountCategory In _Items
                If cat.Account.ToUpper = Name.ToUpper Then Return cat
            Next
            Return Nothing
        End Get
    End Property

    Public Sub New()
        _Items = New Generic.List(Of AccountCategory)
    End Sub

    ''' <summary>
    ''' The non-generic enumerator that IEnumerable requires. Both enumerators come from the inner
    ''' list, so adding or removing items during a For Each over the collection throws.
    ''' </summary>
    Public Function GetEnumerator1() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return _Items.GetEnumerator
    End Function

    Public Function GetEnumerator() As System.Collections.Generic.IEnumerator(Of AccountCategory) Implements System.Collections.Generic.IEnumerable(Of AccountCategory).GetEnumerator
        Return _Items.GetEnumerator
    End Function

#Region "Interface Methods"
    Public Sub Add(ByVal ac As AccountCategory)
        _Items.Add(ac)
    End Sub

    ''' <summary>
    ''' Clears the existing list instead of replacing it, so a reference obtained earlier from Items
    ''' sees the reloaded rows. A new list is made only if Items was set to Nothing. NOLOCK reads
    ''' without waiting on locks and may return uncommitted rows.
    ''' </summary>
    Public Sub Reload()
        If Not _Items Is Nothing Then
            _Items.Clear()
        Else
            _Items = New Generic.List(Of AccountCategory)
        End If
        Using dbrdr As SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT * FROM Accounts WITH (NOLOCK)")
            While dbrdr.Read
                _Items.Add(New AccountCategory(dbrdr))
            End While
        End Using
    End Sub

    ''' <summary>
    ''' Unlike Item(i), the list indexer throws for an out-of-range index. The database row is
    ''' deleted before the entry leaves the list, so if that delete throws, the entry stays.
    ''' </summary>
    Public Sub Delete(ByVal i As Integer)
        Dim t As AccountCategory = _Items(i)
        t.Delete()
        _Items.Remove(t)
    End Sub

    ''' <summary>
    ''' The name must match an entry, because Item returns Nothing otherwise and the t.Delete call
    ''' then fails on a null reference.
    ''' </summary>
    Public Sub Delete(ByVal Name As String)
        Dim t As AccountCategory = Item(Name)
        t.Delete()
        _Items.Remove(t)
    End Sub

    ''' <summary>
    ''' The objects themselves are added, so the box shows each one's ToString, the Account name.
    ''' SelectedItem is matched through Equals, which AccountCategory does not override, so only the
    ''' same instance from this list gets selected, not an equal copy loaded separately.
    ''' </summary>
    Public Sub FillComboBox(ByVal ctrl As ComboBox, ByVal SelectedItem As AccountCategory)
        ctrl.Items.Clear()
        For Each i As AccountCategory In _Items
            ctrl.Items.Add(i)
        Next
        ctrl.SelectedItem = SelectedItem
    End Sub

#End Region

End Class


<Serializable()> Public Class AccountCategory

#Region "Properties"
    Private _AccountID As Integer
    Public Property AccountID() As Integer
        Get
            Return _AccountID
        End Get
        Set(ByVal Value As Integer)
            _AccountID = Value
        End Set
    End Property

    Private _Account As String
    Public Property Account() As String
        Get
            Return _Account
        End Get
        Set(ByVal Value As String)
            _Account = Value
        End Set
    End Property

    Private _Type As String
    Public Property Type() As String
        Get
            Return _Type
        End Get
        Set(ByVal Value As String)
            _Type = Value
        End Set
    End Property

    Private _QBAccount As String
    Public Property QBAccount() As String
        Get
            Return _QBAccount
        End Get
        Set(ByVal value As String)
            _QBAccount = value
        End Set
    End Property

    Private _DefaultAmount As Double
    Public Property DefaultAmount() As Double
        Get
            Return _DefaultAmount
        End Get
        Set(ByVal value As Double)
            _DefaultAmount = value
        End Set
    End Property

    Private _DefaultFee As Double
    Public Property DefaultFee() As Double
        Get
            Return _DefaultFee
        End Get
        Set(ByVal value As Double)
            _DefaultFee = value
        End Set
    End Property

    Private _MinimumAmount As Double
    Public Property MinimumAmount() As Double
        Get
            Return _MinimumAmount
        End Get
        Set(ByVal value As Double)
            _MinimumAmount = value
        End Set
    End Property

    Private _MinimumFee As Double
    Public Property MinimumFee() As Double
        Get
            Return _MinimumFee
        End Get
        Set(ByVal value As Double)
            _MinimumFee = value
        End Set
    End Property
#End Region

#Region "Constructors"
    Public Sub New()
        SetDefaultValues()
    End Sub

    ''' <summary>
    ''' The reader must already be on a row, as in Reload after Read returns True. Every field is
    ''' taken from that row, so SetDefaultValues is not needed here.
    ''' </summary>
    Public Sub New(ByVal dbrdr As SqlDataReader)
        LoadFromReader(dbrdr)
    End Sub

    ''' <summary>
    ''' An id below 1 skips the query, and an id with no matching row also keeps the defaults.
    ''' Either way AccountID stays -1 and a later Save inserts a new row.
    ''' </summary>
    Public Sub New(ByVal i As Integer)
        SetDefaultValues()
        If i < 1 Then Exit Sub
        Using dbrdr As SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT * FROM Accounts WITH (NOLOCK) WHERE accountID = @accountID", New SqlParameter("accountID", i))
            If dbrdr.Read Then
                LoadFromReader(dbrdr)
            End If
        End Using
    End Sub
#End Region

    ''' <summary>
    ''' AccountID -1 is the unsaved marker that Save and Delete test.
    ''' </summary>
    Private Sub SetDefaultValues()
        AccountID = -1
        Account = String.Empty
        Type = String.Empty
        QBAccount = String.Empty
        DefaultAmount = 0
        DefaultFee = 0
        MinimumAmount = 0
        MinimumFee = 0
    End Sub

    ''' <summary>
    ''' accountID goes through CType and must not be DBNull. Column names differ from property names
    ''' (minAmount for MinimumAmount), so keep them in step with the SQL in Save.
    ''' </summary>
    Private Sub LoadFromReader(ByVal dbrdr As SqlDataReader)
        AccountID = CType(dbrdr("accountID"), Integer)
        Account = DataConvert.ToString(dbrdr("Account"), String.Empty)
        Type = DataConvert.ToString(dbrdr("Type"), String.Empty)
        QBAccount = DataConvert.ToString(dbrdr("qbaccount"), String.Empty)
        DefaultAmount = DataConvert.ToDouble(dbrdr("defaultAmount"), 0)
        DefaultFee = DataConvert.ToDouble(dbrdr("defaultFee"), 0)
        MinimumAmount = DataConvert.ToDouble(dbrdr("minAmount"), 0)
        MinimumFee = DataConvert.ToDouble(dbrdr("minFee"), 0)
    End Sub

#Region "Interface Methods"
    Public Sub Save()
        Dim sSQL As String = String.Empty
        Dim sqlParams As New Generic.List(Of SqlParameter)
        If AccountID > 0 Then
            sSQL = "UPDATE Accounts SET [Account] = @Account,[Type] = @Type,[qbAccount] = @qbAccount,[defaultAmount] = @defaultAmount,[defaultFee] = @defaultFee,[minAmount] = @minAmount,[minFee] = @minFee WHERE accountID = @accountID;SELECT @accountID;"
            sqlParams.Add(New SqlParameter("accountID", AccountID))
        Else
            sSQL = "INSERT INTO [Accounts] ([Account],[Type],[qbAccount],[defaultAmount],[defaultFee],[minAmount],[minFee]) VALUES (@Account,@Type,@qbAccount,@defaultAmount,@defaultFee,@minAmount,@minFee);SELECT @@IDENTITY;"
        End If
        sqlParams.Add(New SqlParameter("Account", Account))
        sqlParams.Add(New SqlParameter("Type", Type))
        sqlParams.Add(New SqlParameter("qbAccount", QBAccount))
        sqlParams.Add(New SqlParameter("defaultAmount", DefaultAmount))
        sqlParams.Add(New SqlParameter("defaultFee", DefaultFee))
        sqlParams.Add(New SqlParameter("minAmount", MinimumAmount))
        sqlParams.Add(New SqlParameter("minFee", MinimumFee))

        AccountID = CType(SqlHelper.ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text, sSQL, sqlParams.ToArray), Integer)
    End Sub

    ''' <summary>
    ''' Unsaved objects are left alone. Resetting AccountID to -1 afterwards makes a later Save
    ''' insert the values as a new row instead of updating the deleted id.
    ''' </summary>
    Public Sub Delete()
        If AccountID < 1 Then Exit Sub
        SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text, "DELETE FROM Accounts WHERE accountID = @accountID", New SqlParameter("accountID", AccountID))
        AccountID = -1
    End Sub

    ''' <summary>
    ''' FillDataRow addresses columns by these names, so call this once on a table before filling
    ''' its rows.
    ''' </summary>
    Public Shared Sub DefineDataTable(ByVal dt As DataTable)
        dt.Columns.Add(New DataColumn("AccountID", GetType(Integer)))
        dt.Columns.Add(New DataColumn("Account", GetType(String)))
        dt.Columns.Add(New DataColumn("Type", GetType(String)))
        dt.Columns.Add(New DataColumn("QBAccount", GetType(String)))
        dt.Columns.Add(New DataColumn("DefaultAmount", GetType(Double)))
        dt.Columns.Add(New DataColumn("DefaultFee", GetType(Double)))
        dt.Columns.Add(New DataColumn("MinimumAmount", GetType(Double)))
        dt.Columns.Add(New DataColumn("MinimumFee", GetType(Double)))
    End Sub

    ''' <summary>
    ''' Only sets values; the caller creates the row from a table prepared by DefineDataTable and
    ''' adds it to that table.
    ''' </summary>
    Public Sub FillDataRow(ByVal dr As DataRow)
        dr("AccountID") = AccountID
        dr("Account") = Account
        dr("Type") = Type
        dr("QBAccount") = QBAccount
        dr("DefaultAmount") = DefaultAmount
        dr("DefaultFee") = DefaultFee
        dr("MinimumAmount") = MinimumAmount
        dr("MinimumFee") = MinimumFee
    End Sub


#End Region

    ''' <summary>
    ''' Combo boxes and other list controls display this text.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Account
    End Function

End Class

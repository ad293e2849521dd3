Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Data.SqlClient

''' <summary>
''' The lists the screens look up all the time (agents, companies, office locations, account
''' categories), the account they belong to and the product-check history. It is kept on disk
''' (Cache.dat in the program folder) between runs: LoadCache reads it back, each Refresh*
''' reloads one list from the database and saves the file again.
''' </summary>
<Serializable()>
Public Class Cache

    Private Const CacheFileName As String = "Cache.dat"

    <NonSerialized()> Private _Lock As New Object

    Private _AccountID As String = Nothing
    Private _Agents As Agents
    Private _Companies As Companies
    Private _AgencyLocations As AgencyLocations
    Private _Accounts As AccountCategories
    Private _ProductAuthentication As New List(Of ProductAuthenticationHistory)

    ''' <summary>
    ''' The account whose data the lists hold; Nothing for a cache never stamped.
    ''' </summary>
    Public Property AccountID As String
        Get
            Return _AccountID
        End Get
        Set(value As String)
            _AccountID = value
            Save()
        End Set
    End Property

    Public ReadOnly Property Agents As Agents
        Get
            If _Agents Is Nothing Then RefreshAgentsCache()
            Return _Agents
        End Get
    End Property

    Public ReadOnly Property Companies As Companies
        Get
            If _Companies Is Nothing Then RefreshCompaniesCache()
            Return _Companies
        End Get
    End Property

    Public ReadOnly Property AgencyLocations As AgencyLocations
        Get
            If _AgencyLocations Is Nothing Then RefreshAgencyLocationsCache()
            Return _AgencyLocations
        End Get
    End Property

    Public ReadOnly Property Accounts As AccountCategories
        Get
            If _Accounts Is Nothing Then RefreshAccountCategoriesCache()
            Return _Accounts
        End Get
    End Property

    ''' <summary>
    ''' The last result of each product check, one entry per product code.
    ''' </summary>
    Public ReadOnly Property ProductAuthentication As List(Of ProductAuthenticationHistory)
        Get
            If _ProductAuthentication Is Nothing Then _ProductAuthentication = New List(Of ProductAuthenticationHistory)
            Return _ProductAuthentication
        End Get
    End Property

    ''' <summary>
    ''' Records the result of a product check in place of the earlier one for that product.
    ''' </summary>
    Public Sub UpdateProductHistoriesList(ByVal history As ProductAuthenticationHistory)
        If history Is Nothing Then Exit Sub
        SyncLock LockObject
            ProductAuthentication.RemoveAll(Function(h) String.Equals(h.ProductCode, history.ProductCode, StringComparison.OrdinalIgnoreCase))
            ProductAuthentication.Add(history)
        End SyncLock
        Save()
    End Sub

#Region " Load and save "

    Private Shared ReadOnly Property CacheFilePath As String
        Get
            Return Path.Combine(My.Application.Info.DirectoryPath, CacheFileName)
        End Get
    End Property

    Private ReadOnly Property LockObject As Object
        Get
            If _Lock Is Nothing Then _Lock = New Object
            Return _Lock
        End Get
    End Property

    ''' <summary>
    ''' Reads the cache from disk. A missing or unreadable file gives a new cache; with
    ''' forceRefresh the lists are reloaded from the database either way.
    ''' </summary>
    Public Shared Function LoadCache(ByVal forceRefresh As Boolean) As Cache
        Dim result As Cache = Nothing
        If File.Exists(CacheFilePath) Then
            Try
                Using fs As New FileStream(CacheFilePath, FileMode.Open, FileAccess.Read)
                    result = TryCast(New BinaryFormatter().Deserialize(fs), Cache)
                End Using
            Catch ex As Exception
                Logging.Log("The cache file could not be read and is rebuilt: " & ex.Message)
                result = Nothing
            End Try
        End If
        If result Is Nothing Then
            result = New Cache
            forceRefresh = True
        End If
        If forceRefresh Then result.RefreshAll()
        Return result
    End Function

    ''' <summary>
    ''' Writes the cache to disk; a failure is only logged.
    ''' </summary>
    Public Sub Save()
        SyncLock LockObject
            Try
                Using fs As New FileStream(CacheFilePath, FileMode.Create, FileAccess.Write)
                    Dim bf As New BinaryFormatter
                    bf.Serialize(fs, Me)
                End Using
            Catch ex As Exception
                Logging.Log("The cache file could not be written: " & ex.Message)
            End Try
        End SyncLock
    End Sub

    ''' <summary>
    ''' Empties the cache for another account: the lists are reloaded and the product history is
    ''' dropped.
    ''' </summary>
    Public Sub RebuildCache()
        SyncLock LockObject
            _ProductAuthentication = New List(Of ProductAuthenticationHistory)
        End SyncLock
        RefreshAll()
    End Sub

    Private Sub RefreshAll()
        Dim failures As New List(Of String)
        For Each refresh As Action In New Action() {AddressOf LoadAgencyLocations, AddressOf LoadAgents, AddressOf LoadCompanies, AddressOf LoadAccounts}
            Try
                refresh()
            Catch ex As Exception
                failures.Add(ex.Message)
                Logging.Log("Cache refresh failed: " & ex.ToString)
            End Try
        Next
        Save()
    End Sub

#End Region

#Region " Refresh "

    ''' <summary>
    ''' Reloads the agents (with their assigned locations) from the database. force is taken for
    ''' the callers' sake: every call reloads.
    ''' </summary>
    Public Sub RefreshAgentsCache(Optional ByVal force As Boolean = False)
        LoadAgents()
        Save()
    End Sub

    Public Sub RefreshCompaniesCache(Optional ByVal force As Boolean = False)
        LoadCompanies()
        Save()
    End Sub

    Public Sub RefreshAgencyLocationsCache(Optional ByVal force As Boolean = False)
        LoadAgencyLocations()
        Save()
    End Sub

    Public Sub RefreshAccountCategoriesCache(Optional ByVal force As Boolean = False)
        LoadAccounts()
        Save()
    End Sub

    ''' <summary>
    ''' Agents wants, beside the agentInfo columns, the agent's AgentLocations rows as
    ''' semicolon lists that start with a separator (";3;7").
    ''' </summary>
    Private Sub LoadAgents()
        Dim sql As String = EncryptionPreQuery() & "SELECT " & DecryptedTableSelection("agentInfo", "*", "") & " FROM agentInfo WITH (NOLOCK);" & EncryptionPostQuery()
        Dim dt As DataTable = LoadTable(sql)
        For Each c As String In New String() {"locsId", "locsLocationId", "locsDeleted", "locsDefaultLocation"}
            If Not dt.Columns.Contains(c) Then dt.Columns.Add(c, GetType(String))
        Next
        Dim allLocations As List(Of AssignedLocations) = GetLocations()
        For Each row As DataRow In dt.Rows
            Dim id As Integer = DataConvert.ToInt32(row("agentID"), -1)
            Dim mine = allLocations.Where(Function(l) l.Agentid = id).ToList
            row("locsId") = String.Concat(mine.Select(Function(l) ";" & l.id.ToString))
            row("locsLocationId") = String.Concat(mine.Select(Function(l) ";" & l.agencyId.ToString))
            row("locsDeleted") = String.Concat(mine.Select(Function(l) ";" & l.deleted.ToString))
            row("locsDefaultLocation") = String.Concat(mine.Select(Function(l) ";" & l.DefaultLocation.ToString))
        Next
        Dim loaded As New Agents(dt)
        SyncLock LockObject
            _Agents = loaded
        End SyncLock
    End Sub

    ''' <summary>
    ''' Company reads its row by the names RecordID, Name, Address1...; the companyInfo columns
    ''' are renamed to them.
    ''' </summary>
    Private Sub LoadCompanies()
        Dim sql As String = "SELECT companyID AS RecordID, coName AS Name, coAddressLine1 AS Address1, coAddressLine2 AS Address2, " &
            "coAddressCity AS City, coAddressState AS State, coAddressZip AS Zip, coPhone1 AS Phone1, coPhone2 AS Phone2, coFax AS Fax, * " &
            "FROM companyInfo WITH (NOLOCK)"
        Dim dt As DataTable = LoadTable(sql)
        For Each c As String In New String() {"coContact", "commissionPercent", "companyNote", "coDirectDebit", "agencyCode", "coType", "commColl", "commBase", "coPayMethod", "email", "web", "coEmail1", "coWeb", "aaCoID", "MGA", "Memo", "CollectCommOnFees"}
            If Not dt.Columns.Contains(c) Then dt.Columns.Add(c, GetType(Object))
        Next
        Dim loaded As New Companies(dt)
        SyncLock LockObject
            _Companies = loaded
        End SyncLock
    End Sub

    Private Sub LoadAgencyLocations()
        Dim dt As DataTable = LoadTable("SELECT * FROM agencyInfo WITH (NOLOCK)")
        Dim loaded As New AgencyLocations(dt)
        SyncLock LockObject
            _AgencyLocations = loaded
        End SyncLock
    End Sub

    Private Shared Function LoadTable(ByVal sql As String) As DataTable
        Dim dt As New DataTable
        Using rdr As SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, sql)
            dt.Load(rdr)
        End Using
        Return dt
    End Function

    Private Sub LoadAccounts()
        Dim loaded As New AccountCategories
        loaded.Reload()
        SyncLock LockObject
            _Accounts = loaded
        End SyncLock
    End Sub

#End Region

#Region " Current agent and location "

    ''' <summary>
    ''' The cached copy of the location the user logged into, or Nothing.
    ''' </summary>
    Public Function GetCurrentLocation() As AgencyLocation
        If currentAgencyLocation Is Nothing Then Return Nothing
        Return AgencyLocations(currentAgencyLocation.RecordID)
    End Function

    ''' <summary>
    ''' The cached copy of the logged-in agent; the login itself when it is not in the list (the
    ''' default login), Nothing when nobody is logged in.
    ''' </summary>
    Public Function GetCurrentAgent() As Agent
        If currentLogin Is Nothing Then Return Nothing
        Dim ag As Agent = Agents.GetAgentByID(currentLogin.RecordID)
        Return If(ag, currentLogin)
    End Function

    ''' <summary>
    ''' Fills a list of office locations. Restricted to a single location, only the location
    ''' logged into is offered. Otherwise the agent's assigned locations (all locations for an
    ''' agent with none assigned) are offered; with includeAll an "All" entry comes first
    ''' (ID Agent.AllLocations), or for an agent limited to some locations an "All My Locations"
    ''' entry (ID 999). The location logged into is selected when present.
    ''' </summary>
    Public Sub FillLocationComboBox(ByVal restrictToSingleLocation As Boolean, ByVal agentID As Integer, ByVal includeAll As Boolean, ByVal ctrl As Object)
        ctrl.Items.Clear()
        Dim current As AgencyLocation = GetCurrentLocation()
        If restrictToSingleLocation AndAlso current IsNot Nothing Then
            ctrl.Items.Add(current)
            ctrl.SelectedIndex = 0
            Exit Sub
        End If

        Dim ag As Agent = Agents.GetAgentByID(agentID)
        If ag Is Nothing AndAlso currentLogin IsNot Nothing AndAlso currentLogin.RecordID = agentID Then ag = currentLogin
        Dim limited As Boolean = ag IsNot Nothing AndAlso Not ag.AllowAllLocations AndAlso Not ag.IsAdmin
        Dim offered As IEnumerable(Of AgencyLocation) = AgencyLocations.Items.Where(Function(l) Not l.Deleted)
        If limited Then
            Dim ids = ag.locationids.Where(Function(l) Not l.deleted).Select(Function(l) l.agencyId).ToList
            offered = offered.Where(Function(l) ids.Contains(l.RecordID))
        End If
        If UserOptions IsNot Nothing AndAlso UserOptions.DisplayAgencyName Then
            offered = offered.OrderBy(Function(l) l.Name)
        Else
            offered = offered.OrderBy(Function(l) l.AddressLine1)
        End If

        If includeAll Then
            Dim allItem As New AgencyLocation
            If limited Then
                allItem.RecordID = 999
                allItem.Name = "All My Locations"
                allItem.AddressLine1 = "All My Locations"
            Else
                allItem.RecordID = Agent.AllLocations
                allItem.Name = "All"
                allItem.AddressLine1 = "All"
            End If
            ctrl.Items.Add(allItem)
        End If
        For Each l As AgencyLocation In offered
            ctrl.Items.Add(l)
        Next

        If current IsNot Nothing AndAlso ctrl.Items.Contains(current) Then
            ctrl.SelectedItem = current
        ElseIf ctrl.Items.Count > 0 Then
            ctrl.SelectedIndex = 0
        End If
    End Sub

#End Region

End Class

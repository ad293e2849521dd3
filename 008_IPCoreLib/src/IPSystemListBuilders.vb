Imports System.Data.SqlClient

Public Module IPSystemListBuilders
    ''' <summary>
    ''' Filters on the Status column, but each item's Status is rebuilt from accountActive, so a
    ''' returned item can read "Deleted".
    ''' </summary>
    Public Function GetCurrentActiveIPSystems() As List(Of IPSystem)
        Dim dt As New DataTable()
        Dim Context As Object = Nothing
        Dim sDatabaseConnectionString As String = Globals.CreateDBConnectionStringIP("IPA1")
        Context = SqlHelper.CreateContext(sDatabaseConnectionString)
        Try
            dt.Load(SqlHelper.ExecuteReader(Context, CommandType.Text, "USE IPAdmin;SELECT * FROM tblIPAccounts WITH (NOLOCK) WHERE Status = 'Active'"))
            Dim l As New List(Of IPSystem)
            For Each dr As DataRow In dt.Rows
                l.Add(CreateIIPSystemFromDataRow(dr))
            Next
            Return l
        Finally
            ' The table is disposed only after the list is built; the IPSystem objects hold their
            ' own string values.
            dt.Dispose()
            If Not Context Is Nothing Then
                SqlHelper.DestroyContext(Context)
            End If
        End Try
    End Function 'GetCurrentActiveIPSystems'

    Public Function GetAllIPSystems() As List(Of IPSystem)
        Dim dt As New DataTable()
        Dim Context As Object = Nothing
        Dim sDatabaseConnectionString As String = Globals.CreateDBConnectionStringIP("IPA1")
        Context = SqlHelper.CreateContext(sDatabaseConnectionString)
        Try
            dt.Load(SqlHelper.ExecuteReader(Context, CommandType.Text, "USE IPAdmin;SELECT * FROM tblIPAccounts WITH (NOLOCK)"))
            Dim l As New List(Of IPSystem)
            For Each dr As DataRow In dt.Rows
                l.Add(CreateIIPSystemFromDataRow(dr))
            Next
            Return l
        Finally
            dt.Dispose()
            If Not Context Is Nothing Then
                SqlHelper.DestroyContext(Context)
            End If
        End Try
    End Function 'GetAllIPSystems'

    'This one also grabs accounts that are no longer active but have not yet been cloud deleted.
    'We need these for determining which accounts' data to push up to the cloud.
    Public Function GetIPSystemsForSynchronization() As List(Of IPSystem)
        Dim dt As New DataTable()
        Dim Context As Object = Nothing
        Dim sDatabaseConnectionString As String = Globals.CreateDBConnectionStringIP("IPA1")
        Context = SqlHelper.CreateContext(sDatabaseConnectionString)
        Try
            ' Rows whose Status is NULL match neither branch, because comparisons with NULL are
            ' never true.
            dt.Load(SqlHelper.ExecuteReader(Context, CommandType.Text, "USE IPAdmin;SELECT * FROM tblIPAccounts WITH (NOLOCK) WHERE (Status = 'Active') OR (Status <> 'Active' AND CloudDeleted = 0)"))
            Dim l As New List(Of IPSystem)
            For Each dr As DataRow In dt.Rows
                l.Add(CreateIIPSystemFromDataRow(dr))
            Next
            Return l
        Finally
            dt.Dispose()
            If Not Context Is Nothing Then
                SqlHelper.DestroyContext(Context)
            End If
        End Try
    End Function 'GetIPSystemsForSynchronization'

    'We want this to pick up only the active and non-deleted inactive systems that haven't been copied yet.
    Public Function GetIPSystemsForCopying() As List(Of IPSystem)
        Dim dt As New DataTable()
        Dim Context As Object = Nothing
        Dim sDatabaseConnectionString As String = Globals.CreateDBConnectionStringIP("IPA1")
        Context = SqlHelper.CreateContext(sDatabaseConnectionString)
        Try
            dt.Load(SqlHelper.ExecuteReader(Context, CommandType.Text, "USE IPAdmin;SELECT * FROM tblIPAccounts WITH (NOLOCK) WHERE ((Status = 'Active') OR (Status <> 'Active' AND CloudDeleted = 0)) AND CloudCopyCompleted = 0"))
            Dim l As New List(Of IPSystem)
            For Each dr As DataRow In dt.Rows
                l.Add(CreateIIPSystemFromDataRow(dr))
            Next
            Return l
        Finally
            dt.Dispose()
            If Not Context Is Nothing Then
                SqlHelper.DestroyContext(Context)
            End If
        End Try
    End Function 'GetIPSystemsForCopying'

    ''' <summary>
    ''' agencyName is compared with prisatroAccountNum, and the GUID must also match. When nothing
    ''' matches, no row changes and no error is raised, because the row count is not checked.
    ''' </summary>
    Public Sub SetIPSystemCopyComplete(agencyName As String, agencyUniqueId As String)
        Dim sDatabaseConnectionString As String = Globals.CreateDBConnectionStringIP("IPA1")

        SqlHelper.ExecuteNonQuery(sDatabaseConnectionString, CommandType.Text, "USE IPAdmin; UPDATE tblIPAccounts SET CloudCopyCompleted = 1 WHERE prisatroAccountNum = @account AND AccountGUID = @uid",
                                  New SqlParameter("account", agencyName),
                                  New SqlParameter("uid", agencyUniqueId))
    End Sub 'SetIPSystemCopyComplete'

    ''' <summary>
    ''' Inactive accounts with CloudDeleted = 0. This is the part of the synchronization set that is
    ''' not Active, and an account stays here until CloudDeleted is set.
    ''' </summary>
    Public Function GetIPSystemsForDeletion() As List(Of IPSystem)
        Dim dt As New DataTable()
        Dim Context As Object = Nothing
        Dim sDatabaseConnectionString As String = Globals.CreateDBConnectionStringIP("IPA1")
        Context = SqlHelper.CreateContext(sDatabaseConnectionString)
        Try
            dt.Load(SqlHelper.ExecuteReader(Context, CommandType.Text, "USE IPAdmin; SELECT * FROM tblIPAccounts WITH (NOLOCK) WHERE Status <> 'Active' and CloudDeleted = 0"))
            Dim l As New List(Of IPSystem)
            For Each dr As DataRow In dt.Rows
                l.Add(CreateIIPSystemFromDataRow(dr))
            Next
            Return l
        Finally
            dt.Dispose()
            If Not Context Is Nothing Then
                SqlHelper.DestroyContext(Context)
            End If
        End Try
    End Function 'GetIPSystemsForDeletion'
End Module 'IPSystemListBuilders'

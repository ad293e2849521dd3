Imports System.Data.SqlClient

Public Module IPSystemBuilders

    Public Function CreateIIPSystemFromDataRow(ByVal dr As DataRow) As IPSystem
        Dim o As New IPSystem()

        ' Only an accountActive of 0 gives "Deleted". The Status column that the list queries
        ' filter on is never read into this object.
        If DataConvert.ToInt32(dr.Item("accountActive"), 1) = 0 Then
            o.Status = "Deleted"
        Else
            o.Status = "Active"
        End If

        ' Read with ToString, so a DBNull GUID becomes an empty string.
        o.UniqueID = dr.Item("AccountGUID").ToString()

        o.AccountID = DataConvert.ToString(dr.Item("prisatroAccountNum"), String.Empty)

        o.DatabaseName = DataConvert.ToString(dr.Item("sqlDatabaseName"), String.Empty)
        o.DatabaseUsername = DataConvert.ToString(dr.Item("SQLUserID"), String.Empty)
        o.DatabasePassword = DataConvert.ToString(dr.Item("SQLPassword"), String.Empty)
        o.DatabaseServer = DataConvert.ToString(dr.Item("SQLServer"), String.Empty)

        o.FTPUsername = DataConvert.ToString(dr.Item("FTPUserName"), String.Empty)
        o.FTPPassword = DataConvert.ToString(dr.Item("FTPPassword"), String.Empty)

        Return o
    End Function 'CreateIIPSystemFromDataRow' 

    ''' <summary>
    ''' Both account number and GUID must match. No match makes Rows(0) throw
    ''' IndexOutOfRangeException, and extra matches are ignored. A malformed uniqueID throws in New
    ''' Guid before the query runs.
    ''' </summary>
    Public Function CreateIIPSystem(ByVal agencyID As String, ByVal uniqueID As String) As IPSystem

        Dim dt As New DataTable()
        Dim Context As Object = Nothing
        Dim sDatabaseConnectionString As String = Globals.CreateDBConnectionStringIP("IPA1")
        ' USE IPAdmin in each statement makes the table resolve in IPAdmin regardless of the
        ' connection's default database.
        Context = SqlHelper.CreateContext(sDatabaseConnectionString)

        Try
            Using dr As SqlDataReader = SqlHelper.ExecuteReader(Context, CommandType.Text, "USE IPAdmin; SELECT * FROM tblIPAccounts WITH (NOLOCK) WHERE prisatroAccountNum = @prisatroAccountNum AND AccountGUID = @AccountGUID", New SqlParameter("prisatroAccountNum", agencyID), New SqlParameter("AccountGUID", New Guid(uniqueID)))
                dt.Load(dr)
            End Using
            Return CreateIIPSystemFromDataRow(dt.Rows(0))
        Finally
            If Not Context Is Nothing Then
                SqlHelper.DestroyContext(Context)
            End If
        End Try
    End Function 'CreateIIPSystem' 

    ''' <summary>
    ''' DbId goes to the server as text, so SQL Server converts it for the AccountGUID comparison.
    ''' Malformed text fails there, not in .NET. No match throws at Rows(0).
    ''' </summary>
    Public Function CreateIIPSystemFromIntegrationCredentials(ByVal IntegrationUserID As String, ByVal IntegrationPassword As String, ByVal DbId As String) As IPSystem

        Dim dt As New DataTable()
        Dim Context As Object = Nothing
        Dim sDatabaseConnectionString As String = Globals.CreateDBConnectionStringIP("IPA1")
        Context = SqlHelper.CreateContext(sDatabaseConnectionString)

        Try
            Using dr As SqlDataReader = SqlHelper.ExecuteReader(Context, CommandType.Text, "USE IPAdmin; SELECT * FROM tblIPAccounts WITH (NOLOCK) WHERE IntegrationUserID = @uid AND IntegrationPassword = @pwd AND AccountGUID = @dbid", New SqlParameter("uid", IntegrationUserID), New SqlParameter("pwd", IntegrationPassword), New SqlParameter("dbid", DbId))
                dt.Load(dr)
            End Using
            Return CreateIIPSystemFromDataRow(dt.Rows(0))
        Finally
            If Not Context Is Nothing Then
                SqlHelper.DestroyContext(Context)
            End If
        End Try
    End Function 'CreateIIPSystemFromIntegrationCredentials'


    ''' <summary>
    ''' Matches on GUID alone. No row throws at Rows(0), and with duplicates the first row returned
    ''' is used.
    ''' </summary>
    Public Function CreateIIPSsytemFromAgencyGUID(ByVal DbId As String) As IPSystem

        Dim dt As New DataTable()
        Dim Context As Object = Nothing
        Dim sDatabaseConnectionString As String = Globals.CreateDBConnectionStringIP("IPA1")
        Context = SqlHelper.CreateContext(sDatabaseConnectionString)

        Try
            Using dr As SqlDataReader = SqlHelper.ExecuteReader(Context, CommandType.Text, "USE IPAdmin; SELECT * FROM tblIPAccounts WITH (NOLOCK) WHERE AccountGUID = @dbid", New SqlParameter("dbid", DbId))
                dt.Load(dr)
            End Using
            Return CreateIIPSystemFromDataRow(dt.Rows(0))
        Finally
            If Not Context Is Nothing Then
                SqlHelper.DestroyContext(Context)
            End If
        End Try
    End Function 'CreateIIPSsytemFromAgencyGUID'

End Module 'IPSystemBuilders'

' Exposes SOAP web methods, each of which first passes its sec argument to
' Globals.AuthenticateWebCaller and only then does its work. The IP-system methods return lists
' built by IPCoreLib.IPSystemListBuilders as arrays. The pending-sync-file methods hand straight
' through to Core.PendingSyncFileUtilities. GetConfigurations and ConfigurationCloudDeleted read
' and update the IPAdmin tblIPAccounts table directly, and a CloudDeleted flag set by the second
' shows as True in later results of the first.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Web

''' <summary>
''' The namespace names the service's SOAP messages and WSDL, so changing it changes the contract
''' that existing clients bind to.
''' </summary>
<System.Web.Services.WebService(Namespace:="http://ipservices/")> _
<System.Web.Services.WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)> _
<ToolboxItem(False)> _
Public Class CloudSyncServices
    Inherits System.Web.Services.WebService

    ''' <summary>
    ''' sec is a String in the five IP-system methods and a Guid in the other six, and both forms go
    ''' to AuthenticateWebCaller.
    ''' </summary>
    <WebMethod()> Public Function GetSynchronizableIPSystems(ByVal sec As String) As IPCoreLib.IPSystem()
        Globals.AuthenticateWebCaller(sec)
        ' ToArray turns the builder's list into the array type this web method declares.
        Return IPCoreLib.IPSystemListBuilders.GetIPSystemsForSynchronization.ToArray
    End Function
    <WebMethod()> Public Function GetCopyableIPSystems(ByVal sec As String) As IPCoreLib.IPSystem()
        Globals.AuthenticateWebCaller(sec)
        Return IPCoreLib.IPSystemListBuilders.GetIPSystemsForCopying.ToArray
    End Function
    <WebMethod()> Public Sub SetIPSystemCopyComplete(ByVal sec As String, ByVal account As String, ByVal accountUnique As String)
        Globals.AuthenticateWebCaller(sec)
        ' The account is identified by both account and accountUnique; what gets marked complete
        ' is decided inside IPCoreLib.
        IPCoreLib.IPSystemListBuilders.SetIPSystemCopyComplete(account, accountUnique)
    End Sub
    <WebMethod()> Public Function GetDeletableIPSystems(ByVal sec As String) As IPCoreLib.IPSystem()
        Globals.AuthenticateWebCaller(sec)
        Return IPCoreLib.IPSystemListBuilders.GetIPSystemsForDeletion.ToArray
    End Function
    <WebMethod()> Public Function GetAllIPSystems(ByVal sec As String) As IPCoreLib.IPSystem()
        Globals.AuthenticateWebCaller(sec)
        Return IPCoreLib.IPSystemListBuilders.GetAllIPSystems.ToArray
    End Function
    <WebMethod()> Public Function GetConfigurations(ByVal sec As Guid) As DataTable
        Globals.AuthenticateWebCaller(sec)
        ' The table name and these column names are the result shape clients read; cells are
        ' copied below by name, so column order here need not match the SELECT.
        Dim dtConfigs As DataTable = New DataTable("Accounts")
        dtConfigs.Columns.Add(New DataColumn("AccountID", GetType(String)))
        dtConfigs.Columns.Add(New DataColumn("UniqueID", GetType(Guid)))
        dtConfigs.Columns.Add(New DataColumn("FTPUser", GetType(String)))
        dtConfigs.Columns.Add(New DataColumn("FTPPassword", GetType(String)))
        dtConfigs.Columns.Add(New DataColumn("SQLServer", GetType(String)))
        dtConfigs.Columns.Add(New DataColumn("SQLUser", GetType(String)))
        dtConfigs.Columns.Add(New DataColumn("SQLPassword", GetType(String)))
        dtConfigs.Columns.Add(New DataColumn("SQLDBName", GetType(String)))
        dtConfigs.Columns.Add(New DataColumn("Status", GetType(String)))
        dtConfigs.Columns.Add(New DataColumn("CloudDeleted", GetType(Boolean)))
        Dim drConfig As DataRow = Nothing
        Dim spcontext As Object = Nothing
        Try
            ' The context is created inside Try, so the Finally destroys it only if creation
            ' succeeded and spcontext is no longer Nothing.
            spcontext = SqlHelper.CreateContext(Globals.CreateDBConnectionStringIP("IPA1", ""))
            Using dataReader As SqlClient.SqlDataReader = SqlHelper.ExecuteReader(spcontext, CommandType.Text, _
                                                                             "USE IPAdmin; SELECT prisatroAccountNum, AccountGUID, FTPUserName, FTPPassword, SQLServer, sqlUserID, SQLPassword, sqlDatabaseName,Status, CloudDeleted FROM tblIPAccounts WITH (NOLOCK)")
                ' Every account row is copied with no filter, so Status and CloudDeleted are left
                ' for the caller to judge.
                While dataReader.Read
                    drConfig = dtConfigs.NewRow
                    drConfig("AccountID") = dataReader("prisatroAccountNum")
                    drConfig("UniqueID") = dataReader("AccountGUID")
                    drConfig("FTPUser") = dataReader("FTPUserName")
                    drConfig("FTPPassword") = dataReader("FTPPassword")
                    drConfig("SQLServer") = dataReader("SQLServer")
                    drConfig("SQLUser") = dataReader("sqlUserID")
                    drConfig("SQLPassword") = dataReader("SQLPassword")
                    drConfig("SQLDBName") = dataReader("sqlDatabaseName")
                    drConfig("Status") = dataReader("Status")
                    ' A NULL read from the database is stored as DBNull, which the row accepts
                    ' because each column keeps the default AllowDBNull of True.
                    drConfig("CloudDeleted") = dataReader("CloudDeleted")
                    dtConfigs.Rows.Add(drConfig)
                End While
                dataReader.Close()
            End Using
        Catch ex As Exception
            Throw ex
        Finally
            If spcontext IsNot Nothing Then
                SqlHelper.DestroyContext(spcontext)
            End If
        End Try
        Return dtConfigs
    End Function
    <WebMethod()> Public Sub ConfigurationCloudDeleted(ByVal sec As Guid, ByVal conf As String)
        Globals.AuthenticateWebCaller(sec)
        Dim connectionString As String = Globals.CreateDBConnectionStringIP("IPA1", "")
        ' This uses the connection-string overload, so no context needs to be destroyed. conf is
        ' sent as a parameter, and a value matching no AccountGUID updates no row and raises no
        ' error.
        SqlHelper.ExecuteNonQuery(connectionString, CommandType.Text, "USE IPAdmin; UPDATE tblIPAccounts SET CloudDeleted = 1 WHERE AccountGUID = @acctguid", _
                                  New System.Data.SqlClient.SqlParameter("acctguid", CObj(conf)))
    End Sub
    ''' <summary>
    ''' The List is serialized into the SOAP response as an array of PendingSyncFile.
    ''' </summary>
    <WebMethod()> Public Function GetPendingModifiedSyncFiles(ByVal sec As Guid) As List(Of Core.PendingSyncFile)
        Globals.AuthenticateWebCaller(sec)
        Return Core.PendingSyncFileUtilities.GetModifiedSyncFiles
    End Function
    <WebMethod()> Public Function GetPendingDeletedSyncFiles(ByVal sec As Guid) As List(Of Core.PendingSyncFile)
        Globals.AuthenticateWebCaller(sec)
        Return Core.PendingSyncFileUtilities.GetSyncFilesForDeletion
    End Function
    ''' <summary>
    ''' psf is deserialized from the request and passed on unchanged.
    ''' </summary>
    <WebMethod()> Public Sub SaveSyncFile(ByVal sec As Guid, ByVal psf As Core.PendingSyncFile)
        Globals.AuthenticateWebCaller(sec)
        Core.PendingSyncFileUtilities.SavePendingSyncFile(psf)
    End Sub
    <WebMethod()> Public Sub PurgeSyncFiles(ByVal sec As Guid)
        Globals.AuthenticateWebCaller(sec)
        ' No filter is passed, so which files are removed is decided entirely inside
        ' PurgeSyncFiles.
        Core.PendingSyncFileUtilities.PurgeSyncFiles()
    End Sub
End Class

' Exposes SOAP web methods that load, save, soft-delete and purge Supplemental records through
' IPCoreLib.SupplementalSqlDbPersistence. The typed LoadSupplemental and SaveSupplemental methods
' take an IPCoreLib.IPSystem directly, while the generic object methods take XML. LoadObject,
' SaveObject and DeleteObject authenticate the caller, parse a PelvoDor ServerConfig from
' configXML, turn it into an IPSystem through Globals, and then dispatch on the object type name
' to private helpers. Those helpers use SupplementalAdapter to convert between the PelvoDor
' business object and the IPCoreLib type, so XML travels in the PelvoDor shape and persistence
' works on the IPCoreLib shape.
Imports System.Web.Services

<System.Web.Services.WebService(Namespace:="http://www.services.example/IPServices")> _
<System.Web.Services.WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)> _
<System.ComponentModel.ToolboxItem(False)> _
Public Class Persistence
    Inherits System.Web.Services.WebService

    Public Sub New()
    End Sub

    <WebMethod()> _
    Public Function LoadSupplemental(ByVal authKey As String, ByVal config As IPCoreLib.IPSystem, ByVal id As Integer) As IPCoreLib.Supplemental
        ' Authentication runs before any database access, so persistence is reached only after
        ' this call returns.
        Globals.AuthenticateWebCaller(authKey)
        Return IPCoreLib.SupplementalSqlDbPersistence.Load(config, id)
    End Function

    <WebMethod()> _
    Public Function SaveSupplemental(ByVal authKey As String, ByVal config As IPCoreLib.IPSystem, ByVal supp As IPCoreLib.Supplemental) As Integer
        Globals.AuthenticateWebCaller(authKey)

        IPCoreLib.SupplementalSqlDbPersistence.Save(config, supp)

        ' The result is supp.RecordID as read after Save has run, not a value returned by Save
        ' itself.
        Return supp.RecordID
    End Function

    <WebMethod()> _
    Public Function LoadObject(ByVal authKey As System.Guid, ByVal configXML As String, ByVal objectType As String, ByVal recordID As Integer) As String
        Globals.AuthenticateWebCaller(authKey)
        Dim serverConfig As PelvoDor.BusinessObjects.ServerConfig = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)
        Dim config As IPCoreLib.IPSystem = Globals.CreateIIPSystemFromServerConfig(serverConfig)

        ' objectType is matched against Type.Name, the short class name without its namespace, so
        ' a caller must send exactly "Supplemental"; any other string, including a
        ' namespace-qualified name, ends in NotImplementedException.
        Select Case objectType
            Case GetType(PelvoDor.BusinessObjects.Supplemental).Name
                ' With two arguments this resolves to the private LoadSupplemental overload, which
                ' returns the record as PelvoDor XML rather than the IPCoreLib object the public
                ' overload returns.
                Return Me.LoadSupplemental(config, recordID)
            Case Else
                Throw New System.NotImplementedException(String.Format("The loading of object type '{0}' has not yet been implemented on the server.", objectType))
        End Select
    End Function

    <WebMethod()> _
    Public Function SaveObject(ByVal authKey As System.Guid, ByVal configXML As String, ByVal objectType As String, ByVal objectXML As String) As Integer
        Globals.AuthenticateWebCaller(authKey)
        Dim serverConfig As PelvoDor.BusinessObjects.ServerConfig = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)
        Dim config As IPCoreLib.IPSystem = Globals.CreateIIPSystemFromServerConfig(serverConfig)
        Dim obj As IPCoreLib.Supplemental

        Select Case objectType
            Case GetType(PelvoDor.BusinessObjects.Supplemental).Name
                ' The incoming XML is deserialized into a PelvoDor Supplemental, and
                ' SupplementalAdapter then copies it into the IPCoreLib type that the persistence
                ' layer saves.
                obj = SupplementalAdapter.CreateIPCoreLibVersionFromBusinessObject(DirectCast(New PelvoDor.BusinessObjects.Supplemental().FromXML(objectXML), PelvoDor.BusinessObjects.Supplemental))
                ' Resolves to the private two-argument SaveSupplemental, whose result is typed
                ' Object, so CInt converts whatever Save returned into the Integer this method
                ' reports.
                Return CInt(SaveSupplemental(config, obj))
            Case Else
                Throw New System.NotImplementedException(String.Format("The saving of object type '{0}' has not yet been implemented on the server.", objectType))
        End Select
    End Function

    ''' <summary>
    ''' Used to "DELETE" objects (i.e., flag them to be deleted)
    ''' </summary>
    ''' <param name="authkey">Authentication key</param>
    ''' <param name="configXML">XML representation of the InsurancePro.BusinessObjects.ServerConfig to use for system parameters (e.g., database connection string)</param>
    ''' <param name="objectType">The type of object to be deleted</param>
    ''' <param name="objectXML">XML representation of the object to be deleted</param>
    ''' <returns>-1 in case of failure, otherwise 1</returns>
    <WebMethod()> _
    Public Function DeleteObject(ByVal authkey As System.Guid, ByVal configXML As String, ByVal objectType As String, ByVal objectXML As String) As Integer
        Globals.AuthenticateWebCaller(authkey)
        Dim serverConfig As PelvoDor.BusinessObjects.ServerConfig = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)
        Dim config As IPCoreLib.IPSystem = Globals.CreateIIPSystemFromServerConfig(serverConfig)
        Dim obj As IPCoreLib.Supplemental

        Select Case objectType
            Case GetType(PelvoDor.BusinessObjects.Supplemental).Name
                obj = SupplementalAdapter.CreateIPCoreLibVersionFromBusinessObject(DirectCast(New PelvoDor.BusinessObjects.Supplemental().FromXML(objectXML), PelvoDor.BusinessObjects.Supplemental))
                Return Me.DeleteSupplemental(config, obj)
            Case Else
                Throw New System.NotImplementedException(String.Format("The deleting of object type '{0}' has not yet been implemented on the server.", objectType))
        End Select
    End Function

    ''' <summary>
    ''' Used to erase the data for objects that have previously been flagged to be deleted
    ''' </summary>
    ''' <param name="authkey">Authentication key</param>
    ''' <param name="configXML">XML representation of the InsurancePro.BusinessObjects.ServerConfig to use for system parameters (e.g., database connection string)</param>
    ''' <param name="objectType">The type of object to be purged</param>
    ''' <param name="objectXML">XML representation of the object to be purged</param>
    <WebMethod()> _
    Public Function PurgeObject(ByVal authkey As System.Guid, ByVal configXML As String, ByVal objectType As String, ByVal objectXML As String) As Integer
        Globals.AuthenticateWebCaller(authkey)
        ' Unlike the other XML methods, this one keeps the ServerConfig as it is and does not turn
        ' it into an IPSystem, matching the parameter type of PurgeSupplemental.
        Dim config As PelvoDor.BusinessObjects.ServerConfig = PelvoDor.BusinessObjects.ServerConfig.FromXML(configXML)

        Select Case objectType
            Case GetType(PelvoDor.BusinessObjects.Supplemental).Name
                ' PurgeSupplemental throws NotImplementedException, so once the caller passes
                ' authentication, both branches of this Select end in that exception.
                Return Me.PurgeSupplemental(config, Nothing)
            Case Else
                Throw New System.NotImplementedException(String.Format("The purging of object type '{0}' has not yet been implemented on the server.", objectType))
        End Select
    End Function

    Private Function LoadSupplemental(ByVal config As IPCoreLib.IPSystem, ByVal recordID As Integer) As String
        ' Loads by record ID, converts the IPCoreLib record into the PelvoDor business object, and
        ' serializes that object with ToXML for the SOAP response.
        Dim iSupp As IPCoreLib.Supplemental = IPCoreLib.SupplementalSqlDbPersistence.Load(config, recordID)
        Dim bSupp As PelvoDor.BusinessObjects.Supplemental = SupplementalAdapter.CreateBusinessObjectVersionFromIPCoreLib(iSupp)
        Return bSupp.ToXML()
    End Function

    Private Function SaveSupplemental(ByVal config As IPCoreLib.IPSystem, ByVal obj As IPCoreLib.Supplemental) As Object
        Return IPCoreLib.SupplementalSqlDbPersistence.Save(config, obj)
    End Function

    Private Function DeleteSupplemental(ByVal config As IPCoreLib.IPSystem, ByVal obj As IPCoreLib.Supplemental) As Integer
        ' Only records that already have an ID of 1 or more are flagged; an object built from XML
        ' with RecordID 0, for example, returns -1 and nothing is saved.
        If obj.RecordID >= 1 Then
            ' The row is kept and marked Deleted, with DateModified stamped to the server's local
            ' time, then written through the normal Save path.
            obj.Deleted = True
            obj.DateModified = Date.Now
            IPCoreLib.SupplementalSqlDbPersistence.Save(config, obj)
            Return 1
        End If

        Return -1
    End Function

    Private Function PurgeSupplemental(ByVal config As PelvoDor.BusinessObjects.ServerConfig, ByVal obj As PelvoDor.BusinessObjects.Supplemental) As Integer
        Throw New System.NotImplementedException("Purging supplemental files is not implemented.")
    End Function

End Class

''' <summary>
''' Converts a supplemental record between the PelvoDor business-object form and the IPCoreLib form
''' by copying the same fifteen properties one at a time. The two shared functions mirror each
''' other, so a property added to either type must be mapped in both to survive a round trip.
''' </summary>
Public Class SupplementalAdapter
    ''' <summary>
    ''' Creates a new IPCoreLib object and fills it from the business object. Any target property
    ''' not assigned below keeps the value its constructor gives it.
    ''' </summary>
    Public Shared Function CreateIPCoreLibVersionFromBusinessObject(ByVal bobj As PelvoDor.BusinessObjects.Supplemental) As IPCoreLib.Supplemental
        Dim ipcoreobj As New IPCoreLib.Supplemental

        ipcoreobj.DateCreated = bobj.DateCreated
        ipcoreobj.DateModified = bobj.DateModified
        ipcoreobj.Deleted = bobj.Deleted
        ipcoreobj.DeletedBy = bobj.DeletedBy
        ipcoreobj.Description = bobj.Description
        ipcoreobj.EmailFolder = bobj.EmailFolder
        ipcoreobj.EmailUIDL = bobj.EmailUIDL
        ipcoreobj.FileName = bobj.FileName
        ipcoreobj.Md5Hash = bobj.Md5Hash
        ipcoreobj.ObjectName = bobj.ObjectName
        ipcoreobj.ObjectType = bobj.ObjectType
        ipcoreobj.OwnerID = bobj.OwnerID
        ipcoreobj.OwnerType = bobj.OwnerType
        ipcoreobj.PrivateKey = bobj.PrivateKey
        ipcoreobj.RecordID = bobj.RecordID

        Return ipcoreobj
    End Function

    ''' <summary>
    ''' Reverses the conversion above, property for property. A null argument raises a
    ''' NullReferenceException at the first read.
    ''' </summary>
    Public Shared Function CreateBusinessObjectVersionFromIPCoreLib(ByVal ipcoreobj As IPCoreLib.Supplemental) As PelvoDor.BusinessObjects.Supplemental
        Dim bobj As New PelvoDor.BusinessObjects.Supplemental

        bobj.DateCreated = ipcoreobj.DateCreated
        bobj.DateModified = ipcoreobj.DateModified
        bobj.Deleted = ipcoreobj.Deleted
        bobj.DeletedBy = ipcoreobj.DeletedBy
        bobj.Description = ipcoreobj.Description
        bobj.EmailFolder = ipcoreobj.EmailFolder
        bobj.EmailUIDL = ipcoreobj.EmailUIDL
        bobj.FileName = ipcoreobj.FileName
        bobj.Md5Hash = ipcoreobj.Md5Hash
        bobj.ObjectName = ipcoreobj.ObjectName
        bobj.ObjectType = ipcoreobj.ObjectType
        bobj.OwnerID = ipcoreobj.OwnerID
        bobj.OwnerType = ipcoreobj.OwnerType
        bobj.PrivateKey = ipcoreobj.PrivateKey
        bobj.RecordID = ipcoreobj.RecordID

        Return bobj
    End Function
End Class

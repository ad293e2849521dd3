Imports System.Data.SqlClient

''' <summary>
''' A lock one workstation holds on a record it is editing, kept in tblRecordLocks. LockedBy is
''' the workstation's unique ID (My.Settings.MyUniqueID), so the locks of a workstation can be
''' dropped when it closes. A lock not renewed for LockTimeoutMinutes no longer counts.
''' </summary>
Public Class RecordLockInfo

    Public Enum RecordType
        Policy = 1
        Client = 2
        Company = 3
        Agent = 4
    End Enum

    Public Const LockTimeoutMinutes As Integer = 60

    Public Property ID As Integer
    Public Property RecordID As Integer
    Public Property Type As RecordType
    Public Property LockedBy As String = String.Empty
    Public Property LockedByUserName As String = String.Empty
    Public Property LockedDate As Date

    Public Overrides Function ToString() As String
        Return String.Format("{0} {1} locked by {2}", Type, RecordID, LockedByUserName)
    End Function

    ''' <summary>
    ''' The lock standing on the record, or Nothing when it is free.
    ''' </summary>
    Public Shared Function GetRecordLockInfo(ByVal recordID As Integer, ByVal type As RecordType) As RecordLockInfo
        Const sql As String = "SELECT TOP 1 id, RecordID, RecordType, LockedBy, LockedByUserName, LockedDate FROM tblRecordLocks WITH (NOLOCK) " &
                              "WHERE RecordID = @RecordID AND RecordType = @RecordType AND LockedDate >= @Oldest ORDER BY LockedDate DESC"
        Using rdr As SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, sql,
                                                            New SqlParameter("RecordID", recordID),
                                                            New SqlParameter("RecordType", CInt(type)),
                                                            New SqlParameter("Oldest", Date.Now.AddMinutes(-LockTimeoutMinutes)))
            If Not rdr.Read Then Return Nothing
            Return New RecordLockInfo With {
                .ID = DataConvert.ToInt32(rdr("id"), 0),
                .RecordID = DataConvert.ToInt32(rdr("RecordID"), recordID),
                .Type = CType(DataConvert.ToInt32(rdr("RecordType"), CInt(type)), RecordType),
                .LockedBy = DataConvert.ToString(rdr("LockedBy"), String.Empty),
                .LockedByUserName = DataConvert.ToString(rdr("LockedByUserName"), String.Empty),
                .LockedDate = DataConvert.ToDateTime(rdr("LockedDate"), Date.Now)}
        End Using
    End Function

    ''' <summary>
    ''' Locks the record for this workstation and the logged-in user.
    ''' </summary>
    Public Shared Sub LockRecord(ByVal recordID As Integer, ByVal type As RecordType)
        Const sql As String = "DELETE FROM tblRecordLocks WHERE RecordID = @RecordID AND RecordType = @RecordType AND (LockedBy = @LockedBy OR LockedDate < @Oldest);" &
                              "INSERT INTO tblRecordLocks (RecordID, RecordType, LockedBy, LockedByUserName, LockedDate) VALUES (@RecordID, @RecordType, @LockedBy, @UserName, @Now)"
        SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text, sql,
                                  New SqlParameter("RecordID", recordID),
                                  New SqlParameter("RecordType", CInt(type)),
                                  New SqlParameter("LockedBy", My.Settings.MyUniqueID),
                                  New SqlParameter("UserName", If(currentLogin IsNot Nothing, currentLogin.Name, Environment.UserName)),
                                  New SqlParameter("Oldest", Date.Now.AddMinutes(-LockTimeoutMinutes)),
                                  New SqlParameter("Now", Date.Now))
    End Sub

    ''' <summary>
    ''' Moves this workstation's lock on the record to now; locks it when there is no lock.
    ''' </summary>
    Public Shared Sub RenewRecordLock(ByVal recordID As Integer, ByVal type As RecordType)
        Const sql As String = "UPDATE tblRecordLocks SET LockedDate = @Now WHERE RecordID = @RecordID AND RecordType = @RecordType AND LockedBy = @LockedBy"
        Dim n As Integer = SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text, sql,
                                                    New SqlParameter("RecordID", recordID),
                                                    New SqlParameter("RecordType", CInt(type)),
                                                    New SqlParameter("LockedBy", My.Settings.MyUniqueID),
                                                    New SqlParameter("Now", Date.Now))
        If n = 0 Then LockRecord(recordID, type)
    End Sub
End Class

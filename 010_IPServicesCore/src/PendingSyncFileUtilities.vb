' Reads and writes rows of the tblPendingSync table through SqlHelper. Three query methods select
' uncompleted rows, split by whether ActionDelete is set and, for delete-flagged rows, by age
' against DeleteDaysPending. Each query turns every row it returns into a PendingSyncFile through
' LoadPendingSyncFile. SavePendingSyncFile inserts or updates one record and writes the resulting
' id back into the object, and PurgeSyncFiles runs a stored procedure.
Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.Data
Imports System.Data.SqlClient

Imports Microsoft.ApplicationBlocks.Data

Public Class PendingSyncFileUtilities
	#Region "Private fields"
	''' <summary>
	''' Age in days that divides delete-flagged rows: older rows go to GetSyncFilesForDeletion, rows
	''' at or under it go to GetSyncFilesPendingDeletion.
	''' </summary>
	Private Const DeleteDaysPending As Integer = 90
	#End Region

#Region "Public methods"

	''' <summary>
	''' Gets reference collection for pending sync files that haven't completed
	''' </summary>
	''' <returns></returns>
	Public Shared Function GetModifiedSyncFiles() As List(Of PendingSyncFile)
		Dim _SyncFiles As New List(Of PendingSyncFile)
		' Rows are grouped by account and oldest first within each account.
		Using reader As IDataReader = SqlHelper.ExecuteReader(Globals.CreateDBConnectionStringIP("IPA1", "IPAdmin"), CommandType.Text, "SELECT * FROM tblPendingSync AS procList WITH (NOLOCK) WHERE completed = 0 AND ActionDelete = 0 ORDER BY accountId, timestamp")
			While reader.Read()
				_SyncFiles.Add(LoadPendingSyncFile(reader))
			End While
		End Using

		Return _SyncFiles
	End Function

	Public Shared Function GetSyncFilesForDeletion() As List(Of PendingSyncFile)
		Dim _SyncFiles As New List(Of PendingSyncFile)
		Using reader As IDataReader = SqlHelper.ExecuteReader(Globals.CreateDBConnectionStringIP("IPA1", "IPAdmin"),
		        CommandType.Text, "" _
		            & "USE IPAdmin; " _
		            & "SELECT * FROM tblPendingSync WITH (NOLOCK) " _
		            & "WHERE completed = 0 AND ActionDelete <> 0 AND DATEDIFF(dd, timestamp, GETDATE()) > " & DeleteDaysPending & " " _
		            & "ORDER BY accountId, timestamp")
			While reader.Read()
				_SyncFiles.Add(LoadPendingSyncFile(reader))
			End While
		End Using

		Return _SyncFiles
	End Function
	Public Shared Function GetSyncFilesPendingDeletion() As List(Of PendingSyncFile)
		Dim _SyncFiles As New List(Of PendingSyncFile)
		Using reader As IDataReader = SqlHelper.ExecuteReader(Globals.CreateDBConnectionStringIP("IPA1", "IPAdmin"),
		        CommandType.Text, "" _
		            & "USE IPAdmin; " _
		            & "SELECT * FROM tblPendingSync WITH (NOLOCK) " _
		            & "WHERE completed = 0 AND ActionDelete <> 0 AND DATEDIFF(dd, timestamp, GETDATE()) <= " & DeleteDaysPending & " " _
		            & "ORDER BY accountId, timestamp")
			While reader.Read()
				_SyncFiles.Add(LoadPendingSyncFile(reader))
			End While
		End Using

		Return _SyncFiles
	End Function

	''' <summary>
	''' Reads the reader's current row without advancing it, so the caller must already have called
	''' Read; NULL completedTime or lastErrorTime becomes Nothing.
	''' </summary>
	Public Shared Function LoadPendingSyncFile(ByVal row As IDataReader) As PendingSyncFile
		Dim psf As New PendingSyncFile
		psf.AccountID = row("accountId")
		psf.AccountUniqueID = row("accountUniqueId")
		psf.Completed = row("completed")
		psf.Timestamp = row("timestamp")
		psf.CompletedTime = If(IsDBNull(row("completedTime")), Nothing, row("completedTime"))
		psf.RecordID = row("id")
		psf.SupplementalID = row("supplementalId")
		psf.ErrorCount = row("errorCount")
		psf.LastErrorTime = If(IsDBNull(row("lastErrorTime")), Nothing, row("lastErrorTime"))

		Return psf
	End Function

	Public Shared Sub SavePendingSyncFile(ByRef psf As PendingSyncFile)
		Dim params As New List(Of SqlParameter)
		Dim sql As String = String.Empty

		' A RecordID below 1 marks an object never saved, so it is inserted and @@IDENTITY returns
		' the new id; otherwise the row with that id is updated and the same id is selected back.
		If psf.RecordID < 1 Then
			sql = "USE IPAdmin; INSERT INTO tblPendingSync (accountId, accountUniqueId, supplementalId, timestamp, completed, completedTime, errorCount, lastErrorTime) " _
						& "VALUES (@aid, @uid, @sid, @time, @completed, @completedtime, @errorcount, @lasterrortime); SELECT @@IDENTITY;"
		Else
			sql = "USE IPAdmin; UPDATE tblPendingSync SET accountId = @aid, accountUniqueId = @uid, supplementalId = @sid, timestamp = @time, " _
						& "completed = @completed, completedTime = @completedtime, errorCount = @errorcount, lastErrorTime = @lasterrortime WHERE id = @id; SELECT @id;"
			params.Add(New SqlParameter("id", psf.RecordID))
		End If

		params.Add(New SqlParameter("aid", psf.AccountID))
		params.Add(New SqlParameter("uid", psf.AccountUniqueID))
		params.Add(New SqlParameter("sid", psf.SupplementalID))
		params.Add(New SqlParameter("time", psf.Timestamp))
		params.Add(New SqlParameter("completed", psf.Completed))
		' Empty nullable times are sent as DBNull so the column is stored as NULL.
		params.Add(New SqlParameter("completedtime", If(psf.CompletedTime.HasValue, psf.CompletedTime, DBNull.Value)))
		params.Add(New SqlParameter("errorcount", psf.ErrorCount))
		params.Add(New SqlParameter("lasterrortime", If(psf.LastErrorTime.HasValue, psf.LastErrorTime, DBNull.Value)))

		' The connection string names no database, so the USE IPAdmin prefix picks it; the scalar
		' result overwrites RecordID, handing the new id back through the ByRef argument after an
		' insert.
		psf.RecordID = CInt(SqlHelper.ExecuteScalar(Globals.CreateDBConnectionStringIP("IPA1", ""), CommandType.Text, sql, params.ToArray()))
	End Sub

	Public Shared Sub PurgeSyncFiles()
		SqlHelper.ExecuteNonQuery(Globals.CreateDBConnectionStringIP("IPA1", "IPAdmin"), CommandType.StoredProcedure, "sp_PurgePendingSyncFiles")
	End Sub
#End Region

End Class

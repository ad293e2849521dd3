''' <summary>
''' Holds one pending sync record: its ids, timestamp, modify or delete action flags, completion
''' state and error count; the nullable times stay Nothing until set.
''' </summary>
Public Class PendingSyncFile
	Public Property RecordID As Integer
	Public Property AccountID As String
	Public Property AccountUniqueID As String
	Public Property SupplementalID As Integer
	Public Property Timestamp As DateTime
	Public Property Completed As Boolean
	Public Property CompletedTime As DateTime?
	Public Property ActionModify As Boolean
	Public Property ActionDelete As Boolean
	Public Property ErrorCount As Integer
	Public Property LastErrorTime As DateTime?
End Class

' Holds the details of one outgoing email: account, recipient, subject, body, a record ID and a
' flag about SMTP login. Every property read and write is guarded by a lock. The lock object is
' Shared, so all instances serialize on the same monitor rather than each having its own.
Imports System.Web

Public Class emailObject
	Public Sub New()

	End Sub

       ''' <summary>
       ''' Each accessor holds the lock only for a single field access, so reading several
       ''' properties in a row does not give one consistent snapshot.
       ''' </summary>
       Public Property RecordID As Integer
           Get
               SyncLock _lockObj
                   Return _recordID
               End SyncLock
           End Get
           Set(value As Integer)
               SyncLock _lockObj
                   _recordID = value
               End SyncLock
           End Set
       End Property

       ''' <summary>
       ''' The lock guards only the reference; members of the returned EmailAccount can still change
       ''' without it.
       ''' </summary>
       Public Property EmailAccount As IPServicesEmailAccounts.EmailAccount
           Get
               SyncLock _lockObj
                   Return _emailAccount
               End SyncLock
           End Get
           Set(value As IPServicesEmailAccounts.EmailAccount)
               SyncLock _lockObj
                   _emailAccount = value
               End SyncLock
           End Set
       End Property

       Public Property ToAddress As String
           Get
               SyncLock _lockObj
                   Return _Toaddress
               End SyncLock
           End Get
           Set(value As String)
               SyncLock _lockObj
                   _Toaddress = value
               End SyncLock
           End Set
       End Property
       Public Property Body As String
           Get
               SyncLock _lockObj
                   Return _Body
               End SyncLock
           End Get
           Set(value As String)
               SyncLock _lockObj
                   _Body = value
               End SyncLock
           End Set
       End Property
       Public Property Subject As String
           Get
               SyncLock _lockObj
                   Return _Subject
               End SyncLock
           End Get
           Set(value As String)
               SyncLock _lockObj
                   _Subject = value
               End SyncLock
           End Set
       End Property

       Public Property CanLoginToSMTPServer As Boolean
           Get
               SyncLock _lockObj
                   Return _CanLoginToSMTPServer
               End SyncLock
           End Get
           Set(value As Boolean)
               SyncLock _lockObj
                   _CanLoginToSMTPServer = value
               End SyncLock
           End Set
       End Property

       Private _recordID As Integer
       Private _emailAccount As InsurancePro.IPServicesEmailAccounts.EmailAccount
       Private _Toaddress As String
       Private _Body As String
       Private _Subject As String
       Private _CanLoginToSMTPServer As Boolean
       ''' <summary>
       ''' One monitor for the whole type: a thread inside any instance's accessor blocks property
       ''' access on every other instance until it leaves.
       ''' </summary>
       Private Shared ReadOnly _lockObj As Object = New Object()

   End Class

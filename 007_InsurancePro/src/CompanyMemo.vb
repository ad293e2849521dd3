' Holds one company log memo: who created and last changed it, when, the memo text, a sequence
' number and a deleted flag. FetchMemo reads one CompanyLog row by log ID through a DataHandler
' and returns it as a new CompanyMemo, looking up the creator's and modifier's names in AgentInfo.
' If no row matches, it returns an object with the constructor's defaults.
Imports PRISATRO.Library.DataAccess.HelperClass

Public Class CompanyMemo 
    
    
    ''' <summary>
    ''' LogID starts at 0, unlike the IDs and Sequence, which the constructor sets to -1. A memo
    ''' that was never loaded therefore keeps LogID 0.
    ''' </summary>
    Dim m_LogID As Long = 0
    Dim m_CreateUserID As Long
    Dim m_ModifyUserID As Long
    Dim m_CompanyMemo As String
    Dim m_CreateUserName As String
    Dim m_ModifyUserName As String
    Dim m_CreateDate As Date
    Dim m_ModifyDate As Date
    Dim m_Sequence As Long
    ''' <summary>
    ''' Each instance creates its own DataHandler, and only FetchMemo uses it.
    ''' </summary>
    Dim dataMgmt As New DataHandler
    Dim m_isDeleted As Boolean


    Public Property ModifyDate() As Date
        Get
            Return m_ModifyDate
        End Get
        Set(ByVal Value As Date)
            m_ModifyDate = Value
        End Set
    End Property
    Public Property CreateDate() As Date
        Get
            Return m_CreateDate
        End Get
        Set(ByVal Value As Date)
            m_CreateDate = Value
        End Set
    End Property
    Public Property ModifyUserName() As String
        Get
            Return m_ModifyUserName
        End Get
        Set(ByVal Value As String)
            m_ModifyUserName = Value
        End Set
    End Property
    Public Property CreateUserName() As String
        Get
            Return m_CreateUserName
        End Get
        Set(ByVal Value As String)
            m_CreateUserName = Value
        End Set
    End Property
    Public Property wj() As String
        Get
            Return m_CompanyMemo
        End Get
        Set(ByVal Value As String)
            m_CompanyMemo = Value
        End Set
    End Property
    Public Property Sequence() As Long
        Get
            Return m_Sequence
        End Get
        Set(ByVal Value As Long)
            m_Sequence = Value
        End Set
    End Property
    Public Property CreateUserID() As Long
        Get
            Return m_CreateUserID
        End Get
        Set(ByVal Value As Long)
            m_CreateUserID = Value
        End Set
    End Property
    Public Property ModifyUserID() As Long
        Get
            Return m_ModifyUserID
        End Get
        Set(ByVal Value As Long)
            m_ModifyUserID = Value
        End Set
    End Property
    Public Property LogID() As Long
        Get
            Return m_LogID
        End Get
        Set(ByVal Value As Long)
            m_LogID = Value
        End Set
    End Property
    Public Property isDeleted() As Boolean
        Get
            Return m_isDeleted
        End Get
        Set(ByVal value As Boolean)
            m_isDeleted = value
        End Set
    End Property
    ''' <summary>
    ''' The defaults mark an unloaded memo: -1 for the user IDs and Sequence, "None" for the names,
    ''' Date.MinValue for the dates and an empty memo. FetchMemo returns exactly these when no row
    ''' is found.
    ''' </summary>
    Public Sub New()

        CreateUserID = -1
        ModifyUserID = -1
        CreateUserName = "None"
        ModifyUserName = "None"
        wj = ""
        CreateDate = Date.MinValue
        ModifyDate = Date.MinValue
        Sequence = -1
        isDeleted = False
    End Sub
    ''' <summary>
    ''' FetchMemo never changes the instance it is called on; it fills a fresh object. iSequence is
    ''' not used in the query and is only copied onto the result.
    ''' </summary>
    Public Function FetchMemo(ByVal iLog As Long, ByVal iSequence As Long) As CompanyMemo
        Dim dt As New DataTable
        Dim NewMemo As New CompanyMemo
        Dim params As Hashtable
        params = New Hashtable
        ' The query has one ? placeholder, and this hashtable carries the log ID as its only
        ' parameter.
        params.Add("Passed\0\long", iLog)
        ' IsNull turns a missing AgentInfo match into 'None', the same value the constructor uses,
        ' so callers see "None" for unknown users either way.
        Dim strQry As String = "Select CreateDate, CreateUser, ModifyDate, ModifyUser, CompanyMemo, " & _
            "IsNull((select AgentName from AgentInfo where agentID = cl.CreateUser), 'None') as CreateName, " & _
            "IsNull((select AgentName from AgentInfo where agentID = cl.ModifyUser), 'None') as ModifyName, " & _
            "DeleteBit from CompanyLog cl where LogID =  ?"
        dataMgmt.ExecuteQry(strQry, dt, params)
        ' When no row matches, the result keeps LogID 0 and Sequence -1, so callers can test LogID
        ' = 0 for not found.
        If dt.Rows.Count = 0 Then
            dt.Dispose()
            Return NewMemo
        End If
        ' Only the first row is read. CDate, CLng and CBool throw if the date, user or DeleteBit
        ' columns hold NULL; the two names cannot be NULL because of IsNull.
        With dt.Rows(0)
            NewMemo.Sequence = iSequence
            NewMemo.ModifyUserName = CStr(.Item("ModifyName"))
            NewMemo.CreateUserName = CStr(.Item("CreateName"))
            NewMemo.ModifyDate = CDate(.Item("ModifyDate"))
            NewMemo.CreateDate = CDate(.Item("CreateDate"))
            NewMemo.ModifyUserID = CLng(.Item("ModifyUser"))
            NewMemo.CreateUserID = CLng(.Item("CreateUser"))
            NewMemo.isDeleted = CBool(.Item("DeleteBit"))
            NewMemo.LogID = iLog
            NewMemo.wj = CStr(.Item("CompanyMemo"))
        End With
        dt.Dispose()
        Return NewMemo
    End Function
End Class

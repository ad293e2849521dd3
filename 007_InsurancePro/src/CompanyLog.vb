''' <summary>
''' Reads and writes rows of the CompanyLog table, where each entry holds a company memo with its
''' creating and modifying agents and dates, and entries are chained into sequences through
''' NextLogID and LastLogID. Reads go through the DataHandler field with "?" placeholders and a
''' Hashtable of parameters, while inserts, updates and deletes go through SqlHelper with named
''' SqlParameters on Setup.ServerConfig.ConnectionString. Save routes an instance to an insert or an
''' update, and a "delete" save then walks the chain to flag every linked entry as deleted.
''' ShowExisting loads one entry plus memos for its linked entries, and DisplayAll lists entries
''' while dropping each entry that a later row points back to. In memory Long.MinValue marks an
''' absent link or PolicyEndSpace, and the save methods write it to the database as NULL.
''' </summary>
Public Class CompanyLog


#Region "App Globals"


#End Region


#Region "LogPreferences Properties"

    ''' <summary>
    ''' Starts at 0 and is left at 0 by New, so an instance that was never loaded or inserted
    ''' carries LogID 0; insertSave overwrites it with the newly created id.
    ''' </summary>
    Private m_LogID As Long = 0
    ''' <summary>
    ''' NextLogID and LastLogID link an entry forward and backward to other CompanyLog rows;
    ''' Long.MinValue means no link and is stored as NULL by updateSave and insertSave.
    ''' </summary>
    Private m_NextLogID As Long
    Private m_LastLogID As Long
    Private m_CompanyID As Long
    ''' <summary>
    ''' Uses Long.MinValue for "not set", which the save methods write as NULL and ShowExisting
    ''' restores from NULL.
    ''' </summary>
    Private m_PolicyEndSpace As Long

    Private m_CreateUserID As Long
    Private m_ModifyUserID As Long

    Private m_CompanyName As String
    Private m_CompanyMemo As String

    Private m_CreateUserName As String
    Private m_ModifyUserName As String

    Private m_CreateDate As Date
    Private m_ModifyDate As Date

    ''' <summary>
    ''' Holds the CompanyMemo objects that ShowExisting fetches for the entries linked to the loaded
    ''' log, in the order they are found.
    ''' </summary>
    Private m_Memos As New ArrayList

    Private m_isSpaceDelimitedFile As Boolean
    Private m_isDeleted As Boolean

    ''' <summary>
    ''' Used for every read query in this class; it takes SQL with "?" placeholders and a Hashtable
    ''' of parameters, or Nothing when the query has none.
    ''' </summary>
    Private dataMgmt As New DataHandler

#End Region


#Region "Properties"

    Public Property isSpaceDelimitedFile As Boolean
        Get
            Return m_isSpaceDelimitedFile
        End Get
        Set(value As Boolean)
            m_isSpaceDelimitedFile = value
        End Set
    End Property

    Public Property isDeleted As Boolean
        Get
            Return m_isDeleted
        End Get
        Set(value As Boolean)
            m_isDeleted = value
        End Set
    End Property


    Public Property ModifyDate As Date
        Get
            Return m_ModifyDate
        End Get
        Set(value As Date)
            m_ModifyDate = value
        End Set
    End Property


    Public Property CreateDate As Date
        Get
            Return m_CreateDate
        End Get
        Set(value As Date)
            m_CreateDate = value
        End Set
    End Property


    Public Property Memos As ArrayList
        Get
            Return m_Memos
        End Get
        Set(value As ArrayList)
            m_Memos = value
        End Set
    End Property


    Public Property ModifyUserName As String
        Get
            Return m_ModifyUserName
        End Get
        Set(value As String)
            m_ModifyUserName = value
        End Set
    End Property


    Public Property CreateUserName As String
        Get
            Return m_CreateUserName
        End Get
        Set(value As String)
            m_CreateUserName = value
        End Set
    End Property


    Public Property CompanyMemo As String
        Get
            Return m_CompanyMemo
        End Get
        Set(value As String)
            m_CompanyMemo = value
        End Set
    End Property


    Public Property CompanyName As String
        Get
            Return m_CompanyName
        End Get
        Set(value As String)
            m_CompanyName = value
        End Set
    End Property


    Public Property CompanyID As Long
        Get
            Return m_CompanyID
        End Get
        Set(value As Long)
            m_CompanyID = value
        End Set
    End Property


    Public Property PolicyEndSpace As Long
        Get
            Return m_PolicyEndSpace
        End Get
        Set(value As Long)
            m_PolicyEndSpace = value
        End Set
    End Property


    Public Property CreateUserID As Long
        Get
            Return m_CreateUserID
        End Get
        Set(value As Long)
            m_CreateUserID = value
        End Set
    End Property


    Public Property ModifyUserID As Long
        Get
            Return m_ModifyUserID
        End Get
        Set(value As Long)
            m_ModifyUserID = value
        End Set
    End Property


    Public Property LogID As Long
        Get
            Return m_LogID
        End Get
        Set(value As Long)
            m_LogID = value
        End Set
    End Property


    Public Property NextLogID As Long
        Get
            Return m_NextLogID
        End Get
        Set(value As Long)
            m_NextLogID = value
        End Set
    End Property


    Public Property LastLogID As Long
        Get
            Return m_LastLogID
        End Get
        Set(value As Long)
            m_LastLogID = value
        End Set
    End Property

#End Region


#Region "Methods"
    ''' <summary>
    ''' iShowDelete picks the filter: 0 hides rows flagged deleted, 1 keeps only deleted rows, 2
    ''' keeps both, and any other value, including the default 99, skips filtering and the pruning
    ''' of earlier linked entries entirely.
    ''' </summary>
    Public Function DisplayAll(Optional ByVal iShowDelete As Integer = 99) As DataSet
        ' The subqueries resolve the company name and both agent names in the same pass, so a
        ' missing CompanyInfo or AgentInfo row yields NULL rather than dropping the log row.
        Dim sqlQuery As String = "Select " & _
            vbCrLf & "LogID, " & _
            vbCrLf & "CompanyID, " & _
            vbCrLf & "(SELECT CONAME FROM COMPANYINFO WHERE COMPANYID = CL.COMPANYID) AS COMPANYNAME," & vbTab & _
            vbCrLf & "CreateDate, " & _
            vbCrLf & "CREATEUSER, " & _
            vbCrLf & "(SELECT AGENTNAME FROM AGENTINFO WHERE AGENTID = CL.CREATEUSER) AS CREATEUSERNAME," & vbTab & _
            vbCrLf & "ModifyDate, " & _
            vbCrLf & "MODIFYUSER, " & _
            vbCrLf & "(SELECT AGENTNAME FROM AGENTINFO WHERE AGENTID = CL.MODIFYUSER) AS MODIFYUSERNAME," & vbTab & _
            vbCrLf & "CompanyMemo, " & _
            vbCrLf & "DELETEBIT AS ISDELETED," & vbTab & _
            vbCrLf & "SPACEDELIMITED AS ISSPACEDELIMITED, " & vbTab & _
            vbCrLf & "PolicyEndSpace, " & _
            vbCrLf & "NextLogID, " & _
            vbCrLf & "LastLogID " & _
            vbCrLf & "from CompanyLog CL order by CL.logID"

        Dim retDS As New DataSet
        Dim retDT As New DataTable
        Dim logCount As Double
        dataMgmt.ExecuteQry(sqlQuery, retDS, Nothing)
        retDT = retDS.Tables(0)
        ' When the query returns no rows the filtering block is skipped and the empty DataSet is
        ' returned as is.
        logCount = retDT.Rows.Count

        If logCount > 0 Then
            ' This is for others that may call and
            ' forget to add the missing values
            ' This brings a more impartial look
            For Each dr As DataRow In retDT.Rows
                ' DBNull.ToString() gives an empty string, so this check catches both NULL and
                ' empty names and replaces them with "None", the same placeholder ShowExisting and
                ' New use.
                If String.IsNullOrEmpty(dr("COMPANYNAME").ToString()) Then dr("COMPANYNAME") = "None"
                If String.IsNullOrEmpty(dr("CREATEUSERNAME").ToString()) Then dr("CREATEUSERNAME") = "None"
                If String.IsNullOrEmpty(dr("MODIFYUSERNAME").ToString()) Then dr("MODIFYUSERNAME") = "None"
            Next
            ' Delete what we don't want to see
            Select Case iShowDelete
                Case 0
                    ' don't show the deleted
                    For Each dr As DataRow In retDT.Rows
                        ' Delete only marks the row; the AcceptChanges call that follows removes
                        ' the marked rows, so the pruning loop below sees just the kept rows.
                        If dr("ISDELETED") Then dr.Delete()
                    Next

                    retDT.AcceptChanges()

                    ' delete the previous logs, if any
                    For Each dr As DataRow In retDT.Rows
                        Dim prevLogID As Long = 0
                        ' The empty check has to come before CLng, which cannot convert DBNull;
                        ' Long.MinValue is also treated as "no link".
                        If Not String.IsNullOrEmpty(dr("LastLogID").ToString()) Then
                            If CLng(dr("LastLogID")) <> Long.MinValue Then
                                prevLogID = CLng(dr("LastLogID"))
                                For Each drz As DataRow In retDT.Rows
                                    ' Rows already marked by an earlier pass are skipped here, and
                                    ' only the first match is removed because LogID is compared to
                                    ' a single value.
                                    If Not drz.RowState = DataRowState.Deleted Then
                                        If drz("LogID") = prevLogID Then
                                            drz.Delete()
                                            prevLogID = 0
                                            Exit For
                                        End If
                                    End If
                                Next
                            End If
                        End If
                    Next

                    retDT.AcceptChanges()

                ' Same two steps as case 0 but with the deleted flag test inverted, so the chain
                ' pruning runs only among deleted rows.
                Case 1
                    ' only show the deleted
                    For Each dr As DataRow In retDT.Rows
                        If Not dr("ISDELETED") Then dr.Delete()
                    Next

                    retDT.AcceptChanges()

                    ' delete the previous logs, if any
                    For Each dr As DataRow In retDT.Rows
                        Dim prevLogID As Long = 0
                        If Not String.IsNullOrEmpty(dr("LastLogID").ToString()) Then
                            If CLng(dr("LastLogID")) <> Long.MinValue Then
                                prevLogID = CLng(dr("LastLogID"))
                                For Each drz As DataRow In retDT.Rows
                                    If Not drz.RowState = DataRowState.Deleted Then
                                        If drz("LogID") = prevLogID Then
                                            drz.Delete()
                                            prevLogID = 0
                                            Exit For
                                        End If
                                    End If
                                Next
                            End If
                        End If
                    Next

                    retDT.AcceptChanges()
                ' No deleted-flag filter, only the pruning of earlier linked entries across all
                ' rows.
                Case 2
                    ' delete the previous logs, if any
                    For Each dr As DataRow In retDT.Rows
                        Dim prevLogID As Long = 0
                        If Not String.IsNullOrEmpty(dr("LastLogID").ToString()) Then
                            If CLng(dr("LastLogID")) <> Long.MinValue Then
                                prevLogID = CLng(dr("LastLogID"))
                                For Each drz As DataRow In retDT.Rows
                                    If Not drz.RowState = DataRowState.Deleted Then
                                        If drz("LogID") = prevLogID Then
                                            drz.Delete()
                                            prevLogID = 0
                                            Exit For
                                        End If
                                    End If
                                Next
                            End If
                        End If
                    Next
                    retDT.AcceptChanges()
            End Select
        End If

        retDT.AcceptChanges()
        retDT.Dispose()

        Return retDS
    End Function

    ''' <summary>
    ''' Builds a parenthesised, comma-separated list of LogIDs for an SQL IN clause: the starting
    ''' id, then every id reached by following NEXTLOGID forward, then every id reached by following
    ''' LASTLOGID backward. Example: iLog 8 with NextLogID 12 (whose NextLogID is NULL) and
    ''' LastLogID 5 (whose LastLogID is NULL) gives "( 8,12, 5 )".
    ''' </summary>
    Private Function AssociatedLogs(ByVal iLog As Long) As String
        Dim sBefore As Long = iLog
        Dim sAfter As Long = Long.MinValue
        Dim sLog As Long = Long.MinValue
        Dim list As String = ""
        Dim hst As New Hashtable
        Dim row As DataRow

#Region " before "
        Dim qryNext As String = "SELECT NEXTLOGID FROM COMPANYLOG WHERE logid = ?"
        Dim nextTbl As New DataTable

        ' The starting id goes into the list before any lookup, so the result always holds at
        ' least iLog even when no row matches.
        hst.Add("Passed\0\long", sBefore)
        list = sBefore.ToString()
        dataMgmt.ExecuteQry(qryNext, nextTbl, hst)
#End Region

        ' The walk stops when the looked-up id has no row or when its link column is NULL; each
        ' step clears both the result table and the parameter table before querying the next id.
        While nextTbl.Rows.Count <> 0
            row = nextTbl.Rows(0)
            If String.IsNullOrEmpty(row("NEXTLOGID").ToString()) Then Exit While
            sBefore = CLng(row("NEXTLOGID"))
            list = list & "," & sBefore.ToString()

            nextTbl.Clear()
            hst.Clear()
            hst.Add("Passed\0\long", sBefore)
            dataMgmt.ExecuteQry(qryNext, nextTbl, hst)
        End While

#Region " after "
        ' The backward walk restarts from iLog rather than from where the forward walk ended, so
        ' both directions are measured from the same entry.
        sBefore = iLog
        qryNext = "SELECT LASTLOGID FROM COMPANYLOG WHERE logid = ?"
        nextTbl.Clear()
        hst.Clear()
        hst.Add("Passed\0\long", sBefore)
        dataMgmt.ExecuteQry(qryNext, nextTbl, hst)
#End Region

        While nextTbl.Rows.Count <> 0
            row = nextTbl.Rows(0)
            If String.IsNullOrEmpty(row("LASTLOGID").ToString()) Then Exit While
            sBefore = CLng(row("LASTLOGID"))
            list = list & ", " & sBefore.ToString()

            nextTbl.Clear()
            hst.Clear()
            hst.Add("Passed\0\long", sBefore)
            dataMgmt.ExecuteQry(qryNext, nextTbl, hst)
        End While

        nextTbl.Dispose()

        list = "( " & list & " )"

        Return list
    End Function

    ''' <summary>
    ''' Follows the same forward and backward chain walk as AssociatedLogs but returns rows instead
    ''' of a string. Each row's LogID is the linked id and its CreateDate belongs to the row that
    ''' holds the link, and the starting log itself is never added. If the first lookup finds no
    ''' row, the result is an empty DataTable with no columns.
    ''' </summary>
    Private Function AssociatedLogsDataTable(ByVal iLog As Long) As DataTable
        Dim first As Boolean = True
        Dim sBefore As Long = iLog
        Dim sAfter As Long = Long.MinValue
        Dim sLog As Long = Long.MinValue
        Dim list As DataTable = New DataTable
        Dim hst As New Hashtable
        Dim row As DataRow

#Region " before "

        Dim qryNext As String = "SELECT NEXTLOGID as LogID, CreateDate FROM COMPANYLOG WHERE logid = ?"
        Dim nextTbl As New DataTable

        hst.Add("Passed\0\long", sBefore)
        dataMgmt.ExecuteQry(qryNext, nextTbl, hst)
#End Region

        While nextTbl.Rows.Count <> 0
            row = nextTbl.Rows(0)
            ' The schema is cloned from the first result that comes back, so the imported rows
            ' carry the LogID and CreateDate columns; a lookup whose link is NULL still sets up
            ' the schema before the loop exits.
            If first Then
                list = nextTbl.Clone()
                first = False
            End If
            If String.IsNullOrEmpty(row("LogID").ToString()) Then Exit While
            sBefore = CLng(row("LogID"))
            ' ImportRow copies the row, so clearing nextTbl for the next lookup does not affect
            ' the collected rows.
            list.ImportRow(row)

            nextTbl.Clear()
            hst.Clear()
            hst.Add("Passed\0\long", sBefore)
            dataMgmt.ExecuteQry(qryNext, nextTbl, hst)
        End While

#Region " after "
        ' Same reset as in AssociatedLogs, and the backward rows are added after the forward ones
        ' in the same table. With the chain 5 ← 8 → 12 and iLog 8, the result holds 12 and then 5.
        sBefore = iLog
        qryNext = "SELECT LASTLOGID as LogID, CreateDate FROM COMPANYLOG WHERE logid = ?"
        nextTbl.Clear()
        hst.Clear()
        hst.Add("Passed\0\long", sBefore)
        dataMgmt.ExecuteQry(qryNext, nextTbl, hst)
#End Region

        While nextTbl.Rows.Count <> 0
            row = nextTbl.Rows(0)
            If first Then
                list = nextTbl.Clone()
                first = False
            End If
            If String.IsNullOrEmpty(row("LogID").ToString()) Then Exit While
            sBefore = CLng(row("LogID"))
            list.ImportRow(row)

            nextTbl.Clear()
            hst.Clear()
            hst.Add("Passed\0\long", sBefore)
            dataMgmt.ExecuteQry(qryNext, nextTbl, hst)
        End While

        nextTbl.Dispose()

        Return list
    End Function

    ''' <summary>
    ''' Sets DeleteBit on every entry in the chain around iLog, using the id list from
    ''' AssociatedLogs; when bJustMe is False it returns at once and changes nothing.
    ''' </summary>
    Private Sub deleteAll(ByVal iLog As Long, Optional ByVal bJustMe As Boolean = True)
        If Not bJustMe Then Exit Sub

        Dim LogList As String = AssociatedLogs(iLog)
        ' The IN list is built only from Long values formatted by AssociatedLogs, so its text is
        ' just digits, signs, commas and spaces.
        Dim sqlQuery As String = "UPDATE CompanyLog " &
            vbCrLf & " SET DeleteBit = 1 " &
            vbCrLf & "WHERE LogID in " & LogList

        Dim recs As Integer = 0

        Try
            recs = SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text, sqlQuery)
        Catch sqX As SqlClient.SqlException
            Throw sqX
        End Try

    End Sub

    ''' <summary>
    ''' Copies every Reminders row with ClientID -1 into CompanyLog as a new entry with no links,
    ''' not deleted, SpaceDelimited and PolicyEndSpace 0, postDate as both dates and AgentID as both
    ''' users, then deletes those Reminders rows.
    ''' </summary>
    Public Sub MoveAndTrash()
        Dim sqlQuery As String = "Insert into CompanyLog (" &
            vbCrLf & " CompanyID, SpaceDelimited, PolicyEndSpace, CompanyMemo, CreateDate, ModifyDate, CreateUser, ModifyUser, DeleteBit, NextLogID, LastLogID) " &
            vbCrLf & " Select " &
            vbCrLf & " CompanyID, 0, 0, [Memo], postDate, postDate, AgentID, AgentID,0, null, null " &
            vbCrLf & " from Reminders where ClientID = -1"
        Dim recs As Integer = 0

        Try
            recs = SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text, sqlQuery)
        Catch sqX As SqlClient.SqlException
            Throw sqX
        End Try


        ' The delete runs as a separate statement only after the insert has succeeded; if it fails
        ' the copied rows stay in both tables.
        Try
            sqlQuery = "Delete from Reminders where ClientID = -1"
            recs = SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text, sqlQuery)
        Catch sqX As SqlClient.SqlException
            Throw sqX
        End Try

    End Sub

    ''' <summary>
    ''' Writes every column of oMe over the row whose LogID matches, turning Long.MinValue in
    ''' PolicyEndSpace, NextLogID or LastLogID into NULL. It returns oMe.LogID whether or not a row
    ''' was affected.
    ''' </summary>
    Private Function updateSave(ByVal oMe As CompanyLog) As Long
        Dim recs As Integer
        Dim existingID As New DataTable
        Dim sqlQuery As String = "update CompanyLog " &
            vbCrLf & " Set CompanyID = @CompanyID, " &
            vbCrLf & " SpaceDelimited = @SpaceDelimited, " &
            vbCrLf & " PolicyEndSpace = @PolicyEndSpace, " &
            vbCrLf & " CompanyMemo = @CompanyMemo, " &
            vbCrLf & " CreateDate = @CreateDate, " &
            vbCrLf & " ModifyDate = @ModifyDate, " &
            vbCrLf & " CreateUser= @CreateUser, " &
            vbCrLf & " ModifyUser= @ModifyUser, " &
            vbCrLf & " DeleteBit= @DeleteBit, " &
            vbCrLf & " NextLogID = @NextLogID, " &
            vbCrLf & " LastLogID = @LastLogID" &
            vbCrLf & "Where LogID =  @LogID "

        Dim sqlParams As New List(Of SqlClient.SqlParameter)
        sqlParams.Add(New SqlClient.SqlParameter("CompanyID", oMe.CompanyID))
        sqlParams.Add(New SqlClient.SqlParameter("SpaceDelimited", oMe.isSpaceDelimitedFile))
        sqlParams.Add(New SqlClient.SqlParameter("PolicyEndSpace", IIf(oMe.PolicyEndSpace = Long.MinValue, DBNull.Value, oMe.PolicyEndSpace)))
        sqlParams.Add(New SqlClient.SqlParameter("CompanyMemo", oMe.CompanyMemo))
        sqlParams.Add(New SqlClient.SqlParameter("CreateDate", oMe.CreateDate))
        sqlParams.Add(New SqlClient.SqlParameter("ModifyDate", oMe.ModifyDate))
        sqlParams.Add(New SqlClient.SqlParameter("CreateUser", oMe.CreateUserID))
        sqlParams.Add(New SqlClient.SqlParameter("ModifyUser", oMe.ModifyUserID))
        sqlParams.Add(New SqlClient.SqlParameter("DeleteBit", oMe.isDeleted))
        sqlParams.Add(New SqlClient.SqlParameter("NextLogID", IIf(oMe.NextLogID = Long.MinValue, DBNull.Value, oMe.NextLogID)))
        sqlParams.Add(New SqlClient.SqlParameter("LastLogID", IIf(oMe.LastLogID = Long.MinValue, DBNull.Value, oMe.LastLogID)))
        sqlParams.Add(New SqlClient.SqlParameter("LogID", oMe.LogID))

        Try
            recs = SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text, sqlQuery, sqlParams.ToArray)
            existingID.Dispose()
            Return oMe.LogID
        Catch sqX As SqlClient.SqlException
            Throw sqX
        End Try


    End Function

    ''' <summary>
    ''' Inserts oMe as a new row and takes the highest LogID in the table afterward as its id. That
    ''' id is stored in this instance's m_LogID, not in oMe, and returned to the caller.
    ''' </summary>
    Private Function insertSave(ByVal oMe As CompanyLog) As Long
        Dim recs As Integer
        Dim NewID As Long
        Dim existingID As New DataTable
        Dim sqlQuery As String = "insert into CompanyLog " &
            vbCrLf & "(CompanyID, SpaceDelimited, PolicyEndSpace, CompanyMemo, CreateDate, ModifyDate, CreateUser, ModifyUser, DeleteBit, NextLogID, LastLogID) " &
            vbCrLf & "select " &
            vbCrLf & " @CompanyID, @SpaceDelimited, @PolicyEndSpace, @CompanyMemo, @CreateDate, @ModifyDate, @CreateUser, @ModifyUser,@DeleteBit, @NextLogID, @LastLogID"

        Dim sqlParams As New List(Of SqlClient.SqlParameter)
        sqlParams.Add(New SqlClient.SqlParameter("CompanyID", oMe.CompanyID))
        sqlParams.Add(New SqlClient.SqlParameter("SpaceDelimited", oMe.isSpaceDelimitedFile))
        sqlParams.Add(New SqlClient.SqlParameter("PolicyEndSpace", IIf(oMe.PolicyEndSpace = Long.MinValue, DBNull.Value, oMe.PolicyEndSpace)))
        sqlParams.Add(New SqlClient.SqlParameter("CompanyMemo", oMe.CompanyMemo))
        sqlParams.Add(New SqlClient.SqlParameter("CreateDate", oMe.CreateDate))
        sqlParams.Add(New SqlClient.SqlParameter("ModifyDate", oMe.ModifyDate))
        sqlParams.Add(New SqlClient.SqlParameter("CreateUser", oMe.CreateUserID))
        sqlParams.Add(New SqlClient.SqlParameter("ModifyUser", oMe.ModifyUserID))
        sqlParams.Add(New SqlClient.SqlParameter("DeleteBit", oMe.isDeleted))
        sqlParams.Add(New SqlClient.SqlParameter("NextLogID", IIf(oMe.NextLogID = Long.MinValue, DBNull.Value, oMe.NextLogID)))
        sqlParams.Add(New SqlClient.SqlParameter("LastLogID", IIf(oMe.LastLogID = Long.MinValue, DBNull.Value, oMe.LastLogID)))
        sqlParams.Add(New SqlClient.SqlParameter("LogID", oMe.LogID))

        Try
            recs = SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text, sqlQuery, sqlParams.ToArray)
            sqlQuery = "Select Max (LogID) from CompanyLog"
            ' The new id is read with a second call on the connection string rather than from the
            ' insert itself.
            NewID = CLng(SqlHelper.ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text, sqlQuery))
            existingID.Dispose()
            m_LogID = NewID
            Return NewID
        Catch sqX As SqlClient.SqlException
            Throw sqX
        End Try


    End Function

    ''' <summary>
    ''' Loads one entry into a new CompanyLog, with NULL links and PolicyEndSpace read back as
    ''' Long.MinValue and missing names as "None". When no row matches, the returned object keeps
    ''' the defaults set by New and LogID 0, but the linked memos are still looked up for iLogID.
    ''' </summary>
    Public Function ShowExisting(ByVal iLogID As Long) As CompanyLog
        Dim retMe As New CompanyLog
        Dim retDT As New DataTable
        Dim hstTable As New Hashtable
        Dim strQuery As String = ""

        strQuery = "Select " &
            vbCrLf & "    LogID, " &
            vbCrLf & "    CompanyID, " &
            vbCrLf & "    SpaceDelimited, " &
            vbCrLf & "    PolicyEndSpace, " &
            vbCrLf & "    CompanyMemo, " &
            vbCrLf & "    CreateDate, " &
            vbCrLf & "    ModifyDate, " &
            vbCrLf & "    CreateUser, " &
            vbCrLf & "    ModifyUser, " &
            vbCrLf & "    DeleteBit, " &
            vbCrLf & "    NextLogID, " &
            vbCrLf & "    LastLogID, " &
            vbCrLf & " " & vbTab & "(select CoName from CompanyInfo where companyID = cl.CompanyID) as CompanyName, " &
            vbCrLf & "    (select AgentName from AgentInfo where agentID = cl.CreateUser) as CreateName, " &
            vbCrLf & " " & vbTab & "(select AgentName from AgentInfo where agentID = cl.ModifyUser) as ModifyName " &
            vbCrLf & " from CompanyLog cl where LogID = ?"

        With hstTable
            ' The id is passed as a string under the same key layout the other reads use for Long
            ' parameters.
            .Add("LogID\0\Long", iLogID.ToString())
        End With

        dataMgmt.ExecuteQry(strQuery, retDT, hstTable)

        With retDT
            If retDT.Rows.Count > 0 Then
                retMe.CompanyID = retDT.Rows(0)("CompanyID")
                retMe.isSpaceDelimitedFile = retDT.Rows(0)("SpaceDelimited")
                retMe.PolicyEndSpace = IIf(String.IsNullOrEmpty(retDT.Rows(0)("PolicyEndSpace").ToString()),
                                           Long.MinValue,
                                           retDT.Rows(0)("PolicyEndSpace"))
                retMe.CompanyMemo = retDT.Rows(0)("CompanyMemo")
                retMe.CreateDate = retDT.Rows(0)("CreateDate")
                retMe.ModifyDate = retDT.Rows(0)("ModifyDate")
                retMe.CreateUserID = retDT.Rows(0)("CreateUser")
                retMe.ModifyUserID = retDT.Rows(0)("ModifyUser")
                retMe.isDeleted = retDT.Rows(0)("DeleteBit")
                retMe.NextLogID = IIf(String.IsNullOrEmpty(retDT.Rows(0)("NextLogID").ToString()),
                                        Long.MinValue,
                                        retDT.Rows(0)("NextLogID"))
                retMe.LastLogID = IIf(String.IsNullOrEmpty(retDT.Rows(0)("LastLogID").ToString()),
                                        Long.MinValue,
                                        retDT.Rows(0)("Lastlogid"))
                ' IIf evaluates both branches, which is harmless here because each is a plain
                ' column read or a constant.
                retMe.CompanyName = IIf(String.IsNullOrEmpty(retDT.Rows(0)("CompanyName").ToString()),
                                        "None",
                                        retDT.Rows(0)("CompanyName"))
                retMe.CreateUserName = IIf(String.IsNullOrEmpty(retDT.Rows(0)("CreateName").ToString()),
                                        "None",
                                        retDT.Rows(0)("CreateName"))
                retMe.ModifyUserName = IIf(String.IsNullOrEmpty(retDT.Rows(0)("ModifyName").ToString()),
                                        "None",
                                        retDT.Rows(0)("ModifyName"))
                retMe.LogID = iLogID
            End If
        End With

        Dim relatedLogs As New DataTable
        Dim inc As Long

        ' The related rows hold the ids linked forward and backward from iLogID, not iLogID
        ' itself, so Memos holds only the memos of linked entries.
        relatedLogs = AssociatedLogsDataTable(iLogID)

        ' inc numbers the memos from 1 in the order the chain walk found them, forward links first
        ' and then backward links.
        inc = 1
        For Each dr As DataRow In relatedLogs.Rows
            Dim memoObject As New CompanyMemo
            memoObject = memoObject.FetchMemo(dr("logID"), inc)
            inc += 1

            retMe.Memos.Add(memoObject)
        Next

        relatedLogs.Dispose()
        retDT.Dispose()

        Return retMe
    End Function

    ''' <summary>
    ''' Sets the defaults that mark an unsaved entry: -1 for the company and user ids, Long.MinValue
    ''' for both links so they save as NULL, "None" for names and Date.MinValue for both dates.
    ''' PolicyEndSpace is given False, which converts to 0.
    ''' </summary>
    Public Sub New()
        Me.CompanyID = -1
        Me.CreateUserID = -1
        Me.ModifyUserID = -1
        Me.PolicyEndSpace = False
        Me.NextLogID = Long.MinValue
        Me.LastLogID = Long.MinValue
        Me.CompanyName = "None"
        Me.CreateUserName = "None"
        Me.ModifyUserName = "None"
        Me.CompanyMemo = ""
        Me.CreateDate = Date.MinValue
        Me.ModifyDate = Date.MinValue
        Me.isDeleted = False
        Me.isSpaceDelimitedFile = False
        Me.Memos = New ArrayList
    End Sub

    ''' <summary>
    ''' sType is matched without regard to case, and any value other than "insert", "update" or
    ''' "delete" is treated as an insert; a Nothing sType throws on ToLower.
    ''' </summary>
    Public Function Save(ByVal oMe As CompanyLog, ByVal sType As String, Optional ByVal bDeleteMoreThanMe As Boolean = True) As Long
        Dim RetVal As Long

        Select Case sType.ToLower
            Case "insert"
                RetVal = insertSave(oMe)
            Case "update"
                RetVal = updateSave(oMe)
            Case "delete"
                ' A delete first saves oMe as it stands, so its own DeleteBit and fields are
                ' written before deleteAll flags the chain; with bDeleteMoreThanMe False only that
                ' update happens.
                RetVal = updateSave(oMe)
                deleteAll(RetVal, bDeleteMoreThanMe)
            Case Else
                RetVal = insertSave(oMe)
        End Select

        Return RetVal
    End Function

    ''' <summary>
    ''' Looks up one display value by key: 1 returns the agent name for an agent id, 2 returns the
    ''' company name for a company id. A missing row or any other index returns the text "Err:
    ''' unable to search" rather than throwing.
    ''' </summary>
    Private Function Return1Val(ByVal iSearchIndex As Integer, ByVal sSearch As Object) As String
        Dim qrySch As New Hashtable
        Dim sqlQuery As String = "Select "
        Dim dtEquip As New DataTable
        Dim count As Integer = 0

        Select Case iSearchIndex
            Case 1 ' ModifyUserName
                sqlQuery &= "agentName from AgentInfo where agentID = ?"
                qrySch.Add("agentID\0\Long", sSearch)
                dataMgmt.ExecuteQry(sqlQuery, dtEquip, qrySch)
                If dtEquip.Rows.Count > 0 Then
                    Return1Val = dtEquip.Rows(0)("agentName").ToString()
                Else
                    Return1Val = "Err: unable to search"
                End If
            Case 2 ' CompanyName
                sqlQuery &= "coName from CompanyInfo where companyID = ?"
                qrySch.Add("companyID\0\Long", sSearch)
                dataMgmt.ExecuteQry(sqlQuery, dtEquip, qrySch)
                If dtEquip.Rows.Count > 0 Then
                    Return1Val = dtEquip.Rows(0)("coName").ToString()
                Else
                    Return1Val = "Err: unable to search"
                End If
            Case Else
                'use default
                Return1Val = "Err: unable to search"
        End Select
        dtEquip.Dispose()
    End Function

    ''' <summary>
    ''' Returns every company's id and name sorted by name, with the columns named CompanyID and
    ''' CoName.
    ''' </summary>
    Public Function FetchAllCompanies() As DataTable
        Dim retCompanies As New DataTable
        Dim query As String = "select CompanyID, CoName from companyInfo order by CoName"

        dataMgmt.ExecuteQry(query, retCompanies, Nothing)

        Return retCompanies
    End Function

    ''' <summary>
    ''' Returns the agency's name, address, phone and logo columns for one agency id; the table has
    ''' no rows when the id is not found.
    ''' </summary>
    Public Function FetchAgencyDetails(ByVal iAgencyID As Long) As DataTable
        Dim retDT As New DataTable
        Dim retQuery As String = "select " & _
            vbCrLf & "agencyName, agencyAddressLine1, agencyAddressLine2, agencyAddressCity, agencyAddressState, agencyAddressZip, agencyPhone1, logo " & _
            vbCrLf & "from agencyInfo " & _
            vbCrLf & "where agencyID = ?"
        Dim retHash As New Hashtable
        retHash.Add("Agency\0\long", iAgencyID)
        dataMgmt.ExecuteQry(retQuery, retDT, retHash)
        Return retDT
    End Function

#End Region

End Class

''' <summary>
''' Marks downloaded transaction records as uploaded after first recording each one, either through
''' the download summary form when a client is set or as a new company log entry otherwise. The
''' methods come in matching pairs, one for an Access record reader and one for a SQL record reader.
''' They differ mainly in how the tempInfo row is then flagged: a query string run against a local
''' Access file, or a parameterized update through SqlHelper. The shared lClientID field picks the
''' branch and must be set before AddAsMemo is called.
''' </summary>
Module DownloadTransactions
    ''' <summary>
    ''' Set by callers; a value above zero sends AddAsMemo down the client summary path, and zero or
    ''' less sends it down the company log path.
    ''' </summary>
    Public lClientID As Long


    ''***********************AccessDB********************
    Private Function CreateCompanyLog(ByVal datLoad As IPDataControls.DataReaderRecordSetAccess) As Boolean
        CreateCompanyLog = False

        Dim myCoLog As New companyLog()
        myCoLog.CreateUserID = currentLogin.recordID
        myCoLog.ModifyUserID = currentLogin.recordID
        ' The policy effective date becomes both the create and the modify date when it parses as
        ' a date; otherwise today's local date is used for each.
        If IsDate(datLoad("policyEffDate").Value) Then
            myCoLog.ModifyDate = datLoad("policyEffDate").Value
        Else
            myCoLog.ModifyDate = LocalTime().Date
        End If

        If IsDate(datLoad("policyEffDate").Value) Then
            myCoLog.CreateDate = datLoad("policyEffDate").Value
        Else
            myCoLog.CreateDate = LocalTime().Date
        End If
        myCoLog.CompanyID = datLoad("companyID").Value.ToString
        myCoLog.CompanyMemo = datLoad("clientNote").Value.ToString
        myCoLog.isDeleted = False
        myCoLog.isSpaceDelimitedFile = False
        ' Both link IDs are set to Long.MinValue rather than to any existing log ID.
        myCoLog.NextLogID = Long.MinValue
        myCoLog.LastLogID = Long.MinValue
        myCoLog.PolicyEndSpace = 0
        If myCoLog.Save(myCoLog, "INSERT", True) > 0 Then CreateCompanyLog = True
    End Function

    ''' <summary>
    ''' Access overload. An error while creating the company log is logged and shown to the user,
    ''' but the upload flag is still set afterwards.
    ''' </summary>
    Public Sub AddAsMemo(ByRef datIP As IPDataControls.IPDataSet, ByRef datLoad As IPDataControls.DataReaderRecordSetAccess)
        If lClientID > 0 Then
            Dim sLogMemo As String = frmDownTrans.MakeDownloadSummary(datLoad("transID").Value, True, lClientID, "")
        Else
            Try
                Dim blHandled As Boolean = False
                blHandled = CreateCompanyLog(datLoad)
            Catch ex As Exception
                Logging.Log(ex.ToString)
                MessageBox.Show(ex.Message, "Unable to insert company log", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

        ' Runs in either branch; today's date goes into the query text as a date literal.
        ExecuteQry("Update tempInfo set Uploaded = 1, UploadDate=#" & LocalTime().Date & "# where transID = " & datLoad("transID").Value, "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & My.Application.Info.DirectoryPath & "\AcordDD.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
    End Sub

    ''***********************SQLDB********************
    Public Sub AddAsMemo(ByRef datIP As IPDataControls.IPDataSet, ByRef datLoad As IPDataControls.DataReaderRecordSetSQL)
        If lClientID > 0 Then
            Dim sLogMemo As String = frmDownTrans.MakeDownloadSummary(datLoad("transID").Value, True, lClientID, "")
        Else
            Try
                Dim blHandled As Boolean = False
                ' Exceptions are caught here, so a failed company log still leads on to
                ' TransactionComplete.
                blHandled = CreateCompanyLog(datLoad)
            Catch ex As Exception
                Logging.Log(ex.ToString)
                MessageBox.Show(ex.Message, "Unable to insert company log", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

        TransactionComplete(datLoad)
    End Sub

    Private Function CreateCompanyLog(ByVal datLoad As IPDataControls.DataReaderRecordSetSQL) As Boolean
        CreateCompanyLog = False

        Dim myCoLog As New companyLog()
        myCoLog.CreateUserID = currentLogin.recordID
        myCoLog.ModifyUserID = currentLogin.recordID
        If IsDate(datLoad("policyEffDate").Value) Then
            myCoLog.ModifyDate = datLoad("policyEffDate").Value
        Else
            myCoLog.ModifyDate = LocalTime().Date
        End If

        If IsDate(datLoad("policyEffDate").Value) Then
            myCoLog.CreateDate = datLoad("policyEffDate").Value
        Else
            myCoLog.CreateDate = LocalTime().Date
        End If
        myCoLog.CompanyID = datLoad("companyID").Value.ToString
        myCoLog.CompanyMemo = datLoad("clientNote").Value.ToString
        myCoLog.isDeleted = False
        myCoLog.isSpaceDelimitedFile = False
        myCoLog.NextLogID = Long.MinValue
        myCoLog.LastLogID = Long.MinValue
        myCoLog.PolicyEndSpace = 0
        If myCoLog.Save(myCoLog, "INSERT", True) > 0 Then CreateCompanyLog = True
    End Function

    ''' <summary>
    ''' Opens a context from the configured connection string and runs the parameterized update. The
    ''' context is destroyed in Finally on success or failure, and any SQL error is rethrown to the
    ''' caller.
    ''' </summary>
    Public Sub TransactionComplete(ByRef datLoad As IPDataControls.DataReaderRecordSetSQL)
        Dim sql As String = String.Empty
        Dim ctx = Nothing

        ctx = SqlHelper.CreateContext(Setup.ServerConfig.ConnectionString)

        Dim paramList As New System.Collections.Generic.List(Of SqlClient.SqlParameter)
        paramList.Add(New SqlClient.SqlParameter("UploadDate", LocalTime().Date))
        paramList.Add(New SqlClient.SqlParameter("transID", datLoad("transID").Value))
        sql = "UPDATE tempInfo SET Uploaded = 1, UploadDate=@UploadDate  WHERE transID = @transID"
        Try
            SqlHelper.ExecuteNonQuery(ctx, CommandType.Text, sql, paramList.ToArray)
        Catch ex As Exception
            Throw
        Finally
            If Not ctx Is Nothing Then
                SqlHelper.DestroyContext(ctx)
                ctx = Nothing
            End If
        End Try

    End Sub

End Module

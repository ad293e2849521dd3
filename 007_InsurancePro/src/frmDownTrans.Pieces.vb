Imports System.Data.SqlClient
Imports System.Text

''' <summary>
''' The download screen's steps for one downloaded transaction (the tempInfo row in datload):
''' find its company, bring it into the policy it belongs to, write its summary and reminder,
''' and reload the list.
''' </summary>
Partial Friend Class frmDownTrans

    ''' <summary>
    ''' The policy columns a later download brings up to date on an existing policy.
    ''' </summary>
    Private Shared ReadOnly DownloadedPolicyColumns As String() = {
        "policyEffDate", "policyExpDate", "policyRenDate", "policyTerm", "policyNum", "premium", "companyFee",
        "agencyFee", "downPayment", "monthlyPayment", "polCanDate", "companyID"}

    ''' <summary>
    ''' The company of the download: the one whose name matches the downloaded company name, else
    ''' the company of the policy it belongs to; -1 when neither is known.
    ''' </summary>
    Private Function FindCompany(ByVal clientID As Integer, ByVal transFileName As String, ByVal companyName As String) As Integer
        CheckgCache()
        Dim name As String = If(companyName, String.Empty).Trim
        If name.Length > 0 Then
            Dim co As Company = gCache.Companies(name)
            If co Is Nothing Then co = gCache.Companies.FirstOrDefault(Function(c) Not c.Deleted AndAlso c.coName.Trim.StartsWith(name, StringComparison.OrdinalIgnoreCase))
            If co IsNot Nothing Then Return co.companyID
        End If
        If clientID > 0 Then
            Dim v As Object = SqlHelper.ExecuteScalar(Setup.ServerConfig.ConnectionString, CommandType.Text,
                              "SELECT companyID FROM clientInfo WITH (NOLOCK) WHERE clientID = @clientID", New SqlParameter("clientID", clientID))
            Dim id As Integer = DataConvert.ToInt32(v, -1)
            If id > 0 Then Return id
        End If
        Logging.Log(String.Format("No company found for download file {0} (company '{1}').", transFileName, name))
        Return -1
    End Function

    ''' <summary>
    ''' Brings the downloaded transaction into a policy and returns it. With no policy (clientID
    ''' of 0 or less) a new one is made from the download; a renewal, rewrite or reinstatement of
    ''' an existing policy makes the renewed record; otherwise the existing (or duplicate) policy
    ''' is brought up to date. quoteNew comes back True when an existing record was updated.
    ''' </summary>
    Private Function UpdateInfoFromDownloaded(ByRef quoteNew As Boolean, ByRef clientID As Integer, ByVal status As String) As PolicyHolder
        Dim st As String = If(status, String.Empty)
        If st.StartsWith("dup", StringComparison.OrdinalIgnoreCase) Then st = st.Substring(3)
        If clientID <= 0 Then
            clientID = InsertNew()
            quoteNew = False
        Else
            If String.Equals(st, "Renewal", StringComparison.OrdinalIgnoreCase) AndAlso
               Not String.Equals(status, "dupRenewal", StringComparison.OrdinalIgnoreCase) Then
                clientID = InsertRenewal(clientID)
            End If
            UpdatePolicyFromDownload(clientID)
            quoteNew = True
        End If
        If st.Length > 0 Then
            SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text,
                                      "UPDATE clientInfo SET quoteStatus = @status, dateModified = @now WHERE clientID = @clientID",
                                      New SqlParameter("status", st), New SqlParameter("now", LocalTime()), New SqlParameter("clientID", clientID))
        End If
        DownloadTransactions.lClientID = clientID
        Return LoadPolicyHolder(clientID)
    End Function

    ''' <summary>
    ''' Copies the downloaded policy dates, number, amounts and company onto the policy; empty
    ''' downloaded values leave the policy's value.
    ''' </summary>
    Private Sub UpdatePolicyFromDownload(ByVal clientID As Integer)
        Dim sets As New List(Of String)
        Dim prms As New List(Of SqlParameter)
        For Each col As String In DownloadedPolicyColumns
            Dim v As Object
            Try
                v = datload(col).Value
            Catch ex As IndexOutOfRangeException
                Continue For
            End Try
            If v Is Nothing OrElse IsDBNull(v) OrElse v.ToString.Trim.Length = 0 Then Continue For
            sets.Add(String.Format("[{0}] = @p{1}", col, prms.Count))
            prms.Add(New SqlParameter("p" & prms.Count, v))
        Next
        If sets.Count = 0 Then Exit Sub
        prms.Add(New SqlParameter("clientID", clientID))
        SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text,
                                  "UPDATE clientInfo SET " & String.Join(", ", sets) & " WHERE clientID = @clientID", prms.ToArray)
    End Sub

    ''' <summary>
    ''' Makes the given policy the one the transaction belongs to.
    ''' </summary>
    Private Sub UpdateCurrent(ByVal clientID As Integer)
        DownloadTransactions.lClientID = clientID
    End Sub

    ''' <summary>
    ''' Records on the policy that a downloaded file was added, with the download's summary.
    ''' </summary>
    Private Sub AddDownloadFile(ByVal description As String, ByVal clientID As Integer)
        If clientID <= 0 Then Exit Sub
        MakeDownloadSummary(datload("transID").Value, True, clientID, description)
    End Sub

    ''' <summary>
    ''' A reminder for the agent on the policy: what the download did, with its note.
    ''' </summary>
    Private Sub AddReminder(ByVal description As String, ByVal clientID As Integer)
        If clientID <= 0 Then Exit Sub
        Dim note As String = DataConvert.ToString(datload("clientNote").Value, String.Empty)
        SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text,
            "INSERT INTO Reminders (AgentID, ClientID, CompanyID, postDate, remDate, impDate, remind, category, Memo) " &
            "VALUES (@AgentID, @ClientID, @CompanyID, @postDate, @remDate, @impDate, 1, @category, @Memo)",
            New SqlParameter("AgentID", If(currentLogin IsNot Nothing, currentLogin.RecordID, -1)),
            New SqlParameter("ClientID", clientID),
            New SqlParameter("CompanyID", DataConvert.ToInt32(datload("companyID").Value, -1)),
            New SqlParameter("postDate", DataConvert.ToDateTime(datload("policyEffDate").Value, LocalTime().Date)),
            New SqlParameter("remDate", LocalTime()),
            New SqlParameter("impDate", LocalTime()),
            New SqlParameter("category", "Download"),
            New SqlParameter("Memo", description & If(note.Trim.Length > 0, vbCrLf & note, String.Empty)))
    End Sub

    ''' <summary>
    ''' An HTML page listing the downloaded transaction's values. With save it is stored as the
    ''' policy's download summary; otherwise it is shown in the browser.
    ''' </summary>
    Public Function MakeDownloadSummary(ByVal transID As Object, ByVal save As Boolean, ByVal clientID As Long, ByVal description As String) As String
        Dim html As New StringBuilder
        html.Append("<html><head><title>Download Summary</title></head><body style=""font-family:Arial;font-size:10pt"">")
        html.AppendFormat("<h3>Download Summary{0}</h3>", If(String.IsNullOrEmpty(description), String.Empty, " - " & Net.WebUtility.HtmlEncode(description)))
        html.Append("<table border=""1"" cellspacing=""0"" cellpadding=""3"">")
        Dim sql As String = EncryptionPreQuery() & "SELECT " & DecryptedTableSelection("tempInfo", "*", "") & " FROM tempInfo WITH (NOLOCK) WHERE transID = @transID;" & EncryptionPostQuery()
        Using rdr As SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, sql, New SqlParameter("transID", transID))
            If rdr.Read Then
                For i As Integer = 0 To rdr.FieldCount - 1
                    Dim name As String = rdr.GetName(i)
                    If name.EndsWith("_enc", StringComparison.OrdinalIgnoreCase) OrElse name.EndsWith("index", StringComparison.OrdinalIgnoreCase) Then Continue For
                    Dim v As Object = rdr.GetValue(i)
                    If IsDBNull(v) OrElse v.ToString.Trim.Length = 0 Then Continue For
                    html.AppendFormat("<tr><td><b>{0}</b></td><td>{1}</td></tr>", Net.WebUtility.HtmlEncode(name), Net.WebUtility.HtmlEncode(v.ToString.Trim).Replace(vbCrLf, "<br />").Replace(vbLf, "<br />"))
                Next
            End If
        End Using
        html.Append("</table></body></html>")
        Dim result As String = html.ToString

        If save Then
            If clientID > 0 Then
                If dbConn1.State <> ConnectionState.Open Then
                    dbConn1.ConnectionString = Setup.ServerConfig.ConnectionString
                    dbConn1.Open()
                End If
                If dbCmd1 Is Nothing Then dbCmd1 = dbConn1.CreateCommand
                SaveSummaryData(CInt(clientID), result, -1)
            End If
        Else
            Dim page As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "out.htm")
            IO.File.WriteAllText(page, result)
            OpenWebPage(page)
        End If
        Return result
    End Function

    ''' <summary>
    ''' A value written as a SQL literal for the INSERT built from the download: NULL, a number,
    ''' a quoted date, or quoted text with its quotes doubled.
    ''' </summary>
    Private Function GetSQLStringValue(ByVal value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return "NULL"
        If TypeOf value Is Boolean Then Return If(CBool(value), "1", "0")
        If TypeOf value Is Date Then Return "'" & CDate(value).ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "'"
        If TypeOf value Is Byte OrElse TypeOf value Is Short OrElse TypeOf value Is Integer OrElse TypeOf value Is Long OrElse
           TypeOf value Is Single OrElse TypeOf value Is Double OrElse TypeOf value Is Decimal Then
            Return Convert.ToString(value, Globalization.CultureInfo.InvariantCulture)
        End If
        Return "'" & value.ToString.Replace("'", "''") & "'"
    End Function

    ''' <summary>
    ''' Reloads the list of downloaded transactions not yet uploaded, dated between the two dates.
    ''' </summary>
    Public Sub RefreshView()
        Dim dt As New DataTable
        Dim sql As String = "SELECT transID AS TransactionID, * FROM tempInfo WITH (NOLOCK) " &
                            "WHERE (Uploaded IS NULL OR Uploaded = 0) AND policyEffDate >= @start AND policyEffDate < @end ORDER BY transID"
        Using rdr As SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, sql,
                                                            New SqlParameter("start", dtStart.Value.Date),
                                                            New SqlParameter("end", dtEnd.Value.Date.AddDays(1)))
            dt.Load(rdr)
        End Using
        If Not dt.Columns.Contains("Import") Then dt.Columns.Add("Import", GetType(Boolean)).DefaultValue = False
        If Not dt.Columns.Contains("Transaction") Then dt.Columns.Add("Transaction", GetType(String))
        If Not dt.Columns.Contains("Notes") Then dt.Columns.Add("Notes", GetType(String))
        If Not dt.Columns.Contains("ClientID") Then dt.Columns.Add("ClientID", GetType(Integer))
        For Each r As DataRow In dt.Rows
            r("Import") = False
            If dt.Columns.Contains("transCode") Then r("Transaction") = r("transCode")
            Dim note As String = If(dt.Columns.Contains("clientNote"), DataConvert.ToString(r("clientNote"), String.Empty), String.Empty)
            r("Notes") = If(note.Trim.Length > 0, "Notes", String.Empty)
        Next
        rgvTransactions.DataSource = dt
        lblMsg.Text = String.Format("{0} transaction(s)", dt.Rows.Count)
    End Sub

    ''' <summary>
    ''' Reading AL3 files needs the ACORD AL3 data dictionary (the layout of each group's fields),
    ''' which is not part of this program's files; without it no transaction can be read.
    ''' </summary>
    Private Sub readAL3(ByVal fileName As String)
        Throw New InvalidOperationException(String.Format("The AL3 data dictionary needed to read '{0}' is not installed.", IO.Path.GetFileName(fileName)))
    End Sub

End Class

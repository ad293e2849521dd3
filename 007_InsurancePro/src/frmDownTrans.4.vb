' Processes one downloaded transaction at a time. It loads the row from tempInfo into datload and
' routes it by its transaction code to add a new client, endorsement, memo, renewal, reinstatement
' or cancellation. The lookup helpers findRenewalMatch and CheckForDuplicateRecords query
' clientInfo with the parameter set from ClientMatchParameters, after normalizing the policy
' number. The form-level data controls are shared state: datload holds the current tempInfo row,
' while datIP and datAdoNet are repointed for writes and reloads. AddAsMemo, AddHomeOwnerFields
' and InsertNew therefore assume datload is already positioned on the transaction. countDone
' counts each handled code.
Imports System.Data.SqlClient
Imports SqlHelper
Imports InsurancePro.IPDataControls
Imports Newtonsoft.Json

Partial Friend Class frmDownTrans
    Inherits System.Windows.Forms.Form

    Private Function ClientMatchParameters(ByVal clientName As String, ByVal CompId As Integer, ByVal PolType As String, ByVal policyNum As String, ByVal PolEffDate As String, ByVal PolExpDate As String) As SqlParameter()
        Dim params As New List(Of SqlParameter)
        params.Add(New SqlParameter("@applicantName", If(clientName, String.Empty)))
        params.Add(New SqlParameter("@policyType", If(PolType, String.Empty)))
        params.Add(New SqlParameter("@policyEffDate", If(PolEffDate, String.Empty)))
        params.Add(New SqlParameter("@policyExpDate", If(PolExpDate, String.Empty)))
        params.Add(New SqlParameter("@companyID", CompId))
        params.Add(New SqlParameter("@policyNum", If(policyNum, String.Empty)))
        Return params.ToArray()
    End Function

    ''' <summary>
    ''' Returns the clientID of the newest non-deleted clientInfo row for the same applicant and
    ''' policy type that expired on or before the new effective date. It tries a policy-number match
    ''' first, then any policy; it returns -1 when nothing matches or anything throws.
    ''' </summary>
    Private Function findRenewalMatch(ByVal clientName As String, ByVal CompId As Integer, ByVal PolType As String, ByVal PolicyNo As String, ByVal PolEffDate As String) As Integer
        Dim cid As Integer = -1
        Try
            ' Reformats the date as short-date text in the current culture; an unparseable date
            ' throws here and ends in the -1 catch.
            PolEffDate = CDate(PolEffDate).ToShortDateString()
            Dim sSQL As New Text.StringBuilder()
            sSQL.Append("SELECT clientID FROM clientInfo WITH (nolock) WHERE  (clientinfo.deleted = 0 or clientinfo.Deleted is Null) and applicantName = @applicantName AND policyType = @policyType and policyExpDate <= @policyEffDate")
            If CompId > 0 Then sSQL.Append(" and CompanyID = @companyID")
            ' Splitting on "-" with empty entries removed and rejoining with single hyphens
            ' collapses and trims hyphens, e.g. "AB--12-" becomes "AB-12".
            Dim policy() As String = PolicyNo.Split(New String() {"-"}, StringSplitOptions.RemoveEmptyEntries)
            Dim sb As New Text.StringBuilder
            For i As Int16 = 0 To policy.Length - 1
                sb.Append(policy(i) & "-")
            Next
            ' Drops the trailing hyphen; if the policy number had no non-empty parts the builder
            ' is empty, this call throws, and the function returns -1.
            sb.Remove(sb.Length - 1, 1)
            Dim found As Boolean = False
            ' The wildcards on both sides match any stored policy number that contains the
            ' normalized one; only the first row, the latest effective date, is read.
            Using datpi As SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, sSQL.ToString & " and  policyNum like '%' + @policyNum + '%' order by policyEffDate desc", ClientMatchParameters(clientName, CompId, PolType, sb.ToString, PolEffDate, Nothing))
                If datpi.Read() Then
                    cid = datpi("clientID")
                    found = True
                End If
            End Using
            ' The fallback query drops the policy-number condition, so any earlier policy of the
            ' same applicant and type can match.
            If Not found Then
                Using datpi As SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, sSQL.ToString & " order by policyEffDate desc", ClientMatchParameters(clientName, CompId, PolType, sb.ToString, PolEffDate, Nothing))
                    If datpi.Read() Then
                        cid = datpi("clientID")
                    End If
                End Using
            End If
            Return cid
        Catch ex As Exception
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Returns the clientID of a non-deleted row with the same applicant, policy type, effective
    ''' and expiration dates and a containing policy number, or -1 when none exists or the query
    ''' fails.
    ''' </summary>
    Private Function CheckForDuplicateRecords(ByVal clientName As String, ByVal CompId As Integer, ByVal PolType As String, ByVal PolicyNo As String, ByVal PolEffDate As String, ByVal PolExpDate As String) As Integer
        Dim cid As Integer = -1
        Try
            Dim sSQL As New Text.StringBuilder()
            ' Pairing <= and >= against the same parameter pins each date to exact equality.
            sSQL.Append("SELECT clientID FROM clientInfo WITH (nolock) WHERE (clientinfo.deleted = 0 or clientinfo.Deleted is Null) and applicantName = @applicantName AND policyType = @policyType and policyEffDate <= @policyEffDate and policyEffDate >= @policyEffDate " & " and policyExpDate >= @policyExpDate " & " and policyExpDate <= @policyExpDate")
            If CompId > 0 Then sSQL.Append(" and CompanyID = @companyID")
            Dim policy() As String = PolicyNo.Split(New String() {"-"}, StringSplitOptions.RemoveEmptyEntries)
            Dim sb As New Text.StringBuilder
            For i As Int16 = 0 To policy.Length - 1
                sb.Append(policy(i) & "-")
            Next
            sb.Remove(sb.Length - 1, 1)
            Using datpi As SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, sSQL.ToString & " and  policyNum like '%' + @policyNum + '%' order by policyEffDate desc", ClientMatchParameters(clientName, CompId, PolType, sb.ToString, PolEffDate, PolExpDate))
                If datpi.Read() Then
                    cid = datpi("clientID")
                End If
            End Using
            Return cid
        Catch ex As Exception
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Returns the trimmed quoteStatus of a non-deleted client, or an empty string when no row
    ''' exists or the column is null; unlike the match helpers it has no catch, so database errors
    ''' reach the caller.
    ''' </summary>
    Private Function FindQuoteStatus(ByVal clientid As Integer) As String
        Dim result As String = String.Empty
        Using datpi As SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "SELECT quoteStatus from clientinfo WITH (NOLOCK) WHERE (deleted = 0 or deleted is null) and clientid = @clientid", New SqlParameter("clientid", clientid))
            If datpi.HasRows Then
                datpi.Read()
                result = datpi("quoteStatus").ToString.Trim()
            End If
        End Using
        Return result
    End Function
    ''' <summary>
    ''' Closing the memo panel only hides it; nothing is saved here.
    ''' </summary>
    Private Sub lblSaveMemo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblSaveMemo.Click
        fraMemo.Visible = False
    End Sub

    ''' <summary>
    ''' Loads the tempInfo row for lTransID and acts on its transaction code; a missing row ends
    ''' silently. Codes with empty branches and unlisted codes change nothing and are not counted in
    ''' countDone.
    ''' </summary>
    Private Sub ProcessTransaction(ByRef lTransID As Integer, ByRef lClientID As Integer, ByRef cur As Integer)
        ' The pre and post queries wrap the select so DecryptedTableSelection can return decrypted
        ' tempInfo columns; transID is an Integer, so only digits are concatenated.
        datload.RecordSource = EncryptionPreQuery() & "SELECT " & DecryptedTableSelection("tempInfo", "*", "") & " FROM tempInfo WHERE transID = " & lTransID & ";" & EncryptionPostQuery()
        datload.Refresh()
        If datload.EOF = True Then Exit Sub
        Select Case datload("transCode").Value.ToString 'get the type of transaction
            Case "MEM"
            Case "CLI"
            Case "NBS" 'Add new client
                AddAsNewClient(lClientID)
                countDone = countDone + 1
            Case "APV"
            Case "ARR", "NRA", "PAB", "PNQ", "POL" ' Do nothing.
            Case "BDC", "BND", "BRQ", "BRS", "COM", "CON", "CSQ", "DBR", "DBS", "DIV", "DSP", "ERR", "LNT", "RNR", "RRQ", "RWX" ' Do nothing.
            Case "ACR" 'ACORD form.
            Case "NBQ"
            Case "PCH" 'Add endorsement
                AddEndorsement(lClientID)
                countDone = countDone + 1
            Case "PCQ" 'If type is New Business qoute then do nothing
            Case "PMT" 'If type is Payment then do nothing
            Case "PRT" 'Else type is memo. So do actual memo
                ' PRT goes through the DownloadTransactions AddAsMemo rather than this form's, so
                ' that module's client ID must be set before the call.
                DownloadTransactions.lClientID = lClientID
                DownloadTransactions.AddAsMemo(datIP, datload)
                countDone = countDone + 1
            Case "REI" 'Add reinstatement as renewal client
                AddAsRenewClient(lClientID, True, "Reinstate")
                countDone = countDone + 1
            Case "REV"
            Case "REW" 'Add rewrite as renewal client
                AddAsRenewClient(lClientID, False, "Rewrite")
                countDone = countDone + 1
            Case "RIX" 'Add new client
                AddAsNewClient(lClientID)
                countDone = countDone + 1
            Case "RWL" 'Add renewal as a renewal client
                AddAsRenewClient(lClientID, False, "Renewal")
                countDone = countDone + 1
            Case "RWR"
            Case "RWQ"
            Case "SYN" 'Add as renewal client using Quote Status value
                ' An empty quote status, from a missing row or a blank value, sends the
                ' transaction down the new-client path; otherwise the status text is passed as the
                ' renewal label.
                Dim cQuoteStats As String = FindQuoteStatus(lClientID)
                If cQuoteStats = String.Empty Then
                    AddAsNewClient(lClientID)
                Else
                    AddAsRenewClient(lClientID, False, cQuoteStats)
                End If
                countDone = countDone + 1
            Case "SYR" 'Add as renewal client using Quote Status value
                Dim cQuoteStats As String = FindQuoteStatus(lClientID)
                If cQuoteStats = String.Empty Then
                    AddAsNewClient(lClientID)
                Else
                    AddAsRenewClient(lClientID, False, cQuoteStats)
                End If
                countDone = countDone + 1
            Case "XLC" 'Add cancellation for client
                ' Here the count is raised before AddCancel runs, so it is already incremented if
                ' AddCancel throws.
                countDone = countDone + 1
                AddCancel(lClientID)
            Case "XLN"
        End Select

    End Sub

    ''' <summary>
    ''' Adds a Reminders row from the current datload transaction, then marks the transaction
    ''' complete; the download summary is built only for a positive client ID.
    ''' </summary>
    Private Sub AddAsMemo(ByVal lClientID As Long)
        Dim x As String
        If lClientID > 0 Then
            x = MakeDownloadSummary(datload("transID").Value, True, lClientID, "")
        End If
        ' Repointing datIP at the Reminders table replaces whatever record set it held before.
        datIP.RecordSource = "Reminders"
        datIP.Refresh2()
        datIP.RecordSet.AddNew()
        datIP.RecordSet("clientID").Value = lClientID
        datIP.RecordSet("agentID").Value = currentLogin.RecordID
        datIP.RecordSet("companyID").Value = datload("companyID").Value
        datIP.RecordSet("postDate").Value = datload("policyEffDate").Value
        ' The reminder and import dates both take the current local time, and remind is set to 1.
        datIP.RecordSet("remDate").Value = LocalTime()
        datIP.RecordSet("impDate").Value = LocalTime()
        datIP.RecordSet("remind").Value = 1
        datIP.RecordSet("Memo").Value = datload("clientNote").Value
        datIP.RecordSet.Update()
        DownloadTransactions.TransactionComplete(datload)
    End Sub

    ''' <summary>
    ''' Creates or updates the homeCoverage row for the client. Only nonzero or non-empty downloaded
    ''' values overwrite it, so existing coverage is kept wherever the download has zero or blank.
    ''' </summary>
    Private Sub AddHomeOwnerFields(ByRef lClientID As Integer)
        datIP.RecordSource = "SELECT * FROM homeCoverage WITH (nolock) WHERE clientID = " & lClientID
        datIP.Refresh2()
        ' EOF means the client has no coverage row yet, so a new one keyed by the client ID is
        ' added.
        If datIP.RecordSet.EOF = True Then 'Create new record
            datIP.RecordSet.AddNew()
            datIP.RecordSet("clientID") = lClientID
        End If
        If datload("dwelling").Value <> 0 Then
            datIP.RecordSet("dwelling") = datload("dwelling").Value
        End If
        If datload("otherstruc").Value <> 0 Then
            datIP.RecordSet("otherstruc") = datload("otherstruc").Value
        End If
        If datload("prop").Value <> 0 Then
            datIP.RecordSet("prop") = datload("prop").Value
        End If
        If datload("AddLiv").Value <> 0 Then
            datIP.RecordSet("AddLiv") = datload("AddLiv").Value
        End If
        If datload("loss").Value <> 0 Then
            datIP.RecordSet("loss") = datload("loss").Value
        End If
        If datload("liab").Value <> 0 Then
            datIP.RecordSet("liab") = datload("liab").Value
        End If
        If datload("med").Value <> 0 Then
            datIP.RecordSet("med") = datload("med").Value
        End If
        ' If send to a string field, need to be sure that it is not a null object otherwise an error occur
        If datload("Ded").Value <> 0 Then
            ' IIf evaluates both branches; a value whose text is empty is stored as 0 instead of
            ' being passed through.
            datIP.RecordSet("Ded") = IIf(String.IsNullOrEmpty(datload("Ded").Value.ToString), 0, datload("Ded").Value)
        End If
        ' Text fields are tested against an empty string rather than zero.
        If datload("HoForm").Value <> String.Empty Then
            datIP.RecordSet("HoForm") = datload("HoForm").Value
        End If

        If datload("Const").Value <> String.Empty Then
            datIP.RecordSet("Const") = datload("Const").Value
        End If
        If datload("yrBuilt").Value <> String.Empty Then
            datIP.RecordSet("yrBuilt") = datload("yrBuilt").Value
        End If
        If datload("sqft").Value <> String.Empty Then
            datIP.RecordSet("sqft") = datload("sqft").Value
        End If
        ' A single Update saves either the newly added row or the edited existing one.
        datIP.RecordSet.Update()
    End Sub

    ''' <summary>
    ''' Builds an INSERT into clientInfo from the current datload columns, runs it, then reloads the
    ''' new row into datAdoNet and returns its identity value.
    ''' </summary>
    Private Function InsertNew() As Integer

        Dim IsSecond As Boolean = False
        Dim sColumns As New System.Text.StringBuilder
        Dim sValues As New System.Text.StringBuilder
        Dim dbFields As New List(Of String)
        Dim rowid As Integer

        For i As Integer = 0 To datload.FieldCount - 1
            Dim fieldName As String = datload(i).Name
            Dim fieldValue As Object = datload(i).Value
            Dim fieldAction As EncryptionAction = FieldEncryptionAction("tempInfo", fieldName)

            ' When the fieldName is in the exclusion list or the value is not existing then skip the record
            If Not dbFields.Contains(fieldName) AndAlso _
                    ShouldInsertFieldValue(fieldName) AndAlso _
                        fieldAction <> EncryptionAction.Ignore AndAlso _
                            fieldName <> String.Empty AndAlso _
                                fieldValue.ToString <> String.Empty Then

                dbFields.Add(fieldName)
                ' IsSecond adds a comma before every column after the first, and encrypted fields
                ' target the column name with "_enc" appended.
                sColumns.Append(IIf(IsSecond, ",", String.Empty) & " [" & fieldName & IIf(fieldAction = EncryptionAction.Encrypt, "_enc", "") & "]")

                ' PRIORMARKETINDEX is always written as 0, whatever was downloaded.
                If fieldName.ToUpper <> "PRIORMARKETINDEX" Then
                    fieldValue = GetSQLStringValue(fieldValue)
                    sValues.Append(IIf(IsSecond, ",", String.Empty) & IIf(fieldAction = EncryptionAction.Encrypt, FieldValueEncryptor(fieldValue, False), fieldValue))
                Else
                    sValues.Append(IIf(IsSecond, ",", String.Empty) & GetSQLStringValue(0))
                End If

                IsSecond = True
            End If

        Next

        ' insert the new record and fetch the record id
        dbCmd1.CommandText = EncryptionPreQuery() & "INSERT INTO clientInfo (" & sColumns.ToString & ") VALUES (" & sValues.ToString & ") SELECT @@IDENTITY;" & EncryptionPostQuery()
        ' @@IDENTITY after the INSERT returns the new clientID, which is converted with CInt.
        rowid = CInt(dbCmd1.ExecuteScalar())

        ' load the inserted record
        datAdoNet.RecordSource = EncryptionPreQuery() & "SELECT " & DecryptedTableSelection("clientInfo", "*", "") & " FROM clientInfo WITH (nolock) WHERE clientID = " & rowid & ";" & EncryptionPostQuery()
        datAdoNet.Refresh2()

        Return rowid

    End Function

    ''' <summary>
    ''' Loads the existing policy holder and builds a renewed copy with RenewPolicy. It saves the
    ''' copy, makes its RecordID current and returns that ID; the ID is read only after SaveObject.
    ''' </summary>
    Public Function InsertRenewal(ByVal lClientid As Integer) As Integer
        Dim insertFields As New Dictionary(Of String, String)
        Dim origPolicy As PolicyHolder = LoadPolicyHolder(lClientid)
        Dim newPolicy As PolicyHolder = RenewPolicy(origPolicy)
        Dim dbPersist As New ObjectSqlDbPersistence(newPolicy, CurrentIPSystem())
        dbPersist.SaveObject()
        UpdateCurrent(newPolicy.RecordID)
        Return newPolicy.RecordID
    End Function


End Class

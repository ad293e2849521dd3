' Turns one filter row (a field label, a comparison, a value format and a value) into a
' parenthesised SQL WHERE fragment that starts with its own AND/OR joiner, and opens the email
' form ready to compose. Plain client columns are named directly and then completed by
' ProcessConditionAndValue. Agent, age and birth-date criteria open an IN subquery, and a second
' Select Case closes it. Home coverage fields and any unlisted label are resolved at once: a query
' through the form's datLoad control returns the matching client IDs, which are listed as
' literals, and the branch returns early. Because each fragment begins with its joiner, fragments
' from several rows can be concatenated in order.
Imports System.Net.Mail
Imports System.Text
Imports Microsoft.ApplicationBlocks.Data
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.Win32
Imports System.Data.OleDb

Partial Friend Class frmSelClients
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns AndOr followed by the condition wrapped in " ( ... ) ". It returns an empty string
    ''' when both field and value are blank, or when an unlisted field matches no policyCov row.
    ''' AndOr is prepended exactly as given, with no spacing of its own.
    ''' </summary>
    Private Function ProcessQuery(ByVal AndOr As String _
                                  , ByVal sField As String _
                                  , ByVal sFormat As String _
                                  , ByVal sCond As String _
                                  , ByVal sValue As String) As String
        ' Only a row with both parts blank is skipped. A blank field with a value falls through to
        ' Case Else and looks up a coverage whose name is the empty string.
        If String.IsNullOrEmpty(sField) AndAlso String.IsNullOrEmpty(sValue) Then
            Return String.Empty
        End If
        Dim str As StringBuilder = New StringBuilder(String.Empty)
        ' bHome records whether any looked-up row has opened the ID list. bFirst holds back the "
        ' OR " separator until after the first ID.
        Dim bHome As Boolean = False
        Dim bFirst As Boolean = True
        ' This first Select Case writes only the left-hand side of the comparison. The operator
        ' and value are appended after the Select, unless a branch has already returned.
        Select Case sField
            Case "Policy Type"
                str.Append(" policyType ")
            Case "Address State"
                str.Append(" addressState ")
            Case "Address Zip Code"
                str.Append(" addressZip ")
            Case "Insurance Company or MGA"
                str.Append(" coName ")
            Case "Agent or CSR"
                ' Opens a subquery without its closing parenthesis. The second Select Case below
                ' adds it after the condition and value, so the two Case lists must stay in step.
                str.Append(" clientinfo.agentid in (Select agentid from agentinfo where  agentName ")
            Case "Policy Status"
                str.Append(" quoteStatus ")
            Case "Policy Effective Date"
                str.Append(" policyEffDate ")
            Case "Policy Expiration Date"
                str.Append(" policyExpDate ")
            Case "Policy Sold Date"
                str.Append(" sellDate ")
            Case "Policy Coverage"
                str.Append(" Coverage ")
            Case "Policy Referral Source"
                str.Append(" DnPayType ")
            Case "Policy Premium"
                str.Append(" premium ")
            Case "Poilcy Commission"
                str.Append(" agencyCommission ")
            Case "Agency Fee"
                str.Append(" agencyFee ")
            Case "Down Payment"
                str.Append(" downpayment ")
            Case "Monthly Payment"
                str.Append(" monthlyPayment ")
            Case "CSR Commission"
                str.Append(" agentCommission ")
            Case "Primary Insured's Age"
                ' The @ names are T-SQL table variables. The fragment can only run inside a batch
                ' that declares @AgesTable1 to @AgesTable6 with clientid and the Age/BrthDate
                ' columns used here.
                str.Append("  ClientID in (Select clientid from @AgesTable1 where Age1 ")
            Case "Second Insured's Age"
                str.Append("  ClientID in (Select clientid from @AgesTable2 where Age2 ")
            Case "Third Insured's Age"
                str.Append("  ClientID in (Select clientid from @AgesTable3 where Age3 ")
            Case "Fourth Insured's Age"
                str.Append("  ClientID in (Select clientid from @AgesTable4 where Age4 ")
            Case "Fifth Insured's Age"
                str.Append("  ClientID in (Select clientid from @AgesTable5 where Age5 ")
            Case "Sixth Insured's Age"
                str.Append("  ClientID in (Select clientid from @AgesTable6 where Age6 ")
            Case "Primary Insured's Gender"
                str.Append(" gender1 ")
            Case "Second Insured's Gender"
                str.Append(" gender2 ")
            Case "Third Insured's Gender"
                str.Append(" gender3 ")
            Case "Fourth Insured's Gender"
                str.Append(" gender4 ")
            Case "Fifth Insured's Gender"
                str.Append(" gender5 ")
            Case "Sixth Insured's Gender"
                str.Append(" gender6 ")

            Case "Primary Insured's Marital Status"
                str.Append(" married1 ")
            Case "Second Insured's Marital Status"
                str.Append(" married2 ")
            Case "Third Insured's Marital Status"
                str.Append(" married3 ")
            Case "Fourth Insured's Marital Status"
                str.Append(" married4 ")
            Case "Fifth Insured's Marital Status"
                str.Append(" married5 ")
            Case "Sixth Insured's Marital Status"
                str.Append(" married6 ")
            Case "Primary Insured's Date of Birth"
                str.Append("  ClientID in (Select clientid from @AgesTable1 where BrthDate1 ")
            Case "Second Insured's Date of Birth"
                str.Append("  ClientID in (Select clientid from @AgesTable2 where BrthDate2 ")
            Case "Third Insured's Date of Birth"
                str.Append("  ClientID in (Select clientid from @AgesTable3 where BrthDate3 ")
            Case "Fourth Insured's Date of Birth"
                str.Append("  ClientID in (Select clientid from @AgesTable4 where BrthDate4 ")
            Case "Fifth Insured's Date of Birth"
                str.Append("  ClientID in (Select clientid from @AgesTable5 where BrthDate5 ")
            Case "Sixth Insured's Date of Birth"
                str.Append("  ClientID in (Select clientid from @AgesTable6 where BrthDate6 ")
            Case "Bodily Injury"
                str.Append(" bodily ")
            Case "Property Damage"
                str.Append(" property ")
            Case "Medical"
                str.Append(" medical ")
            Case "Personal Injury Protection"
                str.Append(" pip ")
            Case "Uninsured Bodily Injury"
                str.Append(" unbi ")
            Case "Uninsured Property"
                str.Append(" unpd ")
            Case "Underinsured Bodily Injury"
                str.Append(" uimbi ")
            Case "Underinsured Property"
                str.Append(" uimpd ")
            Case "Home Dwelling Coverage"
                ' No join is emitted for home fields. The condition is evaluated now against
                ' homeCoverage, which replaces whatever RecordSource datLoad held before, and each
                ' matching client ID becomes a literal equality in the fragment.
                datLoad.RecordSource = "SELECT clientID FROM homeCoverage WITH (nolock) WHERE dwelling " & ProcessCond(sCond) _
                                                                                                  & ProcessValue(sFormat, sValue)
                datLoad.Refresh2()
                ' For example, rows with clientID 5 and 9 build " (  clientID = 5  OR  clientID =
                ' 9  ) ". With AndOr "AND", the method returns "AND" & " ( " & that & " ) ".
                While Not datLoad.RecordSet.EOF
                    ' The opening parenthesis is written once, on the first row only, so an empty
                    ' result adds no bracket at all.
                    If Not bHome Then
                        str.Append(" ( ")
                    End If
                    bHome = True
                    If Not bFirst Then
                        str.Append(" OR ")
                    End If
                    str.Append(" clientID = " & datLoad.RecordSet("clientID") & " ")
                    datLoad.RecordSet.MoveNext()
                    bFirst = False
                End While
                If bHome Then
                    str.Append(" ) ")
                End If
                ' Returns even when no row matched. The fragment is then the joiner around empty
                ' parentheses, "AND (  ) " for AndOr "AND", rather than the empty string that Case
                ' Else returns.
                Return AndOr & " ( " & str.ToString & " ) "
            ' Same lookup-and-list pattern as the dwelling branch, applied to the prop column.
            Case "Home Contents Coverage"
                datLoad.RecordSource = "SELECT clientID FROM homeCoverage WITH (nolock) WHERE prop " & ProcessCond(sCond) _
                                                                                                  & ProcessValue(sFormat, sValue)
                datLoad.Refresh2()
                While Not datLoad.RecordSet.EOF
                    If Not bHome Then
                        str.Append(" ( ")
                    End If
                    bHome = True
                    If Not bFirst Then
                        str.Append(" OR ")
                    End If
                    str.Append(" clientID = " & datLoad.RecordSet("clientID") & " ")
                    datLoad.RecordSet.MoveNext()
                    bFirst = False
                End While
                If bHome Then
                    str.Append(" ) ")
                End If
                Return AndOr & " ( " & str.ToString & " ) "
            ' Same pattern on the liab column. Only the column name differs between the home
            ' branches.
            Case "Home Liability Limits"
                datLoad.RecordSource = "SELECT clientID FROM homeCoverage WITH (nolock) WHERE liab " & ProcessCond(sCond) _
                                                                                                  & ProcessValue(sFormat, sValue)
                datLoad.Refresh2()
                While Not datLoad.RecordSet.EOF
                    If Not bHome Then
                        str.Append(" ( ")
                    End If
                    bHome = True
                    If Not bFirst Then
                        str.Append(" OR ")
                    End If
                    str.Append(" clientID = " & datLoad.RecordSet("clientID") & " ")
                    datLoad.RecordSet.MoveNext()
                    bFirst = False
                End While
                If bHome Then
                    str.Append(" ) ")
                End If
                Return AndOr & " ( " & str.ToString & " ) "
            ' Same pattern on yrbuilt. The comparison text still comes from ProcessCond and
            ' ProcessValue, so sFormat decides how the year is written.
            Case "Home Year Built"
                datLoad.RecordSource = "SELECT clientID FROM homeCoverage WITH (nolock) WHERE yrbuilt " & ProcessCond(sCond) _
                                                                                                  & ProcessValue(sFormat, sValue)
                datLoad.Refresh2()
                While Not datLoad.RecordSet.EOF
                    If Not bHome Then
                        str.Append(" ( ")
                    End If
                    bHome = True
                    If Not bFirst Then
                        str.Append(" OR ")
                    End If
                    str.Append(" clientID = " & datLoad.RecordSet("clientID") & " ")
                    datLoad.RecordSet.MoveNext()
                    bFirst = False
                End While
                If bHome Then
                    str.Append(" ) ")
                End If
                Return AndOr & " ( " & str.ToString & " ) "
            ' Same pattern on the sqft column.
            Case "Home Area"
                datLoad.RecordSource = "SELECT clientID FROM homeCoverage WITH (nolock) WHERE sqft " & ProcessCond(sCond) _
                                                                                                  & ProcessValue(sFormat, sValue)
                datLoad.Refresh2()
                While Not datLoad.RecordSet.EOF
                    If Not bHome Then
                        str.Append(" ( ")
                    End If
                    bHome = True
                    If Not bFirst Then
                        str.Append(" OR ")
                    End If
                    str.Append(" clientID = " & datLoad.RecordSet("clientID") & " ")
                    datLoad.RecordSet.MoveNext()
                    bFirst = False
                End While
                If bHome Then
                    str.Append(" ) ")
                End If
                Return AndOr & " ( " & str.ToString & " ) "
            Case Else
                ' Any label not listed above is treated as a coverage name in policyCov. Both the
                ' name and the value pass through fixApostrophe, and the value is always quoted as
                ' text, so sFormat is not used here.
                datLoad.RecordSource = "SELECT clientID FROM policyCov WITH (nolock) WHERE Coverage = '" & _
                                        fixApostrophe(sField) & "' AND Value " & ProcessCond(sCond) & _
                                        " '" & fixApostrophe(sValue) & "'"
                datLoad.Refresh2()
                While Not datLoad.RecordSet.EOF
                    If Not bHome Then
                        str.Append(" ( ")
                    End If
                    bHome = True
                    If Not bFirst Then
                        str.Append(" OR ")
                    End If
                    str.Append(" clientID = " & datLoad.RecordSet("clientID") & " ")
                    datLoad.RecordSet.MoveNext()
                    bFirst = False
                End While
                If bHome Then
                    str.Append(" ) ")
                End If
                ' Unlike the home branches, an empty match list drops the criterion entirely. The
                ' caller gets an empty string, and no joiner is left behind.
                If Not String.IsNullOrEmpty(str.ToString.Trim) Then
                    Return AndOr & " ( " & str.ToString & " ) "
                Else
                    Return String.Empty
                End If
        End Select
        ' Only the plain-column, agent, age and birth-date cases reach this point, because every
        ' home branch and Case Else has already returned.
        str.Append(ProcessConditionAndValue(sCond, sFormat, sValue))
        ' Closes the subqueries opened by the first Select Case. Plain column cases fall through
        ' untouched, since they opened no parenthesis.
        Select Case sField
            Case "Agent or CSR"
                str.Append(")")
            Case "Primary Insured's Age", "Primary Insured's Date of Birth"
                str.Append(")")
            Case "Second Insured's Age", "Second Insured's Date of Birth"
                str.Append(")")
            Case "Third Insured's Age", "Third Insured's Date of Birth"
                str.Append(")")
            Case "Fourth Insured's Age", "Fourth Insured's Date of Birth"
                str.Append(")")
            Case "Fifth Insured's Age", "Fifth Insured's Date of Birth"
                str.Append(")")
            Case "Sixth Insured's Age", "Sixth Insured's Date of Birth"
                str.Append(")")
        End Select
        ' For example, AndOr "OR" with "Agent or CSR" yields "OR ( " & the subquery opening & the
        ' condition and value & ")" & " ) ". That gives one bracket pair for the subquery and one
        ' for the criterion.
        Return AndOr & " ( " & str.ToString & " ) "
    End Function

    ''' <summary>
    ''' Opens the shared frmEmail instance in compose mode with an empty draft that is tied to no
    ''' record.
    ''' </summary>
    Private Sub btnSendEmail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSendEmail.Click
        ' The audit entry is written before the email form opens.
        WriteAlfAudit("frmSelClients", "btnSendEmail click", "Send Email initiated frmSelClient")
        ' The form is shown first, so it is loaded before its fields and handler are used below.
        My.Forms.frmEmail.Show()
        ' RecordID is set to -1 before the compose handler runs, so that handler sees no linked
        ' record.
        My.Forms.frmEmail.RecordID = -1
        ' Calls frmEmail's own compose link handler directly, passing this button's sender and
        ' event args.
        My.Forms.frmEmail.lnkComposeEmail_Click(sender, e)
        ' The recipient, subject, body and attachment list are cleared after the compose handler,
        ' so the draft starts empty whatever that handler or an earlier use of the form left in
        ' them.
        My.Forms.frmEmail.txtToCompose.Text = String.Empty
        My.Forms.frmEmail.txtSubjectCompose.Text = String.Empty
        My.Forms.frmEmail.txtBody.Text = String.Empty
        My.Forms.frmEmail.lstAttachmentsCompose.Items.Clear()
        My.Forms.frmEmail.Show()
    End Sub
End Class

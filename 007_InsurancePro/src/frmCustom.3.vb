' Appends a report section to the HTML output on file number 1, using a list-membership helper and
' a routine that breaks down client record counts within a date range. CheckCountBreakup reads
' three checkboxes and both date pickers, reruns queries through the shared datOther data control,
' and writes one list of name and count lines per checked box. File 1 must already be open for
' output before it is called.
Imports System.Drawing.Printing
Imports PRISATRO.Insurance.Library
Imports System.Data.SqlClient
Imports PRISATRO.IP.Service.BL.Common
Partial Friend Class frmCustom
    Inherits System.Windows.Forms.Form

    '*---------------------------------------------------------------------------------------
    '*
    '* Function : InList() determines if a string is in a listbox list of items.
    '*
    '*---------------------------------------------------------------------------------------
    Private Function InList(ByRef str_Renamed As String, ByRef box As System.Windows.Forms.ListBox) As Boolean
        ' Scans the items in order, returns True at the first item equal to the string, and
        ' returns False when none match or the list is empty.
        Dim i As Short
        For i = 0 To box.Items.Count - 1
            If box.Items(i) = str_Renamed Then
                InList = True
                InList = InList
                Exit Function
            End If
        Next i
        InList = False
        InList = InList
    End Function


    ''' <summary>
    ''' qry is a SQL condition appended to each WHERE clause, and dateType names the date column
    ''' being filtered.
    ''' </summary>
    Private Sub CheckCountBreakup(ByVal qry As String, ByVal dateType As String)
        Dim strField As String
        Dim strFromDate As String
        Dim strToDate As String
        Dim temp As String

        ' Returns before writing anything when no breakdown box is checked, so no empty table is
        ' emitted.
        If chkInPT = False And chkInA = False And chkInC = False Then
            Exit Sub
        End If

        ' Takes the first six characters of qry, including the leading space; for example, "
        ' agentID = 5" gives " agent", which selects clientInfo.agentID.
        temp = Strings.Left(qry, 6)
        Select Case temp
            Case " agent"
                strField = "clientInfo.agentID"
            Case " compa"
                strField = "clientInfo.companyID"
            Case " polic"
                strField = "clientInfo.policyType"
        End Select

        ' The range runs from midnight on the start date to 23:59:00 on the end date.
        strFromDate = Me.txtStartDate.Value & " 00:00:00"
        strToDate = Me.txtEndDate.Value & " 23:59:00"

        ' Lays out a two-column table: a blank 10% indent column and a 90% column that holds the
        ' lists.
        PrintLine(1, "<table width = ""100%"">")
        PrintLine(1, "<tr><td width=""10%""> </td>")
        PrintLine(1, "<td  width=""90%""> ")

        If chkInPT Then
            ' Uses qry unqualified, and counts only rows whose deleted column equals 0.
            Me.datOther.RecordSource = "Select policyType as Name, count(clientInfo.clientID) as cnt FROM clientInfo WITH (nolock) WHERE deleted = 0 and " & dateType & ">= '" & strFromDate & "' and " & dateType & " <= '" & strToDate & "'  and " & qry & "  GROUP BY policyType ORDER BY policyType;"
            Me.datOther.Refresh2()

            PrintLine(1, "<i>Following lists the break up of total policies by Policy Type:</i><br>")
            ' Refresh2 reruns the query first, so the loop prints one line per group until the
            ' recordset reaches EOF.
            Do Until Me.datOther.RecordSet.EOF = True
                PrintLine(1, Me.datOther.RecordSet("name").Value & ": " & Me.datOther.RecordSet("cnt").Value & "<br>")
                Me.datOther.RecordSet.MoveNext()
            Loop
        End If

        If chkInC Then
            ' Trims qry and prefixes it with "clientInfo.", so qry must begin with a clientInfo
            ' column. The right joins keep clients that have no matching company or agent, and
            ' rows with a null deleted value are counted too.
            Me.datOther.RecordSource = "Select coName as Name, count(clientInfo.clientID) as cnt from  dbo.companyInfo WITH (nolock) RIGHT JOIN (dbo.agentInfo WITH (nolock) RIGHT JOIN dbo.clientInfo WITH (nolock) ON agentInfo.agentID = clientInfo.agentID) ON companyInfo.companyID = clientInfo.companyID WHERE (clientinfo.deleted = 0 or clientinfo.Deleted is Null) and " & dateType & ">= '" & strFromDate & "' and " & dateType & " <= '" & strToDate & "'  and clientInfo." & Trim(qry) & " GROUP BY coName ORDER BY coName;"
            Me.datOther.Refresh2()

            PrintLine(1, "<i>Following lists the break up of total policies by Company:</i><br>")
            Do Until Me.datOther.RecordSet.EOF = True
                PrintLine(1, Me.datOther.RecordSet("name").Value & ": " & Me.datOther.RecordSet("cnt").Value & "<br>")
                Me.datOther.RecordSet.MoveNext()
            Loop
        End If
        If chkInA Then
            Me.datOther.RecordSource = "Select agentName as Name, count(clientInfo.clientID) as cnt from  dbo.companyInfo WITH (nolock) RIGHT JOIN (dbo.agentInfo WITH (nolock) RIGHT JOIN dbo.clientInfo WITH (nolock) ON agentInfo.agentID = clientInfo.agentID) ON companyInfo.companyID = clientInfo.companyID WHERE(clientinfo.deleted = 0 or clientinfo.Deleted is Null) and " & dateType & ">= '" & strFromDate & "' and " & dateType & " <= '" & strToDate & "'  and clientInfo." & Trim(qry) & "  GROUP BY agentName ORDER BY agentName;"
            Me.datOther.Refresh2()

            PrintLine(1, "<i>Following lists the break up of total policies by Agent:</i><br>")
            Do Until Me.datOther.RecordSet.EOF = True
                PrintLine(1, Me.datOther.RecordSet("name").Value & ": " & Me.datOther.RecordSet("cnt").Value & "<br>")
                Me.datOther.RecordSet.MoveNext()
            Loop
        End If

        ' Closes the table whether or not any group lines were written.
        PrintLine(1, "</td>")
        PrintLine(1, "</tr>")
        PrintLine(1, "</table>")
    End Sub

End Class

' Builds an income and expense statement as a complete HTML page. The argument constructor copies
' the dates, location name and two arrays of line items into new lists, then renders ReportHTML
' straight away. The parameterless constructor renders nothing. GenerateReportHTML writes a
' header, one row per income item plus a fee row when the fee is positive, one row per expense
' item, the section totals and the net income. Item types are HTML-encoded for display, and
' ScriptArgument escapes them for a single-quoted script argument inside an onclick attribute.
Imports System.Net
Imports System.Text

Public Class IncomeExpenseReportResult
    Public Status As String
    Public StartDate As Date
    Public EndDate As Date
    Public LocationName As String = String.Empty
    Public IncomeList As New List(Of IncomeExpenseReportLineItem)
    Public ExpenseList As New List(Of IncomeExpenseReportLineItem)
    Public ReportHTML As String

    ''' <summary>
    ''' Leaves the dates at their defaults and the lists and ReportHTML empty. GenerateReportHTML is
    ''' private and is not called here, so items added to the lists later never reach ReportHTML.
    ''' </summary>
    Public Sub New()
        Me.Status = "SUCCESS"
        Me.LocationName = String.Empty
        IncomeList = New List(Of IncomeExpenseReportLineItem)
        ExpenseList = New List(Of IncomeExpenseReportLineItem)
        Me.ReportHTML = String.Empty
    End Sub
    ''' <summary>
    ''' Copies both arrays into new lists, so replacing elements of the caller's arrays later
    ''' doesn't change the lists. AddRange throws if either array is Nothing, while an empty array
    ''' gives a section with no rows and a zero total.
    ''' </summary>
    Public Sub New(ByVal _StartDate As Date, ByVal _EndDate As Date, ByVal _LocationName As String, ByVal _IncomeList As IncomeExpenseReportLineItem(), ByVal _ExpenseList As IncomeExpenseReportLineItem())
        Me.Status = "SUCCESS"
        Me.StartDate = _StartDate
        Me.EndDate = _EndDate
        Me.LocationName = _LocationName
        IncomeList = New List(Of IncomeExpenseReportLineItem)
        Me.IncomeList.AddRange(_IncomeList)
        ExpenseList = New List(Of IncomeExpenseReportLineItem)
        Me.ExpenseList.AddRange(_ExpenseList)

        ' Runs last because it reads StartDate, EndDate, LocationName and both lists. ReportHTML
        ' is not rebuilt if those fields change later.
        GenerateReportHTML()
    End Sub

    ''' <summary>
    ''' Builds the whole page in one StringBuilder and stores it in ReportHTML: a date header, the
    ''' income section, the expense section, then the net line. The embedded highlight script skips
    ''' cells whose id is "ignore". That is why spacer, fee and total cells carry that id and item
    ''' cells do not.
    ''' </summary>
    Private Sub GenerateReportHTML()
        Dim s As New StringBuilder

        s.AppendLine("<html>")
        s.AppendLine("<head>")
        s.AppendLine("<style fprolloverstyle>")
        s.AppendLine("a  {text-decoration:none; color:black}")
        s.AppendLine("</style>")
        s.AppendLine("<script language=""JavaScript1.2"">")
        s.AppendLine()
        s.AppendLine("//Highlight Table Cells Script-- By Dynamic Drive")
        s.AppendLine("//For full source code and more DHTML scripts, visit http://www.dynamicdrive.com")
        s.AppendLine("//This credit MUST stay intact for use")
        s.AppendLine()
        s.AppendLine("var ns6=document.getElementById&&!document.all")
        s.AppendLine("var ie=document.all")
        s.AppendLine()
        s.AppendLine("function changeto(e,highlightcolor){")
        s.AppendLine("source=ie? event.srcElement : e.target")
        s.AppendLine("if (source.tagName==""TR""||source.tagName==""TABLE"")")
        s.AppendLine("return")
        s.AppendLine("while(source.tagName!=""TD""&&source.tagName!=""HTML"")")
        s.AppendLine("source=ns6? source.parentNode : source.parentElement")
        s.AppendLine("if (source.style.backgroundColor!=highlightcolor&&source.id!=""ignore"")")
        s.AppendLine("source.style.backgroundColor=highlightcolor")
        s.AppendLine("}")
        s.AppendLine()
        s.AppendLine("function contains_ns6(master, slave) { //check if slave is contained by master")
        s.AppendLine("while (slave.parentNode)")
        s.AppendLine("if ((slave = slave.parentNode) == master)")
        s.AppendLine("return true;")
        s.AppendLine("return false;")
        s.AppendLine("}")
        s.AppendLine()
        s.AppendLine("function changeback(e,originalcolor){")
        s.AppendLine("if")
        s.AppendLine("(ie&&(event.fromElement.contains(event.toElement)||source.contains(event.toElement)||source.id==""ignore"")||source.tagName==""TR""||source.tagName==""Table"")")
        s.AppendLine("return")
        s.AppendLine("else if (ns6&&(contains_ns6(source, e.relatedTarget)||source.id==""ignore""))")
        s.AppendLine("return")
        s.AppendLine("if (ie&&event.toElement!=source||ns6&&e.relatedTarget!=source)")
        s.AppendLine("source.style.backgroundColor=originalcolor")
        s.AppendLine("}")
        s.AppendLine()
        s.AppendLine("</script>")
        ' The item links call this VBScript routine. It opens a fixed local text file for writing
        ' (mode 2, created if missing) and overwrites it with the clicked item's tag, which is
        ' Inc- or Exp- followed by the type.
        s.AppendLine("<script language=vbscript>")
        s.AppendLine("sub writeFile (str)")
        s.AppendLine("  Set objFSO = CreateObject(""Scripting.FileSystemObject"") ")
        s.AppendLine("  Set objTextFile = objFSO.OpenTextFile(""c:\sel.txt"", 2, True)")
        s.AppendLine("  objTextFile.WriteLine(str)")
        s.AppendLine("  objTextFile.Close")
        s.AppendLine("end sub")
        s.AppendLine("</script>")
        s.AppendLine("</head>")
        s.AppendLine("<body>")
        s.AppendLine("<table width=""100%"">")
        s.AppendLine("<tr>")
        s.AppendLine("<td width=""100%"" colspan=""4"">")
        ' Today's date and both report dates use the current culture's short date format.
        s.AppendLine("<p align=""right""><font face=""Arial"" size=""2"">Today's Date: " & Today.ToShortDateString & "</p>")
        s.AppendLine("</td>")
        s.AppendLine("</tr>")
        s.AppendLine("<td width=""100%""  colspan=""4"">")
        s.AppendLine("<p align=""Center""><b><font face=""Arial"" size=""5"" color=""#3A6EA5"">Income and Expense Report</font></p></b>")
        s.AppendLine("</td>")
        s.AppendLine("</tr>")
        s.AppendLine("<tr>")
        s.AppendLine("<td width=""100%""  colspan=""4"" align=""Center"">")
        s.AppendLine("<font face=""Arial"" color=""#3A6EA5"">Report from " & Me.StartDate.ToShortDateString & " till " & Me.EndDate.ToShortDateString & "</font>")
        s.AppendLine("</td>")
        s.AppendLine("</tr>")
        s.AppendLine()
        s.AppendLine("</table>")
        s.AppendLine("<br>")
        s.AppendLine()
        s.AppendLine()
        s.AppendLine("<table border=""0"" cellpadding=""0"" cellspacing=""0"" width=""100%"" >")
        s.AppendLine()
        s.AppendLine("  <tr>")
        s.AppendLine("     <td id=""ignore"" width=""15%""></td> <td id=""ignore"" width = ""85%"" colspan=""3"">Income Statement only for Location: " & WebUtility.HtmlEncode(Me.LocationName) & "<br><br></td>")
        s.AppendLine("  </tr>")
        s.AppendLine("")
        s.AppendLine("  <tr>")
        s.AppendLine("     <td id=""ignore"" width=""15%""></td> <td id=""ignore"" width = ""85%"" colspan=""3""><b>Income</b></td>")
        s.AppendLine("  </tr>")
        s.AppendLine()
        ' Each income item adds Amount plus Fee to the total, even though its own row shows only
        ' Amount. For example, Amount 100 and Fee 15 show 100.00 on the item row and 15.00 on a
        ' fee row, and add 115 to TotalIncome.
        Dim TotalIncome As Double = 0
        For Each i As IncomeExpenseReportLineItem In Me.IncomeList
            TotalIncome = TotalIncome + i.Amount + i.Fee
            s.AppendLine("  <tr onMouseover=""changeto(event, 'lightgreen')"" onMouseout=""changeback(event, 'white')"">")
            s.AppendLine("     <td id=""ignore"" width=""15%""></td>")
            ' The type is escaped twice over: ScriptArgument prepares it as the single-quoted
            ' script argument inside the attribute, and HtmlEncode prepares it as the visible link
            ' text.
            s.AppendLine("     <td width=""35%""><a href=""out.htm"" onclick=""writeFile('Inc-" & ScriptArgument(i.Type) & "')"">" & WebUtility.HtmlEncode(i.Type) & "</td>")
            s.AppendLine("     <td width=""35%"" align=""right"">" & i.Amount.ToString("C") & "</td>")
            s.AppendLine("     <td id=""ignore"" width=""15%""></td>")
            s.AppendLine("  </tr>")
            s.AppendLine()
            ' The fee row appears only for a positive fee. A zero fee adds nothing, and a negative
            ' fee gets no row but still lowers TotalIncome.
            If i.Fee > 0 Then
                s.AppendLine("  <tr onMouseover=""changeto(event, 'lightgreen')"" onMouseout=""changeback(event, 'white')"">")
                s.AppendLine("     <td id=""ignore"" width=""15%""></td>")
                s.AppendLine("     <td id=""ignore"" width=""35%"" id=""ignore"">Agency Fee from " & WebUtility.HtmlEncode(i.Type) & "</td>")
                s.AppendLine("     <td id=""ignore"" width=""35%"" align=""right"">" & i.Fee.ToString("C") & "</td>")
                s.AppendLine("     <td id=""ignore"" width=""15%""></td>")
                s.AppendLine("  </tr>")
            End If
        Next

        s.AppendLine()
        s.AppendLine("  <tr>")
        s.AppendLine("     <td id=""ignore"" width=""15%""></td>")
        s.AppendLine("     <td id=""ignore"" width=""35%""><b>Total Income</b></td>")
        s.AppendLine("     <td id=""ignore"" width=""35%"" align=""right""><b>" & TotalIncome.ToString("C") & "</b></td>")
        s.AppendLine("     <td id=""ignore"" width=""15%""></td>")
        s.AppendLine("  </tr>")
        s.AppendLine("  <tr><td id=""ignore"" width=""100%"" colspan=""4""><br></td></tr>")
        s.AppendLine()

        Dim TotalExpense As Double = 0
        s.AppendLine("  <tr>")
        s.AppendLine("     <td id=""ignore"" width=""15%""></td> <td id=""ignore"" width = ""85%"" colspan=""3""><b>Expense</b></td>")
        s.AppendLine("  </tr>")
        For Each i As IncomeExpenseReportLineItem In Me.ExpenseList
            ' Expense items count only Amount; any Fee on an expense item is neither totalled nor
            ' shown.
            TotalExpense += i.Amount
            s.AppendLine("  <tr onMouseover=""changeto(event, 'lightgreen')"" onMouseout=""changeback(event, 'white')"">")
            s.AppendLine("     <td id=""ignore"" width=""15%""></td>")
            s.AppendLine("     <td width=""35%""><a href=""out.htm"" onclick=""writeFile('Exp-" & ScriptArgument(i.Type) & "')"">" & WebUtility.HtmlEncode(i.Type) & "</td>")
            s.AppendLine("     <td width=""35%"" align=""right"">" & i.Amount.ToString("C") & "</td>")
            s.AppendLine("     <td id=""ignore"" width=""15%""></td>")
            s.AppendLine("  </tr>")
        Next

        s.AppendLine("  <tr>")
        s.AppendLine("     <td id=""ignore"" width=""15%""></td>")
        s.AppendLine("     <td id=""ignore"" width=""35%""><b>Total Expense</b></td>")
        s.AppendLine("     <td id=""ignore"" width=""35%"" align=""right""><b>" & TotalExpense.ToString("C") & "</b></td>")
        s.AppendLine("     <td id=""ignore"" width=""15%""></td>")
        s.AppendLine("  </tr>")
        s.AppendLine("  <tr><td id=""ignore"" width=""100%"" colspan=""4""><br></td></tr>")
        s.AppendLine("  <tr>")
        s.AppendLine("     <td id=""ignore"" width=""15%""></td>")
        s.AppendLine("     <td id=""ignore"" width=""35%""><b>NET INCOME</b></td>")
        ' Net income is income, fees included, minus expenses. With 115 income and 40 expense it
        ' prints 75 in the current culture's currency format, and a negative result uses that
        ' culture's negative currency pattern.
        s.AppendLine("     <td id=""ignore"" width=""35%"" align=""right""><b>" & (TotalIncome - TotalExpense).ToString("C") & "</b></td>")
        s.AppendLine("     <td id=""ignore"" width=""15%""></td>")
        s.AppendLine("  </tr>")
        s.AppendLine("</table>")
        s.AppendLine("</body>")
        s.AppendLine("</html>")

        Me.ReportHTML = s.ToString
    End Sub

    ''' <summary>
    ''' Returns an empty string for Nothing. Backslashes are doubled before quotes are escaped,
    ''' because the reverse order would double the backslash just added. HtmlEncode then protects
    ''' the attribute, and the browser decodes the entities before the script runs. Example: A'B\C
    ''' becomes A\'B\\C, then A\&amp;#39;B\\C in the markup.
    ''' </summary>
    Private Shared Function ScriptArgument(ByVal value As String) As String
        If value Is Nothing Then Return String.Empty
        Return WebUtility.HtmlEncode(value.Replace("\", "\\").Replace("'", "\'"))
    End Function

End Class

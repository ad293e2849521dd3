' Holds a business summary of sold policies, premium, commissions and fees for a date range and an
' optional location, and renders it as an HTML page. The argument constructor stores every figure
' and then builds ReportHTML once. The parameterless constructor keeps the field defaults and an
' empty ReportHTML. The Total Income row is computed during rendering, and no field holds that
' sum.
Imports System.Net
Imports System.Text

Public Class IncomeSummaryReportResult
    Public Status As String = String.Empty
    Public LocationName As String = String.Empty
    Public SoldPolicyCount As Integer = 0
    Public NetCommission As Double = 0
    Public TotalFees As Double = 0
    Public TotalPremium As Double = 0
    Public TotalUnearnedCommission As Double = 0
    Public StartDate As Date
    Public EndDate As Date
    Public ReportHTML As String = String.Empty

    ''' <summary>
    ''' _LocationName must not be Nothing: it replaces the field initializer, and .Length below
    ''' would then throw.
    ''' </summary>
    ''' <summary>The XML serializer of the Reports service needs a constructor without arguments.</summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Rendering is the last step because it reads every field just assigned. Changing a field
    ''' afterwards does not update ReportHTML.
    ''' </summary>
    Public Sub New(ByVal _Status As String, ByVal _LocationName As String, ByVal _SoldPolicyCount As Integer, ByVal _NetCommission As Double, ByVal _TotalFees As Double, ByVal _TotalPremium As Double, ByVal _TotalUnearnedCommission As Double, ByVal _StartDate As Date, ByVal _EndDate As Date)
        Me.Status = _Status
        Me.LocationName = _LocationName
        Me.SoldPolicyCount = _SoldPolicyCount
        Me.NetCommission = _NetCommission
        Me.TotalFees = _TotalFees
        Me.TotalPremium = _TotalPremium
        Me.TotalUnearnedCommission = _TotalUnearnedCommission
        Me.StartDate = _StartDate
        Me.EndDate = _EndDate

        Me.ReportHTML = GenerateHTMLReport()
    End Sub

    Private Function GenerateHTMLReport() As String
        Dim s As New StringBuilder

        ' Parts are appended with no line breaks, so the whole page comes out as one line, with
        ' tabs as the only spacing.
        s.Append("<html>")
        s.Append("<head>")
        s.Append("<style type=""text/css"">")
        s.Append("body")
        s.Append("{")
        s.Append(vbTab & "font-family: Arial;")
        s.Append("}")
        s.Append("table")
        s.Append("{")
        s.Append(vbTab & "margin-left: auto;")
        s.Append(vbTab & "margin-right: auto;")
        s.Append("}")
        s.Append(".bold")
        s.Append("{")
        s.Append(vbTab & "font-weight: bold;")
        s.Append("}")
        s.Append("td")
        s.Append("{")
        s.Append(vbTab & "padding: 10px;")
        s.Append(vbTab & "text-align: left;")
        s.Append("}")
        s.Append("</style>")
        s.Append("</head>")
        s.Append("<body>")
        s.Append("<div>")
        s.Append(vbTab & "<div style=""text-align:center;"">")
        ' Both dates use the current culture's short date format.
        s.Append(vbTab & vbTab & "<h1>Business Summary from " & StartDate.ToShortDateString & " to " & EndDate.ToShortDateString & "</h1>")
        s.Append(vbTab & "</div>")
        s.Append(vbTab & "<hr>")
        s.Append(vbTab & "<div style=""text-align:center;"">")
        s.Append(vbTab & vbTab & "<table>")

        ' An empty LocationName, the field's default, leaves out the location header row entirely.
        If Me.LocationName.Length > 0 Then
            s.Append(vbTab & vbTab & vbTab & "<tr>")
            s.Append(vbTab & vbTab & vbTab & vbTab & "<th colspan=""2"">Location: " & WebUtility.HtmlEncode(Me.LocationName) & "</th>")
            s.Append(vbTab & vbTab & vbTab & "</tr>")
        End If

        s.Append(vbTab & vbTab & vbTab & "<tr>")
        s.Append(vbTab & vbTab & vbTab & vbTab & "<td>Total Number of Policies Sold</td>")
        ' The count is concatenated as a plain number, while the money fields use the current
        ' culture's currency format.
        s.Append(vbTab & vbTab & vbTab & vbTab & "<td>" & Me.SoldPolicyCount & "</td>")
        s.Append(vbTab & vbTab & vbTab & "</tr>")
        s.Append(vbTab & vbTab & vbTab & "<tr>")
        s.Append(vbTab & vbTab & vbTab & vbTab & "<td>Total Premium</td>")
        s.Append(vbTab & vbTab & vbTab & vbTab & "<td>" & Me.TotalPremium.ToString("C") & "</td>")
        s.Append(vbTab & vbTab & vbTab & "</tr>")
        s.Append(vbTab & vbTab & vbTab & "<tr>")
        s.Append(vbTab & vbTab & vbTab & vbTab & "<td>Total Earned Commission</td>")
        s.Append(vbTab & vbTab & vbTab & vbTab & "<td>" & Me.NetCommission.ToString("C") & "</td>")
        s.Append(vbTab & vbTab & vbTab & "</tr>")
        s.Append(vbTab & vbTab & vbTab & "<tr>")
        s.Append(vbTab & vbTab & vbTab & vbTab & "<td>Total Agency Fees</td>")
        s.Append(vbTab & vbTab & vbTab & vbTab & "<td>" & Me.TotalFees.ToString("C") & "</td>")
        s.Append(vbTab & vbTab & vbTab & "</tr>")
        s.Append(vbTab & vbTab & vbTab & "<tr>")
        s.Append(vbTab & vbTab & vbTab & vbTab & "<td>Total Unearned Commission</td>")
        s.Append(vbTab & vbTab & vbTab & vbTab & "<td>" & Me.TotalUnearnedCommission.ToString("C") & "</td>")
        s.Append(vbTab & vbTab & vbTab & "</tr>")
        s.Append(vbTab & vbTab & vbTab & "<tr class=""bold"">")
        s.Append(vbTab & vbTab & vbTab & vbTab & "<td>Total Income</td>")
        ' Total Income adds net commission, fees and unearned commission but not premium. For
        ' example, 500, 50 and 25 give 575 whatever TotalPremium is.
        s.Append(vbTab & vbTab & vbTab & vbTab & "<td>" & (Me.NetCommission + Me.TotalFees + Me.TotalUnearnedCommission).ToString("C") & "</td>")
        s.Append(vbTab & vbTab & vbTab & "</tr>")
        s.Append(vbTab & vbTab & "</table>")
        s.Append(vbTab & "</div>")
        s.Append("</div>")
        s.Append("</body>")
        s.Append("</html>")

        Return s.ToString
    End Function
End Class

' Fills a login-check result from the first row of a DataTable. Properties are matched to columns
' through their DBFieldMapping names. CanStayLoggedIn then turns the filled ErrorMessage and
' Active values into a single yes/no answer.
Imports System.Reflection

Public Class LoginPingResponse
    Public Sub New(ByVal dt As System.Data.DataTable)
        ' A Nothing or empty table sets only ErrorMessage, so Active keeps its default of False.
        If (dt Is Nothing OrElse dt.Rows.Count < 1) Then
            Me.ErrorMessage = "No data returned"
            Return
        End If

        ' Only the first row is read; any further rows are ignored.
        Dim drRow As System.Data.DataRow = dt.Rows(0)

        Dim arrPropertyInfo As PropertyInfo()
        arrPropertyInfo = GetType(LoginPingResponse).GetProperties()

        For Each objPropInfo As PropertyInfo In arrPropertyInfo
            Dim attrDBField As DBFieldMappingAttribute() = DirectCast(objPropInfo.GetCustomAttributes(GetType(DBFieldMappingAttribute), False), DBFieldMappingAttribute())

            If attrDBField.Count > 0 Then
                ' If a column is missing or its value cannot be assigned, the exception is
                ' swallowed. That property keeps its default and the remaining properties are
                ' still filled.
                Try
                    objPropInfo.SetValue(Me, drRow.Item(attrDBField(0).Field), Nothing)
                Catch ex As Exception

                End Try
            End If
        Next
    End Sub

    <DBFieldMapping("ID")> _
    Public Property ID As Int32
    <DBFieldMapping("AgencyID")> _
    Public Property AgencyID As String
    <DBFieldMapping("UniqueID")> _
    Public Property UniqueID As Guid
    <DBFieldMapping("ComputerName")> _
    Public Property ComputerName As String
    <DBFieldMapping("OSLogin")> _
    Public Property OSLogin As String
    <DBFieldMapping("IPLogin")> _
    Public Property IPLogin As String
    <DBFieldMapping("IPLoginLocationID")> _
    Public Property IPLoginLocationID As Integer
    <DBFieldMapping("Active")> _
    Public Property Active As Boolean

    <DBFieldMapping("InitialLoginTime")> _
    Public Property InitialLoginTime As DateTime
    <DBFieldMapping("LastCheckinTime")> _
    Public Property LastCheckinTime As DateTime
    <DBFieldMapping("KillSwitch")> _
    Public Property KillSwitch As Boolean
    <DBFieldMapping("LoginPingTimeSpan")> _
    Public Property LoginPingTimeSpan As Integer
    <DBFieldMapping("ErrorMessage")> _
    Public Property ErrorMessage As String
    <DBFieldMapping("Killer")> _
    Public Property Killer As String


    Public Function CanStayLoggedIn() As Boolean
        ' The compare ignores letter case. For example, "Success" with Active True gives True,
        ' while any other message, or Active False, gives False.
        Return (Me.ErrorMessage.ToUpper() = "SUCCESS" AndAlso Me.Active)
    End Function
End Class

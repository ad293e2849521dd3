' Builds the parameter set that describes the current login (machine, OS user, IP, location,
' active flag) and turns it into a one-row DataTable. Both the constructor and ToDataTable find
' their properties by reflection, taking only those that carry DBFieldMappingAttribute. The
' constructor gives each of them a default that depends on its type. ToDataTable uses each
' attribute's Field value as the column name. Call SetOSLoginToCurrent and
' SetComputerNameToCurrent before ToDataTable if the row should carry the running machine's
' values.
Imports System.Reflection
Imports System.Security.Principal

Public Class LoginDataParms
    Public Sub New()
        Dim arrProperties As PropertyInfo() = GetType(LoginDataParms).GetProperties()

        For Each objProperty As PropertyInfo In arrProperties
            Dim attributes As DBFieldMappingAttribute() = DirectCast(objProperty.GetCustomAttributes(GetType(DBFieldMappingAttribute), False), DBFieldMappingAttribute())

            If attributes.Count > 0 Then

                ' The match is on the upper-cased full type name, e.g. "SYSTEM.STRING". Integer
                ' and Int32 name the same type, so both labels in a case resolve alike.
                Select Case objProperty.PropertyType.ToString().ToUpper()
                    Case GetType(System.String).ToString().ToUpper()
                        objProperty.SetValue(Me, String.Empty, Nothing)
                    Case GetType(System.Int32).ToString().ToUpper(), GetType(Integer).ToString().ToUpper()
                        objProperty.SetValue(Me, 0, Nothing)
                    Case GetType(System.Double).ToString().ToUpper()
                        objProperty.SetValue(Me, 0, Nothing)
                    Case GetType(System.DateTime).ToString().ToUpper(), GetType(Date).ToString().ToUpper()
                        ' Date properties start at a fixed early date rather than
                        ' DateTime.MinValue.
                        objProperty.SetValue(Me, New DateTime(1900, 1, 1), Nothing)
                    Case GetType(System.Boolean).ToString().ToUpper()
                        ' A Boolean property named Active, in any letter case, defaults to True.
                        ' Every other Boolean defaults to False.
                        If (objProperty.Name.ToUpper() = "ACTIVE") Then
                            objProperty.SetValue(Me, True, Nothing)
                        Else
                            objProperty.SetValue(Me, False, Nothing)
                        End If
                    Case Else
                        ' UniqueID, a Guid, lands here. Passing Nothing for a value-type property
                        ' through reflection leaves it at its default, Guid.Empty.
                        objProperty.SetValue(Me, Nothing, Nothing)
                End Select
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

    Public Sub SetOSLoginToCurrent()
        ' Takes the name of the Windows account running the process, not an account typed in by
        ' the user.
        Me.OSLogin = WindowsIdentity.GetCurrent().Name
    End Sub

    Public Sub SetComputerNameToCurrent()
        Me.ComputerName = System.Environment.MachineName
    End Sub
    
    Public Function ToDataTable() As System.Data.DataTable
        Dim dt As New System.Data.DataTable("LoginDataParms")

        Dim drRow As System.Data.DataRow
        Dim arrPropertyInfo As PropertyInfo()
        arrPropertyInfo = GetType(LoginDataParms).GetProperties()

        For Each objPropInfo As PropertyInfo In arrPropertyInfo
            Dim attrDBField As DBFieldMappingAttribute() = DirectCast(objPropInfo.GetCustomAttributes(GetType(DBFieldMappingAttribute), False), DBFieldMappingAttribute())

            If attrDBField.Count > 0 Then
                ' Each column takes the property's own CLR type, so the UniqueID column holds Guid
                ' values and the Active column holds Boolean values.
                dt.Columns.Add(New System.Data.DataColumn(attrDBField(0).Field, objPropInfo.PropertyType))

            End If
        Next

        drRow = dt.NewRow()
        ' The same reflection order is used as when the columns were built. Values are assigned by
        ' column name, so each mapped column gets its property's current value.
        arrPropertyInfo = GetType(LoginDataParms).GetProperties()

        For Each objPropInfo As PropertyInfo In arrPropertyInfo
            Dim attrDBField As DBFieldMappingAttribute() = DirectCast(objPropInfo.GetCustomAttributes(GetType(DBFieldMappingAttribute), False), DBFieldMappingAttribute())

            If attrDBField.Count > 0 Then
                drRow(attrDBField(0).Field) = objPropInfo.GetValue(Me, Nothing)
            End If
        Next

        ' The table always holds exactly one row.
        dt.Rows.Add(drRow)

        Return dt
    End Function
End Class

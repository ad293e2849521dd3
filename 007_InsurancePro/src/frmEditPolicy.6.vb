' Part of the policy edit form that tidies driver, violation and vehicle lists before a save,
' loads lookup data into the custom-field, commissions and violations grids, deletes entries from
' list tables, and turns differences between PolicyHolder and OrigPolicyHolder into Endorsement
' records. The cleanup methods work on the auto policy in PolicyHolder.Policy, while the
' commercial endorsement methods cast that same object to COPolicy, so each runs only for its own
' policy kind. ConfigureCustomFieldsGrid adds one default-value list to
' m_lstCustomFieldDefaultValues per custom field, in the order of PolicyHolder.CustomFields, so
' list n belongs to field n. Every endorsement method appends to the shared Endorsements
' collection and leaves PremiumChange at zero.
Imports System.ComponentModel
Imports PRISATRO.Insurance.AU
Imports PRISATRO.Utilities
Imports Telerik.WinControls.UI
Imports System.Data.SqlClient

Imports PRISATRO.Components

Partial Public Class frmEditPolicy
    Inherits Form

#Region " Variables "
#End Region

#Region " Methods "
    ''' <summary>
    ''' Deleted drivers must be removed from the Drivers collection, and the DriverLinkID of every
    ''' violation on or after a deleted driver is shifted to match. Exceptions are logged and
    ''' rethrown, and the database connection is closed in every case.
    ''' </summary>
    Private Sub CleanUpDriverAndViolationsLists()
        Dim prisatroDB As Database.PRISATRODatabase = New Database.PRISATRODatabase(Setup.ServerConfig.ConnectionString)
        Dim lstDriversToRemove As List(Of Integer) = New List(Of Integer)()

        Try
            ' A new policy has no stored accidentInfo rows yet, so the delete runs only when
            ' editing an existing client.
            If Not IsNewPolicy Then
                Try
                    prisatroDB.ExecSqlStatement(String.Format("DELETE FROM accidentInfo WHERE ClientID = {0}", PolicyHolder.RecordID))
                Catch expDB As Exception
                    ' A retryable failure is tried once more on a fresh database object. That
                    ' object replaces prisatroDB, so the Finally block closes the second
                    ' connection. Any other failure goes to the outer handler.
                    If ExceptionIsRetryable(expDB) Then
                        prisatroDB = New Database.PRISATRODatabase(Setup.ServerConfig.ConnectionString)
                        prisatroDB.ExecSqlStatement(String.Format("DELETE FROM accidentInfo WHERE ClientID = {0}", PolicyHolder.RecordID))
                    Else
                        Throw
                    End If
                End Try
            End If

            ' Example with four drivers where 1 and 3 are deleted. At i=1 the violations of
            ' drivers 1, 2 and 3 are decremented, and at i=3 driver 3's are decremented again.
            ' Driver 2 drops by one, matching the one deleted driver before it. Kept drivers 0 and
            ' 2 get RecordID -1 on their violations.
            For i As Integer = 0 To CType(PolicyHolder.Policy, AUPolicy).NumOfDrivers - 1
                If CType(PolicyHolder.Policy, AUPolicy).Drivers(i).Deleted Then
                    lstDriversToRemove.Add(i)

                    ' The inner loop starts at i, so the deleted driver's own violations are
                    ' decremented too. Each driver's links drop once for every deleted driver at
                    ' or before its position.
                    For j As Integer = i To CType(PolicyHolder.Policy, AUPolicy).NumOfDrivers - 1
                        For Each Violation As Violation In CType(PolicyHolder.Policy, AUPolicy).Drivers(j).Violations
                            Violation.DriverLinkID -= 1
                        Next
                    Next
                Else
                    ' Violations of kept drivers have RecordID set to -1 after this client's
                    ' accidentInfo rows were deleted above.
                    For Each Violation As Violation In CType(PolicyHolder.Policy, AUPolicy).Drivers(i).Violations
                        Violation.RecordID = -1
                    Next
                End If
            Next

            ' Indices were collected in ascending order, and each removal shifts later items down
            ' by one, so iCounter is subtracted. For indices [1, 3], RemoveAt(1) runs first and
            ' then RemoveAt(2), which removes the former driver 3.
            Dim iCounter As Integer = 0
            For Each iIndex As Integer In lstDriversToRemove
                CType(PolicyHolder.Policy, AUPolicy).Drivers.RemoveAt(iIndex - iCounter)
                iCounter += 1
            Next
        Catch ex As Exception
            Logging.Log(ex.ToString())
            Throw
        Finally
            prisatroDB.CloseConnection()
        End Try
    End Sub

    ''' <summary>
    ''' Same index-shifting removal as the driver cleanup, for cars marked Deleted. It has no
    ''' database work and no violation relinking.
    ''' </summary>
    Private Sub CleanUpVehicleList()
        Dim lstCarsToRemove As List(Of Integer) = New List(Of Integer)()

        Try
            For i As Integer = 0 To CType(PolicyHolder.Policy, AUPolicy).NumOfCars - 1
                If CType(PolicyHolder.Policy, AUPolicy).Cars(i).Deleted Then lstCarsToRemove.Add(i)
            Next

            ' Removal runs in ascending index order, so subtracting the count already removed
            ' keeps each index pointing at the intended car. For [0, 2] it calls RemoveAt(0) and
            ' then RemoveAt(1).
            Dim iCounter As Integer = 0
            For Each iCarIndex As Integer In lstCarsToRemove
                CType(PolicyHolder.Policy, AUPolicy).Cars.RemoveAt(iCarIndex - iCounter)
                iCounter += 1
            Next
        Catch ex As Exception
            ' Unlike the driver cleanup, errors here are only logged and not rethrown, so the
            ' caller continues with whatever cars remain.
            Logging.Log(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' With auto-generation off, the commissions grid shows only the columns already defined on it,
    ''' not one per property of its data source.
    ''' </summary>
    Private Sub ConfgureCommissionsGrid()
        rgvCommissions.MasterGridViewTemplate.AutoGenerateColumns = False
    End Sub

    ''' <summary>
    ''' Binds PolicyHolder.CustomFields to the custom grid and builds one list of choice values per
    ''' field from policyValues. The first entry is the field's current value if the database lacks
    ''' it, and a new empty entry is always appended at the end.
    ''' </summary>
    Private Sub ConfigureCustomFieldsGrid()
        Dim prisatroDB As Database.PRISATRODatabase = New Database.PRISATRODatabase(Setup.ServerConfig.ConnectionString)
        Dim sqlRdr As SqlDataReader = Nothing
        Dim bindingList As BindingList(Of CustomField) = New BindingList(Of CustomField)()

        Try
            ' Get a list of all available default values for each custom field
            For Each Field As CustomField In PolicyHolder.CustomFields
                bindingList.Add(Field)

                ' One reader is opened and closed per field, and the query is keyed by
                ' FieldLinkID. Blank or whitespace-only stored values are skipped.
                sqlRdr = prisatroDB.ExecSqlStatement("SELECT policyValue FROM policyValues WHERE fieldID = " & Field.FieldLinkID)

                Dim lstCFDefaultValues As List(Of ListClasses.CustomFieldDefaultValue) = New List(Of ListClasses.CustomFieldDefaultValue)()
                Dim tmpDefaultValue As ListClasses.CustomFieldDefaultValue = Nothing
                While sqlRdr.Read()
                    If Not String.IsNullOrEmpty(sqlRdr("policyValue").ToString().Trim()) Then
                        tmpDefaultValue = New ListClasses.CustomFieldDefaultValue()
                        tmpDefaultValue.Value = sqlRdr("policyValue").ToString().Trim()
                        lstCFDefaultValues.Add(tmpDefaultValue)
                    End If
                End While

                ' Example: if policyValues holds "A" and "B" and the field value is "C", the list
                ' becomes C, A, B, then the empty entry. If the field value is "A", it stays A, B,
                ' then the empty entry with no duplicate.
                If Not String.IsNullOrEmpty(Field.FieldValue.Trim()) Then
                    tmpDefaultValue = New ListClasses.CustomFieldDefaultValue
                    tmpDefaultValue.Value = Field.FieldValue.Trim()

                    Dim bItemExists As Boolean = False

                    For Each cfdfv As ListClasses.CustomFieldDefaultValue In lstCFDefaultValues
                        If cfdfv.Value = tmpDefaultValue.Value Then
                            bItemExists = True
                            Exit For
                        End If
                    Next

                    ' Inserting at index 0 puts the current value first, ahead of the stored
                    ' choices.
                    If Not bItemExists Then lstCFDefaultValues.Insert(0, tmpDefaultValue)
                End If

                ' Add a blank space
                tmpDefaultValue = New ListClasses.CustomFieldDefaultValue
                lstCFDefaultValues.Add(tmpDefaultValue)

                ' This list is added at the same position as the field in bindingList, which keeps
                ' the two collections aligned by index.
                m_lstCustomFieldDefaultValues.Add(lstCFDefaultValues)

                sqlRdr.Close()
            Next
        Catch ex As Exception
            ' A failure stops the loop, so only the fields processed so far are in bindingList and
            ' m_lstCustomFieldDefaultValues. The grid is still bound afterwards.
            Logging.Log(ex.ToString())
            If sqlRdr IsNot Nothing Then sqlRdr.Close()
        Finally
            prisatroDB.CloseConnection()
        End Try

        ' The combo column stores the Value property of the chosen CustomFieldDefaultValue.
        CType(rgvCustom.Columns("FieldValue"), GridViewComboBoxColumn).ValueMember = "Value"

        ' Clear all entries in our grid
        rgvCustom.Rows.Clear()

        ' Turning off auto-generation before binding keeps the designer columns, including the
        ' FieldValue combo, as the only columns.
        rgvCustom.MasterGridViewTemplate.AutoGenerateColumns = False
        rgvCustom.DataSource = bindingList

        Try
            rgvCustom.DataSource = bindingList
        Catch ex As Exception
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Fills the Violation combo column from the violCodes table in a local database file stored in
    ''' the application folder. It also sets the date format for the ViolationDate column.
    ''' </summary>
    Private Sub ConfigureViolationsGrid()
        Dim myConnection As OleDb.OleDbConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & My.Application.Info.DirectoryPath & "\db.ipd;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
        Dim cmd As OleDb.OleDbCommand = Nothing
        Dim reader As OleDb.OleDbDataReader = Nothing
        Dim lstViolations As List(Of ItemWithTag) = New List(Of ItemWithTag)()

        Try
            myConnection.Open()

            cmd = myConnection.CreateCommand()

            ' Sorting in SQL makes the combo list alphabetical by description.
            cmd.CommandText = "SELECT violDesc FROM violCodes ORDER BY violDesc"
            reader = cmd.ExecuteReader()

            If reader.HasRows Then
                While reader.Read()
                    ' Both text arguments are the description, so the column's display and value
                    ' members come from the same string.
                    lstViolations.Add(New ItemWithTag(reader("violDesc").ToString(), reader("violDesc").ToString(), -1))
                End While
            End If

            reader.Close()
        Catch ex As Exception
            ' Log the exception
            Logging.Log(ex.ToString())

            ' On a read or connect failure the list stays empty or partial, and the grid is still
            ' configured below with whatever was read.
            If reader IsNot Nothing Then reader.Close()
        Finally
            ' Close the connection to the database
            myConnection.Close()
        End Try

        rgvViolations.MasterGridViewTemplate.AutoGenerateColumns = False

        ' The cell display and the editor both use month/day/year, so typed and shown dates follow
        ' the same pattern.
        CType(rgvViolations.Columns("ViolationDate"), GridViewDateTimeColumn).FormatString = "{0:MM/dd/yyyy}"
        CType(rgvViolations.Columns("ViolationDate"), GridViewDateTimeColumn).DataEditFormatString = "MM/dd/yyyy"

        CType(rgvViolations.Columns("Violation"), GridViewComboBoxColumn).DataSource = lstViolations
        CType(rgvViolations.Columns("Violation"), GridViewComboBoxColumn).DisplayMember = "Value"
        ' The combo's selected value is taken from the Tag member, while Value supplies the
        ' visible text.
        CType(rgvViolations.Columns("Violation"), GridViewComboBoxColumn).ValueMember = "Tag"
    End Sub

    ''' <summary>
    ''' Builds the violation choices from AUConstants.ViolNameByCode instead of a database. North
    ''' Carolina uses codes 1 to 142 and South Carolina uses codes 501 to 734, which gives 142 + 234
    ''' = 376 entries in code order.
    ''' </summary>
    Private Sub ConfigureViolationsGridNew()
        Dim iViolCode As Integer = 1
        Dim lstViolations As List(Of ItemWithTag) = New List(Of ItemWithTag)()
        Dim strViolDesc As String = String.Empty

        ' Limits were determined reading the NC and SC volations already added to the project
        For iViolCode = 1 To 142
            strViolDesc = AUConstants.ViolNameByCode(iViolCode, USState.NorthCarolina)

            lstViolations.Add(New ItemWithTag(strViolDesc, strViolDesc, -1))
        Next

        ' The second range is looked up with the South Carolina state, so the same number could
        ' map to a different name than in the first loop.
        For iViolCode = 501 To 734
            strViolDesc = AUConstants.ViolNameByCode(iViolCode, USState.SouthCarolina)

            lstViolations.Add(New ItemWithTag(strViolDesc, strViolDesc, -1))
        Next

        rgvViolations.MasterGridViewTemplate.AutoGenerateColumns = False

        CType(rgvViolations.Columns("ViolationDate"), GridViewDateTimeColumn).FormatString = "{0:MM/dd/yyyy}"
        CType(rgvViolations.Columns("ViolationDate"), GridViewDateTimeColumn).DataEditFormatString = "MM/dd/yyyy"

        CType(rgvViolations.Columns("Violation"), GridViewComboBoxColumn).DataSource = lstViolations
        CType(rgvViolations.Columns("Violation"), GridViewComboBoxColumn).DisplayMember = "Value"
        CType(rgvViolations.Columns("Violation"), GridViewComboBoxColumn).ValueMember = "Tag"

        ' The list is in code order, not alphabetical, so the column's sort order is cleared.
        rgvViolations.Columns("Violation").SortOrder = RadSortOrder.None
    End Sub

    ''' <summary>
    ''' Deletes every row of strTableName where strFieldName is NULL, empty, or matches strValue
    ''' under LIKE, inside one transaction.
    ''' </summary>
    Private Sub DeleteFromList(ByVal strTableName As String, ByVal strFieldName As String, ByVal strValue As String)
        Dim prisatroDB As Database.PRISATRODatabase = New Database.PRISATRODatabase(Setup.ServerConfig.ConnectionString)
        ' Table and column names are formatted into the SQL text, and only the value is a
        ' parameter. Any % or _ in strValue therefore acts as a LIKE wildcard.
        Dim cmdList As SqlCommand = New SqlCommand(String.Format("DELETE FROM {0} WHERE {1} IS NULL OR {1} = '' OR {1} LIKE @Value", strTableName, strFieldName), prisatroDB.Connection)
        cmdList.Parameters.AddWithValue("@Value", strValue)

        Try
            prisatroDB.Connection.Open()

            ' The transaction is committed only after the delete succeeds. On failure it is rolled
            ' back, so either all matching rows are removed or none are.
            cmdList.Transaction = prisatroDB.Connection.BeginTransaction()
            cmdList.ExecuteNonQuery()
            cmdList.Transaction.Commit()
        Catch ex As Exception
            Logging.Log(ex.ToString())
            cmdList.Transaction.Rollback()
        Finally
            prisatroDB.CloseConnection()
        End Try
    End Sub
#End Region

#Region " General Policy Info - Target Methods (TM)"
    ''' <summary>
    ''' Adds a general-info change endorsement when the business name, applicant name, home
    ''' ownership, or physical address differs from the original. The mailing address appears in the
    ''' text but is not part of this comparison.
    ''' </summary>
    Public Sub CreateEndorsement_GeneralPolicyInfo()
        ' If the the policy holder's insured info is different from the original one
        ' Then create an endorsement
        If Me.PolicyHolder.Insured.BusinessName <> OrigPolicyHolder.Insured.BusinessName OrElse
            Me.PolicyHolder.ApplicantName <> OrigPolicyHolder.ApplicantName OrElse
            Me.PolicyHolder.OwnsHome <> OrigPolicyHolder.OwnsHome OrElse
            Me.PolicyHolder.Insured.Address1 <> OrigPolicyHolder.Insured.Address1 OrElse
            Me.PolicyHolder.Insured.City <> OrigPolicyHolder.Insured.City OrElse
            Me.PolicyHolder.Insured.State <> OrigPolicyHolder.Insured.State OrElse
            Me.PolicyHolder.Insured.ZipCode <> OrigPolicyHolder.Insured.ZipCode Then

            ' Each label is padded to 20 characters and each section is under a 62-dash rule. The
            ' new values come first and the original values follow after two blank lines.
            Dim endorsement As Endorsement = New Endorsement()

            With endorsement
                .Type = "CHANGE REQUEST - GENERAL POLICY INFO"
                .PremiumChange = 0.0#
                ' build our own text, endorsement's built-in text seems to be incorrect???...
                .Text = "UPDATED INFO" & vbCrLf &
                    "".PadRight(62, "-"c) & vbCrLf &
                    ("BUSINESS NAME").PadRight(20) & Me.PolicyHolder.Insured.BusinessName & vbCrLf &
                    ("APPLICANT NAME").PadRight(20) & Me.PolicyHolder.ApplicantName & vbCrLf &
                    ("OWNS HOME").PadRight(20) & PRISATROConstants.BoolToYesNo(Me.PolicyHolder.OwnsHome) & vbCrLf &
                    ("PHYSICAL ADDRESS").PadRight(20) & Me.PolicyHolder.Insured.Address1 & vbCrLf &
                    String.Empty.PadRight(20) & Me.PolicyHolder.Insured.City & ", " & Me.PolicyHolder.Insured.State & "  " & Me.PolicyHolder.Insured.ZipCode & vbCrLf &
                    ("MAILING ADDRESS").PadRight(20) & Me.PolicyHolder.Insured.MailingAddress1 & vbCrLf &
                    String.Empty.PadRight(20) & Me.PolicyHolder.Insured.MailingCity & ", " & Me.PolicyHolder.Insured.MailingState & "  " & Me.PolicyHolder.Insured.MailingZipCode
                ' The original block repeats the updated block's layout line for line, so the two
                ' can be read side by side.
                .Text &= vbCrLf & vbCrLf & vbCrLf &
                    "ORIGINAL INFO" & vbCrLf &
                    "".PadRight(62, "-"c) & vbCrLf &
                    ("BUSINESS NAME").PadRight(20) & OrigPolicyHolder.Insured.BusinessName & vbCrLf &
                    ("APPLICANT NAME").PadRight(20) & OrigPolicyHolder.ApplicantName & vbCrLf &
                    ("OWNS HOME").PadRight(20) & PRISATROConstants.BoolToYesNo(OrigPolicyHolder.OwnsHome) & vbCrLf &
                    ("PHYSICAL ADDRESS").PadRight(20) & OrigPolicyHolder.Insured.Address1 & vbCrLf &
                    String.Empty.PadRight(20) & OrigPolicyHolder.Insured.City & ", " & OrigPolicyHolder.Insured.State & "  " & OrigPolicyHolder.Insured.ZipCode & vbCrLf &
                    ("MAILING ADDRESS").PadRight(20) & OrigPolicyHolder.Insured.MailingAddress1 & vbCrLf &
                    String.Empty.PadRight(20) & OrigPolicyHolder.Insured.MailingCity & ", " & OrigPolicyHolder.Insured.MailingState & "  " & OrigPolicyHolder.Insured.MailingZipCode
            End With

            Me.Endorsements.Add(endorsement)
        End If
    End Sub
#End Region

#Region " General Business Info - Target Methods "
    ''' <summary>
    ''' Both policies are cast to COPolicy, so this applies only to commercial policies. A different
    ''' policy type would fail the cast.
    ''' </summary>
    Public Sub CreateEndorsement_GeneralBusinessInfo()
        ' The condition is true when any of the five fields differs. The first four are grouped
        ' under Not with AndAlso, and payroll is tested on its own with OrElse.
        Dim COPol As COPolicy = CType(Me.PolicyHolder.Policy, COPolicy)
        Dim OrigCOPol As COPolicy = CType(OrigPolicyHolder.Policy, COPolicy)

        ' If the business info was changed
        ' Then create an endorsement
        If Not (COPol.BusinessType = OrigCOPol.BusinessType AndAlso
            COPol.YearsOfExperience = OrigCOPol.YearsOfExperience AndAlso
            COPol.SpecialLicense = OrigCOPol.SpecialLicense AndAlso
            COPol.NumberOfEmployees = OrigCOPol.NumberOfEmployees) OrElse
            COPol.PayrollAmount <> OrigCOPol.PayrollAmount Then
            ' The layout matches the general-info endorsement: 20-character labels and a 62-dash
            ' rule, with updated values first and original values second.
            Dim endorsement As Endorsement = New Endorsement()

            With endorsement
                .Type = "CHANGE REQUEST - GENERAL BUSINESS INFO"
                .PremiumChange = 0.0#
                ' build our own text, endorsement's built-in text seems to be incorrect???...
                .Text = "UPDATED INFO" & vbCrLf &
                    "".PadRight(62, "-"c) & vbCrLf &
                    ("TYPE OF BUSINESS").PadRight(20) & COPol.BusinessType & vbCrLf &
                    ("YEARS OF EXP").PadRight(20) & COPol.YearsOfExperience & vbCrLf &
                    ("SPECIAL LICENSE").PadRight(20) & COPol.SpecialLicense & vbCrLf &
                    ("# OF EMPLOYEES").PadRight(20) & COPol.NumberOfEmployees & vbCrLf &
                    ("ESTIMATED PAYROLL").PadRight(20) & COPol.PayrollAmount
                .Text &= vbCrLf & vbCrLf & vbCrLf &
                    "ORIGINAL INFO" & vbCrLf &
                    "".PadRight(62, "-"c) & vbCrLf &
                    ("TYPE OF BUSINESS").PadRight(20) & OrigCOPol.BusinessType & vbCrLf &
                    ("YEARS OF EXP").PadRight(20) & OrigCOPol.YearsOfExperience & vbCrLf &
                    ("SPECIAL LICENSE").PadRight(20) & OrigCOPol.SpecialLicense & vbCrLf &
                    ("# OF EMPLOYEES").PadRight(20) & OrigCOPol.NumberOfEmployees & vbCrLf &
                    ("ESTIMATED PAYROLL").PadRight(20) & OrigCOPol.PayrollAmount
            End With

            Me.Endorsements.Add(endorsement)
        End If
    End Sub
#End Region

#Region " Commercial Property Coverage - Target Methods "
    ''' <summary>
    ''' Uses the HasProperty flags of the original and edited policy to choose between a change, an
    ''' addition or a removal endorsement. When neither policy has property, nothing is added.
    ''' </summary>
    Public Sub CreateEndorsement_CommercialPropertyCoverage()
        Dim PolicyCO As COPolicy = CType(Me.PolicyHolder.Policy, COPolicy)
        Dim OrigCO As COPolicy = CType(OrigPolicyHolder.Policy, COPolicy)

        ' std case - if the original policy already has commercial property 
        ' and the new one has it as well, then see if the amounts were changed
        ' if so - 'CHANGE REQUEST - COMMERCIAL PROPERTY COVERAGE'
        If OrigCO.HasProperty AndAlso PolicyCO.HasProperty Then
            ' With property on both sides, an endorsement is created only if at least one of the
            ' six coverage amounts changed.
            If PolicyCO.BuildingAmount <> OrigCO.BuildingAmount OrElse
                PolicyCO.ContentsAmount <> OrigCO.ContentsAmount OrElse
                PolicyCO.LossOfEarningsAmount <> OrigCO.LossOfEarningsAmount OrElse
                PolicyCO.PumpCanopyAmount <> OrigCO.PumpCanopyAmount OrElse
                PolicyCO.SignAmount <> OrigCO.SignAmount OrElse
                PolicyCO.GlassAmount <> OrigCO.GlassAmount Then
                Dim endorsement As Endorsement = New Endorsement()

                With endorsement
                    .Type = "CHANGE REQUEST - COMMERCIAL PROPERTY COVERAGE"
                    .Text = "UPDATED INFO" & vbCrLf &
                    "".PadRight(62, "-"c) & vbCrLf &
                    ("BUILDING").PadRight(20) & PolicyCO.BuildingAmount & vbCrLf &
                    ("CONTENTS").PadRight(20) & PolicyCO.ContentsAmount & vbCrLf &
                    ("LOSS OF EARNINGS").PadRight(20) & PolicyCO.LossOfEarningsAmount & vbCrLf &
                    ("PUMP/CANOPY").PadRight(20) & PolicyCO.PumpCanopyAmount & vbCrLf &
                    ("SIGN").PadRight(20) & PolicyCO.SignAmount & vbCrLf &
                    ("GLASS").PadRight(20) & PolicyCO.GlassAmount & vbCrLf & vbCrLf & vbCrLf &
                    "ORIGINAL INFO" & vbCrLf &
                    "".PadRight(62, "-"c) & vbCrLf &
                    ("BUILDING").PadRight(20) & OrigCO.BuildingAmount & vbCrLf &
                    ("CONTENTS").PadRight(20) & OrigCO.ContentsAmount & vbCrLf &
                    ("LOSS OF EARNINGS").PadRight(20) & OrigCO.LossOfEarningsAmount & vbCrLf &
                    ("PUMP/CANOPY").PadRight(20) & OrigCO.PumpCanopyAmount & vbCrLf &
                    ("SIGN").PadRight(20) & OrigCO.SignAmount & vbCrLf &
                    ("GLASS").PadRight(20) & OrigCO.GlassAmount

                    .PremiumChange = 0.0#
                End With

                Me.Endorsements.Add(endorsement)
            End If
            ' std case (addition) - if the original policy doesn't have commercial property 
            ' but the new one has it - then createEndorsement 'ADDED COVERAGE - COMMERCIAL PROPERTY'
        ElseIf OrigCO.HasProperty = False AndAlso PolicyCO.HasProperty Then
            ' An added coverage shows only the new amounts, because the original policy had none.
            Dim endorsement As Endorsement = New Endorsement()

            With endorsement
                .Type = "ADDED COVERAGE - COMMERCIAL PROPERTY"
                .Text = "ADDED INFO" & vbCrLf &
                "".PadRight(62, "-"c) & vbCrLf &
                ("BUILDING").PadRight(20) & PolicyCO.BuildingAmount & vbCrLf &
                ("CONTENTS").PadRight(20) & PolicyCO.ContentsAmount & vbCrLf &
                ("LOSS OF EARNINGS").PadRight(20) & PolicyCO.LossOfEarningsAmount & vbCrLf &
                ("PUMP/CANOPY").PadRight(20) & PolicyCO.PumpCanopyAmount & vbCrLf &
                ("SIGN").PadRight(20) & PolicyCO.SignAmount & vbCrLf &
                ("GLASS").PadRight(20) & PolicyCO.GlassAmount

                .PremiumChange = 0.0#
            End With

            Me.Endorsements.Add(endorsement)
            ' std case (addition) - if the original policy has commercial property 
            ' but the new one doesn't - then createEndorsement 'REMOVED COVERAGE - COMMERCIAL PROPERTY'
        ElseIf OrigCO.HasProperty AndAlso PolicyCO.HasProperty = False Then
            ' A removed coverage shows the original amounts, because the edited policy no longer
            ' carries them.
            Dim endorsement As Endorsement = New Endorsement()

            With endorsement
                .Type = "REMOVED COVERAGE - COMMERCIAL PROPERTY"
                .Text = "REMOVED INFO" & vbCrLf &
                "".PadRight(62, "-"c) & vbCrLf &
                ("BUILDING").PadRight(20) & OrigCO.BuildingAmount & vbCrLf &
                ("CONTENTS").PadRight(20) & OrigCO.ContentsAmount & vbCrLf &
                ("LOSS OF EARNINGS").PadRight(20) & OrigCO.LossOfEarningsAmount & vbCrLf &
                ("PUMP/CANOPY").PadRight(20) & OrigCO.PumpCanopyAmount & vbCrLf &
                ("SIGN").PadRight(20) & OrigCO.SignAmount & vbCrLf &
                ("GLASS").PadRight(20) & OrigCO.GlassAmount

                .PremiumChange = 0.0#
            End With

            Me.Endorsements.Add(endorsement)
        End If
    End Sub
#End Region

#Region " Commercial Property Details - Target Methods "
    ''' <summary>
    ''' Same three-way HasProperty choice as the coverage method, but it compares the building's
    ''' details instead of its amounts. Its type strings say INFO instead of COVERAGE for the
    ''' addition and removal cases.
    ''' </summary>
    Public Sub CreateEndorsement_CommercialPropertyDetails()
        Dim PolicyCO As COPolicy = CType(Me.PolicyHolder.Policy, COPolicy)
        Dim OrigCO As COPolicy = CType(OrigPolicyHolder.Policy, COPolicy)

        ' std case - if the original policy already has commercial property 
        ' and the new one has it as well and the property info was changed
        ' 'CHANGE REQUEST - COMMERCIAL PROPERTY DETAILS'
        If OrigCO.HasProperty AndAlso PolicyCO.HasProperty Then
            ' HasAlarm is compared as a Boolean and printed as yes or no through BoolToYesNo. The
            ' other fields are printed as they are.
            If PolicyCO.OwnedLeased <> OrigCO.OwnedLeased OrElse
                PolicyCO.YearOfConstruction <> OrigCO.YearOfConstruction OrElse
                PolicyCO.Area <> OrigCO.Area OrElse
                PolicyCO.AgeOfRoof <> OrigCO.AgeOfRoof OrElse
                PolicyCO.Construction <> OrigCO.Construction OrElse
                PolicyCO.HasAlarm <> OrigCO.HasAlarm Then
                Dim endorsement As Endorsement = New Endorsement()

                With endorsement
                    .Type = "CHANGE REQUEST - COMMERCIAL PROPERTY DETAILS"
                    .Text = "UPDATED INFO" & vbCrLf &
                "".PadRight(62, "-"c) & vbCrLf &
                ("OWNED/LEASED").PadRight(20) & PolicyCO.OwnedLeased & vbCrLf &
                ("YEAR BUILT").PadRight(20) & PolicyCO.YearOfConstruction & vbCrLf &
                ("AREA").PadRight(20) & PolicyCO.Area & vbCrLf &
                ("AGE OF ROOF").PadRight(20) & PolicyCO.AgeOfRoof & vbCrLf &
                ("CONSTRUCTION").PadRight(20) & PolicyCO.Construction & vbCrLf &
                ("HAS ALARM").PadRight(20) & PRISATROConstants.BoolToYesNo(PolicyCO.HasAlarm) & vbCrLf & vbCrLf & vbCrLf &
                "ORIGINAL INFO" & vbCrLf &
                "".PadRight(62, "-"c) & vbCrLf &
                ("OWNED/LEASED").PadRight(20) & OrigCO.OwnedLeased & vbCrLf &
                ("YEAR BUILT").PadRight(20) & OrigCO.YearOfConstruction & vbCrLf &
                ("AREA").PadRight(20) & OrigCO.Area & vbCrLf &
                ("AGE OF ROOF").PadRight(20) & OrigCO.AgeOfRoof & vbCrLf &
                ("CONSTRUCTION").PadRight(20) & OrigCO.Construction & vbCrLf &
                ("HAS ALARM").PadRight(20) & PRISATROConstants.BoolToYesNo(OrigCO.HasAlarm)

                    .PremiumChange = 0.0#
                End With

                Me.Endorsements.Add(endorsement)
            End If
            ' std case (addition) - if the original policy doesn't have commercial property 
            ' but the new one has it - then createEndorsement 'ADDED INFO - COMMERCIAL PROPERTY DETAILS'
        ElseIf OrigCO.HasProperty = False AndAlso PolicyCO.HasProperty Then
            ' When property is newly added, only the edited policy's details are listed.
            Dim endorsement As Endorsement = New Endorsement()

            With endorsement
                .Type = "ADDED INFO - COMMERCIAL PROPERTY DETAILS"
                .Text = "ADDED INFO" & vbCrLf &
                "".PadRight(62, "-"c) & vbCrLf &
                ("OWNED/LEASED").PadRight(20) & PolicyCO.OwnedLeased & vbCrLf &
                ("YEAR BUILT").PadRight(20) & PolicyCO.YearOfConstruction & vbCrLf &
                ("AREA").PadRight(20) & PolicyCO.Area & vbCrLf &
                ("AGE OF ROOF").PadRight(20) & PolicyCO.AgeOfRoof & vbCrLf &
                ("CONSTRUCTION").PadRight(20) & PolicyCO.Construction & vbCrLf &
                ("HAS ALARM").PadRight(20) & PRISATROConstants.BoolToYesNo(PolicyCO.HasAlarm)

                .PremiumChange = 0.0#
            End With

            Me.Endorsements.Add(endorsement)
            ' in the original policy, there was property, but in the new one there isn't - then removed info
        ElseIf OrigCO.HasProperty AndAlso PolicyCO.HasProperty = False Then
            ' When property is dropped, the original policy's details are listed so the removed
            ' values are kept in the endorsement text.
            Dim endorsement As Endorsement = New Endorsement()

            With endorsement
                .Type = "REMOVED INFO - COMMERCIAL PROPERTY DETAILS"
                .Text = "REMOVED INFO" & vbCrLf &
                "".PadRight(62, "-"c) & vbCrLf &
                ("OWNED/LEASED").PadRight(20) & OrigCO.OwnedLeased & vbCrLf &
                ("YEAR BUILT").PadRight(20) & OrigCO.YearOfConstruction & vbCrLf &
                ("AREA").PadRight(20) & OrigCO.Area & vbCrLf &
                ("AGE OF ROOF").PadRight(20) & OrigCO.AgeOfRoof & vbCrLf &
                ("CONSTRUCTION").PadRight(20) & OrigCO.Construction & vbCrLf &
                ("HAS ALARM").PadRight(20) & PRISATROConstants.BoolToYesNo(OrigCO.HasAlarm)

                .PremiumChange = 0.0#
            End With

            Me.Endorsements.Add(endorsement)
        End If

    End Sub
#End Region
End Class

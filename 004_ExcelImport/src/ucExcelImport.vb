' Implements a two-tab wizard that imports the first worksheet of an .xls file into SQL Server
' client, company and agent tables. The file tab loads the sheet through the Jet OLE DB provider
' into dsExcel, which fills a preview grid and the list of source columns. On the mapping grid,
' each target field gets a source column or a default value, and this can be saved to or loaded
' from a .fmt template. ProcessImport then runs ProcessRow for each sheet row inside a single
' transaction. For each row, the company and agent are found or inserted first, and then the
' client row is inserted with their IDs and the chosen location. CreateParameters and
' GetInsertQuery walk the same grid rows with the same FieldMatches filter, so the parameter names
' and the INSERT column list stay in step.
Imports System.Text
Imports ExcelImport.clsMapping

Imports System.Data.OleDb
Imports System.Data.SqlClient
Public Class ucExcelImport

    Private m_FileName As String
    Private m_IPConnectionString As String
    Private m_dicLocations As Dictionary(Of String, Integer)

    Public Property FileName As String
        Get
            Return m_FileName
        End Get
        Set(ByVal value As String)
            m_FileName = value
        End Set
    End Property

    Public Property IPConnectionString As String
        Get
            Return m_IPConnectionString
        End Get
        Set(ByVal value As String)
            m_IPConnectionString = value
        End Set
    End Property

    Public Property Locations As Dictionary(Of String, Integer)
        Get
            Return m_dicLocations
        End Get
        Set(ByVal value As Dictionary(Of String, Integer))
            m_dicLocations = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the sheet loaded by RefreshGrid; ProcessImport reads rows from its first table, and a
    ''' committed import clears it.
    ''' </summary>
    Private dsExcel As DataSet
    Private mapping As New clsMapping
    ''' <summary>
    ''' Holds the last file name RefreshGrid tried to load, so the sheet is reloaded only when the
    ''' name changes.
    ''' </summary>
    Private currentFile As String = ""

    ''' <summary>
    ''' Set by the KeyDown handler so that the KeyPress raised next for the same key can be marked
    ''' handled too.
    ''' </summary>
    Private bKeyPressHandled As Boolean = False

    ''' <summary>
    ''' Set by the Cancel button and checked once per row in ProcessImport; btnNext_Click resets it
    ''' before each import.
    ''' </summary>
    Private bCancelNow As Boolean = False

    Private Const CLIENT_TABLE As String = "clientInfo"
    Private Const COMPANY_TABLE As String = "companyInfo"
    Private Const AGENT_TABLE As String = "agentInfo"

    ''' <summary>
    ''' Column positions in dgvMapping: target field name, chosen source column, and default value.
    ''' </summary>
    Private Const IPFIELD_COLIDX As Integer = 0
    Private Const EXLFIELD_COLIDX As Integer = 1
    Private Const DEFVAL_COLIDX As Integer = 2

    ''' <summary>
    ''' FieldEncryptionType returns one of these values; GetInsertQuery routes only Encrypt through
    ''' FieldValueEncryptor and treats the other two alike.
    ''' </summary>
    Public Enum EncryptionAction
        None
        Encrypt
        Ignore
    End Enum

    Public Sub New(ByVal dicLocations As Dictionary(Of String, Integer))

        ' This call is required by the designer.
        InitializeComponent()

        ' The dictionary must hold at least one entry, because the Load handler selects index 0 of
        ' the combo box built from it.
        Me.Locations = dicLocations
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub ucExcelImport_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Sets all the required initial values

        Me.FileName = String.Empty
        btnBack.Enabled = False
        lblProgress.Text = String.Empty
        lblProgress.Hide()
        lblNeedHelp.Show()

        ' Builds the mapping rows before any file is loaded, so a template can be loaded or the
        ' grid edited right away.
        SetupMappingGrid()


        ' Only the direct child controls are wired here, so F1 in a control nested inside a
        ' container reaches these handlers only if that event bubbles up.
        For Each ctrl As Control In Me.Controls
            AddHandler ctrl.KeyDown, AddressOf ucExcelImport_KeyDown
            AddHandler ctrl.KeyPress, AddressOf ucExcelImport_KeyPress
        Next

        For Each locatio In Me.Locations
            Me.cmbLocation.Items.Add(locatio.Key)
        Next
        ' Throws if Locations is empty, because the combo box then has no item at index 0.
        Me.cmbLocation.SelectedIndex = 0

    End Sub

    Private Sub btnBrowse_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBrowse.Click
        'Fires the browse dialogbox, selects the chosen file
        'and refreshes the grid
        
        Me.OpnExcel.FileName = Me.FileName
        Me.OpnExcel.Filter = "Excel Files (*.xls)|*.xls"

        If (Me.OpnExcel.ShowDialog() = DialogResult.OK) Then
            Me.txtFile.Text = Me.OpnExcel.FileName
            ' RefreshGrid compares FileName with currentFile, so picking the same file again does
            ' not reload it.
            Me.FileName = Me.txtFile.Text
            RefreshGrid()
        End If

    End Sub

    Private Sub txtFile_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtFile.LostFocus
        'Looks for a change in the text file and refreshes 
        'the grid if the file has been changed

        Me.FileName = Me.txtFile.Text
        ' Runs on every focus loss, but RefreshGrid returns early unless the text differs from the
        ' last file it tried to load.
        RefreshGrid()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        If (System.Windows.Forms.MessageBox.Show("Are you sure you would like to Cancel?", "Cancel", MessageBoxButtons.YesNo)) = DialogResult.Yes Then
            ' This only raises the flag; the loop in ProcessImport sees it on its next row,
            ' because Application.DoEvents lets this click run during the import.
            Me.bCancelNow = True
        End If
    End Sub

    Private Sub lblNeedHelp_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lblNeedHelp.LinkClicked
        Me.LoadFAQ()
    End Sub

    Private Sub ucExcelImport_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' If User Presses F1, load FAQ article on help
        ' Set Handled to True so that default F1 functionality doesn't kick in
        If (e.KeyCode = Keys.F1) Then
            Me.LoadFAQ()
            e.Handled = True
            ' KeyPress follows KeyDown for the same keystroke, and this flag lets
            ' ucExcelImport_KeyPress swallow it as well.
            Me.bKeyPressHandled = True
        Else
            Me.bKeyPressHandled = False
        End If

    End Sub

    Private Sub ucExcelImport_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        e.Handled = Me.bKeyPressHandled
        ' The flag is reset so that it only covers the single KeyPress that follows the F1
        ' KeyDown.
        Me.bKeyPressHandled = False
    End Sub

    Private Sub tabImport_Selected(ByVal sender As Object, ByVal e As TabControlEventArgs) Handles tabImport.Selected
        ' The caption of btnNext doubles as the wizard state, and btnNext_Click reads it to choose
        ' between changing tabs and importing.
        Select Case e.TabPage.Name
            Case Me.tabFile.Name
                Me.btnBack.Enabled = False
                Me.btnNext.Text = "Next >>"
            Case Me.tabMapping.Name
                Me.btnBack.Enabled = True
                Me.btnNext.Text = "Finish"
        End Select
    End Sub

    Private Sub tabImport_Selecting(ByVal sender As Object, ByVal e As TabControlCancelEventArgs) Handles tabImport.Selecting
        ' Entering the mapping tab is refused while no sheet is previewed or the typed path does
        ' not exist; leaving it is always allowed.
        If ((e.Action = TabControlAction.Selecting And e.TabPage.Name = Me.tabMapping.Name) AndAlso (Me.dgvPreview.DataSource Is Nothing Or Not IO.File.Exists(Me.txtFile.Text))) Then
            MessageBox.Show("Please select a valid file before continuing", "Cannot Proceed", MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.Cancel = True
        End If
    End Sub

    Private Sub btnBack_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBack.Click
        'Restores the previous tab

        Me.tabImport.SelectedTab = Me.tabFile
    End Sub

    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNext.Click
        ' Moves to the next tab or starts the Import Processing

        If (Me.btnNext.Text = "Next >>") Then
            ' Selecting the tab raises tabImport_Selecting, which can veto the move, and then
            ' tabImport_Selected, which relabels the button to Finish.
            Me.tabImport.SelectedTab = Me.tabMapping
        Else
            lblNeedHelp.Hide()
            Me.bCancelNow = False
            ProcessImport()
        End If

    End Sub

    Public Sub LoadFAQ()
        ' The control is disabled only while Process.Start launches the default browser for the
        ' help page.
        Me.Enabled = False
        System.Diagnostics.Process.Start("http://www.support.example/support/IP6FAQ/?f=131")
        Me.Enabled = True
    End Sub

    Public Sub RefreshGrid()
        'reuseable function to display the source Excel file

        If (Me.currentFile) <> (Me.FileName) Then
            Try
                ' currentFile is set before the open is attempted, so if a file fails to load, the
                ' same name is not retried until the name changes.
                Me.currentFile = Me.FileName
                ' Excel 8.0 reads .xls workbooks, and by default the Jet provider treats the first
                ' sheet row as column headers, which become the DataTable column names.
                Dim m_excelconnection As OleDbConnection = New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0; data source='" & Me.FileName & " '; Extended Properties=Excel 8.0")

                m_excelconnection.Open()

                ' The restriction array limits the schema rows to tables (worksheets and named
                ' ranges). Column 2 is TABLE_NAME, so only the first entry listed is imported.
                Dim sheettable As DataTable = m_excelconnection.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})
                Dim sheet1 As String = sheettable.Rows(0)(2).ToString()

                Me.dsExcel = New DataSet

                Dim m_dataadapter2 As OleDbDataAdapter = New OleDbDataAdapter("Select * from [" & sheet1 & "]", m_excelconnection)
                m_dataadapter2.Fill(dsExcel)
                Me.dgvPreview.DataSource = Me.dsExcel.Tables(0)

                ' populate the dropdown for field mapping
                Me.colFileField.Items.Clear()

                ' The leading empty entry lets a mapping row be left with no source column.
                Me.colFileField.Items.Add(String.Empty)
                For Each column As DataColumn In Me.dsExcel.Tables(0).Columns
                    Me.colFileField.Items.Add(column.ColumnName)
                Next
                ' The source columns differ from file to file, so existing column choices and
                ' defaults are wiped whenever a new sheet loads.
                Me.ClearMapGrid()

                m_excelconnection.Close()
                m_dataadapter2.Dispose()
            Catch ex As Exception
                ' Clearing the preview makes tabImport_Selecting block the mapping tab until a
                ' file loads successfully.
                Me.dgvPreview.DataSource = Nothing
                MessageBox.Show("Could not load Excel file! Please check the file and try again." & vbCrLf & vbCrLf & "Error: " & ex.Message, "Error Loading File")
            End Try
        End If
    End Sub

    Public Sub ProcessImport()
        ' The first sheet row holds the headers, so data row N of the DataTable sits on sheet row
        ' N+1 and error messages name the sheet row.
        Dim rowIndex As Integer = 2     'First row containing data from file gets Id = 2
        Try
            ' Show indicator that indicates that Import is processing on screen
            lblProgress.Show()
            lblNeedHelp.Hide()

            'Disable the button so that user cannot press it again while processing is under way
            btnNext.Enabled = False

            ' Create the Database Connection
            Dim ipConnection As New SqlConnection(Me.m_IPConnectionString)
            ' One connection and one command serve every row, and all inserts run under the
            ' transaction started next, so the whole import is kept or undone together.
            ipConnection.Open()

            'Starts DB transaction during import so that it can rolled back. It is comitted towards
            'the end in case user wants to save changes
            Dim trans As SqlTransaction = ipConnection.BeginTransaction()

            Dim cmdData As SqlCommand = ipConnection.CreateCommand()
            cmdData.Transaction = trans

            For Each row As DataRow In Me.dsExcel.Tables(0).Rows
                ' DoEvents keeps the progress label and the Cancel button responsive while this
                ' loop runs on the UI thread.
                Application.DoEvents()
                Me.lblProgress.Text = "Processing row " & rowIndex & " of " & Me.dsExcel.Tables(0).Rows.Count()
                ' After cancellation, the remaining rows are still iterated but skipped, and the
                ' user is still asked whether to keep the rows already sent.
                If (Not bCancelNow) Then
                    Try
                        ProcessRow(row, cmdData, rowIndex)
                    Catch ex As Exception
                        If (System.Windows.Forms.MessageBox.Show("Error importing row #" & rowIndex & "." & vbCrLf & vbCrLf & "Error: " & ex.Message, "Error Processing Row" & vbCrLf & "Would you like to continue processing?", MessageBoxButtons.YesNo) = DialogResult.No) Then
                            ' Answering No stops the loop, but the prompt to commit or roll back
                            ' still follows.
                            Exit For
                        End If
                    End Try
                    ' The counter also advances for a row that failed when the user chose to
                    ' continue, so the final count is of rows attempted. For example, 5 rows run
                    ' give rowIndex 7 and the message "Imported 5 rows".
                    rowIndex = rowIndex + 1
                End If
            Next


            'Ask the user if the changes should be kept, mention the number of rows processed
            If (MessageBox.Show("Would you like to keep the data that you processed in InsurancePro?", "Commit Changes", MessageBoxButtons.YesNo) = DialogResult.Yes) Then
                trans.Commit()
                ' Because rowIndex started at 2, subtracting 2 gives the number of rows handled,
                ' and a count of 1 picks the singular word.
                MessageBox.Show("Imported " & (rowIndex - 2) & IIf(rowIndex - 2 = 1, " row", " rows") & " from Excel file.", "Excel Import Done")

                'Clear the processed rows
                Me.dsExcel.Clear()
            Else
                trans.Rollback()
                MessageBox.Show("All changes have been reversed as requested.", "Excel Import Done")
            End If

            'Close the DB connection
            ipConnection.Close()
        Catch ex As Exception
            ' Reached when the connection, the transaction or the commit fails; the Finally block
            ' still restores the labels and the button.
            MessageBox.Show("Importing from Excel file failed! Please check the file and and error and try again." & vbCrLf & vbCrLf & "Error: " & ex.Message, "Error Processing File")
        Finally
            'Reenable the button
            lblProgress.Text = String.Empty
            lblNeedHelp.Show()
            btnNext.Enabled = True
        End Try

    End Sub

    Private Sub ProcessRow(ByVal row As DataRow, ByRef cmd As SqlCommand, ByVal rowIndex As Integer)
        ' Company and agent are resolved first because the client insert needs their IDs; each
        ' call rebuilds the command parameters for its own table.
        Dim CompanyRowId As Integer = AddOrGetRecord(row, COMPANY_TABLE, cmd, "companyID", "coName", rowIndex)
        Dim AgentRowId As Integer = AddOrGetRecord(row, AGENT_TABLE, cmd, "agentID", "agentName", rowIndex)


        Dim cliectInsertQuery As String = GetInsertQuery(CLIENT_TABLE)
        ' CreateParameters clears the command parameters, so the three relation parameters must be
        ' added after it.
        CreateParameters(row, CLIENT_TABLE, cmd, rowIndex)
        ' The selected location name is turned into its ID through the Locations dictionary and
        ' sent as @agencyID.
        AddRelFieldsForClient(cmd, CompanyRowId, AgentRowId, Me.Locations(Me.cmbLocation.SelectedItem))
        cmd.CommandText = cliectInsertQuery

        ' The client insert text ends with SELECT SCOPE_IDENTITY(), but the new client ID is not
        ' used here.
        cmd.ExecuteNonQuery()

    End Sub

    ' Function to check if a record already exists in the table
    ' if yes, returns its ID
    ' else creates the record and returns it ID
    Private Function AddOrGetRecord(ByVal row As DataRow, ByVal tableName As String, ByRef cmd As SqlCommand, ByVal keyField As String, ByVal matchField As String, ByVal rowIndex As Integer) As Integer
        ' This fills the parameters for every mapped field of the table, including @matchField,
        ' which the lookup below uses and the insert reuses.
        CreateParameters(row, tableName, cmd, rowIndex)
        ' For example, with COMPANY_TABLE this yields "Select companyID from companyInfo Where
        ' coName=@coName". If coName is neither mapped nor defaulted, @coName comes from
        ' GetDefaultValue as "No Company Selected".
        cmd.CommandText = "Select " & keyField & " from " & tableName & " Where " & matchField & "=@" & matchField
        Dim nReturnVal As Integer

        ' When no row matches, ExecuteScalar returns Nothing, which Visual Basic converts to 0, so
        ' the insert branch runs.
        Dim id As Integer = cmd.ExecuteScalar()
        If (id > 0) Then
            nReturnVal = id
        Else
            cmd.CommandText = GetInsertQuery(tableName)
            ' The insert text ends with SELECT SCOPE_IDENTITY(), so ExecuteScalar returns the new
            ' key as a decimal, and CInt turns it into the ID.
            id = CInt(cmd.ExecuteScalar())
            nReturnVal = id
        End If

        Return nReturnVal
    End Function

    ' Append parameters to SQL command
    ' These parameters can have default values or have values read from the 
    ' Excel sheet

    Private Sub CreateParameters(ByVal row As DataRow, ByVal tableName As String, ByRef cmd As SqlCommand, ByVal rowIndex As Integer)
        ' Parameters from the previous table or row are dropped, so the command only carries the
        ' names used by the query built next for this table.
        cmd.Parameters.Clear()

        For Each dgRow As DataGridViewRow In Me.dgvMapping.Rows

            ' The same filter is applied in GetInsertQuery, so every placeholder in the insert has
            ' a parameter built here.
            If (FieldMatches(tableName, CType(dgRow.Tag, MapFieldType))) Then
                Dim p As New SqlParameter
                ' GetIPFieldName turns the grid label and field type into the database column
                ' name, which becomes the parameter name with a leading @.
                p.ParameterName = "@" & Me.mapping.GetIPFieldName(CStr(dgRow.Cells(IPFIELD_COLIDX).Value), CType(dgRow.Tag, MapFieldType))
                ' The first branch needs a source column that is chosen and a cell in this row
                ' that is not blank. Otherwise the default value column is tried, and then
                ' GetDefaultValue.
                If dgRow.Cells(EXLFIELD_COLIDX).Value IsNot Nothing AndAlso dgRow.Cells(EXLFIELD_COLIDX).Value <> "" AndAlso _
                    (row.Item(dgRow.Cells(EXLFIELD_COLIDX).Value)).ToString() <> String.Empty Then
                    'If mapped field has a value then
                    ' set that as the value for the parameter

                    If (Me.mapping.ValidateValue(CStr(dgRow.Cells(IPFIELD_COLIDX).Value), CType(dgRow.Tag, MapFieldType), row.Item(dgRow.Cells(EXLFIELD_COLIDX).Value), rowIndex)) Then
                        'Special logic for formatting fields during data import
                        If (Me.mapping.GetIPFieldName(CStr(dgRow.Cells(IPFIELD_COLIDX).Value), CType(dgRow.Tag, MapFieldType)).ToUpper().StartsWith("DOB")) Then
                            ' DOB values are sent as a short date string in the current culture,
                            ' which is why the parameter is typed NVarChar further down.
                            Dim dob As Date = New Date(1900, 1, 1)
                            Try
                                dob = Date.Parse(row.Item(dgRow.Cells(EXLFIELD_COLIDX).Value))
                                p.Value = dob.ToShortDateString()
                            Catch ex As Exception
                                ' Rethrowing with the field, the value and the row number lets
                                ' ProcessImport show a message the user can act on.
                                Throw New Exception(String.Format("Unable to convert field {0} with value {1} on row {2} to a date format of MM/DD/YYYY", dgRow.Cells(IPFIELD_COLIDX).Value, row.Item(dgRow.Cells(EXLFIELD_COLIDX).Value), rowIndex))
                            End Try
                        ElseIf (Me.mapping.GetIPFieldName(CStr(dgRow.Cells(IPFIELD_COLIDX).Value), CType(dgRow.Tag, MapFieldType)).ToUpper().StartsWith("GENDER")) Then
                            ' Only the codes M and F are translated; the comparison is exact, so
                            ' lowercase codes do not match.
                            Select Case row.Item(dgRow.Cells(EXLFIELD_COLIDX).Value)
                                Case "M"
                                    p.Value = "Male"
                                Case "F"
                                    p.Value = "Female"
                            End Select
                        ElseIf (Me.mapping.GetIPFieldName(CStr(dgRow.Cells(IPFIELD_COLIDX).Value), CType(dgRow.Tag, MapFieldType)).ToUpper().StartsWith("MARRIED")) Then
                            ' These single-letter marital status codes are expanded into the words
                            ' stored in the database.
                            Select Case row.Item(dgRow.Cells(EXLFIELD_COLIDX).Value)
                                Case "M"
                                    p.Value = "Married"
                                Case "S"
                                    p.Value = "Single"
                                Case "D"
                                    p.Value = "Divorced"
                                Case "W"
                                    p.Value = "Widowed"
                                Case "E"
                                    p.Value = "Separated"
                            End Select
                        Else
                            p.Value = row.Item(dgRow.Cells(EXLFIELD_COLIDX).Value)
                        End If
                    Else
                        ' Throw error if contents for a field do not match the field's validation rules
                        ' and return with a silent signal to do not process this row
                        Throw New Exception()
                    End If

                    ' The type is set after the value, and only for fields whose database names
                    ' contain PHONE or ZIP or start with DL or DOB.
                    If (Me.mapping.GetIPFieldName(CStr(dgRow.Cells(IPFIELD_COLIDX).Value), CType(dgRow.Tag, MapFieldType)).ToUpper().Contains("PHONE")) OrElse _
                        (Me.mapping.GetIPFieldName(CStr(dgRow.Cells(IPFIELD_COLIDX).Value), CType(dgRow.Tag, MapFieldType)).ToUpper().Contains("ZIP")) OrElse _
                        (Me.mapping.GetIPFieldName(CStr(dgRow.Cells(IPFIELD_COLIDX).Value), CType(dgRow.Tag, MapFieldType)).ToUpper().StartsWith("DL")) Then
                        'Ensures fields like Zip and Phone are not converted into a numeric value from text
                        p.SqlDbType = SqlDbType.VarChar
                        p.DbType = DbType.String
                    ElseIf (Me.mapping.GetIPFieldName(CStr(dgRow.Cells(IPFIELD_COLIDX).Value), CType(dgRow.Tag, MapFieldType)).ToUpper().StartsWith("DOB")) Then
                        ' Handles system creating a date from a conversion from an OLE-Automation date
                        p.SqlDbType = SqlDbType.NVarChar
                        p.DbType = DbType.String
                    End If
                ElseIf (dgRow.Cells(DEFVAL_COLIDX).Value IsNot Nothing AndAlso dgRow.Cells(DEFVAL_COLIDX).Value <> String.Empty) Then

                    'if mapped field does not have a value then check if a default value was defined
                    'and populate that as default for field

                    If Me.mapping.ValidateValue(CStr(dgRow.Cells(IPFIELD_COLIDX).Value), CType(dgRow.Tag, MapFieldType), dgRow.Cells(DEFVAL_COLIDX).Value, rowIndex) Then
                        ' A default value passes through the same ValidateValue check as a sheet
                        ' value, but skips the DOB, gender and marital status conversions above.
                        p.Value = dgRow.Cells(DEFVAL_COLIDX).Value
                    Else
                        Throw New Exception()
                    End If

                Else
                    'if mapped field does not have a value and default value was not defined
                    'Send generic values for certain cases, apart from that, send null to database
                    p.Value = GetDefaultValue(p.ParameterName)
                End If

                ' Added in grid order, the same order GetInsertQuery uses for the column list.
                cmd.Parameters.Add(p)
            End If
        Next

    End Sub

    ''' <summary>
    ''' The argument is the parameter name with its @ prefix. Any name not listed here gets an empty
    ''' string.
    ''' </summary>
    Private Function GetDefaultValue(ByVal itm As String) As String
        Select Case itm
            Case "@coName"
                Return "No Company Selected"
            Case "@agentName"
                Return "No Agent Selected"
            Case "@quoteStatus"
                Return "Active"
            Case Else
                Return String.Empty
        End Select
    End Function

    ''' <summary>
    ''' Values for the relation columns that GetInsertQuery appends only for CLIENT_TABLE.
    ''' </summary>
    Private Sub AddRelFieldsForClient(ByRef cmd As SqlCommand, ByVal companyID As Integer, ByVal agentID As Integer, ByVal agencyID As Integer)
        Dim p As New SqlParameter
        p.ParameterName = "@companyID"
        p.Value = companyID
        cmd.Parameters.Add(p)

        p = New SqlParameter
        p.ParameterName = "@agentID"
        p.Value = agentID
        cmd.Parameters.Add(p)

        p = New SqlParameter
        p.ParameterName = "@agencyID"
        p.Value = agencyID
        cmd.Parameters.Add(p)

    End Sub

    ' Generat the insert statement to insert record into table

    Private Function GetInsertQuery(ByVal tableName As String) As String
        Dim bufferFields As New StringBuilder(String.Empty)
        Dim bufferValues As New StringBuilder(String.Empty)
        Dim strFieldName As String

        Dim keyStart As String = ""
        Dim keyEnd As String = ""

        ' Only the client table insert is wrapped in opening and closing the symmetric key, which
        ' EncryptByKey needs in the same batch.
        If (tableName.ToLower = "clientinfo") Then
            keyStart = "OPEN SYMMETRIC KEY PasswordFieldSymmetricKey DECRYPTION BY CERTIFICATE PasswordFieldCertificate;"
            keyEnd = "; CLOSE SYMMETRIC KEY PasswordFieldSymmetricKey;"
        End If


        For Each dgRow As DataGridViewRow In dgvMapping.Rows
            If (FieldMatches(tableName, CType(dgRow.Tag, MapFieldType))) Then
                ' A comma goes in before every entry except the first, so both lists stay the same
                ' length.
                If bufferFields.Length > 0 Then
                    bufferFields.Append(","c)
                    bufferValues.Append(","c)
                End If

                strFieldName = Me.mapping.GetIPFieldName(CStr(dgRow.Cells(IPFIELD_COLIDX).Value), CType(dgRow.Tag, MapFieldType))

                ' For example, field ssn1 of clientInfo yields column [ssn1_enc] with the value
                ' CONVERT(VARCHAR(256), EncryptByKey(..., @ssn1)). A field such as firstName
                ' yields [firstName] and @firstName.
                If (CType(Me.FieldEncryptionType(tableName, strFieldName), EncryptionAction) = EncryptionAction.Encrypt) Then
                    'Encrypt when field is 
                    bufferFields.Append("[" & strFieldName & "_enc]")
                    bufferValues.Append(Me.FieldValueEncryptor(strFieldName))
                Else
                    bufferFields.Append("[" & strFieldName & "]")
                    bufferValues.Append("@" & strFieldName)
                End If

            End If
        Next

        ' Client rows also get the company, agent and location IDs as parameters, and a creation
        ' time taken from the server clock.
        If tableName = CLIENT_TABLE Then
            bufferFields.Append(", [companyID], [agentID], [agencyID], [dateCreated]")
            bufferValues.Append(", @companyID, @agentID, @agencyID, GETDATE()")
        End If

        ' The resulting batch is the key-open statement (if any), then the INSERT, then SELECT
        ' SCOPE_IDENTITY(), then the key-close statement. ExecuteScalar returns the first result,
        ' the new identity.
        Return String.Format("{0} INSERT INTO {1} ({2}) VALUES ({3}) SELECT SCOPE_IDENTITY()  {4} ", keyStart, tableName, bufferFields.ToString(), bufferValues.ToString(), keyEnd)
    End Function

    Private Function FieldMatches(ByVal tableName As String, ByVal typ As MapFieldType) As Boolean
        Select Case tableName
            Case CLIENT_TABLE
                ' Client, policy and auto fields all go into the single client row; company and
                ' agent fields go to their own tables.
                Return (typ = MapFieldType.Client Or typ = MapFieldType.Policy Or typ = MapFieldType.Auto)
            Case COMPANY_TABLE
                Return (typ = MapFieldType.Company)
            Case AGENT_TABLE
                Return (typ = MapFieldType.Agent)
            Case Else
                Return False
        End Select

    End Function


    ''' <summary>
    ''' The rows are added in grouped order, and each row's Tag holds its MapFieldType, which
    ''' CreateParameters and GetInsertQuery use to pick rows for a table.
    ''' </summary>
    Private Sub SetupMappingGrid()
        dgvMapping.Rows.Clear()

        AddToMapGrid(MapFieldType.Client)
        AddToMapGrid(MapFieldType.Policy)
        AddToMapGrid(MapFieldType.Company)
        AddToMapGrid(MapFieldType.Agent)
        AddToMapGrid(MapFieldType.Auto)

    End Sub

    ' Adds a field to the mapping grid
    ' * ======================================================================================================================
    ' * added functionality to dispaly selected shorthand names of fields in grid 
    ' * rather than the full name of fields. Makes mapping easier.
    ' * ======================================================================================================================

    Private Sub AddToMapGrid(ByVal type As MapFieldType)
        ' Column 0 receives the display names from clsMapping, and GetIPFieldName later turns them
        ' back into database column names.
        Dim mapFields As String() = Me.mapping.GetIPFieldsList(type)

        For Each fieldName As String In mapFields
            Me.dgvMapping.Rows.Add()
            Me.dgvMapping.Rows(Me.dgvMapping.Rows.Count() - 1).Cells(0).Value = fieldName
            Me.dgvMapping.Rows(Me.dgvMapping.Rows.Count() - 1).Tag = type
        Next
        ' After the fields of this type are added, the grid's last row is removed.
        dgvMapping.Rows.RemoveAt(dgvMapping.Rows.Count - 1)
    End Sub

    Private Sub ClearMapGrid()
        For Each dgRow As DataGridViewRow In Me.dgvMapping.Rows
            ' Only the source column and the default value are reset; the field names and type
            ' tags stay.
            dgRow.Cells(EXLFIELD_COLIDX).Value = Nothing
            dgRow.Cells(DEFVAL_COLIDX).Value = Nothing
        Next
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        'Save current mapping grid configuration into an editable template file
        ' FMT is the file extension used
        ' FMT then has field mappings and default values in CSV format

        Me.dlgSaveFileTemplate.Filter = "Field Mapping Template Files (*.fmt)|*.fmt"

        If (Me.dlgSaveFileTemplate.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            Try
                Dim writer As IO.StreamWriter = IO.File.CreateText(Me.dlgSaveFileTemplate.FileName)
                Dim row As DataGridViewRow
                Dim cellFileField As String
                Dim cellDefaultVal As String

                For Each row In Me.dgvMapping.Rows
                    ' Empty cells are written as empty strings, so every line has exactly three
                    ' quoted values.
                    cellFileField = IIf(row.Cells(EXLFIELD_COLIDX).Value Is Nothing, "", row.Cells(EXLFIELD_COLIDX).Value)
                    cellDefaultVal = IIf(row.Cells(DEFVAL_COLIDX).Value Is Nothing, "", row.Cells(DEFVAL_COLIDX).Value)
                    ' For example, a row reading Company name, Carrier, no default is written as
                    ' 'Company name','Carrier',''.
                    writer.WriteLine("'" & row.Cells(IPFIELD_COLIDX).Value & "','" & cellFileField & "','" & cellDefaultVal & "'")
                Next

                writer.Close()

                MessageBox.Show("Template file saved successfully.", "File Saved")
            Catch ex As Exception
                MessageBox.Show("Saving template file failed! " & vbCrLf & vbCrLf & "Error: " & ex.Message, "Error Saving File")
            End Try
        End If
    End Sub

    Private Sub btnLoad_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLoad.Click
        'Loads a file template for mapping imports
        ' Template file has custom file format FMT
        ' Uses a CSV format to specify mappings and default values

        Me.dlgLoadTemplate.Filter = "Field Mapping Template Files (*.fmt)|*.fmt"

        If (Me.dlgLoadTemplate.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            Try
                ' Mappings are cleared first, so grid rows not named in the template end up with
                ' no mapping.
                Me.ClearMapGrid()
                Dim reader() As String = IO.File.ReadAllLines(Me.dlgLoadTemplate.FileName)
                Dim strItems() As String
                Dim row As DataGridViewRow
                Dim cellIPField As String
                Dim cellFileField As String
                Dim cellDefaultVal As String

                For Each op As String In reader
                    ' The line is split on every comma, so each value must itself be free of
                    ' commas. A line with fewer than three parts raises an error, which is caught
                    ' below, and the grid stays partly filled.
                    strItems = op.Split(","c)
                    cellIPField = RemoveQuotes(strItems(0))
                    cellFileField = RemoveQuotes(strItems(1))
                    cellDefaultVal = RemoveQuotes(strItems(2))

                    row = Me.FindRow(cellIPField)
                    If (row Is Nothing) Then
                        ' skip over fields which are not present for some reason
                        Continue For
                    Else
                        ' The source column name is put into the dropdown cell as written, so it
                        ' should match a column of the loaded sheet.
                        row.Cells(EXLFIELD_COLIDX).Value = cellFileField
                        row.Cells(DEFVAL_COLIDX).Value = cellDefaultVal
                    End If

                Next


            Catch ex As Exception
                MessageBox.Show("Loading template file failed! " & vbCrLf & vbCrLf & "Error: " & ex.Message, "Error Loading File")
            End Try
        End If

    End Sub

    Private Function FindRow(ByVal ipField As String) As DataGridViewRow
        'Returns the row in the Mapping Grid that has a matching 
        ' IP Field Name in column 0

        For Each row As DataGridViewRow In Me.dgvMapping.Rows
            ' Returns the first row whose field name matches exactly, with case taken into
            ' account.
            If row.Cells(IPFIELD_COLIDX).Value.ToString() = ipField Then
                Return row
            End If
        Next
        Return Nothing
    End Function

    Private Function RemoveQuotes(ByVal str As String) As String
        Dim strCleaned As String
        ' Drops the first and the last character, undoing the quoting done in btnSave_Click. For
        ' example, 'coName' becomes coName. A value shorter than two characters raises an error.
        strCleaned = str.Remove(str.Length() - 1, 1).Remove(0, 1)
        Return strCleaned

    End Function

    Private Function FieldValueEncryptor(ByRef fieldName As String, Optional ByRef useAt As Boolean = True) As String
        ' With useAt set to False, the fieldName is used without the @ prefix. The value is
        ' encrypted with the key opened by the client batch prefix and stored as VARCHAR(256).
        Return "CONVERT(VARCHAR(256), EncryptByKey(Key_GUID('PasswordFieldSymmetricKey'), CONVERT(VARCHAR(256), " & IIf(useAt, "@", "") & fieldName & ")))"
    End Function

    ''' <summary>
    ''' The result is an EncryptionAction boxed as Object, and callers convert it back with CType.
    ''' </summary>
    Private Function FieldEncryptionType(ByRef table As String, ByRef field As String) As Object

        Dim nRtnVal As EncryptionAction = EncryptionAction.None

        Select Case table.ToLower
            Case "agentinfo"
                Select Case field.ToLower()
                    Case "password"
                        nRtnVal = EncryptionAction.Encrypt
                    Case "password_enc"
                        nRtnVal = EncryptionAction.Ignore
                End Select
            Case "clientinfo"
                Select Case field.ToLower()
                    Case "dl1", "dl2", "dl3", "dl4", "dl5", "dl6", "ssn1", "ssn2", "ssn3", "ssn4", "ssn5", "ssn6"
                        nRtnVal = EncryptionAction.Encrypt
                    ' Names that already end in _enc get Ignore, which GetInsertQuery treats like
                    ' None, so that column is written as a plain parameter.
                    Case "dl1_enc", "dl2_enc", "dl3_enc", "dl4_enc", "dl5_enc", "dl6_enc", "ssn1_enc", "ssn2_enc", "ssn3_enc", "ssn4_enc", "ssn5_enc", "ssn6_enc"
                        nRtnVal = EncryptionAction.Ignore
                End Select
        End Select


        ' Any table or field not listed above gets None.
        Return nRtnVal

    End Function

End Class

' Drives a client-selection form that lists clients in a checked list and sends them a chosen
' letter or mailing labels. The load handler fills the criteria, date, letter and policy-type
' controls and then builds the query grid, in that order. The query grid holds user-built filter
' rows whose criteria choices are rebuilt from each row's field and format. Grid layouts can be
' saved to and reloaded from .iqt template files. The datLoad data control is shared across
' handlers, so the letter printer saves and restores its RecordSource.
Imports System.Data.SqlClient
Imports PRISATROSharedProject
Imports Telerik.WinControls.UI.Export
Imports System.IO
Imports Telerik.WinControls.UI
Imports Telerik.WinControls.Data
Imports Telerik.WinControls.Layouts
Imports System.Runtime.CompilerServices
Imports Telerik.WinControls

Partial Friend Class frmSelClients
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets up every control before the user acts; a SQL failure while loading letters exits early,
    ''' so policy types and the query grid are then left unconfigured.
    ''' </summary>
    Private Sub frmSelClients_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Top = TwipsToPixelsY(200)
        Left = TwipsToPixelsX(700)
        lblMsg.Text = String.Empty
        cmbCriteria.Items.Add(m_strEvent)
        cmbCriteria.Items.Add(m_strNamePolicy)
        cmbCriteria.Items.Add(m_strByQuery)
        cmbCriteria.SelectedIndex = 0
        datLoad.ConnectionString = Setup.ServerConfig.ConnectionString

        ' The default date range is the 30 days ending today, and the month list starts on the
        ' current month, e.g. March gives index 2.
        txtEndDate.Value = LocalTime.Date
        txtStartDate.Value = LocalTime.Date.AddDays(-30)
        pnlPrintLabels.Hide()
        pnlMoreOptions.Hide()
        optDate(0).Checked = True
        cboMonths.Visible = False
        cboMonths.SelectedIndex = Month(LocalTime.Date) - 1

        ' m_HashListed is cleared together with lvChecks here and in btnClearList_Click, so the
        ' two start out in step.
        m_HashListed.Clear()
        lvChecks.Items.Clear()

        'Load Letters
        Dim sqlDr As SqlDataReader = Nothing
        Try
            ' The ORDER BY text is fixed and merged by String.Format, while the object type goes
            ' in as a parameter; same-named letters come out newest id first.
            Dim strSQL As String = "SELECT [id], ObjectName FROM dbo.tblSupplementals WITH (nolock) WHERE [Deleted] = 0 AND ObjectType = @ObjectType ORDER BY {0}"
            Dim strOrderBy As String = "ObjectName ASC, id DESC"
            strSQL = String.Format(strSQL, strOrderBy)
            sqlDr = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, strSQL, _
                                            New SqlClient.SqlParameter("@ObjectType", BusinessObjects.Supplemental.ObjectTypes.E_LETTERFAXATTACHMENTS))

            cboLetter.Items.Clear()
            If sqlDr.HasRows Then
                Do While sqlDr.Read()
                    ' Each letter keeps its display name with the row id, which
                    ' btnPrintLetter_Click later passes back as the @id of the FileName lookup.
                    cboLetter.Items.Add(New ItemWithTag(sqlDr("ObjectName"), sqlDr("id"), -1))
                Loop
            End If
        Catch er As SqlException
            Logging.Log(er.ToString)
            SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error", er, Nothing, Nothing)
            Exit Sub
        Finally
            ' The reader is closed in Finally, so it is released both after a normal load and
            ' after the SqlException path exits.
            If Not sqlDr Is Nothing Then sqlDr.Close()
        End Try

        'Load Policy Type
        datLoad.RecordSource = "SELECT DISTINCT policyType FROM clientInfo WITH (nolock)"
        datLoad.Refresh2
        cboType.Items.Clear
        ' "All" is always added first, so index 0 selects no policy-type filter and the distinct
        ' values from clientInfo follow it.
        cboType.Items.Add("All")
        Do While datLoad.RecordSet.EOF=False
            cboType.Items.Add(datLoad.RecordSet("policyType"))
            datLoad.RecordSet.MoveNext
        Loop
        cboType.SelectedIndex = 0

        ConfigureGrid()
    End Sub

    ''' <summary>
    ''' Binds fixed choice lists to the And/Or, Query and Format combo columns and labels the Delete
    ''' button column; the criteria column is bound later by PrepareCbo, per row.
    ''' </summary>
    Private Sub ConfigureGrid()

        Dim AndOr As New List(Of String)() 'And Or
        AndOr.Add("And")
        AndOr.Add("Or")
        DirectCast(rgvQuery.Columns("AndOr"), GridViewComboBoxColumn).DataSource = AndOr

        Dim QryList As New List(Of String)() 'QUERY
        QryList.Add("Policy Type")
        QryList.Add("Address State")
        QryList.Add("Address Zip Code")
        QryList.Add("Insurance Company or MGA")
        QryList.Add("Agent or CSR")
        QryList.Add("Policy Status")
        QryList.Add("Policy Effective Date")
        QryList.Add("Policy Expiration Date")
        QryList.Add("Policy Sold Date")
        QryList.Add("Policy Coverage")
        QryList.Add("Policy Referral Source")
        QryList.Add("Policy Premium")
        QryList.Add("Poilcy Commission")
        QryList.Add("Agency Fee")
        QryList.Add("Down Payment")
        QryList.Add("Monthly Payment")
        QryList.Add("CSR Commission")
        QryList.Add("Primary Insured's Age")
        QryList.Add("Second Insured's Age")
        QryList.Add("Third Insured's Age")
        QryList.Add("Fourth Insured's Age")
        QryList.Add("Fifth Insured's Age")
        QryList.Add("Sixth Insured's Age")
        QryList.Add("Primary Insured's Gender")
        QryList.Add("Second Insured's Gender")
        QryList.Add("Third Insured's Gender")
        QryList.Add("Fourth Insured's Gender")
        QryList.Add("Fifth Insured's Gender")
        QryList.Add("Sixth Insured's Gender")
        QryList.Add("Primary Insured's Marital Status")
        QryList.Add("Second Insured's Marital Status")
        QryList.Add("Third Insured's Marital Status")
        QryList.Add("Fourth Insured's Marital Status")
        QryList.Add("Fifth Insured's Marital Status")
        QryList.Add("Sixth Insured's Marital Status")
        QryList.Add("Primary Insured's Date of Birth")
        QryList.Add("Second Insured's Date of Birth")
        QryList.Add("Third Insured's Date of Birth")
        QryList.Add("Fourth Insured's Date of Birth")
        QryList.Add("Fifth Insured's Date of Birth")
        QryList.Add("Sixth Insured's Date of Birth")
        QryList.Add("Bodily Injury")
        QryList.Add("Property Damage")
        QryList.Add("Medical")
        QryList.Add("Personal Injury Protection")
        QryList.Add("Uninsured Bodily Injury")
        QryList.Add("Uninsured Property")
        QryList.Add("Underinsured Bodily Injury")
        QryList.Add("Underinsured Property")
        QryList.Add("Home Dwelling Coverage")
        QryList.Add("Home Contents Coverage")
        QryList.Add("Home Liability Limits")
        QryList.Add("Home Year Built")
        QryList.Add("Home Area")
        DirectCast(rgvQuery.Columns("Query"), GridViewComboBoxColumn).DataSource = QryList

        Dim Format As New List(Of String)() 'Format
        Format.Add("Number")
        Format.Add("Currency")
        Format.Add("Date")
        Format.Add("Text")
        DirectCast(rgvQuery.Columns("Format"), GridViewComboBoxColumn).DataSource = Format

        DirectCast(rgvQuery.Columns("Delete"), GridViewCommandColumn).DefaultText = "Delete" 'Delete
        DirectCast(rgvQuery.Columns("Delete"), GridViewCommandColumn).UseDefaultText = True
    End Sub
    ''' <summary>
    ''' Deletes the clicked row after confirmation, ignoring clicks when the grid is empty or on a
    ''' row index of -1.
    ''' </summary>
    Private Sub rgvQuery_CommandCellClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles rgvQuery.CommandCellClick
        If rgvQuery.RowCount = 0 Then Exit Sub

        If DirectCast(sender, GridCellElement).RowInfo.ViewInfo.Rows IsNot Nothing Then
            If DirectCast(sender, GridCellElement).RowIndex = -1 Then Exit Sub

            Dim DResult As DialogResult = MessageBox.Show("Are you sure you want to Delete Row?", "Delete Row", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If DResult = DialogResult.Yes Then
                rgvQuery.Rows.RemoveAt(DirectCast(sender, GridCellElement).RowIndex)
                If rgvQuery.RowCount >= 1 Then
                    ' Whichever row becomes first after a delete gets its And/Or cell blanked,
                    ' since the first filter has nothing before it to join to; CellBeginEdit also
                    ' blocks editing that cell.
                    DirectCast(rgvQuery.Rows(0), GridViewRowInfo).Cells(0).Value = String.Empty
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cancels edits to the And/Or cell of the first row; for any column other than 3 it rebuilds
    ''' the criteria list from the current row before the edit begins.
    ''' </summary>
    Private Sub rgvQuery_CellBeginEdit(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.GridViewCellCancelEventArgs) Handles rgvQuery.CellBeginEdit
        If rgvQuery.CurrentCell Is Nothing Then Exit Sub
        If (e.ColumnIndex = 0) AndAlso (e.RowIndex = 0) Then
            e.Cancel = True
        ElseIf (e.ColumnIndex < 1) AndAlso (e.RowIndex < 1) AndAlso (rgvQuery.RowCount < 2) Then
            e.Cancel = True
        Else
            If e.ColumnIndex <> 3 Then PrepareCbo(3)
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the criteria list after a Query or Format edit so column 3 offers choices matching
    ''' the new values.
    ''' </summary>
    Private Sub rgvQuery_CellEndEdit(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.GridViewCellEventArgs) Handles rgvQuery.CellEndEdit

        If e.ColumnIndex <> 3 Then PrepareCbo(3)

    End Sub
    ''' <summary>
    ''' Only column 3 gets a list: "Is equal to" and "Is not equal to" always; a Query of "Policy
    ''' Type" stops there; a Format cell showing "Text" adds only "Starts with"; otherwise "Greater
    ''' Than" and "Less Than" are added. The list is set on the whole column, so it follows
    ''' whichever row is current.
    ''' </summary>
    Private Sub PrepareCbo(ByVal lCol As Integer)
        Dim lst As New List(Of String)()
        Select Case lCol
            Case 3 'Criteria
                lst.Add("Is equal to")
                lst.Add("Is not equal to")
                ' Cell 1 holds the chosen query field; for example "Policy Type" with any format
                ' gives just the two equality choices.
                If Not rgvQuery.CurrentRow.Cells(1).Value Is Nothing Then
                    If rgvQuery.CurrentRow.Cells(1).Value.ToString = "Policy Type" Then
                        Exit Select
                    End If
                End If
                If Not DirectCast(rgvQuery.CurrentRow.Cells(1).CellElement, RadItem).Text Is Nothing Then
                    ' Cell 2 is the Format column, read from its displayed cell text; "Text" gives
                    ' three choices, while "Number", "Currency" or "Date" give four.
                    If DirectCast(rgvQuery.CurrentRow.Cells(2).CellElement, RadItem).Text = "Text" Then
                        lst.Add("Starts with")
                        Exit Select
                    End If
                End If
                lst.Add("Greater Than")
                lst.Add("Less Than")
        End Select
        DirectCast(rgvQuery.Columns(lCol), GridViewComboBoxColumn).DataSource = lst
    End Sub
    ''' <summary>
    ''' Reuses the open dialog owned by frmMain and replaces the query grid's layout with the one
    ''' read from the chosen template; a bad file is logged and reported, leaving the user on the
    ''' form.
    ''' </summary>
    Private Sub imgLoad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgLoad.Click

        With frmMain.dlgCommonDialogOpen
            .Filter = "InsurancePro Quote Templates|*.iqt"
            .FilterIndex = 1
            .Title = "Choose a template file to load"
            .ShowReadOnly = False
            .CheckPathExists = True
            .FileName = My.Application.Info.DirectoryPath + "\*.iqt"
            If .ShowDialog = DialogResult.Cancel Then
                Exit Sub
            End If
        End With

        Dim sFile As String = frmMain.dlgCommonDialogOpen.FileName
        Try
            rgvQuery.LoadLayout(sFile)
        Catch error_Renamed As Exception
            Logging.Log(error_Renamed.ToString)
            MessageBox.Show("Error loading template file!" + vbCrLf + error_Renamed.Message, "Template not Loaded", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Writes the query grid layout to a template file, forcing the .iqt extension.
    ''' </summary>
    Private Sub imgSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgSave.Click

        Dim dlg As New SaveFileDialog

        With dlg
            .Filter = "InsurancePro Quote Templates|*.iqt"
            .FilterIndex = 1
            .Title = "Choose the location to save template"
            .CheckPathExists = True
            .FileName = My.Application.Info.DirectoryPath + "\*.iqt"
            If .ShowDialog = DialogResult.Cancel Then
                Exit Sub
            End If
            Dim sFile As String = .FileName
            ' The check ignores case, so "Renewals.IQT" is kept as is, while "Renewals" becomes
            ' "Renewals.iqt".
            If Strings.Right(sFile, 4).ToUpper <> ".IQT" Then
                sFile += ".iqt"
            End If
            Try
                rgvQuery.SaveLayout(sFile)
            Catch error_Renamed As Exception
                Logging.Log(error_Renamed.ToString)
                MessageBox.Show("Error saving template file!" + vbCrLf + error_Renamed.Message, "Template not Saved", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End With
        ' The dialog is created here rather than shared, so it is disposed once saving is done or
        ' has failed.
        dlg.Dispose()
    End Sub
    ''' <summary>
    ''' Looks up the chosen letter's file, then prints it for every checked client through
    ''' MassLetterPrint.Print.
    ''' </summary>
    Private Sub btnPrintLetter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles btnPrintLetter.Click

        If lvChecks.Items.Count = 0 Then Exit Sub

        If String.IsNullOrEmpty(cboLetter.Text.Trim()) Then
            MessageBox.Show("Please select a Letter First", "Cannot Print", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cboLetter.Focus()
            Exit Sub
        End If

        ' datLoad's RecordSource is kept here and put back and refreshed at the end, since other
        ' handlers share that data control.
        Dim strOldrecordSource As String = datLoad.RecordSource
        Dim dr As DialogResult =
            MessageBox.Show("Do you want to print '" + cboLetter.Text + "' for the selected Client(s)?", "Print Letters",
                            MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
        If dr <> System.Windows.Forms.DialogResult.Yes Then Exit Sub

        ' The letter comes from the selected item, not the typed text, so it must be one of the
        ' entries loaded in the load handler.
        Dim letter As ItemWithTag = TryCast(Me.cboLetter.SelectedItem, ItemWithTag)

        Const strSQL As String = "SELECT FileName FROM dbo.tblSupplementals WITH (nolock) WHERE id = @id"
        Using sqlDr As SqlDataReader = _
                  SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, String.Format(strSQL),
                                          New SqlClient.SqlParameter("@id", letter.Tag))
            If sqlDr.HasRows Then
                Dim strLetterPath As String = String.Empty
                sqlDr.Read()
                strLetterPath = sqlDr("FileName")
                ' The reader is closed as soon as the file name is read, before printing starts;
                ' Using still disposes it afterwards.
                sqlDr.Close()

                Dim lstCliIDs As New List(Of Integer)
                For i As Int32 = 0 To lvChecks.Items.Count - 1
                    ' Only checked rows count, and each row's Tag holds the client id used for
                    ' printing.
                    If lvChecks.Items(i).Checked Then lstCliIDs.Add(lvChecks.Items(i).Tag)
                Next

                ' The status message is set only when Print returns OK; any other result leaves
                ' lblMsg unchanged.
                Select Case MassLetterPrint.Print(lstCliIDs, letter.Value, strLetterPath)
                    Case System.Windows.Forms.DialogResult.OK
                        lblMsg.Text = lvChecks.Items.Count & " Letter" & If(lvChecks.Items.Count = 1, String.Empty, "s") & " Printed."
                End Select
            Else
                sqlDr.Close()
            End If
        End Using

        datLoad.RecordSource = strOldrecordSource
        datLoad.Refresh2()
    End Sub
    ''' <summary>
    ''' Empties the client list and m_HashListed together, keeping them in step.
    ''' </summary>
    Private Sub btnClearList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearList.Click
        lvChecks.Items.Clear()
        m_HashListed.Clear()
    End Sub

    ''' <summary>
    ''' Opens the label-printing panel only when at least one listed client is checked.
    ''' </summary>
    Private Sub btnPrintLabels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintLabels.Click
        If lvChecks.Items.Count = 0 Then Exit Sub
        Dim iCnt As Int32 = 0
        For i As Int32 = 0 To lvChecks.Items.Count - 1
            If lvChecks.Items(i).Checked Then
                iCnt += 1
                ' The loop stops at the first checked item, so iCnt ends as 0 or 1 and serves only
                ' as a found flag.
                Exit For
            End If
        Next
        If iCnt = 0 Then
            MsgBox("Please select at least one Client from the list before trying to Print", MsgBoxStyle.Information, "Cannot Print")
            Exit Sub
        End If
        ' The first label option is selected each time before the panel is shown.
        optLabel(0).Checked = True
        ShowPrintLabelsPanel()
    End Sub

End Class

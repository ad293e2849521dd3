' Gives administrators a settings screen: a tree view picks a settings group, and General or
' Integration loads a configuration object into a property grid, while Agents, Companies,
' Locations and Banks open their own forms. The enabled state of btnSave acts as the
' unsaved-changes flag. Grid edits turn it on, and loading a new object into the grid turns it
' off. Saving calls the object's Save and then replaces the shared UserOptions or
' IntegrationOptions with it. Switching screens or closing with pending edits asks the user first.
Imports InsurancePro.Setup
Public Class frmConfiguration

    ''' <summary>
    ''' Member names are compared with tree node Text through ToString, so a node only maps to a
    ''' group when its text matches a name exactly.
    ''' </summary>
    Enum SettingsGroup
        General
        Integration
        Companies
        Locations
        Agents
        Finance_Companies
        Banks
    End Enum

    ''' <summary>
    ''' Read in Load to choose the starting node, and rewritten whenever General or Integration is
    ''' shown.
    ''' </summary>
    Private _DisplaySettingsGroup As SettingsGroup = SettingsGroup.General


    Public Property DisplaySettingsGroup() As SettingsGroup
        Get
            Return _DisplaySettingsGroup
        End Get
        Set(ByVal value As SettingsGroup)
            _DisplaySettingsGroup = value
        End Set
    End Property

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()


        ' Add any initialization after the InitializeComponent() call.

        DisplaySettingsGroup = SettingsGroup.General
    End Sub

    ''' <summary>
    ''' Lets a caller open the form on a given group, which Load applies by matching node text.
    ''' </summary>
    Sub New(ByVal InitialDisplay As SettingsGroup)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()


        ' Add any initialization after the InitializeComponent() call.

        DisplaySettingsGroup = InitialDisplay
    End Sub

    ''' <summary>
    ''' The hidden grid panel is parked at pntHide, far outside the visible area, and brought back
    ''' to pntShow when shown.
    ''' </summary>
    Dim pntShow As Point = New Point(0, 0)
    Dim pntHide As Point = New Point(5000, 5000)


#Region " View Properties "
    ''' <summary>
    ''' Highlight style for the current node: bold 9pt, against regular 8pt for every other node.
    ''' </summary>
    Dim _SelectedFont As Font = New Font("Arial", 9, FontStyle.Bold)
    Dim _NonselectedFont As Font = New Font("Arial", 8, FontStyle.Regular)
    Dim _SelectedForeColor As Color = Color.Black
    Dim _NonselectedForeColor As Color = Color.Black
#End Region

    Private Sub frmConfiguration_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Asks only when edits are pending. Yes lets the close go on and drops the edits, and No
        ' cancels the close.
        If btnSave.Enabled Then
            If MessageBox.Show("Are you sure you want to cancel your changes?", "Changes pending save", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.Yes Then
                e.Cancel = False
            Else
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub frmConfiguration_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' The grid starts hidden, so a non-admin sees no settings at all.
        Call PropertyGridHide()

        ' Returns before any node is selected, and disabling the split container blocks all
        ' navigation.
        If currentLogin.IsAdmin = False Then
            MessageBox.Show("Admin access only.")
            SplitContainer1.Enabled = False
            Return
        End If

        ' Searches top-level nodes only, matching their text against the group name.
        For Each n As TreeNode In tvNavigation.Nodes
            If n.Text = DisplaySettingsGroup.ToString Then
                tvNavigation.SelectedNode = n
                Exit For
            End If
        Next

        ' Falls back to the first node when no text matches, which needs the tree to hold at least
        ' one node.
        If tvNavigation.SelectedNode Is Nothing Then
            tvNavigation.SelectedNode = tvNavigation.Nodes.Item(0)
        End If
        SetConfigScreen(tvNavigation.SelectedNode)
    End Sub

    Private Sub tvNavigation_NodeMouseClick(sender As Object, e As TreeNodeMouseClickEventArgs) Handles tvNavigation.NodeMouseClick

        If e.Node Is Nothing Then Return

        SetConfigScreen(e.Node)

    End Sub

    Private Sub SetConfigScreen(SelectedNode As TreeNode)


        ' Yes saves and then switches, and No switches and drops the edits. Cancel returns and
        ' leaves the current screen as it was.
        If btnSave.Enabled Then
            Select Case MessageBox.Show("Would you like to save any of your changes?", "InsurancePro detected changes", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)
                Case System.Windows.Forms.DialogResult.Yes
                    Call SavePropertyGrid()
                Case System.Windows.Forms.DialogResult.No

                Case System.Windows.Forms.DialogResult.Cancel
                    Return
            End Select
        End If

        ' Empty node text is treated as General, and the name is written onto the node itself.
        If String.IsNullOrEmpty(SelectedNode.Text) Then SelectedNode.Text = SettingsGroup.General.ToString


        ' Agents, Companies, Locations and Banks only show their forms and leave the grid and
        ' highlight unchanged. Node text matching none of these cases does nothing.
        Select Case SelectedNode.Text

            Case SettingsGroup.General.ToString

                If currentLogin.IsAdmin = False Then
                    MessageBox.Show("Sorry. You do not have access to this area. Please contact your Agency Administrator for help.", "Access Denied", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    pgSettings.SelectedObject = Nothing
                    Return
                End If

                DisplaySettingsGroup = SettingsGroup.General

                ' Wraps the current UserOptions in a new ConfigGeneral. Setting it as the grid's
                ' object raises SelectedObjectsChanged, which clears the dirty flag.
                PropertyGridShow(New Setup.ConfigGeneral(UserOptions))
                SetSelectedNode(SelectedNode)
                SetPropertyGridColumnWidth(UserOptions.NameColumnWidth)

            Case SettingsGroup.Integration.ToString
                If currentLogin.IsAdmin = False Then
                    MessageBox.Show("Sorry. You do not have access to this area. Please contact your Agency Administrator for help.", "Access Denied", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    pgSettings.SelectedObject = Nothing
                    Return
                End If

                DisplaySettingsGroup = SettingsGroup.Integration

                PropertyGridShow(New Setup.ConfigIntegration(IntegrationOptions))
                SetSelectedNode(SelectedNode)
                SetPropertyGridColumnWidth(IntegrationOptions.NameColumnWidth)

            Case SettingsGroup.Agents.ToString
                frmAgents.Show()

            Case SettingsGroup.Companies.ToString
                frmCompanies.Show()

            Case SettingsGroup.Locations.ToString
                frmAgency.Show()

            Case SettingsGroup.Banks.ToString
                frmBank.Show()

        End Select

    End Sub

    ''' <summary>
    ''' Recurses so that nested child nodes are restyled as well.
    ''' </summary>
    Private Sub ResetNodeFont(ByVal n As TreeNode)
        n.ForeColor = _NonselectedForeColor
        n.NodeFont = _NonselectedFont
        For Each nn As TreeNode In n.Nodes
            ResetNodeFont(nn)
        Next

    End Sub

    ''' <summary>
    ''' Restyles every node before highlighting n, so only one node looks selected.
    ''' </summary>
    Private Sub SetSelectedNode(ByVal n As TreeNode)
        ' Reset all other nodes
        For Each nn As TreeNode In tvNavigation.Nodes
            ResetNodeFont(nn)
        Next

        n.ForeColor = _SelectedForeColor
        n.NodeFont = _SelectedFont

    End Sub

    ''' <summary>
    ''' Any edit in the grid marks the screen as having unsaved changes.
    ''' </summary>
    Private Sub pgSettings_PropertyValueChanged(ByVal s As Object, ByVal e As System.Windows.Forms.PropertyValueChangedEventArgs) Handles pgSettings.PropertyValueChanged
        btnSave.Enabled = True
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            Call SavePropertyGrid()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        ' Runs even after a failed save whose message was shown, so the flag is cleared either
        ' way.
        btnSave.Enabled = False
    End Sub

    Private Sub SavePropertyGrid()
        ' Expects the grid to hold an iIPConfiguration. Save receives the login and agency
        ' location record IDs.
        Dim config As iIPConfiguration = CType(pgSettings.SelectedObject, iIPConfiguration)
        config.Save(currentLogin.RecordID, currentAgencyLocation.RecordID)
        ' Full type names, upper-cased, decide which shared options variable takes the saved
        ' object, so the screen reads current values the next time it is opened.
        Select Case config.GetType.ToString.ToUpper
            Case GetType(Setup.ConfigGeneral).ToString.ToUpper
                UserOptions = CType(config, ConfigGeneral)
            Case GetType(Setup.ConfigIntegration).ToString.ToUpper
                IntegrationOptions = CType(config, ConfigIntegration)
        End Select
    End Sub

    ''' <summary>
    ''' Fires each time the grid's object is replaced, so every newly shown screen starts clean.
    ''' </summary>
    Private Sub pgSettings_SelectedObjectsChanged(sender As Object, e As EventArgs) Handles pgSettings.SelectedObjectsChanged
        'Faking out the user here since this doesn't exactly make sense
        'that the save button is enabled when the form loads
        btnSave.Enabled = False
    End Sub

    ''' <summary>
    ''' Moves the panel back to the origin and docks it to fill its container before giving it the
    ''' object to edit.
    ''' </summary>
    Private Sub PropertyGridShow(config As Setup.iIPConfiguration)
        pnlPropertyGrid.Enabled = True
        pnlPropertyGrid.Visible = True
        pnlPropertyGrid.Location = pntShow
        pnlPropertyGrid.Dock = DockStyle.Fill
        pgSettings.SelectedObject = config
    End Sub


    ''' <summary>
    ''' Undocks first, because a docked control's Location is controlled by its container.
    ''' </summary>
    Private Sub PropertyGridHide()
        pnlPropertyGrid.Dock = DockStyle.None
        pnlPropertyGrid.Enabled = False
        pnlPropertyGrid.Visible = False
        pnlPropertyGrid.Location = pntHide
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Invokes an instance method by name, including non-public ones, on objInstance with the given
    ''' arguments, and returns its result.
    ''' </summary>
    Public Shared Function RunInstanceMethod(ByVal t As System.Type, ByVal strMethod As String, ByVal objInstance As Object, ByVal aobjParams As Object()) As Object
        Dim bf As System.Reflection.BindingFlags = _
            System.Reflection.BindingFlags.Instance Or _
            System.Reflection.BindingFlags.Public Or _
            System.Reflection.BindingFlags.NonPublic
        Return RunMethod(t, strMethod, objInstance, aobjParams, bf)
    End Function

    Private Shared Function RunMethod( _
                    ByVal t As System.Type, _
                    ByVal strMethod As String, _
                    ByVal objInstance As Object, _
                    ByVal aobjParams As Object(), _
                    ByVal eFlags As System.Reflection.BindingFlags) _
                    As Object
        Try
            Dim m As System.Reflection.MethodInfo = _
                t.GetMethod(strMethod, eFlags)
            ' GetMethod returns Nothing when no method matches the name and flags, and that is
            ' turned into an ArgumentException naming both. An error from Invoke is rethrown as it
            ' is.
            If m Is Nothing Then
                Throw New ArgumentException("There is no method '" + strMethod + "' for type '" + t.ToString() + "'.")
            End If
            Dim objResult As Object = m.Invoke(objInstance, aobjParams)
            Return objResult
        Catch
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Takes the grid's child control at index 2 and calls its non-public MoveSplitterTo with the
    ''' stored width, which sets the name column width. This depends on the grid's child order.
    ''' </summary>
    Private Sub SetPropertyGridColumnWidth(width As Integer)
        Dim c1 As Control = pgSettings
        c1 = c1.Controls.Item(2)
        Dim t As Type = c1.GetType
        RunInstanceMethod(t, "MoveSplitterTo", c1, New Object() {width})

    End Sub

    ''' <summary>
    ''' Left empty, so keyboard selection does not switch screens; only NodeMouseClick calls
    ''' SetConfigScreen.
    ''' </summary>
    Private Sub tvNavigation_AfterSelect(sender As System.Object, e As System.Windows.Forms.TreeViewEventArgs) Handles tvNavigation.AfterSelect


    End Sub
End Class

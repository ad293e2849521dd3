Partial Friend Class frmMain

    ''' <summary>
    ''' Builds the left menu bar: client, payment and report links, then the recent policies
    ''' (the last bar, filled from IPRecentfiles.txt). A link with a client ID opens that policy;
    ''' the others run the matching menu item.
    ''' </summary>
    Private Sub ConfigureExpBar()
        Dim ctl As vbAccelerator.Components.Controls.acclExplorerBar = vbalExplorerBarCtl
        If ctl.Bars.Count > 0 Then Exit Sub
        ctl.Redraw = False
        AddExpBar(ctl, "Clients", mnuAddClient, mnuViewStatusBar, mnuOpenPolicyByRecordID)
        AddExpBar(ctl, "Payments", mnuRecPay, mnuWriteCheck, mnuFindPay, mnuChkReg)
        AddExpBar(ctl, "Reports", mnuReport, mnuFollowup, mnuViewReminders)
        Dim recent As New vbAccelerator.Components.Controls.ExplorerBar With {.Title = "Recent Policies"}
        ctl.Bars.Add(recent)
        LoadRecentPolicies2(recent)
        RemoveHandler ctl.ItemClick, AddressOf ExpBarItemClick
        AddHandler ctl.ItemClick, AddressOf ExpBarItemClick
        ctl.Redraw = True
    End Sub

    Private Sub AddExpBar(ByVal ctl As vbAccelerator.Components.Controls.acclExplorerBar, ByVal title As String, ByVal ParamArray menus As ToolStripMenuItem())
        Dim bar As New vbAccelerator.Components.Controls.ExplorerBar With {.Title = title}
        For Each m As ToolStripMenuItem In menus
            bar.Items.Add(New vbAccelerator.Components.Controls.ExplorerBarLinkItem With {.Text = m.Text.Replace("&", String.Empty), .Tag = m})
        Next
        ctl.Bars.Add(bar)
    End Sub

    Private Sub ExpBarItemClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim item As vbAccelerator.Components.Controls.ExplorerBarItem = TryCast(sender, vbAccelerator.Components.Controls.ExplorerBarItem)
        If item Is Nothing OrElse item.Tag Is Nothing Then Exit Sub
        Dim menu As ToolStripMenuItem = TryCast(item.Tag, ToolStripMenuItem)
        If menu IsNot Nothing Then
            menu.PerformClick()
            Exit Sub
        End If
        Dim clientID As Integer
        If Integer.TryParse(item.Tag.ToString.Trim, clientID) Then RecentsClick2(clientID)
    End Sub

End Class

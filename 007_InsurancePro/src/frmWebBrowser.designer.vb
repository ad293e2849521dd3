<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWebBrowser
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWebBrowser))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.splitMain = New System.Windows.Forms.SplitContainer()
        Me.pnlBlogStartupTip = New System.Windows.Forms.Panel()
        Me.lblBlogStartupTipClose = New System.Windows.Forms.Label()
        Me.chkShowOnStartup = New System.Windows.Forms.CheckBox()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.splitMain.Panel1.SuspendLayout()
        Me.splitMain.Panel2.SuspendLayout()
        Me.splitMain.SuspendLayout()
        Me.pnlBlogStartupTip.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(938, 541)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.TabStop = False
        Me.WebBrowser1.Url = New System.Uri("", System.UriKind.Relative)
        '
        'splitMain
        '
        Me.splitMain.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.splitMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitMain.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.splitMain.IsSplitterFixed = True
        Me.splitMain.Location = New System.Drawing.Point(0, 0)
        Me.splitMain.Name = "splitMain"
        Me.splitMain.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'splitMain.Panel1
        '
        Me.splitMain.Panel1.Controls.Add(Me.pnlBlogStartupTip)
        Me.splitMain.Panel1.Controls.Add(Me.WebBrowser1)
        '
        'splitMain.Panel2
        '
        Me.splitMain.Panel2.Controls.Add(Me.chkShowOnStartup)
        Me.splitMain.Panel2.Controls.Add(Me.lblStatus)
        Me.splitMain.Panel2MinSize = 20
        Me.splitMain.Size = New System.Drawing.Size(942, 566)
        Me.splitMain.SplitterDistance = 545
        Me.splitMain.SplitterWidth = 1
        Me.splitMain.TabIndex = 1
        Me.splitMain.TabStop = False
        '
        'pnlBlogStartupTip
        '
        Me.pnlBlogStartupTip.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlBlogStartupTip.BackColor = System.Drawing.Color.White
        Me.pnlBlogStartupTip.BackgroundImage = CType(resources.GetObject("pnlBlogStartupTip.BackgroundImage"), System.Drawing.Image)
        Me.pnlBlogStartupTip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBlogStartupTip.Controls.Add(Me.lblBlogStartupTipClose)
        Me.pnlBlogStartupTip.Location = New System.Drawing.Point(679, 405)
        Me.pnlBlogStartupTip.Name = "pnlBlogStartupTip"
        Me.pnlBlogStartupTip.Size = New System.Drawing.Size(240, 143)
        Me.pnlBlogStartupTip.TabIndex = 1
        Me.pnlBlogStartupTip.Visible = False
        '
        'lblBlogStartupTipClose
        '
        Me.lblBlogStartupTipClose.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBlogStartupTipClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblBlogStartupTipClose.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlogStartupTipClose.Location = New System.Drawing.Point(223, -1)
        Me.lblBlogStartupTipClose.Name = "lblBlogStartupTipClose"
        Me.lblBlogStartupTipClose.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.lblBlogStartupTipClose.Size = New System.Drawing.Size(17, 15)
        Me.lblBlogStartupTipClose.TabIndex = 0
        Me.lblBlogStartupTipClose.Text = "X"
        '
        'chkShowOnStartup
        '
        Me.chkShowOnStartup.AutoSize = True
        Me.chkShowOnStartup.Location = New System.Drawing.Point(836, 1)
        Me.chkShowOnStartup.Name = "chkShowOnStartup"
        Me.chkShowOnStartup.Size = New System.Drawing.Size(102, 17)
        Me.chkShowOnStartup.TabIndex = 0
        Me.chkShowOnStartup.TabStop = False
        Me.chkShowOnStartup.Text = "Show at Startup"
        Me.chkShowOnStartup.UseVisualStyleBackColor = True
        '
        'lblStatus
        '
        Me.lblStatus.AutoEllipsis = True
        Me.lblStatus.Location = New System.Drawing.Point(3, 2)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(801, 16)
        Me.lblStatus.TabIndex = 1
        Me.lblStatus.Text = "Ready"
        '
        'frmWebBrowser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(942, 566)
        Me.Controls.Add(Me.splitMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmWebBrowser"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.splitMain.Panel1.ResumeLayout(False)
        Me.splitMain.Panel2.ResumeLayout(False)
        Me.splitMain.Panel2.PerformLayout()
        Me.splitMain.ResumeLayout(False)
        Me.pnlBlogStartupTip.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents splitMain As System.Windows.Forms.SplitContainer
    Friend WithEvents chkShowOnStartup As System.Windows.Forms.CheckBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents pnlBlogStartupTip As System.Windows.Forms.Panel
    Friend WithEvents lblBlogStartupTipClose As System.Windows.Forms.Label
End Class

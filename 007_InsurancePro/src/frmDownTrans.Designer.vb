Partial Class frmDownTrans
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDownTrans))
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewCheckBoxColumn1 As Telerik.WinControls.UI.GridViewCheckBoxColumn = New Telerik.WinControls.UI.GridViewCheckBoxColumn()
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn5 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn6 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn7 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn8 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn9 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn10 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewCommandColumn1 As Telerik.WinControls.UI.GridViewCommandColumn = New Telerik.WinControls.UI.GridViewCommandColumn()
        Dim GridViewTextBoxColumn11 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewCommandColumn2 As Telerik.WinControls.UI.GridViewCommandColumn = New Telerik.WinControls.UI.GridViewCommandColumn()
        Dim GridViewTextBoxColumn12 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridSortField1 As Telerik.WinControls.UI.GridSortField = New Telerik.WinControls.UI.GridSortField()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.fraProgress = New System.Windows.Forms.GroupBox()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.lblDecomp = New System.Windows.Forms.Label()
        Me.lblFile = New System.Windows.Forms.Label()
        Me.fraMemo = New System.Windows.Forms.GroupBox()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.lblSaveMemo = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.fraDates = New System.Windows.Forms.Panel()
        Me.lnkSelect = New System.Windows.Forms.LinkLabel()
        Me.cmdProcess = New System.Windows.Forms.Button()
        Me.dtEnd = New System.Windows.Forms.DateTimePicker()
        Me.dtStart = New System.Windows.Forms.DateTimePicker()
        Me.cmdAuto = New System.Windows.Forms.Button()
        Me.cmdLog = New System.Windows.Forms.Button()
        Me.cmdAddFile = New System.Windows.Forms.Button()
        Me.cmdDown = New System.Windows.Forms.Button()
        Me.cmdDel = New System.Windows.Forms.Button()
        Me.cmdRefresh = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ilsIconList = New System.Windows.Forms.ImageList(Me.components)
        Me.IFormCaption1 = New iFormControls.iFormCaption(Me.components)
        Me.IFormAlphaColor1 = New iFormControls.iFormAlphaColor()
        Me.ToolTipAutoSelect = New System.Windows.Forms.ToolTip(Me.components)
        Me.rgvTransactions = New Telerik.WinControls.UI.RadGridView()
        Me.fraProgress.SuspendLayout()
        Me.fraMemo.SuspendLayout()
        Me.fraDates.SuspendLayout()
        CType(Me.rgvTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgvTransactions.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fraProgress
        '
        Me.fraProgress.BackColor = System.Drawing.Color.White
        Me.fraProgress.Controls.Add(Me.ProgressBar)
        Me.fraProgress.Controls.Add(Me.lblDecomp)
        Me.fraProgress.Controls.Add(Me.lblFile)
        Me.fraProgress.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.fraProgress.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraProgress.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraProgress.Location = New System.Drawing.Point(769, 58)
        Me.fraProgress.Name = "fraProgress"
        Me.fraProgress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraProgress.Size = New System.Drawing.Size(474, 112)
        Me.fraProgress.TabIndex = 19
        Me.fraProgress.TabStop = False
        Me.fraProgress.Text = "PROCESSING AL3 TRANSACTION FILE:"
        Me.fraProgress.Visible = False
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(19, 25)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(435, 29)
        Me.ProgressBar.Step = 1
        Me.ProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar.TabIndex = 20
        '
        'lblDecomp
        '
        Me.lblDecomp.BackColor = System.Drawing.Color.White
        Me.lblDecomp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDecomp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDecomp.ForeColor = System.Drawing.Color.Blue
        Me.lblDecomp.Location = New System.Drawing.Point(173, 32)
        Me.lblDecomp.Name = "lblDecomp"
        Me.lblDecomp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDecomp.Size = New System.Drawing.Size(128, 14)
        Me.lblDecomp.TabIndex = 22
        Me.lblDecomp.Text = "Decompressing..."
        '
        'lblFile
        '
        Me.lblFile.BackColor = System.Drawing.Color.White
        Me.lblFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFile.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFile.Location = New System.Drawing.Point(20, 63)
        Me.lblFile.Name = "lblFile"
        Me.lblFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFile.Size = New System.Drawing.Size(434, 44)
        Me.lblFile.TabIndex = 21
        Me.lblFile.Text = "File Name: "
        '
        'fraMemo
        '
        Me.fraMemo.BackColor = System.Drawing.Color.White
        Me.fraMemo.Controls.Add(Me.txtNotes)
        Me.fraMemo.Controls.Add(Me.lblSaveMemo)
        Me.fraMemo.Controls.Add(Me.Label30)
        Me.fraMemo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMemo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fraMemo.Location = New System.Drawing.Point(740, 103)
        Me.fraMemo.Name = "fraMemo"
        Me.fraMemo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraMemo.Size = New System.Drawing.Size(497, 303)
        Me.fraMemo.TabIndex = 15
        Me.fraMemo.TabStop = False
        Me.fraMemo.Visible = False
        '
        'txtNotes
        '
        Me.txtNotes.AcceptsReturn = True
        Me.txtNotes.BackColor = System.Drawing.Color.White
        Me.txtNotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNotes.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNotes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNotes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNotes.Location = New System.Drawing.Point(9, 26)
        Me.txtNotes.MaxLength = 0
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(478, 242)
        Me.txtNotes.TabIndex = 16
        '
        'lblSaveMemo
        '
        Me.lblSaveMemo.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.lblSaveMemo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSaveMemo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveMemo.ForeColor = System.Drawing.SystemColors.Window
        Me.lblSaveMemo.Location = New System.Drawing.Point(412, 276)
        Me.lblSaveMemo.Name = "lblSaveMemo"
        Me.lblSaveMemo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSaveMemo.Size = New System.Drawing.Size(73, 16)
        Me.lblSaveMemo.TabIndex = 18
        Me.lblSaveMemo.Text = "Close"
        Me.lblSaveMemo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(0, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(577, 16)
        Me.Label30.TabIndex = 17
        Me.Label30.Text = " Additional Information/Notes"
        '
        'fraDates
        '
        Me.fraDates.BackColor = System.Drawing.Color.White
        Me.fraDates.Controls.Add(Me.lnkSelect)
        Me.fraDates.Controls.Add(Me.cmdProcess)
        Me.fraDates.Controls.Add(Me.dtEnd)
        Me.fraDates.Controls.Add(Me.dtStart)
        Me.fraDates.Controls.Add(Me.cmdAuto)
        Me.fraDates.Controls.Add(Me.cmdLog)
        Me.fraDates.Controls.Add(Me.cmdAddFile)
        Me.fraDates.Controls.Add(Me.cmdDown)
        Me.fraDates.Controls.Add(Me.cmdDel)
        Me.fraDates.Controls.Add(Me.cmdRefresh)
        Me.fraDates.Controls.Add(Me.Label3)
        Me.fraDates.Controls.Add(Me.lblMsg)
        Me.fraDates.Controls.Add(Me.Label2)
        Me.fraDates.Controls.Add(Me.Label8)
        Me.fraDates.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraDates.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraDates.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraDates.Location = New System.Drawing.Point(-2, 58)
        Me.fraDates.Name = "fraDates"
        Me.fraDates.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraDates.Size = New System.Drawing.Size(709, 87)
        Me.fraDates.TabIndex = 8
        Me.fraDates.Text = "grdtasks.CellIcon(lrow,1) = 0 "
        '
        'lnkSelect
        '
        Me.lnkSelect.AutoSize = True
        Me.lnkSelect.Location = New System.Drawing.Point(222, 66)
        Me.lnkSelect.Name = "lnkSelect"
        Me.lnkSelect.Size = New System.Drawing.Size(51, 14)
        Me.lnkSelect.TabIndex = 83
        Me.lnkSelect.TabStop = True
        Me.lnkSelect.Text = "Select All"
        '
        'cmdProcess
        '
        Me.cmdProcess.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdProcess.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdProcess.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProcess.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdProcess.Image = CType(resources.GetObject("cmdProcess.Image"), System.Drawing.Image)
        Me.cmdProcess.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdProcess.Location = New System.Drawing.Point(373, 37)
        Me.cmdProcess.Name = "cmdProcess"
        Me.cmdProcess.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdProcess.Size = New System.Drawing.Size(248, 24)
        Me.cmdProcess.TabIndex = 82
        Me.cmdProcess.Text = "Upload Selected in to InsurancePro"
        Me.cmdProcess.UseVisualStyleBackColor = False
        '
        'dtEnd
        '
        Me.dtEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtEnd.Location = New System.Drawing.Point(478, 11)
        Me.dtEnd.Name = "dtEnd"
        Me.dtEnd.Size = New System.Drawing.Size(85, 20)
        Me.dtEnd.TabIndex = 81
        '
        'dtStart
        '
        Me.dtStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtStart.Location = New System.Drawing.Point(374, 10)
        Me.dtStart.Name = "dtStart"
        Me.dtStart.Size = New System.Drawing.Size(80, 20)
        Me.dtStart.TabIndex = 80
        '
        'cmdAuto
        '
        Me.cmdAuto.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdAuto.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAuto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAuto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAuto.Location = New System.Drawing.Point(13, 3)
        Me.cmdAuto.Name = "cmdAuto"
        Me.cmdAuto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAuto.Size = New System.Drawing.Size(108, 25)
        Me.cmdAuto.TabIndex = 23
        Me.cmdAuto.Text = "Auto Select"
        Me.ToolTipAutoSelect.SetToolTip(Me.cmdAuto, resources.GetString("cmdAuto.ToolTip"))
        Me.cmdAuto.UseVisualStyleBackColor = False
        '
        'cmdLog
        '
        Me.cmdLog.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdLog.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLog.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLog.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLog.Location = New System.Drawing.Point(641, 9)
        Me.cmdLog.Name = "cmdLog"
        Me.cmdLog.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLog.Size = New System.Drawing.Size(68, 22)
        Me.cmdLog.TabIndex = 7
        Me.cmdLog.Text = "View Log"
        Me.cmdLog.UseVisualStyleBackColor = False
        '
        'cmdAddFile
        '
        Me.cmdAddFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdAddFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAddFile.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAddFile.Location = New System.Drawing.Point(127, 4)
        Me.cmdAddFile.Name = "cmdAddFile"
        Me.cmdAddFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAddFile.Size = New System.Drawing.Size(108, 25)
        Me.cmdAddFile.TabIndex = 1
        Me.cmdAddFile.Text = "Add from File"
        Me.cmdAddFile.UseVisualStyleBackColor = False
        '
        'cmdDown
        '
        Me.cmdDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdDown.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDown.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDown.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDown.Location = New System.Drawing.Point(127, 33)
        Me.cmdDown.Name = "cmdDown"
        Me.cmdDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDown.Size = New System.Drawing.Size(108, 25)
        Me.cmdDown.TabIndex = 3
        Me.cmdDown.Text = "Download Now"
        Me.cmdDown.UseVisualStyleBackColor = False
        '
        'cmdDel
        '
        Me.cmdDel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdDel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDel.Location = New System.Drawing.Point(13, 31)
        Me.cmdDel.Name = "cmdDel"
        Me.cmdDel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDel.Size = New System.Drawing.Size(108, 25)
        Me.cmdDel.TabIndex = 2
        Me.cmdDel.Text = "Delete Selected"
        Me.cmdDel.UseVisualStyleBackColor = False
        '
        'cmdRefresh
        '
        Me.cmdRefresh.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdRefresh.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRefresh.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRefresh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRefresh.Location = New System.Drawing.Point(569, 9)
        Me.cmdRefresh.Name = "cmdRefresh"
        Me.cmdRefresh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRefresh.Size = New System.Drawing.Size(68, 22)
        Me.cmdRefresh.TabIndex = 6
        Me.cmdRefresh.Text = "Refresh"
        Me.cmdRefresh.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(460, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(27, 12)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "To"
        '
        'lblMsg
        '
        Me.lblMsg.AutoSize = True
        Me.lblMsg.BackColor = System.Drawing.Color.White
        Me.lblMsg.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMsg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMsg.Location = New System.Drawing.Point(371, 45)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMsg.Size = New System.Drawing.Size(0, 14)
        Me.lblMsg.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(257, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(119, 14)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Choose Dates to View:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(11, 65)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(171, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "List of Pending Transactions :"
        '
        'ilsIconList
        '
        Me.ilsIconList.ImageStream = CType(resources.GetObject("ilsIconList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilsIconList.TransparentColor = System.Drawing.Color.Transparent
        Me.ilsIconList.Images.SetKeyName(0, "CHECK")
        Me.ilsIconList.Images.SetKeyName(1, "UNCHECK")
        Me.ilsIconList.Images.SetKeyName(2, "TASK")
        Me.ilsIconList.Images.SetKeyName(3, "NOTE")
        Me.ilsIconList.Images.SetKeyName(4, "ICONHEADER")
        Me.ilsIconList.Images.SetKeyName(5, "PRIORITYHEADER")
        Me.ilsIconList.Images.SetKeyName(6, "FLAGHEADER")
        Me.ilsIconList.Images.SetKeyName(7, "CHECKHEADER")
        Me.ilsIconList.Images.SetKeyName(8, "LOW")
        Me.ilsIconList.Images.SetKeyName(9, "HIGH")
        Me.ilsIconList.Images.SetKeyName(10, "FLAG")
        '
        'IFormCaption1
        '
        Me.IFormCaption1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IFormCaption1.BackColor = System.Drawing.Color.Transparent
        Me.IFormCaption1.Border = False
        Me.IFormCaption1.BorderColor = System.Drawing.Color.Black
        Me.IFormCaption1.CaptionText = "Download/Process Company Transactions"
        Me.IFormCaption1.Colors.Add(Me.IFormAlphaColor1)
        Me.IFormCaption1.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.IFormCaption1.CornerRadius = 15
        Me.IFormCaption1.Corners = CType(7, iFormControls.Corner)
        Me.IFormCaption1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IFormCaption1.GlassAlpha = 100
        Me.IFormCaption1.GlassEffect = True
        Me.IFormCaption1.GlassStyle = iFormControls.iFormCaption.iFormGlassStyle.Both
        Me.IFormCaption1.Gradient = False
        Me.IFormCaption1.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.IFormCaption1.GradientOffset = 1.0!
        Me.IFormCaption1.GradientSize = New System.Drawing.Size(0, 0)
        Me.IFormCaption1.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.IFormCaption1.Grayscale = False
        Me.IFormCaption1.Image = CType(resources.GetObject("IFormCaption1.Image"), System.Drawing.Image)
        Me.IFormCaption1.ImageAlpha = 100
        Me.IFormCaption1.ImagePosition = iFormControls.CaptionImagePosition.Left
        Me.IFormCaption1.ImageSize = New System.Drawing.Size(48, 48)
        Me.IFormCaption1.Location = New System.Drawing.Point(-1, 0)
        Me.IFormCaption1.Name = "IFormCaption1"
        Me.IFormCaption1.Rounded = False
        Me.IFormCaption1.Size = New System.Drawing.Size(1103, 52)
        Me.IFormCaption1.TabIndex = 35
        Me.IFormCaption1.TextColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.IFormCaption1.TextColor2 = System.Drawing.Color.Silver
        Me.IFormCaption1.TextGradient = False
        Me.IFormCaption1.TextShadow = True
        '
        'IFormAlphaColor1
        '
        Me.IFormAlphaColor1.Alpha = 255
        Me.IFormAlphaColor1.Color = System.Drawing.Color.DarkBlue
        Me.IFormAlphaColor1.Parent = Me.IFormCaption1
        '
        'ToolTipAutoSelect
        '
        Me.ToolTipAutoSelect.IsBalloon = True
        Me.ToolTipAutoSelect.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTipAutoSelect.ToolTipTitle = "Auto Select Feature"
        '
        'rgvTransactions
        '
        Me.rgvTransactions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgvTransactions.BackColor = System.Drawing.Color.White
        Me.rgvTransactions.Cursor = System.Windows.Forms.Cursors.Default
        Me.rgvTransactions.EnableHotTracking = False
        Me.rgvTransactions.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rgvTransactions.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rgvTransactions.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rgvTransactions.Location = New System.Drawing.Point(-1, 151)
        '
        'rgvTransactions.MasterGridViewTemplate
        '
        Me.rgvTransactions.MasterGridViewTemplate.AllowAddNewRow = False
        Me.rgvTransactions.MasterGridViewTemplate.AllowColumnReorder = False
        GridViewTextBoxColumn1.FieldAlias = "column1"
        GridViewTextBoxColumn1.FieldName = "TransactionID"
        GridViewTextBoxColumn1.HeaderText = "Transaction ID"
        GridViewTextBoxColumn1.IsVisible = False
        GridViewTextBoxColumn1.UniqueName = "TransactionID"
        GridViewTextBoxColumn2.FieldAlias = "column1"
        GridViewTextBoxColumn2.FieldName = "ClientID"
        GridViewTextBoxColumn2.HeaderText = "ClientID"
        GridViewTextBoxColumn2.IsVisible = False
        GridViewTextBoxColumn2.UniqueName = "ClientID"
        GridViewCheckBoxColumn1.DataType = GetType(Boolean)
        GridViewCheckBoxColumn1.FieldAlias = "column1"
        GridViewCheckBoxColumn1.FieldName = "Import"
        GridViewCheckBoxColumn1.HeaderText = "Import"
        GridViewCheckBoxColumn1.UniqueName = "Import"
        GridViewTextBoxColumn3.FieldAlias = "column1"
        GridViewTextBoxColumn3.FieldName = "DateAdded"
        GridViewTextBoxColumn3.FormatString = "{0:d}"
        GridViewTextBoxColumn3.HeaderText = "Date"
        GridViewTextBoxColumn3.HeaderTextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        GridViewTextBoxColumn3.ReadOnly = True
        GridViewTextBoxColumn3.UniqueName = "DateAdded"
        GridViewTextBoxColumn3.Width = 80
        GridViewTextBoxColumn4.FieldAlias = "column1"
        GridViewTextBoxColumn4.FieldName = "Transaction"
        GridViewTextBoxColumn4.HeaderText = "Transaction"
        GridViewTextBoxColumn4.HeaderTextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        GridViewTextBoxColumn4.ReadOnly = True
        GridViewTextBoxColumn4.UniqueName = "Transaction"
        GridViewTextBoxColumn4.Width = 138
        GridViewTextBoxColumn5.FieldAlias = "column1"
        GridViewTextBoxColumn5.FieldName = "Client"
        GridViewTextBoxColumn5.HeaderText = "Client"
        GridViewTextBoxColumn5.HeaderTextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        GridViewTextBoxColumn5.MinWidth = 40
        GridViewTextBoxColumn5.ReadOnly = True
        GridViewTextBoxColumn5.UniqueName = "Client"
        GridViewTextBoxColumn5.Width = 120
        GridViewTextBoxColumn6.FieldAlias = "column1"
        GridViewTextBoxColumn6.FieldName = "PolicyType"
        GridViewTextBoxColumn6.HeaderText = "Policy Type"
        GridViewTextBoxColumn6.HeaderTextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        GridViewTextBoxColumn6.ReadOnly = True
        GridViewTextBoxColumn6.UniqueName = "PolicyType"
        GridViewTextBoxColumn6.Width = 94
        GridViewTextBoxColumn7.FieldAlias = "column1"
        GridViewTextBoxColumn7.FieldName = "PolicyNumber"
        GridViewTextBoxColumn7.HeaderText = "Policy #"
        GridViewTextBoxColumn7.HeaderTextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        GridViewTextBoxColumn7.ReadOnly = True
        GridViewTextBoxColumn7.UniqueName = "PolicyNumber"
        GridViewTextBoxColumn7.Width = 84
        GridViewTextBoxColumn8.FieldAlias = "column1"
        GridViewTextBoxColumn8.FieldName = "Company"
        GridViewTextBoxColumn8.HeaderText = "Company"
        GridViewTextBoxColumn8.HeaderTextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        GridViewTextBoxColumn8.ReadOnly = True
        GridViewTextBoxColumn8.UniqueName = "Company"
        GridViewTextBoxColumn8.Width = 98
        GridViewTextBoxColumn9.FieldAlias = "column1"
        GridViewTextBoxColumn9.FieldName = "CompanyID"
        GridViewTextBoxColumn9.HeaderText = "CompanyID"
        GridViewTextBoxColumn9.IsVisible = False
        GridViewTextBoxColumn9.UniqueName = "CompanyID"
        GridViewTextBoxColumn10.FieldAlias = "column1"
        GridViewTextBoxColumn10.FieldName = "PolicyEffectiveDate"
        GridViewTextBoxColumn10.HeaderText = "PolicyEffectiveDate"
        GridViewTextBoxColumn10.IsVisible = False
        GridViewTextBoxColumn10.UniqueName = "PolicyEffectiveDate"
        GridViewCommandColumn1.AllowResize = False
        GridViewCommandColumn1.FieldAlias = "column1"
        GridViewCommandColumn1.FieldName = "Details"
        GridViewCommandColumn1.HeaderText = "Detail"
        GridViewCommandColumn1.MinWidth = 60
        GridViewCommandColumn1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewCommandColumn1.UniqueName = "Detail"
        GridViewCommandColumn1.Width = 90
        GridViewTextBoxColumn11.FieldAlias = "column1"
        GridViewTextBoxColumn11.FieldName = "PolicyExpirationDate"
        GridViewTextBoxColumn11.HeaderText = "PolicyExpirationDate"
        GridViewTextBoxColumn11.IsVisible = False
        GridViewTextBoxColumn11.UniqueName = "PolicyExpirationDate"
        GridViewCommandColumn2.FieldAlias = "column1"
        GridViewCommandColumn2.FieldName = "Notes"
        GridViewCommandColumn2.HeaderText = "Notes"
        GridViewCommandColumn2.MinWidth = 100
        GridViewCommandColumn2.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        GridViewCommandColumn2.UniqueName = "Notes"
        GridViewCommandColumn2.Width = 100
        GridViewTextBoxColumn12.FieldAlias = "StreetAddress"
        GridViewTextBoxColumn12.FieldName = "StreetAddress"
        GridViewTextBoxColumn12.HeaderText = "Address"
        GridViewTextBoxColumn12.IsVisible = False
        GridViewTextBoxColumn12.UniqueName = "StreetAddress"
        Me.rgvTransactions.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn1)
        Me.rgvTransactions.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn2)
        Me.rgvTransactions.MasterGridViewTemplate.Columns.Add(GridViewCheckBoxColumn1)
        Me.rgvTransactions.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn3)
        Me.rgvTransactions.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn4)
        Me.rgvTransactions.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn5)
        Me.rgvTransactions.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn6)
        Me.rgvTransactions.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn7)
        Me.rgvTransactions.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn8)
        Me.rgvTransactions.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn9)
        Me.rgvTransactions.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn10)
        Me.rgvTransactions.MasterGridViewTemplate.Columns.Add(GridViewCommandColumn1)
        Me.rgvTransactions.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn11)
        Me.rgvTransactions.MasterGridViewTemplate.Columns.Add(GridViewCommandColumn2)
        Me.rgvTransactions.MasterGridViewTemplate.Columns.Add(GridViewTextBoxColumn12)
        Me.rgvTransactions.MasterGridViewTemplate.EnableGrouping = False
        Me.rgvTransactions.MasterGridViewTemplate.ShowRowHeaderColumn = False
        GridSortField1.FieldAlias = "Detail"
        GridSortField1.FieldName = "Detail"
        Me.rgvTransactions.MasterGridViewTemplate.SortExpressions.Add(GridSortField1)
        Me.rgvTransactions.Name = "rgvTransactions"
        Me.rgvTransactions.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.rgvTransactions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rgvTransactions.RootElement.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.rgvTransactions.ShowGroupPanel = False
        Me.rgvTransactions.Size = New System.Drawing.Size(1099, 375)
        Me.rgvTransactions.TabIndex = 38
        Me.rgvTransactions.Text = "radGridViewPreview"
        '
        'frmDownTrans
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1099, 517)
        Me.Controls.Add(Me.fraMemo)
        Me.Controls.Add(Me.IFormCaption1)
        Me.Controls.Add(Me.fraProgress)
        Me.Controls.Add(Me.fraDates)
        Me.Controls.Add(Me.rgvTransactions)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "frmDownTrans"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Download Transactions"
        Me.fraProgress.ResumeLayout(False)
        Me.fraMemo.ResumeLayout(False)
        Me.fraMemo.PerformLayout()
        Me.fraDates.ResumeLayout(False)
        Me.fraDates.PerformLayout()
        CType(Me.rgvTransactions.MasterGridViewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgvTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class

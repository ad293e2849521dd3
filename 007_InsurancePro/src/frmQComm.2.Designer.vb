Partial Class frmQComm
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQComm))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._Check_0 = New System.Windows.Forms.CheckBox()
        Me._TextBox_52 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ctlLine = New System.Windows.Forms.Label()
        Me._TextBox_36 = New System.Windows.Forms.TextBox()
        Me._TextBox_38 = New System.Windows.Forms.TextBox()
        Me._TextBox_37 = New System.Windows.Forms.TextBox()
        Me._TextBox_33 = New System.Windows.Forms.TextBox()
        Me._TextBox_34 = New System.Windows.Forms.TextBox()
        Me._TextBox_35 = New System.Windows.Forms.TextBox()
        Me._TextBox_44 = New System.Windows.Forms.TextBox()
        Me._TextBox_32 = New System.Windows.Forms.TextBox()
        Me._TextBox_31 = New System.Windows.Forms.TextBox()
        Me._TextBox_30 = New System.Windows.Forms.TextBox()
        Me._TextBox_29 = New System.Windows.Forms.TextBox()
        Me._TextBox_28 = New System.Windows.Forms.TextBox()
        Me._TextBox_27 = New System.Windows.Forms.TextBox()
        Me._TextBox_26 = New System.Windows.Forms.TextBox()
        Me._TextBox_25 = New System.Windows.Forms.TextBox()
        Me._TextBox_24 = New System.Windows.Forms.TextBox()
        Me._TextBox_23 = New System.Windows.Forms.TextBox()
        Me._TextBox_22 = New System.Windows.Forms.TextBox()
        Me._TextBox_21 = New System.Windows.Forms.TextBox()
        Me._TextBox_20 = New System.Windows.Forms.TextBox()
        Me._TextBox_19 = New System.Windows.Forms.TextBox()
        Me._TextBox_18 = New System.Windows.Forms.TextBox()
        Me._TextBox_17 = New System.Windows.Forms.TextBox()
        Me._TextBox_16 = New System.Windows.Forms.TextBox()
        Me._TextBox_15 = New System.Windows.Forms.TextBox()
        Me._TextBox_14 = New System.Windows.Forms.TextBox()
        Me._TextBox_13 = New System.Windows.Forms.TextBox()
        Me._TextBox_12 = New System.Windows.Forms.TextBox()
        Me._TextBox_11 = New System.Windows.Forms.TextBox()
        Me._TextBox_10 = New System.Windows.Forms.TextBox()
        Me._TextBox_9 = New System.Windows.Forms.TextBox()
        Me._TextBox_8 = New System.Windows.Forms.TextBox()
        Me._TextBox_53 = New System.Windows.Forms.TextBox()
        Me._TextBox_51 = New System.Windows.Forms.TextBox()
        Me._TextBox_50 = New System.Windows.Forms.TextBox()
        Me._TextBox_49 = New System.Windows.Forms.TextBox()
        Me._TextBox_48 = New System.Windows.Forms.TextBox()
        Me._TextBox_47 = New System.Windows.Forms.TextBox()
        Me._TextBox_46 = New System.Windows.Forms.TextBox()
        Me._TextBox_45 = New System.Windows.Forms.TextBox()
        Me._TextBox_43 = New System.Windows.Forms.TextBox()
        Me._TextBox_42 = New System.Windows.Forms.TextBox()
        Me._TextBox_41 = New System.Windows.Forms.TextBox()
        Me._TextBox_40 = New System.Windows.Forms.TextBox()
        Me._TextBox_39 = New System.Windows.Forms.TextBox()
        Me.chkLogo = New System.Windows.Forms.CheckBox()
        Me._TextBox_0 = New System.Windows.Forms.TextBox()
        Me._TextBox_1 = New System.Windows.Forms.TextBox()
        Me._TextBox_2 = New System.Windows.Forms.TextBox()
        Me._TextBox_3 = New System.Windows.Forms.TextBox()
        Me._TextBox_4 = New System.Windows.Forms.TextBox()
        Me._TextBox_5 = New System.Windows.Forms.TextBox()
        Me._TextBox_6 = New System.Windows.Forms.TextBox()
        Me._TextBox_7 = New System.Windows.Forms.TextBox()
        Me._Label3_18 = New System.Windows.Forms.Label()
        Me._Label3_17 = New System.Windows.Forms.Label()
        Me._Label3_13 = New System.Windows.Forms.Label()
        Me._Label3_12 = New System.Windows.Forms.Label()
        Me._Label3_11 = New System.Windows.Forms.Label()
        Me._Label3_10 = New System.Windows.Forms.Label()
        Me._Label3_9 = New System.Windows.Forms.Label()
        Me._Label3_8 = New System.Windows.Forms.Label()
        Me._Label3_70 = New System.Windows.Forms.Label()
        Me._Label3_66 = New System.Windows.Forms.Label()
        Me._Label3_63 = New System.Windows.Forms.Label()
        Me._Label3_62 = New System.Windows.Forms.Label()
        Me._Label3_59 = New System.Windows.Forms.Label()
        Me._Label3_58 = New System.Windows.Forms.Label()
        Me._Label3_55 = New System.Windows.Forms.Label()
        Me._Label3_54 = New System.Windows.Forms.Label()
        Me._Label3_53 = New System.Windows.Forms.Label()
        Me._Label3_36 = New System.Windows.Forms.Label()
        Me._Label3_35 = New System.Windows.Forms.Label()
        Me._Label3_34 = New System.Windows.Forms.Label()
        Me._Label3_33 = New System.Windows.Forms.Label()
        Me._Label3_32 = New System.Windows.Forms.Label()
        Me._Label3_31 = New System.Windows.Forms.Label()
        Me._Label3_30 = New System.Windows.Forms.Label()
        Me._Label3_29 = New System.Windows.Forms.Label()
        Me._Label3_28 = New System.Windows.Forms.Label()
        Me._Label3_27 = New System.Windows.Forms.Label()
        Me._Label3_26 = New System.Windows.Forms.Label()
        Me._Label3_20 = New System.Windows.Forms.Label()
        Me._Label3_19 = New System.Windows.Forms.Label()
        Me._Label3_16 = New System.Windows.Forms.Label()
        Me._Label3_15 = New System.Windows.Forms.Label()
        Me._Label3_14 = New System.Windows.Forms.Label()
        Me._Label3_7 = New System.Windows.Forms.Label()
        Me._Label3_6 = New System.Windows.Forms.Label()
        Me._Label3_5 = New System.Windows.Forms.Label()
        Me._lblText_0 = New System.Windows.Forms.Label()
        Me._Label3_51 = New System.Windows.Forms.Label()
        Me._Label3_49 = New System.Windows.Forms.Label()
        Me._Label3_48 = New System.Windows.Forms.Label()
        Me._Label3_47 = New System.Windows.Forms.Label()
        Me._Label3_46 = New System.Windows.Forms.Label()
        Me._Label3_45 = New System.Windows.Forms.Label()
        Me._Label3_44 = New System.Windows.Forms.Label()
        Me._Label3_43 = New System.Windows.Forms.Label()
        Me._Label3_42 = New System.Windows.Forms.Label()
        Me._Label3_41 = New System.Windows.Forms.Label()
        Me._Label3_40 = New System.Windows.Forms.Label()
        Me._Label3_39 = New System.Windows.Forms.Label()
        Me._Label3_38 = New System.Windows.Forms.Label()
        Me._Label3_37 = New System.Windows.Forms.Label()
        Me._Label3_50 = New System.Windows.Forms.Label()
        Me.pic = New System.Windows.Forms.PictureBox()
        Me._Label2_4 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me._lblAgency_8 = New System.Windows.Forms.Label()
        Me._lblAgency_7 = New System.Windows.Forms.Label()
        Me._lblAgency_6 = New System.Windows.Forms.Label()
        Me._lblAgency_5 = New System.Windows.Forms.Label()
        Me._lblAgency_4 = New System.Windows.Forms.Label()
        Me._lblAgency_3 = New System.Windows.Forms.Label()
        Me._lblAgency_2 = New System.Windows.Forms.Label()
        Me._lblAgency_0 = New System.Windows.Forms.Label()
        Me._lblAgency_1 = New System.Windows.Forms.Label()
        Me._Label3_3 = New System.Windows.Forms.Label()
        Me._Label3_4 = New System.Windows.Forms.Label()
        Me._Label3_0 = New System.Windows.Forms.Label()
        Me._Label3_1 = New System.Windows.Forms.Label()
        Me._Label3_2 = New System.Windows.Forms.Label()
        Me.Check = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.TextBox = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.lblAgency = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblText = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1.SuspendLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblText, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMenu1.SuspendLayout()
        Me.SuspendLayout()
        '
        '_Check_0
        '
        Me._Check_0.BackColor = System.Drawing.Color.White
        Me._Check_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_0.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_0, CType(0, Short))
        Me._Check_0.Location = New System.Drawing.Point(522, 542)
        Me._Check_0.Name = "_Check_0"
        Me._Check_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_0.Size = New System.Drawing.Size(192, 21)
        Me._Check_0.TabIndex = 42
        Me._Check_0.Text = "Monitored Alarm Installed"
        Me.ToolTip1.SetToolTip(Me._Check_0, "0")
        Me._Check_0.UseVisualStyleBackColor = False
        Me._Check_0.Visible = False
        '
        '_TextBox_52
        '
        Me._TextBox_52.AcceptsReturn = True
        Me._TextBox_52.BackColor = System.Drawing.Color.White
        Me._TextBox_52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_52.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_52, CType(52, Short))
        Me._TextBox_52.Location = New System.Drawing.Point(611, 919)
        Me._TextBox_52.MaxLength = 0
        Me._TextBox_52.Name = "_TextBox_52"
        Me._TextBox_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_52.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_52.TabIndex = 52
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.ctlLine)
        Me.Panel1.Controls.Add(Me._TextBox_36)
        Me.Panel1.Controls.Add(Me._TextBox_38)
        Me.Panel1.Controls.Add(Me._TextBox_37)
        Me.Panel1.Controls.Add(Me._TextBox_33)
        Me.Panel1.Controls.Add(Me._TextBox_34)
        Me.Panel1.Controls.Add(Me._TextBox_35)
        Me.Panel1.Controls.Add(Me._TextBox_44)
        Me.Panel1.Controls.Add(Me._TextBox_32)
        Me.Panel1.Controls.Add(Me._TextBox_31)
        Me.Panel1.Controls.Add(Me._TextBox_30)
        Me.Panel1.Controls.Add(Me._TextBox_29)
        Me.Panel1.Controls.Add(Me._TextBox_28)
        Me.Panel1.Controls.Add(Me._TextBox_27)
        Me.Panel1.Controls.Add(Me._TextBox_26)
        Me.Panel1.Controls.Add(Me._TextBox_25)
        Me.Panel1.Controls.Add(Me._TextBox_24)
        Me.Panel1.Controls.Add(Me._TextBox_23)
        Me.Panel1.Controls.Add(Me._TextBox_22)
        Me.Panel1.Controls.Add(Me._TextBox_21)
        Me.Panel1.Controls.Add(Me._TextBox_20)
        Me.Panel1.Controls.Add(Me._TextBox_19)
        Me.Panel1.Controls.Add(Me._TextBox_18)
        Me.Panel1.Controls.Add(Me._TextBox_17)
        Me.Panel1.Controls.Add(Me._TextBox_16)
        Me.Panel1.Controls.Add(Me._TextBox_15)
        Me.Panel1.Controls.Add(Me._TextBox_14)
        Me.Panel1.Controls.Add(Me._TextBox_13)
        Me.Panel1.Controls.Add(Me._TextBox_12)
        Me.Panel1.Controls.Add(Me._TextBox_11)
        Me.Panel1.Controls.Add(Me._TextBox_10)
        Me.Panel1.Controls.Add(Me._TextBox_9)
        Me.Panel1.Controls.Add(Me._TextBox_8)
        Me.Panel1.Controls.Add(Me._Check_0)
        Me.Panel1.Controls.Add(Me._TextBox_53)
        Me.Panel1.Controls.Add(Me._TextBox_51)
        Me.Panel1.Controls.Add(Me._TextBox_50)
        Me.Panel1.Controls.Add(Me._TextBox_49)
        Me.Panel1.Controls.Add(Me._TextBox_48)
        Me.Panel1.Controls.Add(Me._TextBox_47)
        Me.Panel1.Controls.Add(Me._TextBox_46)
        Me.Panel1.Controls.Add(Me._TextBox_45)
        Me.Panel1.Controls.Add(Me._TextBox_43)
        Me.Panel1.Controls.Add(Me._TextBox_42)
        Me.Panel1.Controls.Add(Me._TextBox_41)
        Me.Panel1.Controls.Add(Me._TextBox_40)
        Me.Panel1.Controls.Add(Me._TextBox_39)
        Me.Panel1.Controls.Add(Me._TextBox_52)
        Me.Panel1.Controls.Add(Me.chkLogo)
        Me.Panel1.Controls.Add(Me._TextBox_0)
        Me.Panel1.Controls.Add(Me._TextBox_1)
        Me.Panel1.Controls.Add(Me._TextBox_2)
        Me.Panel1.Controls.Add(Me._TextBox_3)
        Me.Panel1.Controls.Add(Me._TextBox_4)
        Me.Panel1.Controls.Add(Me._TextBox_5)
        Me.Panel1.Controls.Add(Me._TextBox_6)
        Me.Panel1.Controls.Add(Me._TextBox_7)
        Me.Panel1.Controls.Add(Me._Label3_18)
        Me.Panel1.Controls.Add(Me._Label3_17)
        Me.Panel1.Controls.Add(Me._Label3_13)
        Me.Panel1.Controls.Add(Me._Label3_12)
        Me.Panel1.Controls.Add(Me._Label3_11)
        Me.Panel1.Controls.Add(Me._Label3_10)
        Me.Panel1.Controls.Add(Me._Label3_9)
        Me.Panel1.Controls.Add(Me._Label3_8)
        Me.Panel1.Controls.Add(Me._Label3_70)
        Me.Panel1.Controls.Add(Me._Label3_66)
        Me.Panel1.Controls.Add(Me._Label3_63)
        Me.Panel1.Controls.Add(Me._Label3_62)
        Me.Panel1.Controls.Add(Me._Label3_59)
        Me.Panel1.Controls.Add(Me._Label3_58)
        Me.Panel1.Controls.Add(Me._Label3_55)
        Me.Panel1.Controls.Add(Me._Label3_54)
        Me.Panel1.Controls.Add(Me._Label3_53)
        Me.Panel1.Controls.Add(Me._Label3_36)
        Me.Panel1.Controls.Add(Me._Label3_35)
        Me.Panel1.Controls.Add(Me._Label3_34)
        Me.Panel1.Controls.Add(Me._Label3_33)
        Me.Panel1.Controls.Add(Me._Label3_32)
        Me.Panel1.Controls.Add(Me._Label3_31)
        Me.Panel1.Controls.Add(Me._Label3_30)
        Me.Panel1.Controls.Add(Me._Label3_29)
        Me.Panel1.Controls.Add(Me._Label3_28)
        Me.Panel1.Controls.Add(Me._Label3_27)
        Me.Panel1.Controls.Add(Me._Label3_26)
        Me.Panel1.Controls.Add(Me._Label3_20)
        Me.Panel1.Controls.Add(Me._Label3_19)
        Me.Panel1.Controls.Add(Me._Label3_16)
        Me.Panel1.Controls.Add(Me._Label3_15)
        Me.Panel1.Controls.Add(Me._Label3_14)
        Me.Panel1.Controls.Add(Me._Label3_7)
        Me.Panel1.Controls.Add(Me._Label3_6)
        Me.Panel1.Controls.Add(Me._Label3_5)
        Me.Panel1.Controls.Add(Me._lblText_0)
        Me.Panel1.Controls.Add(Me._Label3_51)
        Me.Panel1.Controls.Add(Me._Label3_49)
        Me.Panel1.Controls.Add(Me._Label3_48)
        Me.Panel1.Controls.Add(Me._Label3_47)
        Me.Panel1.Controls.Add(Me._Label3_46)
        Me.Panel1.Controls.Add(Me._Label3_45)
        Me.Panel1.Controls.Add(Me._Label3_44)
        Me.Panel1.Controls.Add(Me._Label3_43)
        Me.Panel1.Controls.Add(Me._Label3_42)
        Me.Panel1.Controls.Add(Me._Label3_41)
        Me.Panel1.Controls.Add(Me._Label3_40)
        Me.Panel1.Controls.Add(Me._Label3_39)
        Me.Panel1.Controls.Add(Me._Label3_38)
        Me.Panel1.Controls.Add(Me._Label3_37)
        Me.Panel1.Controls.Add(Me._Label3_50)
        Me.Panel1.Controls.Add(Me.pic)
        Me.Panel1.Controls.Add(Me._Label2_4)
        Me.Panel1.Controls.Add(Me.label1)
        Me.Panel1.Controls.Add(Me._lblAgency_8)
        Me.Panel1.Controls.Add(Me._lblAgency_7)
        Me.Panel1.Controls.Add(Me._lblAgency_6)
        Me.Panel1.Controls.Add(Me._lblAgency_5)
        Me.Panel1.Controls.Add(Me._lblAgency_4)
        Me.Panel1.Controls.Add(Me._lblAgency_3)
        Me.Panel1.Controls.Add(Me._lblAgency_2)
        Me.Panel1.Controls.Add(Me._lblAgency_0)
        Me.Panel1.Controls.Add(Me._lblAgency_1)
        Me.Panel1.Controls.Add(Me._Label3_3)
        Me.Panel1.Controls.Add(Me._Label3_4)
        Me.Panel1.Controls.Add(Me._Label3_0)
        Me.Panel1.Controls.Add(Me._Label3_1)
        Me.Panel1.Controls.Add(Me._Label3_2)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Panel1.Size = New System.Drawing.Size(792, 978)
        Me.Panel1.TabIndex = 0
        '
        'ctlLine
        '
        Me.ctlLine.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.Location = New System.Drawing.Point(40, 105)
        Me.ctlLine.Name = "ctlLine"
        Me.ctlLine.Size = New System.Drawing.Size(680, 1)
        Me.ctlLine.TabIndex = 520
        '
        '_TextBox_36
        '
        Me._TextBox_36.AcceptsReturn = True
        Me._TextBox_36.BackColor = System.Drawing.Color.White
        Me._TextBox_36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_36, CType(36, Short))
        Me._TextBox_36.Location = New System.Drawing.Point(284, 638)
        Me._TextBox_36.MaxLength = 0
        Me._TextBox_36.Name = "_TextBox_36"
        Me._TextBox_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_36.Size = New System.Drawing.Size(414, 20)
        Me._TextBox_36.TabIndex = 36
        '
        '_TextBox_38
        '
        Me._TextBox_38.AcceptsReturn = True
        Me._TextBox_38.BackColor = System.Drawing.Color.White
        Me._TextBox_38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_38, CType(38, Short))
        Me._TextBox_38.Location = New System.Drawing.Point(516, 665)
        Me._TextBox_38.MaxLength = 0
        Me._TextBox_38.Name = "_TextBox_38"
        Me._TextBox_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_38.Size = New System.Drawing.Size(116, 20)
        Me._TextBox_38.TabIndex = 38
        '
        '_TextBox_37
        '
        Me._TextBox_37.AcceptsReturn = True
        Me._TextBox_37.BackColor = System.Drawing.Color.White
        Me._TextBox_37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_37, CType(37, Short))
        Me._TextBox_37.Location = New System.Drawing.Point(196, 667)
        Me._TextBox_37.MaxLength = 0
        Me._TextBox_37.Name = "_TextBox_37"
        Me._TextBox_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_37.Size = New System.Drawing.Size(116, 20)
        Me._TextBox_37.TabIndex = 37
        '
        '_TextBox_33
        '
        Me._TextBox_33.AcceptsReturn = True
        Me._TextBox_33.BackColor = System.Drawing.Color.White
        Me._TextBox_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_33, CType(33, Short))
        Me._TextBox_33.Location = New System.Drawing.Point(99, 599)
        Me._TextBox_33.MaxLength = 0
        Me._TextBox_33.Name = "_TextBox_33"
        Me._TextBox_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_33.Size = New System.Drawing.Size(116, 20)
        Me._TextBox_33.TabIndex = 33
        '
        '_TextBox_34
        '
        Me._TextBox_34.AcceptsReturn = True
        Me._TextBox_34.BackColor = System.Drawing.Color.White
        Me._TextBox_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_34, CType(34, Short))
        Me._TextBox_34.Location = New System.Drawing.Point(310, 598)
        Me._TextBox_34.MaxLength = 0
        Me._TextBox_34.Name = "_TextBox_34"
        Me._TextBox_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_34.Size = New System.Drawing.Size(116, 20)
        Me._TextBox_34.TabIndex = 34
        '
        '_TextBox_35
        '
        Me._TextBox_35.AcceptsReturn = True
        Me._TextBox_35.BackColor = System.Drawing.Color.White
        Me._TextBox_35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_35, CType(35, Short))
        Me._TextBox_35.Location = New System.Drawing.Point(581, 599)
        Me._TextBox_35.MaxLength = 0
        Me._TextBox_35.Name = "_TextBox_35"
        Me._TextBox_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_35.Size = New System.Drawing.Size(116, 20)
        Me._TextBox_35.TabIndex = 35
        '
        '_TextBox_44
        '
        Me._TextBox_44.AcceptsReturn = True
        Me._TextBox_44.BackColor = System.Drawing.Color.White
        Me._TextBox_44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_44.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_44, CType(44, Short))
        Me._TextBox_44.Location = New System.Drawing.Point(210, 849)
        Me._TextBox_44.MaxLength = 0
        Me._TextBox_44.Name = "_TextBox_44"
        Me._TextBox_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_44.Size = New System.Drawing.Size(92, 20)
        Me._TextBox_44.TabIndex = 44
        Me._TextBox_44.Text = "$5,000.00"
        '
        '_TextBox_32
        '
        Me._TextBox_32.AcceptsReturn = True
        Me._TextBox_32.BackColor = System.Drawing.Color.White
        Me._TextBox_32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_32, CType(32, Short))
        Me._TextBox_32.Location = New System.Drawing.Point(581, 573)
        Me._TextBox_32.MaxLength = 0
        Me._TextBox_32.Name = "_TextBox_32"
        Me._TextBox_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_32.Size = New System.Drawing.Size(116, 20)
        Me._TextBox_32.TabIndex = 32
        '
        '_TextBox_31
        '
        Me._TextBox_31.AcceptsReturn = True
        Me._TextBox_31.BackColor = System.Drawing.Color.White
        Me._TextBox_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_31, CType(31, Short))
        Me._TextBox_31.Location = New System.Drawing.Point(310, 572)
        Me._TextBox_31.MaxLength = 0
        Me._TextBox_31.Name = "_TextBox_31"
        Me._TextBox_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_31.Size = New System.Drawing.Size(116, 20)
        Me._TextBox_31.TabIndex = 31
        '
        '_TextBox_30
        '
        Me._TextBox_30.AcceptsReturn = True
        Me._TextBox_30.BackColor = System.Drawing.Color.White
        Me._TextBox_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_30, CType(30, Short))
        Me._TextBox_30.Location = New System.Drawing.Point(98, 573)
        Me._TextBox_30.MaxLength = 0
        Me._TextBox_30.Name = "_TextBox_30"
        Me._TextBox_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_30.Size = New System.Drawing.Size(116, 20)
        Me._TextBox_30.TabIndex = 30
        '
        '_TextBox_29
        '
        Me._TextBox_29.AcceptsReturn = True
        Me._TextBox_29.BackColor = System.Drawing.Color.White
        Me._TextBox_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_29, CType(29, Short))
        Me._TextBox_29.Location = New System.Drawing.Point(605, 512)
        Me._TextBox_29.MaxLength = 0
        Me._TextBox_29.Name = "_TextBox_29"
        Me._TextBox_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_29.Size = New System.Drawing.Size(111, 20)
        Me._TextBox_29.TabIndex = 29
        '
        '_TextBox_28
        '
        Me._TextBox_28.AcceptsReturn = True
        Me._TextBox_28.BackColor = System.Drawing.Color.White
        Me._TextBox_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_28, CType(28, Short))
        Me._TextBox_28.Location = New System.Drawing.Point(339, 510)
        Me._TextBox_28.MaxLength = 0
        Me._TextBox_28.Name = "_TextBox_28"
        Me._TextBox_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_28.Size = New System.Drawing.Size(115, 20)
        Me._TextBox_28.TabIndex = 28
        '
        '_TextBox_27
        '
        Me._TextBox_27.AcceptsReturn = True
        Me._TextBox_27.BackColor = System.Drawing.Color.White
        Me._TextBox_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_27, CType(27, Short))
        Me._TextBox_27.Location = New System.Drawing.Point(159, 510)
        Me._TextBox_27.MaxLength = 0
        Me._TextBox_27.Name = "_TextBox_27"
        Me._TextBox_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_27.Size = New System.Drawing.Size(46, 20)
        Me._TextBox_27.TabIndex = 27
        '
        '_TextBox_26
        '
        Me._TextBox_26.AcceptsReturn = True
        Me._TextBox_26.BackColor = System.Drawing.Color.White
        Me._TextBox_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_26, CType(26, Short))
        Me._TextBox_26.Location = New System.Drawing.Point(644, 481)
        Me._TextBox_26.MaxLength = 0
        Me._TextBox_26.Name = "_TextBox_26"
        Me._TextBox_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_26.Size = New System.Drawing.Size(72, 20)
        Me._TextBox_26.TabIndex = 26
        '
        '_TextBox_25
        '
        Me._TextBox_25.AcceptsReturn = True
        Me._TextBox_25.BackColor = System.Drawing.Color.White
        Me._TextBox_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_25, CType(25, Short))
        Me._TextBox_25.Location = New System.Drawing.Point(519, 481)
        Me._TextBox_25.MaxLength = 0
        Me._TextBox_25.Name = "_TextBox_25"
        Me._TextBox_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_25.Size = New System.Drawing.Size(65, 20)
        Me._TextBox_25.TabIndex = 25
        '
        '_TextBox_24
        '
        Me._TextBox_24.AcceptsReturn = True
        Me._TextBox_24.BackColor = System.Drawing.Color.White
        Me._TextBox_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_24, CType(24, Short))
        Me._TextBox_24.Location = New System.Drawing.Point(365, 481)
        Me._TextBox_24.MaxLength = 0
        Me._TextBox_24.Name = "_TextBox_24"
        Me._TextBox_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_24.Size = New System.Drawing.Size(73, 20)
        Me._TextBox_24.TabIndex = 24
        '
        '_TextBox_23
        '
        Me._TextBox_23.AcceptsReturn = True
        Me._TextBox_23.BackColor = System.Drawing.Color.White
        Me._TextBox_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_23, CType(23, Short))
        Me._TextBox_23.Location = New System.Drawing.Point(207, 482)
        Me._TextBox_23.MaxLength = 0
        Me._TextBox_23.Name = "_TextBox_23"
        Me._TextBox_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_23.Size = New System.Drawing.Size(73, 20)
        Me._TextBox_23.TabIndex = 23
        '
        '_TextBox_22
        '
        Me._TextBox_22.AcceptsReturn = True
        Me._TextBox_22.BackColor = System.Drawing.Color.White
        Me._TextBox_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_22, CType(22, Short))
        Me._TextBox_22.Location = New System.Drawing.Point(643, 452)
        Me._TextBox_22.MaxLength = 0
        Me._TextBox_22.Name = "_TextBox_22"
        Me._TextBox_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_22.Size = New System.Drawing.Size(73, 20)
        Me._TextBox_22.TabIndex = 22
        '
        '_TextBox_21
        '
        Me._TextBox_21.AcceptsReturn = True
        Me._TextBox_21.BackColor = System.Drawing.Color.White
        Me._TextBox_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_21, CType(21, Short))
        Me._TextBox_21.Location = New System.Drawing.Point(485, 452)
        Me._TextBox_21.MaxLength = 0
        Me._TextBox_21.Name = "_TextBox_21"
        Me._TextBox_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_21.Size = New System.Drawing.Size(93, 20)
        Me._TextBox_21.TabIndex = 21
        '
        '_TextBox_20
        '
        Me._TextBox_20.AcceptsReturn = True
        Me._TextBox_20.BackColor = System.Drawing.Color.White
        Me._TextBox_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_20, CType(20, Short))
        Me._TextBox_20.Location = New System.Drawing.Point(336, 452)
        Me._TextBox_20.MaxLength = 0
        Me._TextBox_20.Name = "_TextBox_20"
        Me._TextBox_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_20.Size = New System.Drawing.Size(72, 20)
        Me._TextBox_20.TabIndex = 20
        '
        '_TextBox_19
        '
        Me._TextBox_19.AcceptsReturn = True
        Me._TextBox_19.BackColor = System.Drawing.Color.White
        Me._TextBox_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_19, CType(19, Short))
        Me._TextBox_19.Location = New System.Drawing.Point(156, 453)
        Me._TextBox_19.MaxLength = 0
        Me._TextBox_19.Name = "_TextBox_19"
        Me._TextBox_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_19.Size = New System.Drawing.Size(66, 20)
        Me._TextBox_19.TabIndex = 19
        '
        '_TextBox_18
        '
        Me._TextBox_18.AcceptsReturn = True
        Me._TextBox_18.BackColor = System.Drawing.Color.White
        Me._TextBox_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_18, CType(18, Short))
        Me._TextBox_18.Location = New System.Drawing.Point(210, 400)
        Me._TextBox_18.MaxLength = 0
        Me._TextBox_18.Name = "_TextBox_18"
        Me._TextBox_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_18.Size = New System.Drawing.Size(497, 20)
        Me._TextBox_18.TabIndex = 18
        '
        '_TextBox_17
        '
        Me._TextBox_17.AcceptsReturn = True
        Me._TextBox_17.BackColor = System.Drawing.Color.White
        Me._TextBox_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_17, CType(17, Short))
        Me._TextBox_17.Location = New System.Drawing.Point(147, 361)
        Me._TextBox_17.MaxLength = 0
        Me._TextBox_17.Name = "_TextBox_17"
        Me._TextBox_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_17.Size = New System.Drawing.Size(561, 20)
        Me._TextBox_17.TabIndex = 17
        Me._TextBox_17.Text = " "
        '
        '_TextBox_16
        '
        Me._TextBox_16.AcceptsReturn = True
        Me._TextBox_16.BackColor = System.Drawing.Color.White
        Me._TextBox_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_16, CType(16, Short))
        Me._TextBox_16.Location = New System.Drawing.Point(573, 337)
        Me._TextBox_16.MaxLength = 0
        Me._TextBox_16.Name = "_TextBox_16"
        Me._TextBox_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_16.Size = New System.Drawing.Size(134, 20)
        Me._TextBox_16.TabIndex = 16
        Me._TextBox_16.Text = " "
        '
        '_TextBox_15
        '
        Me._TextBox_15.AcceptsReturn = True
        Me._TextBox_15.BackColor = System.Drawing.Color.White
        Me._TextBox_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_15, CType(15, Short))
        Me._TextBox_15.Location = New System.Drawing.Point(130, 336)
        Me._TextBox_15.MaxLength = 0
        Me._TextBox_15.Name = "_TextBox_15"
        Me._TextBox_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_15.Size = New System.Drawing.Size(326, 20)
        Me._TextBox_15.TabIndex = 15
        '
        '_TextBox_14
        '
        Me._TextBox_14.AcceptsReturn = True
        Me._TextBox_14.BackColor = System.Drawing.Color.White
        Me._TextBox_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_14, CType(14, Short))
        Me._TextBox_14.Location = New System.Drawing.Point(509, 312)
        Me._TextBox_14.MaxLength = 0
        Me._TextBox_14.Name = "_TextBox_14"
        Me._TextBox_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_14.Size = New System.Drawing.Size(198, 20)
        Me._TextBox_14.TabIndex = 14
        '
        '_TextBox_13
        '
        Me._TextBox_13.AcceptsReturn = True
        Me._TextBox_13.BackColor = System.Drawing.Color.White
        Me._TextBox_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_13, CType(13, Short))
        Me._TextBox_13.Location = New System.Drawing.Point(226, 309)
        Me._TextBox_13.MaxLength = 0
        Me._TextBox_13.Name = "_TextBox_13"
        Me._TextBox_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_13.Size = New System.Drawing.Size(94, 20)
        Me._TextBox_13.TabIndex = 13
        '
        '_TextBox_12
        '
        Me._TextBox_12.AcceptsReturn = True
        Me._TextBox_12.BackColor = System.Drawing.Color.White
        Me._TextBox_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_12, CType(12, Short))
        Me._TextBox_12.Location = New System.Drawing.Point(152, 284)
        Me._TextBox_12.MaxLength = 0
        Me._TextBox_12.Name = "_TextBox_12"
        Me._TextBox_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_12.Size = New System.Drawing.Size(556, 20)
        Me._TextBox_12.TabIndex = 12
        '
        '_TextBox_11
        '
        Me._TextBox_11.AcceptsReturn = True
        Me._TextBox_11.BackColor = System.Drawing.Color.White
        Me._TextBox_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_11, CType(11, Short))
        Me._TextBox_11.Location = New System.Drawing.Point(451, 259)
        Me._TextBox_11.MaxLength = 0
        Me._TextBox_11.Name = "_TextBox_11"
        Me._TextBox_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_11.Size = New System.Drawing.Size(257, 20)
        Me._TextBox_11.TabIndex = 11
        '
        '_TextBox_10
        '
        Me._TextBox_10.AcceptsReturn = True
        Me._TextBox_10.BackColor = System.Drawing.Color.White
        Me._TextBox_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_10, CType(10, Short))
        Me._TextBox_10.Location = New System.Drawing.Point(75, 259)
        Me._TextBox_10.MaxLength = 0
        Me._TextBox_10.Name = "_TextBox_10"
        Me._TextBox_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_10.Size = New System.Drawing.Size(252, 20)
        Me._TextBox_10.TabIndex = 10
        '
        '_TextBox_9
        '
        Me._TextBox_9.AcceptsReturn = True
        Me._TextBox_9.BackColor = System.Drawing.Color.White
        Me._TextBox_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_9, CType(9, Short))
        Me._TextBox_9.Location = New System.Drawing.Point(535, 225)
        Me._TextBox_9.MaxLength = 0
        Me._TextBox_9.Name = "_TextBox_9"
        Me._TextBox_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_9.Size = New System.Drawing.Size(167, 20)
        Me._TextBox_9.TabIndex = 9
        '
        '_TextBox_8
        '
        Me._TextBox_8.AcceptsReturn = True
        Me._TextBox_8.BackColor = System.Drawing.Color.White
        Me._TextBox_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_8, CType(8, Short))
        Me._TextBox_8.Location = New System.Drawing.Point(535, 200)
        Me._TextBox_8.MaxLength = 0
        Me._TextBox_8.Name = "_TextBox_8"
        Me._TextBox_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_8.Size = New System.Drawing.Size(168, 20)
        Me._TextBox_8.TabIndex = 8
        '
        '_TextBox_53
        '
        Me._TextBox_53.AcceptsReturn = True
        Me._TextBox_53.BackColor = System.Drawing.Color.White
        Me._TextBox_53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_53.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_53, CType(53, Short))
        Me._TextBox_53.Location = New System.Drawing.Point(28, 889)
        Me._TextBox_53.MaxLength = 0
        Me._TextBox_53.Multiline = True
        Me._TextBox_53.Name = "_TextBox_53"
        Me._TextBox_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_53.Size = New System.Drawing.Size(285, 65)
        Me._TextBox_53.TabIndex = 53
        '
        '_TextBox_51
        '
        Me._TextBox_51.AcceptsReturn = True
        Me._TextBox_51.BackColor = System.Drawing.Color.White
        Me._TextBox_51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_51.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_51.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_51, CType(51, Short))
        Me._TextBox_51.Location = New System.Drawing.Point(611, 894)
        Me._TextBox_51.MaxLength = 0
        Me._TextBox_51.Name = "_TextBox_51"
        Me._TextBox_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_51.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_51.TabIndex = 51
        Me._TextBox_51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TextBox_50
        '
        Me._TextBox_50.AcceptsReturn = True
        Me._TextBox_50.BackColor = System.Drawing.Color.White
        Me._TextBox_50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_50.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_50, CType(50, Short))
        Me._TextBox_50.Location = New System.Drawing.Point(611, 869)
        Me._TextBox_50.MaxLength = 0
        Me._TextBox_50.Name = "_TextBox_50"
        Me._TextBox_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_50.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_50.TabIndex = 50
        Me._TextBox_50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TextBox_49
        '
        Me._TextBox_49.AcceptsReturn = True
        Me._TextBox_49.BackColor = System.Drawing.Color.White
        Me._TextBox_49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_49.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_49, CType(49, Short))
        Me._TextBox_49.Location = New System.Drawing.Point(611, 825)
        Me._TextBox_49.MaxLength = 0
        Me._TextBox_49.Name = "_TextBox_49"
        Me._TextBox_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_49.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_49.TabIndex = 49
        Me._TextBox_49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TextBox_48
        '
        Me._TextBox_48.AcceptsReturn = True
        Me._TextBox_48.BackColor = System.Drawing.Color.White
        Me._TextBox_48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_48.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_48, CType(48, Short))
        Me._TextBox_48.Location = New System.Drawing.Point(611, 797)
        Me._TextBox_48.MaxLength = 0
        Me._TextBox_48.Name = "_TextBox_48"
        Me._TextBox_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_48.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_48.TabIndex = 48
        Me._TextBox_48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TextBox_47
        '
        Me._TextBox_47.AcceptsReturn = True
        Me._TextBox_47.BackColor = System.Drawing.Color.White
        Me._TextBox_47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_47.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_47, CType(47, Short))
        Me._TextBox_47.Location = New System.Drawing.Point(611, 774)
        Me._TextBox_47.MaxLength = 0
        Me._TextBox_47.Name = "_TextBox_47"
        Me._TextBox_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_47.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_47.TabIndex = 47
        Me._TextBox_47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TextBox_46
        '
        Me._TextBox_46.AcceptsReturn = True
        Me._TextBox_46.BackColor = System.Drawing.Color.White
        Me._TextBox_46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_46.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_46, CType(46, Short))
        Me._TextBox_46.Location = New System.Drawing.Point(611, 749)
        Me._TextBox_46.MaxLength = 0
        Me._TextBox_46.Name = "_TextBox_46"
        Me._TextBox_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_46.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_46.TabIndex = 46
        Me._TextBox_46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TextBox_45
        '
        Me._TextBox_45.AcceptsReturn = True
        Me._TextBox_45.BackColor = System.Drawing.Color.White
        Me._TextBox_45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_45.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_45, CType(45, Short))
        Me._TextBox_45.Location = New System.Drawing.Point(610, 725)
        Me._TextBox_45.MaxLength = 0
        Me._TextBox_45.Name = "_TextBox_45"
        Me._TextBox_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_45.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_45.TabIndex = 45
        Me._TextBox_45.Text = "12 Months"
        Me._TextBox_45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TextBox_43
        '
        Me._TextBox_43.AcceptsReturn = True
        Me._TextBox_43.BackColor = System.Drawing.Color.White
        Me._TextBox_43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_43.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_43, CType(43, Short))
        Me._TextBox_43.Location = New System.Drawing.Point(210, 824)
        Me._TextBox_43.MaxLength = 0
        Me._TextBox_43.Name = "_TextBox_43"
        Me._TextBox_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_43.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_43.TabIndex = 43
        Me._TextBox_43.Text = "$50,000.00"
        '
        '_TextBox_42
        '
        Me._TextBox_42.AcceptsReturn = True
        Me._TextBox_42.BackColor = System.Drawing.Color.White
        Me._TextBox_42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_42.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_42, CType(42, Short))
        Me._TextBox_42.Location = New System.Drawing.Point(210, 798)
        Me._TextBox_42.MaxLength = 0
        Me._TextBox_42.Name = "_TextBox_42"
        Me._TextBox_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_42.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_42.TabIndex = 42
        Me._TextBox_42.Text = "$1,000,000.00"
        '
        '_TextBox_41
        '
        Me._TextBox_41.AcceptsReturn = True
        Me._TextBox_41.BackColor = System.Drawing.Color.White
        Me._TextBox_41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_41.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_41, CType(41, Short))
        Me._TextBox_41.Location = New System.Drawing.Point(210, 772)
        Me._TextBox_41.MaxLength = 0
        Me._TextBox_41.Name = "_TextBox_41"
        Me._TextBox_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_41.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_41.TabIndex = 41
        Me._TextBox_41.Text = "$1,000,000.00"
        '
        '_TextBox_40
        '
        Me._TextBox_40.AcceptsReturn = True
        Me._TextBox_40.BackColor = System.Drawing.Color.White
        Me._TextBox_40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_40.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_40, CType(40, Short))
        Me._TextBox_40.Location = New System.Drawing.Point(210, 748)
        Me._TextBox_40.MaxLength = 0
        Me._TextBox_40.Name = "_TextBox_40"
        Me._TextBox_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_40.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_40.TabIndex = 40
        Me._TextBox_40.Text = "$1,000,000.00"
        '
        '_TextBox_39
        '
        Me._TextBox_39.AcceptsReturn = True
        Me._TextBox_39.BackColor = System.Drawing.Color.White
        Me._TextBox_39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_39.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_39, CType(39, Short))
        Me._TextBox_39.Location = New System.Drawing.Point(210, 724)
        Me._TextBox_39.MaxLength = 0
        Me._TextBox_39.Name = "_TextBox_39"
        Me._TextBox_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_39.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_39.TabIndex = 39
        Me._TextBox_39.Text = "$1,000,000.00"
        '
        'chkLogo
        '
        Me.chkLogo.BackColor = System.Drawing.Color.White
        Me.chkLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkLogo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLogo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLogo.Location = New System.Drawing.Point(6, 70)
        Me.chkLogo.Name = "chkLogo"
        Me.chkLogo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkLogo.Size = New System.Drawing.Size(57, 33)
        Me.chkLogo.TabIndex = 9
        Me.chkLogo.Text = "Use Logo"
        Me.chkLogo.UseVisualStyleBackColor = False
        '
        '_TextBox_0
        '
        Me._TextBox_0.AcceptsReturn = True
        Me._TextBox_0.BackColor = System.Drawing.Color.White
        Me._TextBox_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_0, CType(0, Short))
        Me._TextBox_0.Location = New System.Drawing.Point(534, 113)
        Me._TextBox_0.MaxLength = 0
        Me._TextBox_0.Name = "_TextBox_0"
        Me._TextBox_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_0.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_0.TabIndex = 0
        '
        '_TextBox_1
        '
        Me._TextBox_1.AcceptsReturn = True
        Me._TextBox_1.BackColor = System.Drawing.Color.White
        Me._TextBox_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_1, CType(1, Short))
        Me._TextBox_1.Location = New System.Drawing.Point(38, 174)
        Me._TextBox_1.MaxLength = 0
        Me._TextBox_1.Name = "_TextBox_1"
        Me._TextBox_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_1.Size = New System.Drawing.Size(289, 20)
        Me._TextBox_1.TabIndex = 1
        '
        '_TextBox_2
        '
        Me._TextBox_2.AcceptsReturn = True
        Me._TextBox_2.BackColor = System.Drawing.Color.White
        Me._TextBox_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_2, CType(2, Short))
        Me._TextBox_2.Location = New System.Drawing.Point(37, 199)
        Me._TextBox_2.MaxLength = 0
        Me._TextBox_2.Name = "_TextBox_2"
        Me._TextBox_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_2.Size = New System.Drawing.Size(290, 20)
        Me._TextBox_2.TabIndex = 2
        '
        '_TextBox_3
        '
        Me._TextBox_3.AcceptsReturn = True
        Me._TextBox_3.BackColor = System.Drawing.Color.White
        Me._TextBox_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_3, CType(3, Short))
        Me._TextBox_3.Location = New System.Drawing.Point(37, 223)
        Me._TextBox_3.MaxLength = 0
        Me._TextBox_3.Name = "_TextBox_3"
        Me._TextBox_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_3.Size = New System.Drawing.Size(175, 20)
        Me._TextBox_3.TabIndex = 3
        '
        '_TextBox_4
        '
        Me._TextBox_4.AcceptsReturn = True
        Me._TextBox_4.BackColor = System.Drawing.Color.White
        Me._TextBox_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_4, CType(4, Short))
        Me._TextBox_4.Location = New System.Drawing.Point(214, 223)
        Me._TextBox_4.MaxLength = 0
        Me._TextBox_4.Name = "_TextBox_4"
        Me._TextBox_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_4.Size = New System.Drawing.Size(48, 20)
        Me._TextBox_4.TabIndex = 4
        '
        '_TextBox_5
        '
        Me._TextBox_5.AcceptsReturn = True
        Me._TextBox_5.BackColor = System.Drawing.Color.White
        Me._TextBox_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_5, CType(5, Short))
        Me._TextBox_5.Location = New System.Drawing.Point(264, 223)
        Me._TextBox_5.MaxLength = 0
        Me._TextBox_5.Name = "_TextBox_5"
        Me._TextBox_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_5.Size = New System.Drawing.Size(63, 20)
        Me._TextBox_5.TabIndex = 5
        '
        '_TextBox_6
        '
        Me._TextBox_6.AcceptsReturn = True
        Me._TextBox_6.BackColor = System.Drawing.Color.White
        Me._TextBox_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_6, CType(6, Short))
        Me._TextBox_6.Location = New System.Drawing.Point(535, 152)
        Me._TextBox_6.MaxLength = 0
        Me._TextBox_6.Name = "_TextBox_6"
        Me._TextBox_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_6.Size = New System.Drawing.Size(167, 20)
        Me._TextBox_6.TabIndex = 6
        '
        '_TextBox_7
        '
        Me._TextBox_7.AcceptsReturn = True
        Me._TextBox_7.BackColor = System.Drawing.Color.White
        Me._TextBox_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._TextBox_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_7, CType(7, Short))
        Me._TextBox_7.Location = New System.Drawing.Point(535, 176)
        Me._TextBox_7.MaxLength = 0
        Me._TextBox_7.Name = "_TextBox_7"
        Me._TextBox_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_7.Size = New System.Drawing.Size(167, 20)
        Me._TextBox_7.TabIndex = 7
        '
        '_Label3_18
        '
        Me._Label3_18.AutoSize = True
        Me._Label3_18.BackColor = System.Drawing.Color.White
        Me._Label3_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_18, CType(18, Short))
        Me._Label3_18.Location = New System.Drawing.Point(38, 669)
        Me._Label3_18.Name = "_Label3_18"
        Me._Label3_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_18.Size = New System.Drawing.Size(152, 16)
        Me._Label3_18.TabIndex = 108
        Me._Label3_18.Text = "No. of Additional Insured:"
        '
        '_Label3_17
        '
        Me._Label3_17.AutoSize = True
        Me._Label3_17.BackColor = System.Drawing.Color.White
        Me._Label3_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_17, CType(17, Short))
        Me._Label3_17.Location = New System.Drawing.Point(39, 639)
        Me._Label3_17.Name = "_Label3_17"
        Me._Label3_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_17.Size = New System.Drawing.Size(241, 16)
        Me._Label3_17.TabIndex = 107
        Me._Label3_17.Text = "Workers Compensation needed (Limits):"
        '
        '_Label3_13
        '
        Me._Label3_13.AutoSize = True
        Me._Label3_13.BackColor = System.Drawing.Color.White
        Me._Label3_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_13, CType(13, Short))
        Me._Label3_13.Location = New System.Drawing.Point(354, 668)
        Me._Label3_13.Name = "_Label3_13"
        Me._Label3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_13.Size = New System.Drawing.Size(145, 16)
        Me._Label3_13.TabIndex = 105
        Me._Label3_13.Text = "Waivers of Subrogation:"
        '
        '_Label3_12
        '
        Me._Label3_12.AutoSize = True
        Me._Label3_12.BackColor = System.Drawing.Color.White
        Me._Label3_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_12, CType(12, Short))
        Me._Label3_12.Location = New System.Drawing.Point(475, 602)
        Me._Label3_12.Name = "_Label3_12"
        Me._Label3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_12.Size = New System.Drawing.Size(94, 16)
        Me._Label3_12.TabIndex = 103
        Me._Label3_12.Text = "Pump/Canopy:"
        '
        '_Label3_11
        '
        Me._Label3_11.AutoSize = True
        Me._Label3_11.BackColor = System.Drawing.Color.White
        Me._Label3_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_11, CType(11, Short))
        Me._Label3_11.Location = New System.Drawing.Point(41, 601)
        Me._Label3_11.Name = "_Label3_11"
        Me._Label3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_11.Size = New System.Drawing.Size(38, 16)
        Me._Label3_11.TabIndex = 102
        Me._Label3_11.Text = "Sign:"
        '
        '_Label3_10
        '
        Me._Label3_10.AutoSize = True
        Me._Label3_10.BackColor = System.Drawing.Color.White
        Me._Label3_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_10, CType(10, Short))
        Me._Label3_10.Location = New System.Drawing.Point(252, 601)
        Me._Label3_10.Name = "_Label3_10"
        Me._Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_10.Size = New System.Drawing.Size(46, 16)
        Me._Label3_10.TabIndex = 100
        Me._Label3_10.Text = "Glass:"
        '
        '_Label3_9
        '
        Me._Label3_9.AutoSize = True
        Me._Label3_9.BackColor = System.Drawing.Color.White
        Me._Label3_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_9, CType(9, Short))
        Me._Label3_9.Location = New System.Drawing.Point(475, 576)
        Me._Label3_9.Name = "_Label3_9"
        Me._Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_9.Size = New System.Drawing.Size(109, 16)
        Me._Label3_9.TabIndex = 98
        Me._Label3_9.Text = "Loss of Earnings:"
        '
        '_Label3_8
        '
        Me._Label3_8.AutoSize = True
        Me._Label3_8.BackColor = System.Drawing.Color.White
        Me._Label3_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_8, CType(8, Short))
        Me._Label3_8.Location = New System.Drawing.Point(41, 553)
        Me._Label3_8.Name = "_Label3_8"
        Me._Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_8.Size = New System.Drawing.Size(135, 16)
        Me._Label3_8.TabIndex = 97
        Me._Label3_8.Text = "Coverage Required:"
        '
        '_Label3_70
        '
        Me._Label3_70.AutoSize = True
        Me._Label3_70.BackColor = System.Drawing.Color.White
        Me._Label3_70.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_70.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_70, CType(70, Short))
        Me._Label3_70.Location = New System.Drawing.Point(252, 575)
        Me._Label3_70.Name = "_Label3_70"
        Me._Label3_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_70.Size = New System.Drawing.Size(64, 16)
        Me._Label3_70.TabIndex = 96
        Me._Label3_70.Text = "Contents:"
        '
        '_Label3_66
        '
        Me._Label3_66.AutoSize = True
        Me._Label3_66.BackColor = System.Drawing.Color.White
        Me._Label3_66.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_66.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_66, CType(66, Short))
        Me._Label3_66.Location = New System.Drawing.Point(41, 575)
        Me._Label3_66.Name = "_Label3_66"
        Me._Label3_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_66.Size = New System.Drawing.Size(58, 16)
        Me._Label3_66.TabIndex = 93
        Me._Label3_66.Text = "Building:"
        '
        '_Label3_63
        '
        Me._Label3_63.AutoSize = True
        Me._Label3_63.BackColor = System.Drawing.Color.White
        Me._Label3_63.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_63.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_63, CType(63, Short))
        Me._Label3_63.Location = New System.Drawing.Point(30, 800)
        Me._Label3_63.Name = "_Label3_63"
        Me._Label3_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_63.Size = New System.Drawing.Size(109, 16)
        Me._Label3_63.TabIndex = 91
        Me._Label3_63.Text = "Each Occurence:"
        '
        '_Label3_62
        '
        Me._Label3_62.AutoSize = True
        Me._Label3_62.BackColor = System.Drawing.Color.White
        Me._Label3_62.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_62.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_62, CType(62, Short))
        Me._Label3_62.Location = New System.Drawing.Point(30, 849)
        Me._Label3_62.Name = "_Label3_62"
        Me._Label3_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_62.Size = New System.Drawing.Size(112, 16)
        Me._Label3_62.TabIndex = 90
        Me._Label3_62.Text = "Medical Expense:"
        '
        '_Label3_59
        '
        Me._Label3_59.AutoSize = True
        Me._Label3_59.BackColor = System.Drawing.Color.White
        Me._Label3_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_59.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_59, CType(59, Short))
        Me._Label3_59.Location = New System.Drawing.Point(219, 511)
        Me._Label3_59.Name = "_Label3_59"
        Me._Label3_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_59.Size = New System.Drawing.Size(123, 16)
        Me._Label3_59.TabIndex = 88
        Me._Label3_59.Text = "Est. Annual Payroll:"
        '
        '_Label3_58
        '
        Me._Label3_58.AutoSize = True
        Me._Label3_58.BackColor = System.Drawing.Color.White
        Me._Label3_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_58.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_58, CType(58, Short))
        Me._Label3_58.Location = New System.Drawing.Point(476, 514)
        Me._Label3_58.Name = "_Label3_58"
        Me._Label3_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_58.Size = New System.Drawing.Size(134, 16)
        Me._Label3_58.TabIndex = 87
        Me._Label3_58.Text = "Est. Annual Receipts:"
        '
        '_Label3_55
        '
        Me._Label3_55.AutoSize = True
        Me._Label3_55.BackColor = System.Drawing.Color.White
        Me._Label3_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_55.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_55, CType(55, Short))
        Me._Label3_55.Location = New System.Drawing.Point(41, 511)
        Me._Label3_55.Name = "_Label3_55"
        Me._Label3_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_55.Size = New System.Drawing.Size(115, 16)
        Me._Label3_55.TabIndex = 85
        Me._Label3_55.Text = "No. of Employees:"
        '
        '_Label3_54
        '
        Me._Label3_54.AutoSize = True
        Me._Label3_54.BackColor = System.Drawing.Color.White
        Me._Label3_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_54.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_54, CType(54, Short))
        Me._Label3_54.Location = New System.Drawing.Point(41, 482)
        Me._Label3_54.Name = "_Label3_54"
        Me._Label3_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_54.Size = New System.Drawing.Size(72, 16)
        Me._Label3_54.TabIndex = 83
        Me._Label3_54.Text = "UPDATES:"
        '
        '_Label3_53
        '
        Me._Label3_53.AutoSize = True
        Me._Label3_53.BackColor = System.Drawing.Color.White
        Me._Label3_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_53.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_53, CType(53, Short))
        Me._Label3_53.Location = New System.Drawing.Point(604, 455)
        Me._Label3_53.Name = "_Label3_53"
        Me._Label3_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_53.Size = New System.Drawing.Size(39, 16)
        Me._Label3_53.TabIndex = 81
        Me._Label3_53.Text = "Area:"
        '
        '_Label3_36
        '
        Me._Label3_36.AutoSize = True
        Me._Label3_36.BackColor = System.Drawing.Color.White
        Me._Label3_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_36, CType(36, Short))
        Me._Label3_36.Location = New System.Drawing.Point(425, 454)
        Me._Label3_36.Name = "_Label3_36"
        Me._Label3_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_36.Size = New System.Drawing.Size(65, 16)
        Me._Label3_36.TabIndex = 79
        Me._Label3_36.Text = "Structure:"
        '
        '_Label3_35
        '
        Me._Label3_35.AutoSize = True
        Me._Label3_35.BackColor = System.Drawing.Color.White
        Me._Label3_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_35, CType(35, Short))
        Me._Label3_35.Location = New System.Drawing.Point(609, 482)
        Me._Label3_35.Name = "_Label3_35"
        Me._Label3_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_35.Size = New System.Drawing.Size(38, 16)
        Me._Label3_35.TabIndex = 77
        Me._Label3_35.Text = "Roof:"
        '
        '_Label3_34
        '
        Me._Label3_34.AutoSize = True
        Me._Label3_34.BackColor = System.Drawing.Color.White
        Me._Label3_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_34, CType(34, Short))
        Me._Label3_34.Location = New System.Drawing.Point(457, 482)
        Me._Label3_34.Name = "_Label3_34"
        Me._Label3_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_34.Size = New System.Drawing.Size(66, 16)
        Me._Label3_34.TabIndex = 75
        Me._Label3_34.Text = "Plumbing:"
        '
        '_Label3_33
        '
        Me._Label3_33.AutoSize = True
        Me._Label3_33.BackColor = System.Drawing.Color.White
        Me._Label3_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_33, CType(33, Short))
        Me._Label3_33.Location = New System.Drawing.Point(311, 483)
        Me._Label3_33.Name = "_Label3_33"
        Me._Label3_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_33.Size = New System.Drawing.Size(56, 16)
        Me._Label3_33.TabIndex = 73
        Me._Label3_33.Text = "Heating:"
        '
        '_Label3_32
        '
        Me._Label3_32.AutoSize = True
        Me._Label3_32.BackColor = System.Drawing.Color.White
        Me._Label3_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_32, CType(32, Short))
        Me._Label3_32.Location = New System.Drawing.Point(41, 430)
        Me._Label3_32.Name = "_Label3_32"
        Me._Label3_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_32.Size = New System.Drawing.Size(143, 16)
        Me._Label3_32.TabIndex = 71
        Me._Label3_32.Text = "Property Information:"
        '
        '_Label3_31
        '
        Me._Label3_31.AutoSize = True
        Me._Label3_31.BackColor = System.Drawing.Color.White
        Me._Label3_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_31, CType(31, Short))
        Me._Label3_31.Location = New System.Drawing.Point(160, 482)
        Me._Label3_31.Name = "_Label3_31"
        Me._Label3_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_31.Size = New System.Drawing.Size(49, 16)
        Me._Label3_31.TabIndex = 70
        Me._Label3_31.Text = "Wiring:"
        '
        '_Label3_30
        '
        Me._Label3_30.AutoSize = True
        Me._Label3_30.BackColor = System.Drawing.Color.White
        Me._Label3_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_30, CType(30, Short))
        Me._Label3_30.Location = New System.Drawing.Point(234, 455)
        Me._Label3_30.Name = "_Label3_30"
        Me._Label3_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_30.Size = New System.Drawing.Size(98, 16)
        Me._Label3_30.TabIndex = 68
        Me._Label3_30.Text = "Owned/Leased:"
        '
        '_Label3_29
        '
        Me._Label3_29.AutoSize = True
        Me._Label3_29.BackColor = System.Drawing.Color.White
        Me._Label3_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_29, CType(29, Short))
        Me._Label3_29.Location = New System.Drawing.Point(41, 455)
        Me._Label3_29.Name = "_Label3_29"
        Me._Label3_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_29.Size = New System.Drawing.Size(112, 16)
        Me._Label3_29.TabIndex = 66
        Me._Label3_29.Text = "Year Constructed:"
        '
        '_Label3_28
        '
        Me._Label3_28.AutoSize = True
        Me._Label3_28.BackColor = System.Drawing.Color.White
        Me._Label3_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_28, CType(28, Short))
        Me._Label3_28.Location = New System.Drawing.Point(39, 403)
        Me._Label3_28.Name = "_Label3_28"
        Me._Label3_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_28.Size = New System.Drawing.Size(161, 16)
        Me._Label3_28.TabIndex = 64
        Me._Label3_28.Text = "Type of Insurance Needed:"
        '
        '_Label3_27
        '
        Me._Label3_27.AutoSize = True
        Me._Label3_27.BackColor = System.Drawing.Color.White
        Me._Label3_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_27, CType(27, Short))
        Me._Label3_27.Location = New System.Drawing.Point(41, 365)
        Me._Label3_27.Name = "_Label3_27"
        Me._Label3_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_27.Size = New System.Drawing.Size(111, 16)
        Me._Label3_27.TabIndex = 62
        Me._Label3_27.Text = "Any Loss/Claims:"
        '
        '_Label3_26
        '
        Me._Label3_26.AutoSize = True
        Me._Label3_26.BackColor = System.Drawing.Color.White
        Me._Label3_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_26, CType(26, Short))
        Me._Label3_26.Location = New System.Drawing.Point(469, 341)
        Me._Label3_26.Name = "_Label3_26"
        Me._Label3_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_26.Size = New System.Drawing.Size(101, 16)
        Me._Label3_26.TabIndex = 59
        Me._Label3_26.Text = "Expiration Date:"
        '
        '_Label3_20
        '
        Me._Label3_20.AutoSize = True
        Me._Label3_20.BackColor = System.Drawing.Color.White
        Me._Label3_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_20, CType(20, Short))
        Me._Label3_20.Location = New System.Drawing.Point(39, 340)
        Me._Label3_20.Name = "_Label3_20"
        Me._Label3_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_20.Size = New System.Drawing.Size(96, 16)
        Me._Label3_20.TabIndex = 58
        Me._Label3_20.Text = "Current Carrier:"
        '
        '_Label3_19
        '
        Me._Label3_19.AutoSize = True
        Me._Label3_19.BackColor = System.Drawing.Color.White
        Me._Label3_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_19, CType(19, Short))
        Me._Label3_19.Location = New System.Drawing.Point(328, 312)
        Me._Label3_19.Name = "_Label3_19"
        Me._Label3_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_19.Size = New System.Drawing.Size(180, 16)
        Me._Label3_19.TabIndex = 56
        Me._Label3_19.Text = "Any Special License/Training:"
        '
        '_Label3_16
        '
        Me._Label3_16.AutoSize = True
        Me._Label3_16.BackColor = System.Drawing.Color.White
        Me._Label3_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_16, CType(16, Short))
        Me._Label3_16.Location = New System.Drawing.Point(38, 312)
        Me._Label3_16.Name = "_Label3_16"
        Me._Label3_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_16.Size = New System.Drawing.Size(190, 16)
        Me._Label3_16.TabIndex = 54
        Me._Label3_16.Text = "Years in Business/ Experience:"
        '
        '_Label3_15
        '
        Me._Label3_15.AutoSize = True
        Me._Label3_15.BackColor = System.Drawing.Color.White
        Me._Label3_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_15, CType(15, Short))
        Me._Label3_15.Location = New System.Drawing.Point(371, 261)
        Me._Label3_15.Name = "_Label3_15"
        Me._Label3_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_15.Size = New System.Drawing.Size(82, 16)
        Me._Label3_15.TabIndex = 52
        Me._Label3_15.Text = "Corp (if any):"
        '
        '_Label3_14
        '
        Me._Label3_14.AutoSize = True
        Me._Label3_14.BackColor = System.Drawing.Color.White
        Me._Label3_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_14, CType(14, Short))
        Me._Label3_14.Location = New System.Drawing.Point(37, 287)
        Me._Label3_14.Name = "_Label3_14"
        Me._Label3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_14.Size = New System.Drawing.Size(111, 16)
        Me._Label3_14.TabIndex = 50
        Me._Label3_14.Text = "Type of Business:"
        '
        '_Label3_7
        '
        Me._Label3_7.AutoSize = True
        Me._Label3_7.BackColor = System.Drawing.Color.White
        Me._Label3_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_7, CType(7, Short))
        Me._Label3_7.Location = New System.Drawing.Point(455, 229)
        Me._Label3_7.Name = "_Label3_7"
        Me._Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_7.Size = New System.Drawing.Size(45, 16)
        Me._Label3_7.TabIndex = 48
        Me._Label3_7.Text = "Fax #:"
        '
        '_Label3_6
        '
        Me._Label3_6.AutoSize = True
        Me._Label3_6.BackColor = System.Drawing.Color.White
        Me._Label3_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_6, CType(6, Short))
        Me._Label3_6.Location = New System.Drawing.Point(36, 262)
        Me._Label3_6.Name = "_Label3_6"
        Me._Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_6.Size = New System.Drawing.Size(39, 16)
        Me._Label3_6.TabIndex = 46
        Me._Label3_6.Text = "DBA:"
        '
        '_Label3_5
        '
        Me._Label3_5.AutoSize = True
        Me._Label3_5.BackColor = System.Drawing.Color.White
        Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_5, CType(5, Short))
        Me._Label3_5.Location = New System.Drawing.Point(453, 206)
        Me._Label3_5.Name = "_Label3_5"
        Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_5.Size = New System.Drawing.Size(82, 16)
        Me._Label3_5.TabIndex = 44
        Me._Label3_5.Text = "Cell Phone#:"
        '
        '_lblText_0
        '
        Me._lblText_0.BackColor = System.Drawing.Color.White
        Me._lblText_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblText_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblText_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblText.SetIndex(Me._lblText_0, CType(0, Short))
        Me._lblText_0.Location = New System.Drawing.Point(0, 0)
        Me._lblText_0.Name = "_lblText_0"
        Me._lblText_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblText_0.Size = New System.Drawing.Size(12, 16)
        Me._lblText_0.TabIndex = 41
        Me._lblText_0.Text = "   "
        '
        '_Label3_51
        '
        Me._Label3_51.AutoSize = True
        Me._Label3_51.BackColor = System.Drawing.Color.White
        Me._Label3_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_51.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_51, CType(51, Short))
        Me._Label3_51.Location = New System.Drawing.Point(484, 897)
        Me._Label3_51.Name = "_Label3_51"
        Me._Label3_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_51.Size = New System.Drawing.Size(114, 16)
        Me._Label3_51.TabIndex = 40
        Me._Label3_51.Text = "Monthly Payment:"
        '
        '_Label3_49
        '
        Me._Label3_49.AutoSize = True
        Me._Label3_49.BackColor = System.Drawing.Color.White
        Me._Label3_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_49.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_49, CType(49, Short))
        Me._Label3_49.Location = New System.Drawing.Point(484, 872)
        Me._Label3_49.Name = "_Label3_49"
        Me._Label3_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_49.Size = New System.Drawing.Size(100, 16)
        Me._Label3_49.TabIndex = 39
        Me._Label3_49.Text = "Down Payment:"
        '
        '_Label3_48
        '
        Me._Label3_48.AutoSize = True
        Me._Label3_48.BackColor = System.Drawing.Color.White
        Me._Label3_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_48, CType(48, Short))
        Me._Label3_48.Location = New System.Drawing.Point(30, 872)
        Me._Label3_48.Name = "_Label3_48"
        Me._Label3_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_48.Size = New System.Drawing.Size(47, 16)
        Me._Label3_48.TabIndex = 38
        Me._Label3_48.Text = "Notes:"
        '
        '_Label3_47
        '
        Me._Label3_47.AutoSize = True
        Me._Label3_47.BackColor = System.Drawing.Color.White
        Me._Label3_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_47.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_47, CType(47, Short))
        Me._Label3_47.Location = New System.Drawing.Point(484, 828)
        Me._Label3_47.Name = "_Label3_47"
        Me._Label3_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_47.Size = New System.Drawing.Size(91, 16)
        Me._Label3_47.TabIndex = 37
        Me._Label3_47.Text = "TERM TOTAL:"
        '
        '_Label3_46
        '
        Me._Label3_46.AutoSize = True
        Me._Label3_46.BackColor = System.Drawing.Color.White
        Me._Label3_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_46, CType(46, Short))
        Me._Label3_46.Location = New System.Drawing.Point(484, 800)
        Me._Label3_46.Name = "_Label3_46"
        Me._Label3_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_46.Size = New System.Drawing.Size(82, 16)
        Me._Label3_46.TabIndex = 36
        Me._Label3_46.Text = "Agency Fee:"
        '
        '_Label3_45
        '
        Me._Label3_45.AutoSize = True
        Me._Label3_45.BackColor = System.Drawing.Color.White
        Me._Label3_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_45, CType(45, Short))
        Me._Label3_45.Location = New System.Drawing.Point(484, 777)
        Me._Label3_45.Name = "_Label3_45"
        Me._Label3_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_45.Size = New System.Drawing.Size(124, 16)
        Me._Label3_45.TabIndex = 35
        Me._Label3_45.Text = "Policy Fee + Taxes:"
        '
        '_Label3_44
        '
        Me._Label3_44.AutoSize = True
        Me._Label3_44.BackColor = System.Drawing.Color.White
        Me._Label3_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_44.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_44, CType(44, Short))
        Me._Label3_44.Location = New System.Drawing.Point(484, 753)
        Me._Label3_44.Name = "_Label3_44"
        Me._Label3_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_44.Size = New System.Drawing.Size(70, 16)
        Me._Label3_44.TabIndex = 34
        Me._Label3_44.Text = "Premium:"
        '
        '_Label3_43
        '
        Me._Label3_43.AutoSize = True
        Me._Label3_43.BackColor = System.Drawing.Color.White
        Me._Label3_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_43.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_43, CType(43, Short))
        Me._Label3_43.Location = New System.Drawing.Point(484, 728)
        Me._Label3_43.Name = "_Label3_43"
        Me._Label3_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_43.Size = New System.Drawing.Size(80, 16)
        Me._Label3_43.TabIndex = 33
        Me._Label3_43.Text = "Policy Term:"
        '
        '_Label3_42
        '
        Me._Label3_42.AutoSize = True
        Me._Label3_42.BackColor = System.Drawing.Color.White
        Me._Label3_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_42.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_42, CType(42, Short))
        Me._Label3_42.Location = New System.Drawing.Point(30, 825)
        Me._Label3_42.Name = "_Label3_42"
        Me._Label3_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_42.Size = New System.Drawing.Size(86, 16)
        Me._Label3_42.TabIndex = 32
        Me._Label3_42.Text = "Fire Damage:"
        '
        '_Label3_41
        '
        Me._Label3_41.AutoSize = True
        Me._Label3_41.BackColor = System.Drawing.Color.White
        Me._Label3_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_41, CType(41, Short))
        Me._Label3_41.Location = New System.Drawing.Point(30, 800)
        Me._Label3_41.Name = "_Label3_41"
        Me._Label3_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_41.Size = New System.Drawing.Size(0, 16)
        Me._Label3_41.TabIndex = 31
        '
        '_Label3_40
        '
        Me._Label3_40.AutoSize = True
        Me._Label3_40.BackColor = System.Drawing.Color.White
        Me._Label3_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_40, CType(40, Short))
        Me._Label3_40.Location = New System.Drawing.Point(30, 775)
        Me._Label3_40.Name = "_Label3_40"
        Me._Label3_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_40.Size = New System.Drawing.Size(138, 16)
        Me._Label3_40.TabIndex = 30
        Me._Label3_40.Text = "Personal && Adv. Injury:"
        '
        '_Label3_39
        '
        Me._Label3_39.AutoSize = True
        Me._Label3_39.BackColor = System.Drawing.Color.White
        Me._Label3_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_39, CType(39, Short))
        Me._Label3_39.Location = New System.Drawing.Point(30, 750)
        Me._Label3_39.Name = "_Label3_39"
        Me._Label3_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_39.Size = New System.Drawing.Size(119, 16)
        Me._Label3_39.TabIndex = 29
        Me._Label3_39.Text = "Product Aggregate:"
        '
        '_Label3_38
        '
        Me._Label3_38.AutoSize = True
        Me._Label3_38.BackColor = System.Drawing.Color.White
        Me._Label3_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_38, CType(38, Short))
        Me._Label3_38.Location = New System.Drawing.Point(30, 725)
        Me._Label3_38.Name = "_Label3_38"
        Me._Label3_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_38.Size = New System.Drawing.Size(119, 16)
        Me._Label3_38.TabIndex = 28
        Me._Label3_38.Text = "General Aggregate:"
        '
        '_Label3_37
        '
        Me._Label3_37.AutoSize = True
        Me._Label3_37.BackColor = System.Drawing.Color.White
        Me._Label3_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_37, CType(37, Short))
        Me._Label3_37.Location = New System.Drawing.Point(28, 702)
        Me._Label3_37.Name = "_Label3_37"
        Me._Label3_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_37.Size = New System.Drawing.Size(513, 16)
        Me._Label3_37.TabIndex = 27
        Me._Label3_37.Text = " Commercial General Liability:                                                              Premium:"
        '
        '_Label3_50
        '
        Me._Label3_50.BackColor = System.Drawing.Color.White
        Me._Label3_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_50, CType(50, Short))
        Me._Label3_50.Location = New System.Drawing.Point(484, 920)
        Me._Label3_50.Name = "_Label3_50"
        Me._Label3_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_50.Size = New System.Drawing.Size(101, 17)
        Me._Label3_50.TabIndex = 26
        Me._Label3_50.Text = "No. of Payments"
        '
        'pic
        '
        Me.pic.Cursor = System.Windows.Forms.Cursors.Default
        Me.pic.Location = New System.Drawing.Point(-2, 6)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(65, 65)
        Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic.TabIndex = 129
        Me.pic.TabStop = False
        '
        '_Label2_4
        '
        Me._Label2_4.BackColor = System.Drawing.Color.White
        Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
        Me._Label2_4.Location = New System.Drawing.Point(254, 78)
        Me._Label2_4.Name = "_Label2_4"
        Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_4.Size = New System.Drawing.Size(41, 17)
        Me._Label2_4.TabIndex = 25
        Me._Label2_4.Text = "Fax:"
        '
        'label1
        '
        Me.label1.BackColor = System.Drawing.Color.White
        Me.label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label1.Location = New System.Drawing.Point(70, 78)
        Me.label1.Name = "label1"
        Me.label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label1.Size = New System.Drawing.Size(49, 17)
        Me.label1.TabIndex = 24
        Me.label1.Text = "Phone:"
        '
        '_lblAgency_8
        '
        Me._lblAgency_8.BackColor = System.Drawing.Color.White
        Me._lblAgency_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_8, CType(8, Short))
        Me._lblAgency_8.Location = New System.Drawing.Point(310, 78)
        Me._lblAgency_8.Name = "_lblAgency_8"
        Me._lblAgency_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_8.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_8.TabIndex = 23
        '
        '_lblAgency_7
        '
        Me._lblAgency_7.BackColor = System.Drawing.Color.White
        Me._lblAgency_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_7, CType(7, Short))
        Me._lblAgency_7.Location = New System.Drawing.Point(502, 78)
        Me._lblAgency_7.Name = "_lblAgency_7"
        Me._lblAgency_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_7.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_7.TabIndex = 22
        Me._lblAgency_7.Text = "Ph2"
        Me._lblAgency_7.Visible = False
        '
        '_lblAgency_6
        '
        Me._lblAgency_6.BackColor = System.Drawing.Color.White
        Me._lblAgency_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_6, CType(6, Short))
        Me._lblAgency_6.Location = New System.Drawing.Point(126, 78)
        Me._lblAgency_6.Name = "_lblAgency_6"
        Me._lblAgency_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_6.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_6.TabIndex = 21
        '
        '_lblAgency_5
        '
        Me._lblAgency_5.BackColor = System.Drawing.Color.Transparent
        Me._lblAgency_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_5, CType(5, Short))
        Me._lblAgency_5.Location = New System.Drawing.Point(569, 22)
        Me._lblAgency_5.Name = "_lblAgency_5"
        Me._lblAgency_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_5.Size = New System.Drawing.Size(81, 17)
        Me._lblAgency_5.TabIndex = 20
        '
        '_lblAgency_4
        '
        Me._lblAgency_4.BackColor = System.Drawing.Color.Transparent
        Me._lblAgency_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_4, CType(4, Short))
        Me._lblAgency_4.Location = New System.Drawing.Point(529, 23)
        Me._lblAgency_4.Name = "_lblAgency_4"
        Me._lblAgency_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_4.Size = New System.Drawing.Size(33, 17)
        Me._lblAgency_4.TabIndex = 19
        '
        '_lblAgency_3
        '
        Me._lblAgency_3.BackColor = System.Drawing.Color.White
        Me._lblAgency_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_3, CType(3, Short))
        Me._lblAgency_3.Location = New System.Drawing.Point(70, 54)
        Me._lblAgency_3.Name = "_lblAgency_3"
        Me._lblAgency_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_3.Size = New System.Drawing.Size(73, 17)
        Me._lblAgency_3.TabIndex = 18
        '
        '_lblAgency_2
        '
        Me._lblAgency_2.BackColor = System.Drawing.Color.White
        Me._lblAgency_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_2, CType(2, Short))
        Me._lblAgency_2.Location = New System.Drawing.Point(366, 38)
        Me._lblAgency_2.Name = "_lblAgency_2"
        Me._lblAgency_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_2.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_2.TabIndex = 17
        Me._lblAgency_2.Text = "Line2"
        Me._lblAgency_2.Visible = False
        '
        '_lblAgency_0
        '
        Me._lblAgency_0.BackColor = System.Drawing.Color.White
        Me._lblAgency_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_0.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_0, CType(0, Short))
        Me._lblAgency_0.Location = New System.Drawing.Point(70, 6)
        Me._lblAgency_0.Name = "_lblAgency_0"
        Me._lblAgency_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_0.Size = New System.Drawing.Size(529, 33)
        Me._lblAgency_0.TabIndex = 16
        Me._lblAgency_0.Text = "Insurance Agency"
        '
        '_lblAgency_1
        '
        Me._lblAgency_1.BackColor = System.Drawing.Color.White
        Me._lblAgency_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_1, CType(1, Short))
        Me._lblAgency_1.Location = New System.Drawing.Point(70, 38)
        Me._lblAgency_1.Name = "_lblAgency_1"
        Me._lblAgency_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_1.Size = New System.Drawing.Size(321, 17)
        Me._lblAgency_1.TabIndex = 15
        '
        '_Label3_3
        '
        Me._Label3_3.AutoSize = True
        Me._Label3_3.BackColor = System.Drawing.Color.White
        Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
        Me._Label3_3.Location = New System.Drawing.Point(454, 115)
        Me._Label3_3.Name = "_Label3_3"
        Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_3.Size = New System.Drawing.Size(78, 16)
        Me._Label3_3.TabIndex = 14
        Me._Label3_3.Text = "Quote Date:"
        '
        '_Label3_4
        '
        Me._Label3_4.BackColor = System.Drawing.Color.White
        Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
        Me._Label3_4.Location = New System.Drawing.Point(37, 109)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_4.Size = New System.Drawing.Size(372, 25)
        Me._Label3_4.TabIndex = 13
        Me._Label3_4.Text = "Commercial Insurance Quote Sheet"
        '
        '_Label3_0
        '
        Me._Label3_0.AutoSize = True
        Me._Label3_0.BackColor = System.Drawing.Color.White
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        Me._Label3_0.Location = New System.Drawing.Point(38, 153)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(158, 16)
        Me._Label3_0.TabIndex = 12
        Me._Label3_0.Text = "Applicant's Information:"
        '
        '_Label3_1
        '
        Me._Label3_1.AutoSize = True
        Me._Label3_1.BackColor = System.Drawing.Color.White
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
        Me._Label3_1.Location = New System.Drawing.Point(454, 153)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(73, 16)
        Me._Label3_1.TabIndex = 11
        Me._Label3_1.Text = "Home Tel#:"
        '
        '_Label3_2
        '
        Me._Label3_2.AutoSize = True
        Me._Label3_2.BackColor = System.Drawing.Color.White
        Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
        Me._Label3_2.Location = New System.Drawing.Point(455, 181)
        Me._Label3_2.Name = "_Label3_2"
        Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_2.Size = New System.Drawing.Size(70, 16)
        Me._Label3_2.TabIndex = 10
        Me._Label3_2.Text = "Work Tel#:"
        '
        'MainMenu1
        '
        Me.MainMenu1.AllowMerge = False
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuExit})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(792, 24)
        Me.MainMenu1.TabIndex = 1
        '
        'mnuSaveAs
        '
        Me.mnuSaveAs.Name = "mnuSaveAs"
        Me.mnuSaveAs.Size = New System.Drawing.Size(59, 20)
        Me.mnuSaveAs.Text = "Save &As"
        '
        'mnuPrint
        '
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.Size = New System.Drawing.Size(44, 20)
        Me.mnuPrint.Text = "&Print"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(48, 20)
        Me.mnuExit.Text = "&Close"
        '
        'frmQComm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(792, 1002)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 41)
        Me.MinimizeBox = False
        Me.Name = "frmQComm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Commercial Quote Sheet"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class

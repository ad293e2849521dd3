Partial Class frmQHome
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQHome))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._Check_24 = New System.Windows.Forms.CheckBox()
        Me._Check_23 = New System.Windows.Forms.CheckBox()
        Me._Check_22 = New System.Windows.Forms.CheckBox()
        Me._Check_21 = New System.Windows.Forms.CheckBox()
        Me._Check_20 = New System.Windows.Forms.CheckBox()
        Me._Check_19 = New System.Windows.Forms.CheckBox()
        Me._Check_18 = New System.Windows.Forms.CheckBox()
        Me._Check_17 = New System.Windows.Forms.CheckBox()
        Me._Check_16 = New System.Windows.Forms.CheckBox()
        Me._Check_15 = New System.Windows.Forms.CheckBox()
        Me._Check_14 = New System.Windows.Forms.CheckBox()
        Me._Check_13 = New System.Windows.Forms.CheckBox()
        Me._Check_12 = New System.Windows.Forms.CheckBox()
        Me._Check_11 = New System.Windows.Forms.CheckBox()
        Me._Check_10 = New System.Windows.Forms.CheckBox()
        Me._Check_9 = New System.Windows.Forms.CheckBox()
        Me._Check_8 = New System.Windows.Forms.CheckBox()
        Me._Check_7 = New System.Windows.Forms.CheckBox()
        Me._Check_6 = New System.Windows.Forms.CheckBox()
        Me._Check_5 = New System.Windows.Forms.CheckBox()
        Me._Check_4 = New System.Windows.Forms.CheckBox()
        Me._Check_3 = New System.Windows.Forms.CheckBox()
        Me._Check_2 = New System.Windows.Forms.CheckBox()
        Me._Check_1 = New System.Windows.Forms.CheckBox()
        Me._Check_0 = New System.Windows.Forms.CheckBox()
        Me._TextBox_46 = New System.Windows.Forms.TextBox()
        Me.Frame = New System.Windows.Forms.Panel()
        Me.ctlLine = New System.Windows.Forms.Label()
        Me._TextBox_33 = New System.Windows.Forms.TextBox()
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
        Me._TextBox_48 = New System.Windows.Forms.TextBox()
        Me._TextBox_47 = New System.Windows.Forms.TextBox()
        Me._TextBox_45 = New System.Windows.Forms.TextBox()
        Me._TextBox_44 = New System.Windows.Forms.TextBox()
        Me._TextBox_43 = New System.Windows.Forms.TextBox()
        Me._TextBox_42 = New System.Windows.Forms.TextBox()
        Me._TextBox_41 = New System.Windows.Forms.TextBox()
        Me._TextBox_40 = New System.Windows.Forms.TextBox()
        Me._TextBox_39 = New System.Windows.Forms.TextBox()
        Me._TextBox_38 = New System.Windows.Forms.TextBox()
        Me._TextBox_37 = New System.Windows.Forms.TextBox()
        Me._TextBox_36 = New System.Windows.Forms.TextBox()
        Me._TextBox_35 = New System.Windows.Forms.TextBox()
        Me._TextBox_34 = New System.Windows.Forms.TextBox()
        Me.chkLogo = New System.Windows.Forms.CheckBox()
        Me._TextBox_0 = New System.Windows.Forms.TextBox()
        Me._TextBox_1 = New System.Windows.Forms.TextBox()
        Me._TextBox_2 = New System.Windows.Forms.TextBox()
        Me._TextBox_3 = New System.Windows.Forms.TextBox()
        Me._TextBox_4 = New System.Windows.Forms.TextBox()
        Me._TextBox_5 = New System.Windows.Forms.TextBox()
        Me._TextBox_6 = New System.Windows.Forms.TextBox()
        Me._TextBox_7 = New System.Windows.Forms.TextBox()
        Me._Label3_76 = New System.Windows.Forms.Label()
        Me._Label3_75 = New System.Windows.Forms.Label()
        Me._Label3_74 = New System.Windows.Forms.Label()
        Me._Label3_73 = New System.Windows.Forms.Label()
        Me._Label3_72 = New System.Windows.Forms.Label()
        Me._Label3_71 = New System.Windows.Forms.Label()
        Me._Label3_70 = New System.Windows.Forms.Label()
        Me._Label3_69 = New System.Windows.Forms.Label()
        Me._Label3_68 = New System.Windows.Forms.Label()
        Me._Label3_67 = New System.Windows.Forms.Label()
        Me._Label3_66 = New System.Windows.Forms.Label()
        Me._Label3_65 = New System.Windows.Forms.Label()
        Me._Label3_64 = New System.Windows.Forms.Label()
        Me._Label3_63 = New System.Windows.Forms.Label()
        Me._Label3_62 = New System.Windows.Forms.Label()
        Me._Label3_61 = New System.Windows.Forms.Label()
        Me._Label3_60 = New System.Windows.Forms.Label()
        Me._Label3_59 = New System.Windows.Forms.Label()
        Me._Label3_58 = New System.Windows.Forms.Label()
        Me._Label3_57 = New System.Windows.Forms.Label()
        Me._Label3_56 = New System.Windows.Forms.Label()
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
        Me._Label3_25 = New System.Windows.Forms.Label()
        Me._Label3_24 = New System.Windows.Forms.Label()
        Me._Label3_23 = New System.Windows.Forms.Label()
        Me._Label3_22 = New System.Windows.Forms.Label()
        Me._Label3_21 = New System.Windows.Forms.Label()
        Me._Label3_20 = New System.Windows.Forms.Label()
        Me._Label3_19 = New System.Windows.Forms.Label()
        Me._Label3_18 = New System.Windows.Forms.Label()
        Me._Label3_17 = New System.Windows.Forms.Label()
        Me._Label3_16 = New System.Windows.Forms.Label()
        Me._Label3_15 = New System.Windows.Forms.Label()
        Me._Label3_14 = New System.Windows.Forms.Label()
        Me._Label3_13 = New System.Windows.Forms.Label()
        Me._Label3_12 = New System.Windows.Forms.Label()
        Me._Label3_11 = New System.Windows.Forms.Label()
        Me._Label3_10 = New System.Windows.Forms.Label()
        Me._Label3_8 = New System.Windows.Forms.Label()
        Me._Label3_9 = New System.Windows.Forms.Label()
        Me._Label3_7 = New System.Windows.Forms.Label()
        Me._Label3_6 = New System.Windows.Forms.Label()
        Me._Label3_5 = New System.Windows.Forms.Label()
        Me._Label3_52 = New System.Windows.Forms.Label()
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
        Me.Shape1 = New System.Windows.Forms.Label()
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
        Me.Frame.SuspendLayout()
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
        '_Check_24
        '
        Me._Check_24.BackColor = System.Drawing.SystemColors.Window
        Me._Check_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_24, CType(24, Short))
        Me._Check_24.Location = New System.Drawing.Point(522, 692)
        Me._Check_24.Name = "_Check_24"
        Me._Check_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_24.Size = New System.Drawing.Size(61, 21)
        Me._Check_24.TabIndex = 61
        Me._Check_24.Text = "Other:"
        Me.ToolTip1.SetToolTip(Me._Check_24, "0")
        Me._Check_24.UseVisualStyleBackColor = False
        '
        '_Check_23
        '
        Me._Check_23.BackColor = System.Drawing.SystemColors.Window
        Me._Check_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_23, CType(23, Short))
        Me._Check_23.Location = New System.Drawing.Point(435, 692)
        Me._Check_23.Name = "_Check_23"
        Me._Check_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_23.Size = New System.Drawing.Size(67, 21)
        Me._Check_23.TabIndex = 60
        Me._Check_23.Text = "TDP2"
        Me.ToolTip1.SetToolTip(Me._Check_23, "0")
        Me._Check_23.UseVisualStyleBackColor = False
        '
        '_Check_22
        '
        Me._Check_22.BackColor = System.Drawing.SystemColors.Window
        Me._Check_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_22, CType(22, Short))
        Me._Check_22.Location = New System.Drawing.Point(355, 692)
        Me._Check_22.Name = "_Check_22"
        Me._Check_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_22.Size = New System.Drawing.Size(60, 21)
        Me._Check_22.TabIndex = 59
        Me._Check_22.Text = "TDP1"
        Me.ToolTip1.SetToolTip(Me._Check_22, "0")
        Me._Check_22.UseVisualStyleBackColor = False
        '
        '_Check_21
        '
        Me._Check_21.BackColor = System.Drawing.SystemColors.Window
        Me._Check_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_21, CType(21, Short))
        Me._Check_21.Location = New System.Drawing.Point(274, 692)
        Me._Check_21.Name = "_Check_21"
        Me._Check_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_21.Size = New System.Drawing.Size(61, 21)
        Me._Check_21.TabIndex = 58
        Me._Check_21.Text = "HO-A"
        Me.ToolTip1.SetToolTip(Me._Check_21, "0")
        Me._Check_21.UseVisualStyleBackColor = False
        '
        '_Check_20
        '
        Me._Check_20.BackColor = System.Drawing.SystemColors.Window
        Me._Check_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_20, CType(20, Short))
        Me._Check_20.Location = New System.Drawing.Point(194, 692)
        Me._Check_20.Name = "_Check_20"
        Me._Check_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_20.Size = New System.Drawing.Size(60, 21)
        Me._Check_20.TabIndex = 57
        Me._Check_20.Text = "HO-B"
        Me.ToolTip1.SetToolTip(Me._Check_20, "0")
        Me._Check_20.UseVisualStyleBackColor = False
        '
        '_Check_19
        '
        Me._Check_19.BackColor = System.Drawing.Color.White
        Me._Check_19.Checked = True
        Me._Check_19.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Check_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_19, CType(19, Short))
        Me._Check_19.Location = New System.Drawing.Point(312, 657)
        Me._Check_19.Name = "_Check_19"
        Me._Check_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_19.Size = New System.Drawing.Size(43, 21)
        Me._Check_19.TabIndex = 55
        Me._Check_19.Text = "No"
        Me.ToolTip1.SetToolTip(Me._Check_19, "0")
        Me._Check_19.UseVisualStyleBackColor = False
        '
        '_Check_18
        '
        Me._Check_18.BackColor = System.Drawing.Color.White
        Me._Check_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_18, CType(18, Short))
        Me._Check_18.Location = New System.Drawing.Point(254, 657)
        Me._Check_18.Name = "_Check_18"
        Me._Check_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_18.Size = New System.Drawing.Size(47, 21)
        Me._Check_18.TabIndex = 54
        Me._Check_18.Text = "Yes"
        Me.ToolTip1.SetToolTip(Me._Check_18, "0")
        Me._Check_18.UseVisualStyleBackColor = False
        '
        '_Check_17
        '
        Me._Check_17.BackColor = System.Drawing.Color.White
        Me._Check_17.Checked = True
        Me._Check_17.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Check_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_17, CType(17, Short))
        Me._Check_17.Location = New System.Drawing.Point(312, 632)
        Me._Check_17.Name = "_Check_17"
        Me._Check_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_17.Size = New System.Drawing.Size(41, 21)
        Me._Check_17.TabIndex = 52
        Me._Check_17.Text = "No"
        Me.ToolTip1.SetToolTip(Me._Check_17, "0")
        Me._Check_17.UseVisualStyleBackColor = False
        '
        '_Check_16
        '
        Me._Check_16.BackColor = System.Drawing.Color.White
        Me._Check_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_16, CType(16, Short))
        Me._Check_16.Location = New System.Drawing.Point(254, 632)
        Me._Check_16.Name = "_Check_16"
        Me._Check_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_16.Size = New System.Drawing.Size(47, 21)
        Me._Check_16.TabIndex = 51
        Me._Check_16.Text = "Yes"
        Me.ToolTip1.SetToolTip(Me._Check_16, "0")
        Me._Check_16.UseVisualStyleBackColor = False
        '
        '_Check_15
        '
        Me._Check_15.BackColor = System.Drawing.Color.White
        Me._Check_15.Checked = True
        Me._Check_15.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Check_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_15, CType(15, Short))
        Me._Check_15.Location = New System.Drawing.Point(312, 607)
        Me._Check_15.Name = "_Check_15"
        Me._Check_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_15.Size = New System.Drawing.Size(44, 21)
        Me._Check_15.TabIndex = 49
        Me._Check_15.Text = "No"
        Me.ToolTip1.SetToolTip(Me._Check_15, "0")
        Me._Check_15.UseVisualStyleBackColor = False
        '
        '_Check_14
        '
        Me._Check_14.BackColor = System.Drawing.Color.White
        Me._Check_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_14, CType(14, Short))
        Me._Check_14.Location = New System.Drawing.Point(254, 607)
        Me._Check_14.Name = "_Check_14"
        Me._Check_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_14.Size = New System.Drawing.Size(47, 21)
        Me._Check_14.TabIndex = 48
        Me._Check_14.Text = "Yes"
        Me.ToolTip1.SetToolTip(Me._Check_14, "0")
        Me._Check_14.UseVisualStyleBackColor = False
        '
        '_Check_13
        '
        Me._Check_13.BackColor = System.Drawing.Color.White
        Me._Check_13.Checked = True
        Me._Check_13.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Check_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_13, CType(13, Short))
        Me._Check_13.Location = New System.Drawing.Point(312, 582)
        Me._Check_13.Name = "_Check_13"
        Me._Check_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_13.Size = New System.Drawing.Size(49, 21)
        Me._Check_13.TabIndex = 46
        Me._Check_13.Text = "No"
        Me.ToolTip1.SetToolTip(Me._Check_13, "0")
        Me._Check_13.UseVisualStyleBackColor = False
        '
        '_Check_12
        '
        Me._Check_12.BackColor = System.Drawing.Color.White
        Me._Check_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_12, CType(12, Short))
        Me._Check_12.Location = New System.Drawing.Point(254, 582)
        Me._Check_12.Name = "_Check_12"
        Me._Check_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_12.Size = New System.Drawing.Size(48, 21)
        Me._Check_12.TabIndex = 45
        Me._Check_12.Text = "Yes"
        Me.ToolTip1.SetToolTip(Me._Check_12, "0")
        Me._Check_12.UseVisualStyleBackColor = False
        '
        '_Check_11
        '
        Me._Check_11.BackColor = System.Drawing.Color.White
        Me._Check_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_11, CType(11, Short))
        Me._Check_11.Location = New System.Drawing.Point(529, 408)
        Me._Check_11.Name = "_Check_11"
        Me._Check_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_11.Size = New System.Drawing.Size(62, 21)
        Me._Check_11.TabIndex = 31
        Me._Check_11.Text = "Other:"
        Me.ToolTip1.SetToolTip(Me._Check_11, "0")
        Me._Check_11.UseVisualStyleBackColor = False
        '
        '_Check_10
        '
        Me._Check_10.BackColor = System.Drawing.Color.White
        Me._Check_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_10, CType(10, Short))
        Me._Check_10.Location = New System.Drawing.Point(445, 408)
        Me._Check_10.Name = "_Check_10"
        Me._Check_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_10.Size = New System.Drawing.Size(71, 21)
        Me._Check_10.TabIndex = 30
        Me._Check_10.Text = "Stucco"
        Me.ToolTip1.SetToolTip(Me._Check_10, "0")
        Me._Check_10.UseVisualStyleBackColor = False
        '
        '_Check_9
        '
        Me._Check_9.BackColor = System.Drawing.Color.White
        Me._Check_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_9, CType(9, Short))
        Me._Check_9.Location = New System.Drawing.Point(366, 408)
        Me._Check_9.Name = "_Check_9"
        Me._Check_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_9.Size = New System.Drawing.Size(66, 21)
        Me._Check_9.TabIndex = 29
        Me._Check_9.Text = "Brick"
        Me.ToolTip1.SetToolTip(Me._Check_9, "0")
        Me._Check_9.UseVisualStyleBackColor = False
        '
        '_Check_8
        '
        Me._Check_8.BackColor = System.Drawing.Color.White
        Me._Check_8.Checked = True
        Me._Check_8.CheckState = System.Windows.Forms.CheckState.Checked
        Me._Check_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_8, CType(8, Short))
        Me._Check_8.Location = New System.Drawing.Point(236, 408)
        Me._Check_8.Name = "_Check_8"
        Me._Check_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_8.Size = New System.Drawing.Size(117, 21)
        Me._Check_8.TabIndex = 28
        Me._Check_8.Text = "Brick Veneer"
        Me.ToolTip1.SetToolTip(Me._Check_8, "0")
        Me._Check_8.UseVisualStyleBackColor = False
        '
        '_Check_7
        '
        Me._Check_7.BackColor = System.Drawing.Color.White
        Me._Check_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_7, CType(7, Short))
        Me._Check_7.Location = New System.Drawing.Point(147, 408)
        Me._Check_7.Name = "_Check_7"
        Me._Check_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_7.Size = New System.Drawing.Size(76, 21)
        Me._Check_7.TabIndex = 27
        Me._Check_7.Text = "Frame"
        Me.ToolTip1.SetToolTip(Me._Check_7, "0")
        Me._Check_7.UseVisualStyleBackColor = False
        '
        '_Check_6
        '
        Me._Check_6.BackColor = System.Drawing.Color.White
        Me._Check_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_6, CType(6, Short))
        Me._Check_6.Location = New System.Drawing.Point(211, 378)
        Me._Check_6.Name = "_Check_6"
        Me._Check_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_6.Size = New System.Drawing.Size(150, 21)
        Me._Check_6.TabIndex = 24
        Me._Check_6.Text = "Outside City Limits"
        Me.ToolTip1.SetToolTip(Me._Check_6, "0")
        Me._Check_6.UseVisualStyleBackColor = False
        '
        '_Check_5
        '
        Me._Check_5.BackColor = System.Drawing.Color.White
        Me._Check_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_5, CType(5, Short))
        Me._Check_5.Location = New System.Drawing.Point(51, 378)
        Me._Check_5.Name = "_Check_5"
        Me._Check_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_5.Size = New System.Drawing.Size(150, 21)
        Me._Check_5.TabIndex = 23
        Me._Check_5.Text = "Inside City Limits"
        Me.ToolTip1.SetToolTip(Me._Check_5, "0")
        Me._Check_5.UseVisualStyleBackColor = False
        '
        '_Check_4
        '
        Me._Check_4.BackColor = System.Drawing.SystemColors.Window
        Me._Check_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_4, CType(4, Short))
        Me._Check_4.Location = New System.Drawing.Point(605, 316)
        Me._Check_4.Name = "_Check_4"
        Me._Check_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_4.Size = New System.Drawing.Size(72, 21)
        Me._Check_4.TabIndex = 15
        Me._Check_4.Text = "Vacant"
        Me.ToolTip1.SetToolTip(Me._Check_4, "0")
        Me._Check_4.UseVisualStyleBackColor = False
        '
        '_Check_3
        '
        Me._Check_3.BackColor = System.Drawing.SystemColors.Window
        Me._Check_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_3, CType(3, Short))
        Me._Check_3.Location = New System.Drawing.Point(485, 316)
        Me._Check_3.Name = "_Check_3"
        Me._Check_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_3.Size = New System.Drawing.Size(69, 21)
        Me._Check_3.TabIndex = 14
        Me._Check_3.Text = "Tenant"
        Me.ToolTip1.SetToolTip(Me._Check_3, "0")
        Me._Check_3.UseVisualStyleBackColor = False
        '
        '_Check_2
        '
        Me._Check_2.BackColor = System.Drawing.SystemColors.Window
        Me._Check_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_2, CType(2, Short))
        Me._Check_2.Location = New System.Drawing.Point(287, 316)
        Me._Check_2.Name = "_Check_2"
        Me._Check_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_2.Size = New System.Drawing.Size(160, 21)
        Me._Check_2.TabIndex = 13
        Me._Check_2.Text = "Owner - New Purchase"
        Me.ToolTip1.SetToolTip(Me._Check_2, "0")
        Me._Check_2.UseVisualStyleBackColor = False
        '
        '_Check_1
        '
        Me._Check_1.BackColor = System.Drawing.SystemColors.Window
        Me._Check_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_1, CType(1, Short))
        Me._Check_1.Location = New System.Drawing.Point(132, 315)
        Me._Check_1.Name = "_Check_1"
        Me._Check_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_1.Size = New System.Drawing.Size(114, 23)
        Me._Check_1.TabIndex = 12
        Me._Check_1.Text = "Primary Owner"
        Me.ToolTip1.SetToolTip(Me._Check_1, "0")
        Me._Check_1.UseVisualStyleBackColor = False
        '
        '_Check_0
        '
        Me._Check_0.BackColor = System.Drawing.SystemColors.Window
        Me._Check_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_0.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Check.SetIndex(Me._Check_0, CType(0, Short))
        Me._Check_0.Location = New System.Drawing.Point(4, 8)
        Me._Check_0.Name = "_Check_0"
        Me._Check_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_0.Size = New System.Drawing.Size(34, 21)
        Me._Check_0.TabIndex = 112
        Me.ToolTip1.SetToolTip(Me._Check_0, "0")
        Me._Check_0.UseVisualStyleBackColor = False
        Me._Check_0.Visible = False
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
        Me._TextBox_46.Location = New System.Drawing.Point(623, 941)
        Me._TextBox_46.MaxLength = 0
        Me._TextBox_46.Name = "_TextBox_46"
        Me._TextBox_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_46.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_46.TabIndex = 75
        '
        'Frame
        '
        Me.Frame.AutoScroll = True
        Me.Frame.BackColor = System.Drawing.Color.White
        Me.Frame.Controls.Add(Me.ctlLine)
        Me.Frame.Controls.Add(Me._TextBox_33)
        Me.Frame.Controls.Add(Me._Check_24)
        Me.Frame.Controls.Add(Me._Check_23)
        Me.Frame.Controls.Add(Me._Check_22)
        Me.Frame.Controls.Add(Me._Check_21)
        Me.Frame.Controls.Add(Me._Check_20)
        Me.Frame.Controls.Add(Me._TextBox_32)
        Me.Frame.Controls.Add(Me._Check_19)
        Me.Frame.Controls.Add(Me._Check_18)
        Me.Frame.Controls.Add(Me._TextBox_31)
        Me.Frame.Controls.Add(Me._Check_17)
        Me.Frame.Controls.Add(Me._Check_16)
        Me.Frame.Controls.Add(Me._TextBox_30)
        Me.Frame.Controls.Add(Me._Check_15)
        Me.Frame.Controls.Add(Me._Check_14)
        Me.Frame.Controls.Add(Me._TextBox_29)
        Me.Frame.Controls.Add(Me._Check_13)
        Me.Frame.Controls.Add(Me._Check_12)
        Me.Frame.Controls.Add(Me._TextBox_28)
        Me.Frame.Controls.Add(Me._TextBox_27)
        Me.Frame.Controls.Add(Me._TextBox_26)
        Me.Frame.Controls.Add(Me._TextBox_25)
        Me.Frame.Controls.Add(Me._TextBox_24)
        Me.Frame.Controls.Add(Me._TextBox_23)
        Me.Frame.Controls.Add(Me._TextBox_22)
        Me.Frame.Controls.Add(Me._TextBox_21)
        Me.Frame.Controls.Add(Me._TextBox_20)
        Me.Frame.Controls.Add(Me._TextBox_19)
        Me.Frame.Controls.Add(Me._TextBox_18)
        Me.Frame.Controls.Add(Me._TextBox_17)
        Me.Frame.Controls.Add(Me._TextBox_16)
        Me.Frame.Controls.Add(Me._Check_11)
        Me.Frame.Controls.Add(Me._Check_10)
        Me.Frame.Controls.Add(Me._Check_9)
        Me.Frame.Controls.Add(Me._Check_8)
        Me.Frame.Controls.Add(Me._Check_7)
        Me.Frame.Controls.Add(Me._TextBox_15)
        Me.Frame.Controls.Add(Me._TextBox_14)
        Me.Frame.Controls.Add(Me._Check_6)
        Me.Frame.Controls.Add(Me._Check_5)
        Me.Frame.Controls.Add(Me._TextBox_13)
        Me.Frame.Controls.Add(Me._TextBox_12)
        Me.Frame.Controls.Add(Me._TextBox_11)
        Me.Frame.Controls.Add(Me._Check_4)
        Me.Frame.Controls.Add(Me._Check_3)
        Me.Frame.Controls.Add(Me._Check_2)
        Me.Frame.Controls.Add(Me._Check_1)
        Me.Frame.Controls.Add(Me._TextBox_10)
        Me.Frame.Controls.Add(Me._TextBox_9)
        Me.Frame.Controls.Add(Me._TextBox_8)
        Me.Frame.Controls.Add(Me._Check_0)
        Me.Frame.Controls.Add(Me._TextBox_48)
        Me.Frame.Controls.Add(Me._TextBox_47)
        Me.Frame.Controls.Add(Me._TextBox_45)
        Me.Frame.Controls.Add(Me._TextBox_44)
        Me.Frame.Controls.Add(Me._TextBox_43)
        Me.Frame.Controls.Add(Me._TextBox_42)
        Me.Frame.Controls.Add(Me._TextBox_41)
        Me.Frame.Controls.Add(Me._TextBox_40)
        Me.Frame.Controls.Add(Me._TextBox_39)
        Me.Frame.Controls.Add(Me._TextBox_38)
        Me.Frame.Controls.Add(Me._TextBox_37)
        Me.Frame.Controls.Add(Me._TextBox_36)
        Me.Frame.Controls.Add(Me._TextBox_35)
        Me.Frame.Controls.Add(Me._TextBox_34)
        Me.Frame.Controls.Add(Me._TextBox_46)
        Me.Frame.Controls.Add(Me.chkLogo)
        Me.Frame.Controls.Add(Me._TextBox_0)
        Me.Frame.Controls.Add(Me._TextBox_1)
        Me.Frame.Controls.Add(Me._TextBox_2)
        Me.Frame.Controls.Add(Me._TextBox_3)
        Me.Frame.Controls.Add(Me._TextBox_4)
        Me.Frame.Controls.Add(Me._TextBox_5)
        Me.Frame.Controls.Add(Me._TextBox_6)
        Me.Frame.Controls.Add(Me._TextBox_7)
        Me.Frame.Controls.Add(Me._Label3_76)
        Me.Frame.Controls.Add(Me._Label3_75)
        Me.Frame.Controls.Add(Me._Label3_74)
        Me.Frame.Controls.Add(Me._Label3_73)
        Me.Frame.Controls.Add(Me._Label3_72)
        Me.Frame.Controls.Add(Me._Label3_71)
        Me.Frame.Controls.Add(Me._Label3_70)
        Me.Frame.Controls.Add(Me._Label3_69)
        Me.Frame.Controls.Add(Me._Label3_68)
        Me.Frame.Controls.Add(Me._Label3_67)
        Me.Frame.Controls.Add(Me._Label3_66)
        Me.Frame.Controls.Add(Me._Label3_65)
        Me.Frame.Controls.Add(Me._Label3_64)
        Me.Frame.Controls.Add(Me._Label3_63)
        Me.Frame.Controls.Add(Me._Label3_62)
        Me.Frame.Controls.Add(Me._Label3_61)
        Me.Frame.Controls.Add(Me._Label3_60)
        Me.Frame.Controls.Add(Me._Label3_59)
        Me.Frame.Controls.Add(Me._Label3_58)
        Me.Frame.Controls.Add(Me._Label3_57)
        Me.Frame.Controls.Add(Me._Label3_56)
        Me.Frame.Controls.Add(Me._Label3_55)
        Me.Frame.Controls.Add(Me._Label3_54)
        Me.Frame.Controls.Add(Me._Label3_53)
        Me.Frame.Controls.Add(Me._Label3_36)
        Me.Frame.Controls.Add(Me._Label3_35)
        Me.Frame.Controls.Add(Me._Label3_34)
        Me.Frame.Controls.Add(Me._Label3_33)
        Me.Frame.Controls.Add(Me._Label3_32)
        Me.Frame.Controls.Add(Me._Label3_31)
        Me.Frame.Controls.Add(Me._Label3_30)
        Me.Frame.Controls.Add(Me._Label3_29)
        Me.Frame.Controls.Add(Me._Label3_28)
        Me.Frame.Controls.Add(Me._Label3_27)
        Me.Frame.Controls.Add(Me._Label3_26)
        Me.Frame.Controls.Add(Me._Label3_25)
        Me.Frame.Controls.Add(Me._Label3_24)
        Me.Frame.Controls.Add(Me._Label3_23)
        Me.Frame.Controls.Add(Me._Label3_22)
        Me.Frame.Controls.Add(Me._Label3_21)
        Me.Frame.Controls.Add(Me._Label3_20)
        Me.Frame.Controls.Add(Me._Label3_19)
        Me.Frame.Controls.Add(Me._Label3_18)
        Me.Frame.Controls.Add(Me._Label3_17)
        Me.Frame.Controls.Add(Me._Label3_16)
        Me.Frame.Controls.Add(Me._Label3_15)
        Me.Frame.Controls.Add(Me._Label3_14)
        Me.Frame.Controls.Add(Me._Label3_13)
        Me.Frame.Controls.Add(Me._Label3_12)
        Me.Frame.Controls.Add(Me._Label3_11)
        Me.Frame.Controls.Add(Me._Label3_10)
        Me.Frame.Controls.Add(Me._Label3_8)
        Me.Frame.Controls.Add(Me._Label3_9)
        Me.Frame.Controls.Add(Me._Label3_7)
        Me.Frame.Controls.Add(Me._Label3_6)
        Me.Frame.Controls.Add(Me._Label3_5)
        Me.Frame.Controls.Add(Me._Label3_52)
        Me.Frame.Controls.Add(Me._lblText_0)
        Me.Frame.Controls.Add(Me._Label3_51)
        Me.Frame.Controls.Add(Me._Label3_49)
        Me.Frame.Controls.Add(Me._Label3_48)
        Me.Frame.Controls.Add(Me._Label3_47)
        Me.Frame.Controls.Add(Me._Label3_46)
        Me.Frame.Controls.Add(Me._Label3_45)
        Me.Frame.Controls.Add(Me._Label3_44)
        Me.Frame.Controls.Add(Me._Label3_43)
        Me.Frame.Controls.Add(Me._Label3_42)
        Me.Frame.Controls.Add(Me._Label3_41)
        Me.Frame.Controls.Add(Me._Label3_40)
        Me.Frame.Controls.Add(Me._Label3_39)
        Me.Frame.Controls.Add(Me._Label3_38)
        Me.Frame.Controls.Add(Me._Label3_37)
        Me.Frame.Controls.Add(Me._Label3_50)
        Me.Frame.Controls.Add(Me.pic)
        Me.Frame.Controls.Add(Me._Label2_4)
        Me.Frame.Controls.Add(Me.label1)
        Me.Frame.Controls.Add(Me._lblAgency_8)
        Me.Frame.Controls.Add(Me._lblAgency_7)
        Me.Frame.Controls.Add(Me._lblAgency_6)
        Me.Frame.Controls.Add(Me._lblAgency_5)
        Me.Frame.Controls.Add(Me._lblAgency_4)
        Me.Frame.Controls.Add(Me._lblAgency_3)
        Me.Frame.Controls.Add(Me._lblAgency_2)
        Me.Frame.Controls.Add(Me._lblAgency_0)
        Me.Frame.Controls.Add(Me._lblAgency_1)
        Me.Frame.Controls.Add(Me._Label3_3)
        Me.Frame.Controls.Add(Me._Label3_4)
        Me.Frame.Controls.Add(Me._Label3_0)
        Me.Frame.Controls.Add(Me._Label3_1)
        Me.Frame.Controls.Add(Me._Label3_2)
        Me.Frame.Controls.Add(Me.Shape1)
        Me.Frame.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Frame.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame.Location = New System.Drawing.Point(0, 24)
        Me.Frame.Name = "Frame"
        Me.Frame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame.Size = New System.Drawing.Size(792, 978)
        Me.Frame.TabIndex = 77
        '
        'ctlLine
        '
        Me.ctlLine.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.Location = New System.Drawing.Point(40, 105)
        Me.ctlLine.Name = "ctlLine"
        Me.ctlLine.Size = New System.Drawing.Size(680, 1)
        Me.ctlLine.TabIndex = 520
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
        Me._TextBox_33.Location = New System.Drawing.Point(586, 692)
        Me._TextBox_33.MaxLength = 0
        Me._TextBox_33.Name = "_TextBox_33"
        Me._TextBox_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_33.Size = New System.Drawing.Size(123, 20)
        Me._TextBox_33.TabIndex = 62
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
        Me._TextBox_32.Location = New System.Drawing.Point(448, 657)
        Me._TextBox_32.MaxLength = 0
        Me._TextBox_32.Name = "_TextBox_32"
        Me._TextBox_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_32.Size = New System.Drawing.Size(266, 20)
        Me._TextBox_32.TabIndex = 56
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
        Me._TextBox_31.Location = New System.Drawing.Point(448, 632)
        Me._TextBox_31.MaxLength = 0
        Me._TextBox_31.Name = "_TextBox_31"
        Me._TextBox_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_31.Size = New System.Drawing.Size(266, 20)
        Me._TextBox_31.TabIndex = 53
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
        Me._TextBox_30.Location = New System.Drawing.Point(448, 607)
        Me._TextBox_30.MaxLength = 0
        Me._TextBox_30.Name = "_TextBox_30"
        Me._TextBox_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_30.Size = New System.Drawing.Size(266, 20)
        Me._TextBox_30.TabIndex = 50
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
        Me._TextBox_29.Location = New System.Drawing.Point(448, 582)
        Me._TextBox_29.MaxLength = 0
        Me._TextBox_29.Name = "_TextBox_29"
        Me._TextBox_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_29.Size = New System.Drawing.Size(266, 20)
        Me._TextBox_29.TabIndex = 47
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
        Me._TextBox_28.Location = New System.Drawing.Point(51, 553)
        Me._TextBox_28.MaxLength = 0
        Me._TextBox_28.Name = "_TextBox_28"
        Me._TextBox_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_28.Size = New System.Drawing.Size(663, 20)
        Me._TextBox_28.TabIndex = 44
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
        Me._TextBox_27.Location = New System.Drawing.Point(194, 527)
        Me._TextBox_27.MaxLength = 0
        Me._TextBox_27.Name = "_TextBox_27"
        Me._TextBox_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_27.Size = New System.Drawing.Size(520, 20)
        Me._TextBox_27.TabIndex = 43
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
        Me._TextBox_26.Location = New System.Drawing.Point(623, 502)
        Me._TextBox_26.MaxLength = 10
        Me._TextBox_26.Name = "_TextBox_26"
        Me._TextBox_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_26.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_26.TabIndex = 42
        Me._TextBox_26.Tag = "Expiration Date"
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
        Me._TextBox_25.Location = New System.Drawing.Point(254, 502)
        Me._TextBox_25.MaxLength = 0
        Me._TextBox_25.Name = "_TextBox_25"
        Me._TextBox_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_25.Size = New System.Drawing.Size(257, 20)
        Me._TextBox_25.TabIndex = 41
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
        Me._TextBox_24.Location = New System.Drawing.Point(641, 466)
        Me._TextBox_24.MaxLength = 0
        Me._TextBox_24.Name = "_TextBox_24"
        Me._TextBox_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_24.Size = New System.Drawing.Size(73, 20)
        Me._TextBox_24.TabIndex = 40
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
        Me._TextBox_23.Location = New System.Drawing.Point(520, 466)
        Me._TextBox_23.MaxLength = 0
        Me._TextBox_23.Name = "_TextBox_23"
        Me._TextBox_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_23.Size = New System.Drawing.Size(73, 20)
        Me._TextBox_23.TabIndex = 39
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
        Me._TextBox_22.Location = New System.Drawing.Point(365, 466)
        Me._TextBox_22.MaxLength = 0
        Me._TextBox_22.Name = "_TextBox_22"
        Me._TextBox_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_22.Size = New System.Drawing.Size(73, 20)
        Me._TextBox_22.TabIndex = 38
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
        Me._TextBox_21.Location = New System.Drawing.Point(215, 466)
        Me._TextBox_21.MaxLength = 0
        Me._TextBox_21.Name = "_TextBox_21"
        Me._TextBox_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_21.Size = New System.Drawing.Size(73, 20)
        Me._TextBox_21.TabIndex = 37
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
        Me._TextBox_20.Location = New System.Drawing.Point(556, 437)
        Me._TextBox_20.MaxLength = 0
        Me._TextBox_20.Name = "_TextBox_20"
        Me._TextBox_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_20.Size = New System.Drawing.Size(158, 20)
        Me._TextBox_20.TabIndex = 36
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
        Me._TextBox_19.Location = New System.Drawing.Point(439, 437)
        Me._TextBox_19.MaxLength = 0
        Me._TextBox_19.Name = "_TextBox_19"
        Me._TextBox_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_19.Size = New System.Drawing.Size(43, 20)
        Me._TextBox_19.TabIndex = 35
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
        Me._TextBox_18.Location = New System.Drawing.Point(278, 437)
        Me._TextBox_18.MaxLength = 0
        Me._TextBox_18.Name = "_TextBox_18"
        Me._TextBox_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_18.Size = New System.Drawing.Size(45, 20)
        Me._TextBox_18.TabIndex = 34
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
        Me._TextBox_17.Location = New System.Drawing.Point(129, 437)
        Me._TextBox_17.MaxLength = 0
        Me._TextBox_17.Name = "_TextBox_17"
        Me._TextBox_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_17.Size = New System.Drawing.Size(73, 20)
        Me._TextBox_17.TabIndex = 33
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
        Me._TextBox_16.Location = New System.Drawing.Point(591, 408)
        Me._TextBox_16.MaxLength = 0
        Me._TextBox_16.Name = "_TextBox_16"
        Me._TextBox_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_16.Size = New System.Drawing.Size(123, 20)
        Me._TextBox_16.TabIndex = 32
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
        Me._TextBox_15.Location = New System.Drawing.Point(623, 378)
        Me._TextBox_15.MaxLength = 0
        Me._TextBox_15.Name = "_TextBox_15"
        Me._TextBox_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_15.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_15.TabIndex = 26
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
        Me._TextBox_14.Location = New System.Drawing.Point(443, 378)
        Me._TextBox_14.MaxLength = 4
        Me._TextBox_14.Name = "_TextBox_14"
        Me._TextBox_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_14.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_14.TabIndex = 25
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
        Me._TextBox_13.Location = New System.Drawing.Point(623, 348)
        Me._TextBox_13.MaxLength = 10
        Me._TextBox_13.Name = "_TextBox_13"
        Me._TextBox_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_13.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_13.TabIndex = 22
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
        Me._TextBox_12.Location = New System.Drawing.Point(378, 348)
        Me._TextBox_12.MaxLength = 0
        Me._TextBox_12.Name = "_TextBox_12"
        Me._TextBox_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_12.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_12.TabIndex = 21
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
        Me._TextBox_11.Location = New System.Drawing.Point(148, 348)
        Me._TextBox_11.MaxLength = 10
        Me._TextBox_11.Name = "_TextBox_11"
        Me._TextBox_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_11.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_11.TabIndex = 20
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
        Me._TextBox_10.Location = New System.Drawing.Point(547, 264)
        Me._TextBox_10.MaxLength = 0
        Me._TextBox_10.Name = "_TextBox_10"
        Me._TextBox_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_10.Size = New System.Drawing.Size(167, 20)
        Me._TextBox_10.TabIndex = 11
        Me._TextBox_10.Tag = "Date of Birth"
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
        Me._TextBox_9.Location = New System.Drawing.Point(547, 237)
        Me._TextBox_9.MaxLength = 11
        Me._TextBox_9.Name = "_TextBox_9"
        Me._TextBox_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_9.Size = New System.Drawing.Size(167, 20)
        Me._TextBox_9.TabIndex = 10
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
        Me._TextBox_8.Location = New System.Drawing.Point(119, 250)
        Me._TextBox_8.MaxLength = 0
        Me._TextBox_8.Name = "_TextBox_8"
        Me._TextBox_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_8.Size = New System.Drawing.Size(210, 20)
        Me._TextBox_8.TabIndex = 7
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
        Me._TextBox_48.Location = New System.Drawing.Point(543, 139)
        Me._TextBox_48.MaxLength = 0
        Me._TextBox_48.Name = "_TextBox_48"
        Me._TextBox_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_48.Size = New System.Drawing.Size(171, 20)
        Me._TextBox_48.TabIndex = 1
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
        Me._TextBox_47.Location = New System.Drawing.Point(36, 903)
        Me._TextBox_47.MaxLength = 0
        Me._TextBox_47.Multiline = True
        Me._TextBox_47.Name = "_TextBox_47"
        Me._TextBox_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_47.Size = New System.Drawing.Size(285, 65)
        Me._TextBox_47.TabIndex = 76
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
        Me._TextBox_45.Location = New System.Drawing.Point(623, 916)
        Me._TextBox_45.MaxLength = 0
        Me._TextBox_45.Name = "_TextBox_45"
        Me._TextBox_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_45.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_45.TabIndex = 74
        Me._TextBox_45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me._TextBox_44.Location = New System.Drawing.Point(623, 891)
        Me._TextBox_44.MaxLength = 0
        Me._TextBox_44.Name = "_TextBox_44"
        Me._TextBox_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_44.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_44.TabIndex = 73
        Me._TextBox_44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me._TextBox_43.Location = New System.Drawing.Point(623, 847)
        Me._TextBox_43.MaxLength = 0
        Me._TextBox_43.Name = "_TextBox_43"
        Me._TextBox_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_43.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_43.TabIndex = 72
        Me._TextBox_43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me._TextBox_42.Location = New System.Drawing.Point(623, 822)
        Me._TextBox_42.MaxLength = 0
        Me._TextBox_42.Name = "_TextBox_42"
        Me._TextBox_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_42.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_42.TabIndex = 71
        Me._TextBox_42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me._TextBox_41.Location = New System.Drawing.Point(623, 797)
        Me._TextBox_41.MaxLength = 0
        Me._TextBox_41.Name = "_TextBox_41"
        Me._TextBox_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_41.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_41.TabIndex = 70
        Me._TextBox_41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me._TextBox_40.Location = New System.Drawing.Point(623, 772)
        Me._TextBox_40.MaxLength = 0
        Me._TextBox_40.Name = "_TextBox_40"
        Me._TextBox_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_40.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_40.TabIndex = 69
        Me._TextBox_40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me._TextBox_39.Location = New System.Drawing.Point(623, 747)
        Me._TextBox_39.MaxLength = 0
        Me._TextBox_39.Name = "_TextBox_39"
        Me._TextBox_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_39.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_39.TabIndex = 68
        Me._TextBox_39.Text = "12 Months"
        Me._TextBox_39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me._TextBox_38.Location = New System.Drawing.Point(217, 846)
        Me._TextBox_38.MaxLength = 0
        Me._TextBox_38.Name = "_TextBox_38"
        Me._TextBox_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_38.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_38.TabIndex = 67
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
        Me._TextBox_37.Location = New System.Drawing.Point(217, 821)
        Me._TextBox_37.MaxLength = 0
        Me._TextBox_37.Name = "_TextBox_37"
        Me._TextBox_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_37.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_37.TabIndex = 66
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
        Me._TextBox_36.Location = New System.Drawing.Point(217, 796)
        Me._TextBox_36.MaxLength = 0
        Me._TextBox_36.Name = "_TextBox_36"
        Me._TextBox_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_36.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_36.TabIndex = 65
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
        Me._TextBox_35.Location = New System.Drawing.Point(217, 771)
        Me._TextBox_35.MaxLength = 0
        Me._TextBox_35.Name = "_TextBox_35"
        Me._TextBox_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_35.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_35.TabIndex = 64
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
        Me._TextBox_34.Location = New System.Drawing.Point(217, 746)
        Me._TextBox_34.MaxLength = 0
        Me._TextBox_34.Name = "_TextBox_34"
        Me._TextBox_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_34.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_34.TabIndex = 63
        '
        'chkLogo
        '
        Me.chkLogo.BackColor = System.Drawing.Color.White
        Me.chkLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkLogo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLogo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLogo.Location = New System.Drawing.Point(8, 72)
        Me.chkLogo.Name = "chkLogo"
        Me.chkLogo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkLogo.Size = New System.Drawing.Size(57, 33)
        Me.chkLogo.TabIndex = 78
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
        Me._TextBox_0.Location = New System.Drawing.Point(544, 113)
        Me._TextBox_0.MaxLength = 10
        Me._TextBox_0.Name = "_TextBox_0"
        Me._TextBox_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_0.Size = New System.Drawing.Size(91, 20)
        Me._TextBox_0.TabIndex = 0
        Me._TextBox_0.Tag = "Quote Date"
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
        Me._TextBox_1.Location = New System.Drawing.Point(39, 176)
        Me._TextBox_1.MaxLength = 0
        Me._TextBox_1.Name = "_TextBox_1"
        Me._TextBox_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_1.Size = New System.Drawing.Size(290, 20)
        Me._TextBox_1.TabIndex = 2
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
        Me._TextBox_2.Location = New System.Drawing.Point(39, 201)
        Me._TextBox_2.MaxLength = 0
        Me._TextBox_2.Name = "_TextBox_2"
        Me._TextBox_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_2.Size = New System.Drawing.Size(290, 20)
        Me._TextBox_2.TabIndex = 3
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
        Me._TextBox_3.Location = New System.Drawing.Point(39, 225)
        Me._TextBox_3.MaxLength = 0
        Me._TextBox_3.Name = "_TextBox_3"
        Me._TextBox_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_3.Size = New System.Drawing.Size(175, 20)
        Me._TextBox_3.TabIndex = 4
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
        Me._TextBox_4.Location = New System.Drawing.Point(216, 225)
        Me._TextBox_4.MaxLength = 2
        Me._TextBox_4.Name = "_TextBox_4"
        Me._TextBox_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_4.Size = New System.Drawing.Size(48, 20)
        Me._TextBox_4.TabIndex = 5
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
        Me._TextBox_5.Location = New System.Drawing.Point(266, 225)
        Me._TextBox_5.MaxLength = 5
        Me._TextBox_5.Name = "_TextBox_5"
        Me._TextBox_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_5.Size = New System.Drawing.Size(63, 20)
        Me._TextBox_5.TabIndex = 6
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
        Me._TextBox_6.Location = New System.Drawing.Point(434, 176)
        Me._TextBox_6.MaxLength = 25
        Me._TextBox_6.Name = "_TextBox_6"
        Me._TextBox_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_6.Size = New System.Drawing.Size(167, 20)
        Me._TextBox_6.TabIndex = 8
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
        Me._TextBox_7.Location = New System.Drawing.Point(434, 203)
        Me._TextBox_7.MaxLength = 25
        Me._TextBox_7.Name = "_TextBox_7"
        Me._TextBox_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_7.Size = New System.Drawing.Size(167, 20)
        Me._TextBox_7.TabIndex = 9
        '
        '_Label3_76
        '
        Me._Label3_76.AutoSize = True
        Me._Label3_76.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me._Label3_76.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_76.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_76, CType(76, Short))
        Me._Label3_76.Location = New System.Drawing.Point(545, 693)
        Me._Label3_76.Name = "_Label3_76"
        Me._Label3_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_76.Size = New System.Drawing.Size(44, 16)
        Me._Label3_76.TabIndex = 164
        Me._Label3_76.Text = "Other:"
        '
        '_Label3_75
        '
        Me._Label3_75.AutoSize = True
        Me._Label3_75.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me._Label3_75.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_75.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_75, CType(75, Short))
        Me._Label3_75.Location = New System.Drawing.Point(452, 694)
        Me._Label3_75.Name = "_Label3_75"
        Me._Label3_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_75.Size = New System.Drawing.Size(40, 16)
        Me._Label3_75.TabIndex = 163
        Me._Label3_75.Text = "TDP2"
        '
        '_Label3_74
        '
        Me._Label3_74.AutoSize = True
        Me._Label3_74.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me._Label3_74.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_74.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_74, CType(74, Short))
        Me._Label3_74.Location = New System.Drawing.Point(376, 693)
        Me._Label3_74.Name = "_Label3_74"
        Me._Label3_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_74.Size = New System.Drawing.Size(40, 16)
        Me._Label3_74.TabIndex = 162
        Me._Label3_74.Text = "TDP1"
        '
        '_Label3_73
        '
        Me._Label3_73.AutoSize = True
        Me._Label3_73.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me._Label3_73.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_73.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_73, CType(73, Short))
        Me._Label3_73.Location = New System.Drawing.Point(293, 693)
        Me._Label3_73.Name = "_Label3_73"
        Me._Label3_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_73.Size = New System.Drawing.Size(40, 16)
        Me._Label3_73.TabIndex = 161
        Me._Label3_73.Text = "HO-A"
        '
        '_Label3_72
        '
        Me._Label3_72.AutoSize = True
        Me._Label3_72.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me._Label3_72.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_72.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_72, CType(72, Short))
        Me._Label3_72.Location = New System.Drawing.Point(216, 693)
        Me._Label3_72.Name = "_Label3_72"
        Me._Label3_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_72.Size = New System.Drawing.Size(40, 16)
        Me._Label3_72.TabIndex = 160
        Me._Label3_72.Text = "HO-B"
        '
        '_Label3_71
        '
        Me._Label3_71.AutoSize = True
        Me._Label3_71.BackColor = System.Drawing.Color.White
        Me._Label3_71.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_71.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_71, CType(71, Short))
        Me._Label3_71.Location = New System.Drawing.Point(37, 694)
        Me._Label3_71.Name = "_Label3_71"
        Me._Label3_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_71.Size = New System.Drawing.Size(123, 16)
        Me._Label3_71.TabIndex = 159
        Me._Label3_71.Text = "Type of Coverage:"
        '
        '_Label3_70
        '
        Me._Label3_70.AutoSize = True
        Me._Label3_70.BackColor = System.Drawing.Color.White
        Me._Label3_70.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_70.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_70, CType(70, Short))
        Me._Label3_70.Location = New System.Drawing.Point(373, 659)
        Me._Label3_70.Name = "_Label3_70"
        Me._Label3_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_70.Size = New System.Drawing.Size(77, 16)
        Me._Label3_70.TabIndex = 158
        Me._Label3_70.Text = "Description:"
        '
        '_Label3_69
        '
        Me._Label3_69.AutoSize = True
        Me._Label3_69.BackColor = System.Drawing.Color.White
        Me._Label3_69.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_69.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_69, CType(69, Short))
        Me._Label3_69.Location = New System.Drawing.Point(334, 659)
        Me._Label3_69.Name = "_Label3_69"
        Me._Label3_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_69.Size = New System.Drawing.Size(24, 16)
        Me._Label3_69.TabIndex = 157
        Me._Label3_69.Text = "No"
        '
        '_Label3_68
        '
        Me._Label3_68.AutoSize = True
        Me._Label3_68.BackColor = System.Drawing.Color.White
        Me._Label3_68.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_68.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_68, CType(68, Short))
        Me._Label3_68.Location = New System.Drawing.Point(276, 659)
        Me._Label3_68.Name = "_Label3_68"
        Me._Label3_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_68.Size = New System.Drawing.Size(30, 16)
        Me._Label3_68.TabIndex = 156
        Me._Label3_68.Text = "Yes"
        '
        '_Label3_67
        '
        Me._Label3_67.AutoSize = True
        Me._Label3_67.BackColor = System.Drawing.Color.White
        Me._Label3_67.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_67.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_67, CType(67, Short))
        Me._Label3_67.Location = New System.Drawing.Point(48, 659)
        Me._Label3_67.Name = "_Label3_67"
        Me._Label3_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_67.Size = New System.Drawing.Size(137, 16)
        Me._Label3_67.TabIndex = 155
        Me._Label3_67.Text = "Animals on premises?"
        '
        '_Label3_66
        '
        Me._Label3_66.AutoSize = True
        Me._Label3_66.BackColor = System.Drawing.Color.White
        Me._Label3_66.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_66.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_66, CType(66, Short))
        Me._Label3_66.Location = New System.Drawing.Point(373, 634)
        Me._Label3_66.Name = "_Label3_66"
        Me._Label3_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_66.Size = New System.Drawing.Size(77, 16)
        Me._Label3_66.TabIndex = 154
        Me._Label3_66.Text = "Description:"
        '
        '_Label3_65
        '
        Me._Label3_65.AutoSize = True
        Me._Label3_65.BackColor = System.Drawing.Color.White
        Me._Label3_65.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_65.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_65, CType(65, Short))
        Me._Label3_65.Location = New System.Drawing.Point(334, 634)
        Me._Label3_65.Name = "_Label3_65"
        Me._Label3_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_65.Size = New System.Drawing.Size(24, 16)
        Me._Label3_65.TabIndex = 153
        Me._Label3_65.Text = "No"
        '
        '_Label3_64
        '
        Me._Label3_64.AutoSize = True
        Me._Label3_64.BackColor = System.Drawing.Color.White
        Me._Label3_64.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_64.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_64, CType(64, Short))
        Me._Label3_64.Location = New System.Drawing.Point(276, 634)
        Me._Label3_64.Name = "_Label3_64"
        Me._Label3_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_64.Size = New System.Drawing.Size(30, 16)
        Me._Label3_64.TabIndex = 152
        Me._Label3_64.Text = "Yes"
        '
        '_Label3_63
        '
        Me._Label3_63.AutoSize = True
        Me._Label3_63.BackColor = System.Drawing.Color.White
        Me._Label3_63.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_63.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_63, CType(63, Short))
        Me._Label3_63.Location = New System.Drawing.Point(48, 634)
        Me._Label3_63.Name = "_Label3_63"
        Me._Label3_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_63.Size = New System.Drawing.Size(136, 16)
        Me._Label3_63.TabIndex = 151
        Me._Label3_63.Text = "Is there a Trampoline?"
        '
        '_Label3_62
        '
        Me._Label3_62.AutoSize = True
        Me._Label3_62.BackColor = System.Drawing.Color.White
        Me._Label3_62.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_62.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_62, CType(62, Short))
        Me._Label3_62.Location = New System.Drawing.Point(373, 609)
        Me._Label3_62.Name = "_Label3_62"
        Me._Label3_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_62.Size = New System.Drawing.Size(77, 16)
        Me._Label3_62.TabIndex = 150
        Me._Label3_62.Text = "Description:"
        '
        '_Label3_61
        '
        Me._Label3_61.AutoSize = True
        Me._Label3_61.BackColor = System.Drawing.Color.White
        Me._Label3_61.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_61.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_61, CType(61, Short))
        Me._Label3_61.Location = New System.Drawing.Point(334, 609)
        Me._Label3_61.Name = "_Label3_61"
        Me._Label3_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_61.Size = New System.Drawing.Size(24, 16)
        Me._Label3_61.TabIndex = 149
        Me._Label3_61.Text = "No"
        '
        '_Label3_60
        '
        Me._Label3_60.AutoSize = True
        Me._Label3_60.BackColor = System.Drawing.Color.White
        Me._Label3_60.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_60, CType(60, Short))
        Me._Label3_60.Location = New System.Drawing.Point(276, 609)
        Me._Label3_60.Name = "_Label3_60"
        Me._Label3_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_60.Size = New System.Drawing.Size(30, 16)
        Me._Label3_60.TabIndex = 148
        Me._Label3_60.Text = "Yes"
        '
        '_Label3_59
        '
        Me._Label3_59.AutoSize = True
        Me._Label3_59.BackColor = System.Drawing.Color.White
        Me._Label3_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_59.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_59, CType(59, Short))
        Me._Label3_59.Location = New System.Drawing.Point(48, 609)
        Me._Label3_59.Name = "_Label3_59"
        Me._Label3_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_59.Size = New System.Drawing.Size(169, 16)
        Me._Label3_59.TabIndex = 147
        Me._Label3_59.Text = "Swimming Pool / Hot Tubs?"
        '
        '_Label3_58
        '
        Me._Label3_58.AutoSize = True
        Me._Label3_58.BackColor = System.Drawing.Color.White
        Me._Label3_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_58.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_58, CType(58, Short))
        Me._Label3_58.Location = New System.Drawing.Point(373, 584)
        Me._Label3_58.Name = "_Label3_58"
        Me._Label3_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_58.Size = New System.Drawing.Size(77, 16)
        Me._Label3_58.TabIndex = 146
        Me._Label3_58.Text = "Description:"
        '
        '_Label3_57
        '
        Me._Label3_57.AutoSize = True
        Me._Label3_57.BackColor = System.Drawing.Color.White
        Me._Label3_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_57.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_57, CType(57, Short))
        Me._Label3_57.Location = New System.Drawing.Point(334, 584)
        Me._Label3_57.Name = "_Label3_57"
        Me._Label3_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_57.Size = New System.Drawing.Size(24, 16)
        Me._Label3_57.TabIndex = 145
        Me._Label3_57.Text = "No"
        '
        '_Label3_56
        '
        Me._Label3_56.AutoSize = True
        Me._Label3_56.BackColor = System.Drawing.Color.White
        Me._Label3_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_56.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_56, CType(56, Short))
        Me._Label3_56.Location = New System.Drawing.Point(276, 584)
        Me._Label3_56.Name = "_Label3_56"
        Me._Label3_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_56.Size = New System.Drawing.Size(30, 16)
        Me._Label3_56.TabIndex = 144
        Me._Label3_56.Text = "Yes"
        '
        '_Label3_55
        '
        Me._Label3_55.AutoSize = True
        Me._Label3_55.BackColor = System.Drawing.Color.White
        Me._Label3_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_55.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_55, CType(55, Short))
        Me._Label3_55.Location = New System.Drawing.Point(48, 584)
        Me._Label3_55.Name = "_Label3_55"
        Me._Label3_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_55.Size = New System.Drawing.Size(171, 16)
        Me._Label3_55.TabIndex = 143
        Me._Label3_55.Text = "Any Business on premises?"
        '
        '_Label3_54
        '
        Me._Label3_54.AutoSize = True
        Me._Label3_54.BackColor = System.Drawing.Color.White
        Me._Label3_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_54.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_54, CType(54, Short))
        Me._Label3_54.Location = New System.Drawing.Point(48, 527)
        Me._Label3_54.Name = "_Label3_54"
        Me._Label3_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_54.Size = New System.Drawing.Size(141, 16)
        Me._Label3_54.TabIndex = 142
        Me._Label3_54.Text = "Loss History (5 Years):"
        '
        '_Label3_53
        '
        Me._Label3_53.AutoSize = True
        Me._Label3_53.BackColor = System.Drawing.Color.White
        Me._Label3_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_53.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_53, CType(53, Short))
        Me._Label3_53.Location = New System.Drawing.Point(526, 504)
        Me._Label3_53.Name = "_Label3_53"
        Me._Label3_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_53.Size = New System.Drawing.Size(101, 16)
        Me._Label3_53.TabIndex = 141
        Me._Label3_53.Text = "Expiration Date:"
        '
        '_Label3_36
        '
        Me._Label3_36.AutoSize = True
        Me._Label3_36.BackColor = System.Drawing.Color.White
        Me._Label3_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_36, CType(36, Short))
        Me._Label3_36.Location = New System.Drawing.Point(48, 504)
        Me._Label3_36.Name = "_Label3_36"
        Me._Label3_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_36.Size = New System.Drawing.Size(201, 16)
        Me._Label3_36.TabIndex = 140
        Me._Label3_36.Text = "Current Ins. Carrier (if applicable):"
        '
        '_Label3_35
        '
        Me._Label3_35.AutoSize = True
        Me._Label3_35.BackColor = System.Drawing.Color.White
        Me._Label3_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_35, CType(35, Short))
        Me._Label3_35.Location = New System.Drawing.Point(606, 468)
        Me._Label3_35.Name = "_Label3_35"
        Me._Label3_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_35.Size = New System.Drawing.Size(38, 16)
        Me._Label3_35.TabIndex = 139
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
        Me._Label3_34.Location = New System.Drawing.Point(458, 468)
        Me._Label3_34.Name = "_Label3_34"
        Me._Label3_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_34.Size = New System.Drawing.Size(66, 16)
        Me._Label3_34.TabIndex = 138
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
        Me._Label3_33.Location = New System.Drawing.Point(313, 468)
        Me._Label3_33.Name = "_Label3_33"
        Me._Label3_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_33.Size = New System.Drawing.Size(56, 16)
        Me._Label3_33.TabIndex = 137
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
        Me._Label3_32.Location = New System.Drawing.Point(44, 472)
        Me._Label3_32.Name = "_Label3_32"
        Me._Label3_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_32.Size = New System.Drawing.Size(97, 16)
        Me._Label3_32.TabIndex = 136
        Me._Label3_32.Text = "Year Updated:"
        '
        '_Label3_31
        '
        Me._Label3_31.AutoSize = True
        Me._Label3_31.BackColor = System.Drawing.Color.White
        Me._Label3_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_31, Ctype(31,Short))
        Me._Label3_31.Location = New System.Drawing.Point(169, 468)
        Me._Label3_31.Name = "_Label3_31"
        Me._Label3_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_31.Size = New System.Drawing.Size(49, 16)
        Me._Label3_31.TabIndex = 135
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
        Me._Label3_30.Location = New System.Drawing.Point(502, 439)
        Me._Label3_30.Name = "_Label3_30"
        Me._Label3_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_30.Size = New System.Drawing.Size(56, 16)
        Me._Label3_30.TabIndex = 134
        Me._Label3_30.Text = "Heating:"
        '
        '_Label3_29
        '
        Me._Label3_29.AutoSize = True
        Me._Label3_29.BackColor = System.Drawing.Color.White
        Me._Label3_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_29, CType(29, Short))
        Me._Label3_29.Location = New System.Drawing.Point(350, 439)
        Me._Label3_29.Name = "_Label3_29"
        Me._Label3_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_29.Size = New System.Drawing.Size(91, 16)
        Me._Label3_29.TabIndex = 133
        Me._Label3_29.Text = "No. of Rooms:"
        '
        '_Label3_28
        '
        Me._Label3_28.AutoSize = True
        Me._Label3_28.BackColor = System.Drawing.Color.White
        Me._Label3_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_28, CType(28, Short))
        Me._Label3_28.Location = New System.Drawing.Point(227, 439)
        Me._Label3_28.Name = "_Label3_28"
        Me._Label3_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_28.Size = New System.Drawing.Size(53, 16)
        Me._Label3_28.TabIndex = 132
        Me._Label3_28.Text = "Stories:"
        '
        '_Label3_27
        '
        Me._Label3_27.AutoSize = True
        Me._Label3_27.BackColor = System.Drawing.Color.White
        Me._Label3_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_27, CType(27, Short))
        Me._Label3_27.Location = New System.Drawing.Point(48, 439)
        Me._Label3_27.Name = "_Label3_27"
        Me._Label3_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_27.Size = New System.Drawing.Size(82, 16)
        Me._Label3_27.TabIndex = 131
        Me._Label3_27.Text = "Sq. Ft. Area:"
        '
        '_Label3_26
        '
        Me._Label3_26.AutoSize = True
        Me._Label3_26.BackColor = System.Drawing.Color.White
        Me._Label3_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_26, CType(26, Short))
        Me._Label3_26.Location = New System.Drawing.Point(552, 409)
        Me._Label3_26.Name = "_Label3_26"
        Me._Label3_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_26.Size = New System.Drawing.Size(44, 16)
        Me._Label3_26.TabIndex = 130
        Me._Label3_26.Text = "Other:"
        '
        '_Label3_25
        '
        Me._Label3_25.AutoSize = True
        Me._Label3_25.BackColor = System.Drawing.Color.White
        Me._Label3_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_25, CType(25, Short))
        Me._Label3_25.Location = New System.Drawing.Point(459, 410)
        Me._Label3_25.Name = "_Label3_25"
        Me._Label3_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_25.Size = New System.Drawing.Size(49, 16)
        Me._Label3_25.TabIndex = 129
        Me._Label3_25.Text = "Stucco"
        '
        '_Label3_24
        '
        Me._Label3_24.AutoSize = True
        Me._Label3_24.BackColor = System.Drawing.Color.White
        Me._Label3_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_24, CType(24, Short))
        Me._Label3_24.Location = New System.Drawing.Point(383, 409)
        Me._Label3_24.Name = "_Label3_24"
        Me._Label3_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_24.Size = New System.Drawing.Size(38, 16)
        Me._Label3_24.TabIndex = 128
        Me._Label3_24.Text = "Brick"
        '
        '_Label3_23
        '
        Me._Label3_23.AutoSize = True
        Me._Label3_23.BackColor = System.Drawing.Color.White
        Me._Label3_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_23, CType(23, Short))
        Me._Label3_23.Location = New System.Drawing.Point(255, 409)
        Me._Label3_23.Name = "_Label3_23"
        Me._Label3_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_23.Size = New System.Drawing.Size(82, 16)
        Me._Label3_23.TabIndex = 127
        Me._Label3_23.Text = "Brick Veneer"
        '
        '_Label3_22
        '
        Me._Label3_22.AutoSize = True
        Me._Label3_22.BackColor = System.Drawing.Color.White
        Me._Label3_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_22, CType(22, Short))
        Me._Label3_22.Location = New System.Drawing.Point(169, 409)
        Me._Label3_22.Name = "_Label3_22"
        Me._Label3_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_22.Size = New System.Drawing.Size(45, 16)
        Me._Label3_22.TabIndex = 126
        Me._Label3_22.Text = "Frame"
        '
        '_Label3_21
        '
        Me._Label3_21.AutoSize = True
        Me._Label3_21.BackColor = System.Drawing.Color.White
        Me._Label3_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_21, CType(21, Short))
        Me._Label3_21.Location = New System.Drawing.Point(44, 412)
        Me._Label3_21.Name = "_Label3_21"
        Me._Label3_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_21.Size = New System.Drawing.Size(91, 16)
        Me._Label3_21.TabIndex = 125
        Me._Label3_21.Text = "Construction:"
        '
        '_Label3_20
        '
        Me._Label3_20.AutoSize = True
        Me._Label3_20.BackColor = System.Drawing.Color.White
        Me._Label3_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_20, CType(20, Short))
        Me._Label3_20.Location = New System.Drawing.Point(562, 380)
        Me._Label3_20.Name = "_Label3_20"
        Me._Label3_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_20.Size = New System.Drawing.Size(64, 16)
        Me._Label3_20.TabIndex = 124
        Me._Label3_20.Text = "Roof Age:"
        '
        '_Label3_19
        '
        Me._Label3_19.AutoSize = True
        Me._Label3_19.BackColor = System.Drawing.Color.White
        Me._Label3_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_19, CType(19, Short))
        Me._Label3_19.Location = New System.Drawing.Point(378, 380)
        Me._Label3_19.Name = "_Label3_19"
        Me._Label3_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_19.Size = New System.Drawing.Size(68, 16)
        Me._Label3_19.TabIndex = 123
        Me._Label3_19.Text = "Year Built:"
        '
        '_Label3_18
        '
        Me._Label3_18.AutoSize = True
        Me._Label3_18.BackColor = System.Drawing.Color.White
        Me._Label3_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_18, CType(18, Short))
        Me._Label3_18.Location = New System.Drawing.Point(227, 380)
        Me._Label3_18.Name = "_Label3_18"
        Me._Label3_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_18.Size = New System.Drawing.Size(119, 16)
        Me._Label3_18.TabIndex = 122
        Me._Label3_18.Text = "Outside City Limits"
        '
        '_Label3_17
        '
        Me._Label3_17.AutoSize = True
        Me._Label3_17.BackColor = System.Drawing.Color.White
        Me._Label3_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_17, CType(17, Short))
        Me._Label3_17.Location = New System.Drawing.Point(67, 380)
        Me._Label3_17.Name = "_Label3_17"
        Me._Label3_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_17.Size = New System.Drawing.Size(108, 16)
        Me._Label3_17.TabIndex = 121
        Me._Label3_17.Text = "Inside City Limits"
        '
        '_Label3_16
        '
        Me._Label3_16.AutoSize = True
        Me._Label3_16.BackColor = System.Drawing.Color.White
        Me._Label3_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_16, CType(16, Short))
        Me._Label3_16.Location = New System.Drawing.Point(502, 350)
        Me._Label3_16.Name = "_Label3_16"
        Me._Label3_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_16.Size = New System.Drawing.Size(113, 16)
        Me._Label3_16.TabIndex = 120
        Me._Label3_16.Text = "Date Cov. needed:"
        '
        '_Label3_15
        '
        Me._Label3_15.AutoSize = True
        Me._Label3_15.BackColor = System.Drawing.Color.White
        Me._Label3_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_15, CType(15, Short))
        Me._Label3_15.Location = New System.Drawing.Point(275, 350)
        Me._Label3_15.Name = "_Label3_15"
        Me._Label3_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_15.Size = New System.Drawing.Size(101, 16)
        Me._Label3_15.TabIndex = 119
        Me._Label3_15.Text = "Purchase Price:"
        '
        '_Label3_14
        '
        Me._Label3_14.AutoSize = True
        Me._Label3_14.BackColor = System.Drawing.Color.White
        Me._Label3_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_14, CType(14, Short))
        Me._Label3_14.Location = New System.Drawing.Point(48, 350)
        Me._Label3_14.Name = "_Label3_14"
        Me._Label3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_14.Size = New System.Drawing.Size(98, 16)
        Me._Label3_14.TabIndex = 118
        Me._Label3_14.Text = "Purchase Date:"
        '
        '_Label3_13
        '
        Me._Label3_13.AutoSize = True
        Me._Label3_13.BackColor = System.Drawing.Color.White
        Me._Label3_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_13, CType(13, Short))
        Me._Label3_13.Location = New System.Drawing.Point(627, 318)
        Me._Label3_13.Name = "_Label3_13"
        Me._Label3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_13.Size = New System.Drawing.Size(48, 16)
        Me._Label3_13.TabIndex = 19
        Me._Label3_13.Text = "Vacant"
        '
        '_Label3_12
        '
        Me._Label3_12.AutoSize = True
        Me._Label3_12.BackColor = System.Drawing.Color.White
        Me._Label3_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_12, CType(12, Short))
        Me._Label3_12.Location = New System.Drawing.Point(507, 318)
        Me._Label3_12.Name = "_Label3_12"
        Me._Label3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_12.Size = New System.Drawing.Size(46, 16)
        Me._Label3_12.TabIndex = 18
        Me._Label3_12.Text = "Tenant"
        '
        '_Label3_11
        '
        Me._Label3_11.AutoSize = True
        Me._Label3_11.BackColor = System.Drawing.Color.White
        Me._Label3_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_11, CType(11, Short))
        Me._Label3_11.Location = New System.Drawing.Point(309, 318)
        Me._Label3_11.Name = "_Label3_11"
        Me._Label3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_11.Size = New System.Drawing.Size(141, 16)
        Me._Label3_11.TabIndex = 17
        Me._Label3_11.Text = "Owner - New Purchase"
        '
        '_Label3_10
        '
        Me._Label3_10.AutoSize = True
        Me._Label3_10.BackColor = System.Drawing.Color.White
        Me._Label3_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_10, CType(10, Short))
        Me._Label3_10.Location = New System.Drawing.Point(153, 318)
        Me._Label3_10.Name = "_Label3_10"
        Me._Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_10.Size = New System.Drawing.Size(94, 16)
        Me._Label3_10.TabIndex = 16
        Me._Label3_10.Text = "Primary Owner"
        '
        '_Label3_8
        '
        Me._Label3_8.AutoSize = True
        Me._Label3_8.BackColor = System.Drawing.Color.White
        Me._Label3_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_8, CType(8, Short))
        Me._Label3_8.Location = New System.Drawing.Point(44, 320)
        Me._Label3_8.Name = "_Label3_8"
        Me._Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_8.Size = New System.Drawing.Size(86, 16)
        Me._Label3_8.TabIndex = 117
        Me._Label3_8.Text = "Occupancy: "
        '
        '_Label3_9
        '
        Me._Label3_9.AutoSize = True
        Me._Label3_9.BackColor = System.Drawing.Color.White
        Me._Label3_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_9, CType(9, Short))
        Me._Label3_9.Location = New System.Drawing.Point(40, 290)
        Me._Label3_9.Name = "_Label3_9"
        Me._Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_9.Size = New System.Drawing.Size(306, 16)
        Me._Label3_9.TabIndex = 116
        Me._Label3_9.Text = "Property / Coverage / Underwriting Information"
        '
        '_Label3_7
        '
        Me._Label3_7.AutoSize = True
        Me._Label3_7.BackColor = System.Drawing.Color.White
        Me._Label3_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_7, CType(7, Short))
        Me._Label3_7.Location = New System.Drawing.Point(404, 267)
        Me._Label3_7.Name = "_Label3_7"
        Me._Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_7.Size = New System.Drawing.Size(84, 16)
        Me._Label3_7.TabIndex = 115
        Me._Label3_7.Text = "Date of Birth:"
        '
        '_Label3_6
        '
        Me._Label3_6.AutoSize = True
        Me._Label3_6.BackColor = System.Drawing.Color.White
        Me._Label3_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_6, CType(6, Short))
        Me._Label3_6.Location = New System.Drawing.Point(404, 240)
        Me._Label3_6.Name = "_Label3_6"
        Me._Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_6.Size = New System.Drawing.Size(138, 16)
        Me._Label3_6.TabIndex = 114
        Me._Label3_6.Text = "Primary Owner's SSN:"
        '
        '_Label3_5
        '
        Me._Label3_5.AutoSize = True
        Me._Label3_5.BackColor = System.Drawing.Color.White
        Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_5, CType(5, Short))
        Me._Label3_5.Location = New System.Drawing.Point(48, 250)
        Me._Label3_5.Name = "_Label3_5"
        Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_5.Size = New System.Drawing.Size(53, 16)
        Me._Label3_5.TabIndex = 113
        Me._Label3_5.Text = "County:"
        '
        '_Label3_52
        '
        Me._Label3_52.AutoSize = True
        Me._Label3_52.BackColor = System.Drawing.Color.White
        Me._Label3_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_52.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_52, CType(52, Short))
        Me._Label3_52.Location = New System.Drawing.Point(447, 142)
        Me._Label3_52.Name = "_Label3_52"
        Me._Label3_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_52.Size = New System.Drawing.Size(92, 16)
        Me._Label3_52.TabIndex = 111
        Me._Label3_52.Text = "Ins. Company:"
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
        Me._lblText_0.TabIndex = 110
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
        Me._Label3_51.Location = New System.Drawing.Point(491, 919)
        Me._Label3_51.Name = "_Label3_51"
        Me._Label3_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_51.Size = New System.Drawing.Size(114, 16)
        Me._Label3_51.TabIndex = 109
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
        Me._Label3_49.Location = New System.Drawing.Point(491, 894)
        Me._Label3_49.Name = "_Label3_49"
        Me._Label3_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_49.Size = New System.Drawing.Size(100, 16)
        Me._Label3_49.TabIndex = 108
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
        Me._Label3_48.Location = New System.Drawing.Point(40, 886)
        Me._Label3_48.Name = "_Label3_48"
        Me._Label3_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_48.Size = New System.Drawing.Size(119, 16)
        Me._Label3_48.TabIndex = 107
        Me._Label3_48.Text = "Discounts / Notes:"
        '
        '_Label3_47
        '
        Me._Label3_47.AutoSize = True
        Me._Label3_47.BackColor = System.Drawing.Color.White
        Me._Label3_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_47.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_47, CType(47, Short))
        Me._Label3_47.Location = New System.Drawing.Point(491, 850)
        Me._Label3_47.Name = "_Label3_47"
        Me._Label3_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_47.Size = New System.Drawing.Size(91, 16)
        Me._Label3_47.TabIndex = 106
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
        Me._Label3_46.Location = New System.Drawing.Point(491, 825)
        Me._Label3_46.Name = "_Label3_46"
        Me._Label3_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_46.Size = New System.Drawing.Size(82, 16)
        Me._Label3_46.TabIndex = 105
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
        Me._Label3_45.Location = New System.Drawing.Point(491, 800)
        Me._Label3_45.Name = "_Label3_45"
        Me._Label3_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_45.Size = New System.Drawing.Size(74, 16)
        Me._Label3_45.TabIndex = 104
        Me._Label3_45.Text = "Policy Fee:"
        '
        '_Label3_44
        '
        Me._Label3_44.AutoSize = True
        Me._Label3_44.BackColor = System.Drawing.Color.White
        Me._Label3_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_44.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_44, CType(44, Short))
        Me._Label3_44.Location = New System.Drawing.Point(491, 776)
        Me._Label3_44.Name = "_Label3_44"
        Me._Label3_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_44.Size = New System.Drawing.Size(70, 16)
        Me._Label3_44.TabIndex = 103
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
        Me._Label3_43.Location = New System.Drawing.Point(491, 750)
        Me._Label3_43.Name = "_Label3_43"
        Me._Label3_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_43.Size = New System.Drawing.Size(80, 16)
        Me._Label3_43.TabIndex = 102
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
        Me._Label3_42.Location = New System.Drawing.Point(48, 847)
        Me._Label3_42.Name = "_Label3_42"
        Me._Label3_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_42.Size = New System.Drawing.Size(57, 16)
        Me._Label3_42.TabIndex = 101
        Me._Label3_42.Text = "Medical:"
        '
        '_Label3_41
        '
        Me._Label3_41.AutoSize = True
        Me._Label3_41.BackColor = System.Drawing.Color.White
        Me._Label3_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_41, CType(41, Short))
        Me._Label3_41.Location = New System.Drawing.Point(48, 823)
        Me._Label3_41.Name = "_Label3_41"
        Me._Label3_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_41.Size = New System.Drawing.Size(56, 16)
        Me._Label3_41.TabIndex = 100
        Me._Label3_41.Text = "Liability:"
        '
        '_Label3_40
        '
        Me._Label3_40.AutoSize = True
        Me._Label3_40.BackColor = System.Drawing.Color.White
        Me._Label3_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_40, CType(40, Short))
        Me._Label3_40.Location = New System.Drawing.Point(48, 798)
        Me._Label3_40.Name = "_Label3_40"
        Me._Label3_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_40.Size = New System.Drawing.Size(133, 16)
        Me._Label3_40.TabIndex = 99
        Me._Label3_40.Text = "Additional Structures:"
        '
        '_Label3_39
        '
        Me._Label3_39.AutoSize = True
        Me._Label3_39.BackColor = System.Drawing.Color.White
        Me._Label3_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_39, CType(39, Short))
        Me._Label3_39.Location = New System.Drawing.Point(48, 773)
        Me._Label3_39.Name = "_Label3_39"
        Me._Label3_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_39.Size = New System.Drawing.Size(64, 16)
        Me._Label3_39.TabIndex = 98
        Me._Label3_39.Text = "Contents:"
        '
        '_Label3_38
        '
        Me._Label3_38.AutoSize = True
        Me._Label3_38.BackColor = System.Drawing.Color.White
        Me._Label3_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_38, CType(38, Short))
        Me._Label3_38.Location = New System.Drawing.Point(48, 747)
        Me._Label3_38.Name = "_Label3_38"
        Me._Label3_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_38.Size = New System.Drawing.Size(60, 16)
        Me._Label3_38.TabIndex = 97
        Me._Label3_38.Text = "Dwelling:"
        '
        '_Label3_37
        '
        Me._Label3_37.AutoSize = True
        Me._Label3_37.BackColor = System.Drawing.Color.White
        Me._Label3_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_37, CType(37, Short))
        Me._Label3_37.Location = New System.Drawing.Point(36, 726)
        Me._Label3_37.Name = "_Label3_37"
        Me._Label3_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_37.Size = New System.Drawing.Size(224, 16)
        Me._Label3_37.TabIndex = 96
        Me._Label3_37.Text = " Coverage / Premium Information:"
        '
        '_Label3_50
        '
        Me._Label3_50.AutoSize = True
        Me._Label3_50.BackColor = System.Drawing.Color.White
        Me._Label3_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_50, CType(50, Short))
        Me._Label3_50.Location = New System.Drawing.Point(491, 942)
        Me._Label3_50.Name = "_Label3_50"
        Me._Label3_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_50.Size = New System.Drawing.Size(109, 16)
        Me._Label3_50.TabIndex = 95
        Me._Label3_50.Text = "No. of Payments:"
        '
        'pic
        '
        Me.pic.Cursor = System.Windows.Forms.Cursors.Default
        Me.pic.Location = New System.Drawing.Point(0, 8)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(65, 65)
        Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic.TabIndex = 168
        Me.pic.TabStop = False
        '
        '_Label2_4
        '
        Me._Label2_4.BackColor = System.Drawing.Color.White
        Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
        Me._Label2_4.Location = New System.Drawing.Point(256, 80)
        Me._Label2_4.Name = "_Label2_4"
        Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_4.Size = New System.Drawing.Size(41, 17)
        Me._Label2_4.TabIndex = 94
        Me._Label2_4.Text = "Fax:"
        '
        'label1
        '
        Me.label1.BackColor = System.Drawing.Color.White
        Me.label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label1.Location = New System.Drawing.Point(72, 80)
        Me.label1.Name = "label1"
        Me.label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label1.Size = New System.Drawing.Size(49, 17)
        Me.label1.TabIndex = 93
        Me.label1.Text = "Phone:"
        '
        '_lblAgency_8
        '
        Me._lblAgency_8.BackColor = System.Drawing.Color.White
        Me._lblAgency_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_8, CType(8, Short))
        Me._lblAgency_8.Location = New System.Drawing.Point(312, 80)
        Me._lblAgency_8.Name = "_lblAgency_8"
        Me._lblAgency_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_8.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_8.TabIndex = 92
        '
        '_lblAgency_7
        '
        Me._lblAgency_7.BackColor = System.Drawing.Color.White
        Me._lblAgency_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_7, CType(7, Short))
        Me._lblAgency_7.Location = New System.Drawing.Point(504, 80)
        Me._lblAgency_7.Name = "_lblAgency_7"
        Me._lblAgency_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_7.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_7.TabIndex = 91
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
        Me._lblAgency_6.Location = New System.Drawing.Point(128, 80)
        Me._lblAgency_6.Name = "_lblAgency_6"
        Me._lblAgency_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_6.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_6.TabIndex = 90
        '
        '_lblAgency_5
        '
        Me._lblAgency_5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me._lblAgency_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_5, CType(5, Short))
        Me._lblAgency_5.Location = New System.Drawing.Point(569, -50)
        Me._lblAgency_5.Name = "_lblAgency_5"
        Me._lblAgency_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_5.Size = New System.Drawing.Size(81, 17)
        Me._lblAgency_5.TabIndex = 89
        '
        '_lblAgency_4
        '
        Me._lblAgency_4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me._lblAgency_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_4, CType(4, Short))
        Me._lblAgency_4.Location = New System.Drawing.Point(529, -49)
        Me._lblAgency_4.Name = "_lblAgency_4"
        Me._lblAgency_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_4.Size = New System.Drawing.Size(33, 17)
        Me._lblAgency_4.TabIndex = 88
        '
        '_lblAgency_3
        '
        Me._lblAgency_3.BackColor = System.Drawing.Color.White
        Me._lblAgency_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_3, CType(3, Short))
        Me._lblAgency_3.Location = New System.Drawing.Point(72, 56)
        Me._lblAgency_3.Name = "_lblAgency_3"
        Me._lblAgency_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_3.Size = New System.Drawing.Size(73, 17)
        Me._lblAgency_3.TabIndex = 87
        '
        '_lblAgency_2
        '
        Me._lblAgency_2.BackColor = System.Drawing.Color.White
        Me._lblAgency_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_2, CType(2, Short))
        Me._lblAgency_2.Location = New System.Drawing.Point(368, 40)
        Me._lblAgency_2.Name = "_lblAgency_2"
        Me._lblAgency_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_2.Size = New System.Drawing.Size(113, 17)
        Me._lblAgency_2.TabIndex = 86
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
        Me._lblAgency_0.Location = New System.Drawing.Point(72, 8)
        Me._lblAgency_0.Name = "_lblAgency_0"
        Me._lblAgency_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_0.Size = New System.Drawing.Size(529, 33)
        Me._lblAgency_0.TabIndex = 85
        Me._lblAgency_0.Text = "Insurance Agency"
        '
        '_lblAgency_1
        '
        Me._lblAgency_1.BackColor = System.Drawing.Color.White
        Me._lblAgency_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblAgency_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblAgency_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAgency.SetIndex(Me._lblAgency_1, CType(1, Short))
        Me._lblAgency_1.Location = New System.Drawing.Point(72, 40)
        Me._lblAgency_1.Name = "_lblAgency_1"
        Me._lblAgency_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAgency_1.Size = New System.Drawing.Size(321, 17)
        Me._lblAgency_1.TabIndex = 84
        '
        '_Label3_3
        '
        Me._Label3_3.AutoSize = True
        Me._Label3_3.BackColor = System.Drawing.Color.White
        Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
        Me._Label3_3.Location = New System.Drawing.Point(461, 115)
        Me._Label3_3.Name = "_Label3_3"
        Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_3.Size = New System.Drawing.Size(78, 16)
        Me._Label3_3.TabIndex = 83
        Me._Label3_3.Text = "Quote Date:"
        '
        '_Label3_4
        '
        Me._Label3_4.BackColor = System.Drawing.Color.White
        Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
        Me._Label3_4.Location = New System.Drawing.Point(39, 111)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_4.Size = New System.Drawing.Size(372, 25)
        Me._Label3_4.TabIndex = 82
        Me._Label3_4.Text = "Home Owners Insurance Quote Sheet"
        '
        '_Label3_0
        '
        Me._Label3_0.AutoSize = True
        Me._Label3_0.BackColor = System.Drawing.Color.White
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        Me._Label3_0.Location = New System.Drawing.Point(36, 157)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(158, 16)
        Me._Label3_0.TabIndex = 81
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
        Me._Label3_1.Location = New System.Drawing.Point(353, 177)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(73, 16)
        Me._Label3_1.TabIndex = 80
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
        Me._Label3_2.Location = New System.Drawing.Point(354, 205)
        Me._Label3_2.Name = "_Label3_2"
        Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_2.Size = New System.Drawing.Size(70, 16)
        Me._Label3_2.TabIndex = 79
        Me._Label3_2.Text = "Work Tel#:"
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Transparent
        Me.Shape1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.Location = New System.Drawing.Point(32, 686)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(683, 31)
        Me.Shape1.TabIndex = 114
        '
        'Check
        '
        '
        'Label2
        '
        '
        'Label3
        '
        '
        'TextBox
        '
        '
        'lblAgency
        '
        '
        'lblText
        '
        '
        'MainMenu1
        '
        Me.MainMenu1.AllowMerge = False
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuExit})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(792, 24)
        Me.MainMenu1.TabIndex = 78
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
        'frmQHome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(792, 1002)
        Me.Controls.Add(Me.Frame)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 42)
        Me.MinimizeBox = False
        Me.Name = "frmQHome"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Homeowner Quote Sheet"
        Me.Frame.ResumeLayout(False)
        Me.Frame.PerformLayout()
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

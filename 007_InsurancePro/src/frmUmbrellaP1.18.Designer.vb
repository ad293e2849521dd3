Partial Class frmUmbrellaP1
    Inherits frmLegacyACORDForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me._TextBox_82.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_82.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_82.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_82.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_82, CType(82, Short))
        Me._TextBox_82.Location = New System.Drawing.Point(7, 899)
        Me._TextBox_82.MaxLength = 0
        Me._TextBox_82.Name = "_TextBox_82"
        Me._TextBox_82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_82.Size = New System.Drawing.Size(759, 13)
        Me._TextBox_82.TabIndex = 747
        '
        '_TextBox_83
        '
        Me._TextBox_83.AcceptsReturn = True
        Me._TextBox_83.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_83.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_83.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_83.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_83.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_83, CType(83, Short))
        Me._TextBox_83.Location = New System.Drawing.Point(7, 947)
        Me._TextBox_83.MaxLength = 0
        Me._TextBox_83.Name = "_TextBox_83"
        Me._TextBox_83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_83.Size = New System.Drawing.Size(759, 13)
        Me._TextBox_83.TabIndex = 748
        '
        '_TextBox_84
        '
        Me._TextBox_84.AcceptsReturn = True
        Me._TextBox_84.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_84.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_84.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_84.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_84.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_84, CType(84, Short))
        Me._TextBox_84.Location = New System.Drawing.Point(103, 963)
        Me._TextBox_84.MaxLength = 0
        Me._TextBox_84.Name = "_TextBox_84"
        Me._TextBox_84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_84.Size = New System.Drawing.Size(663, 13)
        Me._TextBox_84.TabIndex = 749
        '
        '_Check_48
        '
        Me._Check_48.BackColor = System.Drawing.Color.White
        Me._Check_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_48.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_48, CType(48, Short))
        Me._Check_48.Location = New System.Drawing.Point(9, 968)
        Me._Check_48.Name = "_Check_48"
        Me._Check_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_48.Size = New System.Drawing.Size(13, 13)
        Me._Check_48.TabIndex = 750
        Me._Check_48.UseVisualStyleBackColor = False
        '
        '_TextBox_85
        '
        Me._TextBox_85.AcceptsReturn = True
        Me._TextBox_85.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_85.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_85.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_85.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_85.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_85, CType(85, Short))
        Me._TextBox_85.Location = New System.Drawing.Point(331, 5)
        Me._TextBox_85.MaxLength = 0
        Me._TextBox_85.Name = "_TextBox_85"
        Me._TextBox_85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_85.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_85.TabIndex = 751
        Me._TextBox_85.Visible = False
        '
        '_TextBox_86
        '
        Me._TextBox_86.AcceptsReturn = True
        Me._TextBox_86.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_86.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_86.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_86.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_86.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_86, CType(86, Short))
        Me._TextBox_86.Location = New System.Drawing.Point(359, 3)
        Me._TextBox_86.MaxLength = 0
        Me._TextBox_86.Name = "_TextBox_86"
        Me._TextBox_86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_86.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_86.TabIndex = 752
        Me._TextBox_86.Visible = False
        '
        '_TextBox_87
        '
        Me._TextBox_87.AcceptsReturn = True
        Me._TextBox_87.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_87.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_87.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_87.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_87.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_87, CType(87, Short))
        Me._TextBox_87.Location = New System.Drawing.Point(374, 0)
        Me._TextBox_87.MaxLength = 0
        Me._TextBox_87.Name = "_TextBox_87"
        Me._TextBox_87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_87.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_87.TabIndex = 753
        Me._TextBox_87.Visible = False
        '
        '_TextBox_88
        '
        Me._TextBox_88.AcceptsReturn = True
        Me._TextBox_88.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_88.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_88.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_88.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_88.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_88, CType(88, Short))
        Me._TextBox_88.Location = New System.Drawing.Point(438, 5)
        Me._TextBox_88.MaxLength = 0
        Me._TextBox_88.Name = "_TextBox_88"
        Me._TextBox_88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_88.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_88.TabIndex = 754
        Me._TextBox_88.Visible = False
        '
        '_TextBox_89
        '
        Me._TextBox_89.AcceptsReturn = True
        Me._TextBox_89.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_89.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_89.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_89.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_89.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_89, CType(89, Short))
        Me._TextBox_89.Location = New System.Drawing.Point(464, 30)
        Me._TextBox_89.MaxLength = 0
        Me._TextBox_89.Name = "_TextBox_89"
        Me._TextBox_89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_89.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_89.TabIndex = 755
        Me._TextBox_89.Visible = False
        '
        '_TextBox_90
        '
        Me._TextBox_90.AcceptsReturn = True
        Me._TextBox_90.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_90.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_90.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_90.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_90.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_90, CType(90, Short))
        Me._TextBox_90.Location = New System.Drawing.Point(558, 3)
        Me._TextBox_90.MaxLength = 0
        Me._TextBox_90.Name = "_TextBox_90"
        Me._TextBox_90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_90.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_90.TabIndex = 756
        Me._TextBox_90.Visible = False
        '
        '_TextBox_91
        '
        Me._TextBox_91.AcceptsReturn = True
        Me._TextBox_91.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_91.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_91.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_91.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_91.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_91, CType(91, Short))
        Me._TextBox_91.Location = New System.Drawing.Point(505, -10)
        Me._TextBox_91.MaxLength = 0
        Me._TextBox_91.Name = "_TextBox_91"
        Me._TextBox_91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_91.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_91.TabIndex = 757
        Me._TextBox_91.Visible = False
        '
        '_TextBox_92
        '
        Me._TextBox_92.AcceptsReturn = True
        Me._TextBox_92.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_92.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_92.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_92.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_92.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_92, CType(92, Short))
        Me._TextBox_92.Location = New System.Drawing.Point(491, 3)
        Me._TextBox_92.MaxLength = 0
        Me._TextBox_92.Name = "_TextBox_92"
        Me._TextBox_92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_92.Size = New System.Drawing.Size(80, 13)
        Me._TextBox_92.TabIndex = 758
        Me._TextBox_92.Visible = False
        '
        '_ctlLabel_1
        '
        Me._ctlLabel_1.AutoSize = True
        Me._ctlLabel_1.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1, CType(1, Short))
        Me._ctlLabel_1.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_1.Name = "_ctlLabel_1"
        Me._ctlLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_1.TabIndex = 0
        '
        '_ctlLabel_2
        '
        Me._ctlLabel_2.AutoSize = True
        Me._ctlLabel_2.BackColor = System.Drawing.Color.White
        Me._ctlLabel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_2.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_2, CType(2, Short))
        Me._ctlLabel_2.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_2.Name = "_ctlLabel_2"
        Me._ctlLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_2.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_2.TabIndex = 1
        '
        '_ctlLabel_3
        '
        Me._ctlLabel_3.AutoSize = True
        Me._ctlLabel_3.BackColor = System.Drawing.Color.White
        Me._ctlLabel_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_3.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_3, CType(3, Short))
        Me._ctlLabel_3.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_3.Name = "_ctlLabel_3"
        Me._ctlLabel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_3.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_3.TabIndex = 2
        '
        '_ctlLabel_4
        '
        Me._ctlLabel_4.AutoSize = True
        Me._ctlLabel_4.BackColor = System.Drawing.Color.White
        Me._ctlLabel_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_4.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_4, CType(4, Short))
        Me._ctlLabel_4.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_4.Name = "_ctlLabel_4"
        Me._ctlLabel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_4.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_4.TabIndex = 3
        '
        '_ctlLabel_5
        '
        Me._ctlLabel_5.AutoSize = True
        Me._ctlLabel_5.BackColor = System.Drawing.Color.White
        Me._ctlLabel_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_5.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_5, CType(5, Short))
        Me._ctlLabel_5.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_5.Name = "_ctlLabel_5"
        Me._ctlLabel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_5.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_5.TabIndex = 4
        '
        '_ctlLabel_6
        '
        Me._ctlLabel_6.AutoSize = True
        Me._ctlLabel_6.BackColor = System.Drawing.Color.White
        Me._ctlLabel_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_6.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_6, CType(6, Short))
        Me._ctlLabel_6.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_6.Name = "_ctlLabel_6"
        Me._ctlLabel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_6.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_6.TabIndex = 5
        '
        '_ctlLabel_7
        '
        Me._ctlLabel_7.AutoSize = True
        Me._ctlLabel_7.BackColor = System.Drawing.Color.White
        Me._ctlLabel_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_7.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_7, CType(7, Short))
        Me._ctlLabel_7.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_7.Name = "_ctlLabel_7"
        Me._ctlLabel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_7.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_7.TabIndex = 6
        '
        '_ctlLabel_8
        '
        Me._ctlLabel_8.AutoSize = True
        Me._ctlLabel_8.BackColor = System.Drawing.Color.White
        Me._ctlLabel_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_8.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_8, CType(8, Short))
        Me._ctlLabel_8.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_8.Name = "_ctlLabel_8"
        Me._ctlLabel_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_8.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_8.TabIndex = 7
        '
        '_ctlLabel_9
        '
        Me._ctlLabel_9.AutoSize = True
        Me._ctlLabel_9.BackColor = System.Drawing.Color.White
        Me._ctlLabel_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_9.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_9, CType(9, Short))
        Me._ctlLabel_9.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_9.Name = "_ctlLabel_9"
        Me._ctlLabel_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_9.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_9.TabIndex = 8
        '
        '_ctlLabel_10
        '
        Me._ctlLabel_10.AutoSize = True
        Me._ctlLabel_10.BackColor = System.Drawing.Color.White
        Me._ctlLabel_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_10.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_10, CType(10, Short))
        Me._ctlLabel_10.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_10.Name = "_ctlLabel_10"
        Me._ctlLabel_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_10.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_10.TabIndex = 9
        '
        '_ctlLabel_11
        '
        Me._ctlLabel_11.AutoSize = True
        Me._ctlLabel_11.BackColor = System.Drawing.Color.White
        Me._ctlLabel_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_11.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_11, CType(11, Short))
        Me._ctlLabel_11.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_11.Name = "_ctlLabel_11"
        Me._ctlLabel_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_11.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_11.TabIndex = 10
        '
        '_ctlLabel_12
        '
        Me._ctlLabel_12.AutoSize = True
        Me._ctlLabel_12.BackColor = System.Drawing.Color.White
        Me._ctlLabel_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_12.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_12, CType(12, Short))
        Me._ctlLabel_12.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_12.Name = "_ctlLabel_12"
        Me._ctlLabel_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_12.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_12.TabIndex = 11
        '
        '_ctlLabel_13
        '
        Me._ctlLabel_13.AutoSize = True
        Me._ctlLabel_13.BackColor = System.Drawing.Color.White
        Me._ctlLabel_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_13.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_13, CType(13, Short))
        Me._ctlLabel_13.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_13.Name = "_ctlLabel_13"
        Me._ctlLabel_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_13.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_13.TabIndex = 12
        '
        '_ctlLabel_14
        '
        Me._ctlLabel_14.AutoSize = True
        Me._ctlLabel_14.BackColor = System.Drawing.Color.White
        Me._ctlLabel_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_14.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_14, CType(14, Short))
        Me._ctlLabel_14.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_14.Name = "_ctlLabel_14"
        Me._ctlLabel_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_14.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_14.TabIndex = 13
        '
        '_ctlLabel_15
        '
        Me._ctlLabel_15.AutoSize = True
        Me._ctlLabel_15.BackColor = System.Drawing.Color.White
        Me._ctlLabel_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_15.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_15, CType(15, Short))
        Me._ctlLabel_15.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_15.Name = "_ctlLabel_15"
        Me._ctlLabel_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_15.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_15.TabIndex = 14
        '
        '_ctlLabel_16
        '
        Me._ctlLabel_16.AutoSize = True
        Me._ctlLabel_16.BackColor = System.Drawing.Color.White
        Me._ctlLabel_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_16.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_16, CType(16, Short))
        Me._ctlLabel_16.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_16.Name = "_ctlLabel_16"
        Me._ctlLabel_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_16.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_16.TabIndex = 15
        '
        '_ctlLabel_17
        '
        Me._ctlLabel_17.AutoSize = True
        Me._ctlLabel_17.BackColor = System.Drawing.Color.White
        Me._ctlLabel_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_17.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_17, CType(17, Short))
        Me._ctlLabel_17.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_17.Name = "_ctlLabel_17"
        Me._ctlLabel_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_17.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_17.TabIndex = 16
        '
        '_ctlLabel_18
        '
        Me._ctlLabel_18.AutoSize = True
        Me._ctlLabel_18.BackColor = System.Drawing.Color.White
        Me._ctlLabel_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_18.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_18, CType(18, Short))
        Me._ctlLabel_18.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_18.Name = "_ctlLabel_18"
        Me._ctlLabel_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_18.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_18.TabIndex = 17
        '
        '_ctlLabel_19
        '
        Me._ctlLabel_19.AutoSize = True
        Me._ctlLabel_19.BackColor = System.Drawing.Color.White
        Me._ctlLabel_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_19.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_19, CType(19, Short))
        Me._ctlLabel_19.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_19.Name = "_ctlLabel_19"
        Me._ctlLabel_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_19.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_19.TabIndex = 18
        '
        '_ctlLabel_20
        '
        Me._ctlLabel_20.AutoSize = True
        Me._ctlLabel_20.BackColor = System.Drawing.Color.White
        Me._ctlLabel_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_20.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_20, CType(20, Short))
        Me._ctlLabel_20.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_20.Name = "_ctlLabel_20"
        Me._ctlLabel_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_20.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_20.TabIndex = 19
        '
        '_ctlLabel_21
        '
        Me._ctlLabel_21.AutoSize = True
        Me._ctlLabel_21.BackColor = System.Drawing.Color.White
        Me._ctlLabel_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_21.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_21, CType(21, Short))
        Me._ctlLabel_21.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_21.Name = "_ctlLabel_21"
        Me._ctlLabel_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_21.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_21.TabIndex = 20
        '
        '_ctlLabel_22
        '
        Me._ctlLabel_22.AutoSize = True
        Me._ctlLabel_22.BackColor = System.Drawing.Color.White
        Me._ctlLabel_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_22.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_22, CType(22, Short))
        Me._ctlLabel_22.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_22.Name = "_ctlLabel_22"
        Me._ctlLabel_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_22.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_22.TabIndex = 21
        '
        '_ctlLabel_23
        '
        Me._ctlLabel_23.AutoSize = True
        Me._ctlLabel_23.BackColor = System.Drawing.Color.White
        Me._ctlLabel_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_23.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_23, CType(23, Short))
        Me._ctlLabel_23.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_23.Name = "_ctlLabel_23"
        Me._ctlLabel_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_23.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_23.TabIndex = 22
        '
        '_ctlLabel_24
        '
        Me._ctlLabel_24.AutoSize = True
        Me._ctlLabel_24.BackColor = System.Drawing.Color.White
        Me._ctlLabel_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_24.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_24, CType(24, Short))
        Me._ctlLabel_24.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_24.Name = "_ctlLabel_24"
        Me._ctlLabel_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_24.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_24.TabIndex = 23
        '
        '_ctlLabel_25
        '
        Me._ctlLabel_25.AutoSize = True
        Me._ctlLabel_25.BackColor = System.Drawing.Color.White
        Me._ctlLabel_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_25.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_25, CType(25, Short))
        Me._ctlLabel_25.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_25.Name = "_ctlLabel_25"
        Me._ctlLabel_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_25.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_25.TabIndex = 24
        '
        '_ctlLabel_26
        '
        Me._ctlLabel_26.AutoSize = True
        Me._ctlLabel_26.BackColor = System.Drawing.Color.White
        Me._ctlLabel_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_26.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_26, CType(26, Short))
        Me._ctlLabel_26.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_26.Name = "_ctlLabel_26"
        Me._ctlLabel_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_26.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_26.TabIndex = 25
        '
        '_ctlLabel_27
        '
        Me._ctlLabel_27.AutoSize = True
        Me._ctlLabel_27.BackColor = System.Drawing.Color.White
        Me._ctlLabel_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_27.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_27, CType(27, Short))
        Me._ctlLabel_27.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_27.Name = "_ctlLabel_27"
        Me._ctlLabel_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_27.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_27.TabIndex = 26
        '
        '_ctlLabel_28
        '
        Me._ctlLabel_28.AutoSize = True
        Me._ctlLabel_28.BackColor = System.Drawing.Color.White
        Me._ctlLabel_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_28.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_28, CType(28, Short))
        Me._ctlLabel_28.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_28.Name = "_ctlLabel_28"
        Me._ctlLabel_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_28.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_28.TabIndex = 27
        '
        '_ctlLabel_29
        '
        Me._ctlLabel_29.AutoSize = True
        Me._ctlLabel_29.BackColor = System.Drawing.Color.White
        Me._ctlLabel_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_29.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_29, CType(29, Short))
        Me._ctlLabel_29.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_29.Name = "_ctlLabel_29"
        Me._ctlLabel_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_29.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_29.TabIndex = 28
        '
        '_ctlLabel_30
        '
        Me._ctlLabel_30.AutoSize = True
        Me._ctlLabel_30.BackColor = System.Drawing.Color.White
        Me._ctlLabel_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_30.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_30, CType(30, Short))
        Me._ctlLabel_30.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_30.Name = "_ctlLabel_30"
        Me._ctlLabel_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_30.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_30.TabIndex = 29
        '
        '_ctlLabel_31
        '
        Me._ctlLabel_31.AutoSize = True
        Me._ctlLabel_31.BackColor = System.Drawing.Color.White
        Me._ctlLabel_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_31.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_31, CType(31, Short))
        Me._ctlLabel_31.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_31.Name = "_ctlLabel_31"
        Me._ctlLabel_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_31.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_31.TabIndex = 30
        '
        '_ctlLabel_32
        '
        Me._ctlLabel_32.AutoSize = True
        Me._ctlLabel_32.BackColor = System.Drawing.Color.White
        Me._ctlLabel_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_32.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_32, CType(32, Short))
        Me._ctlLabel_32.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_32.Name = "_ctlLabel_32"
        Me._ctlLabel_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_32.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_32.TabIndex = 31
        '
        '_ctlLabel_33
        '
        Me._ctlLabel_33.AutoSize = True
        Me._ctlLabel_33.BackColor = System.Drawing.Color.White
        Me._ctlLabel_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_33.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_33, CType(33, Short))
        Me._ctlLabel_33.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_33.Name = "_ctlLabel_33"
        Me._ctlLabel_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_33.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_33.TabIndex = 32
        '
        '_ctlLabel_34
        '
        Me._ctlLabel_34.AutoSize = True
        Me._ctlLabel_34.BackColor = System.Drawing.Color.White
        Me._ctlLabel_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_34.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_34, CType(34, Short))
        Me._ctlLabel_34.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_34.Name = "_ctlLabel_34"
        Me._ctlLabel_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_34.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_34.TabIndex = 33
        '
        '_ctlLabel_35
        '
        Me._ctlLabel_35.AutoSize = True
        Me._ctlLabel_35.BackColor = System.Drawing.Color.White
        Me._ctlLabel_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_35.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_35, CType(35, Short))
        Me._ctlLabel_35.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_35.Name = "_ctlLabel_35"
        Me._ctlLabel_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_35.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_35.TabIndex = 34
        '
        '_ctlLabel_36
        '
        Me._ctlLabel_36.AutoSize = True
        Me._ctlLabel_36.BackColor = System.Drawing.Color.White
        Me._ctlLabel_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_36.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_36, CType(36, Short))
        Me._ctlLabel_36.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_36.Name = "_ctlLabel_36"
        Me._ctlLabel_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_36.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_36.TabIndex = 35
        '
        '_ctlLabel_37
        '
        Me._ctlLabel_37.AutoSize = True
        Me._ctlLabel_37.BackColor = System.Drawing.Color.White
        Me._ctlLabel_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_37.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_37, CType(37, Short))
        Me._ctlLabel_37.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_37.Name = "_ctlLabel_37"
        Me._ctlLabel_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_37.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_37.TabIndex = 36
        '
        '_ctlLabel_38
        '
        Me._ctlLabel_38.AutoSize = True
        Me._ctlLabel_38.BackColor = System.Drawing.Color.White
        Me._ctlLabel_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_38.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_38, CType(38, Short))
        Me._ctlLabel_38.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_38.Name = "_ctlLabel_38"
        Me._ctlLabel_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_38.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_38.TabIndex = 37
        '
        '_ctlLabel_39
        '
        Me._ctlLabel_39.AutoSize = True
        Me._ctlLabel_39.BackColor = System.Drawing.Color.White
        Me._ctlLabel_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_39.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_39, CType(39, Short))
        Me._ctlLabel_39.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_39.Name = "_ctlLabel_39"
        Me._ctlLabel_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_39.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_39.TabIndex = 38
        '
        '_ctlLabel_40
        '
        Me._ctlLabel_40.AutoSize = True
        Me._ctlLabel_40.BackColor = System.Drawing.Color.White
        Me._ctlLabel_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_40.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_40, CType(40, Short))
        Me._ctlLabel_40.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_40.Name = "_ctlLabel_40"
        Me._ctlLabel_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_40.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_40.TabIndex = 39
        '
        '_ctlLabel_41
        '
        Me._ctlLabel_41.AutoSize = True
        Me._ctlLabel_41.BackColor = System.Drawing.Color.White
        Me._ctlLabel_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_41.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_41, CType(41, Short))
        Me._ctlLabel_41.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_41.Name = "_ctlLabel_41"
        Me._ctlLabel_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_41.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_41.TabIndex = 40
        '
        '_ctlLabel_42
        '
        Me._ctlLabel_42.AutoSize = True
        Me._ctlLabel_42.BackColor = System.Drawing.Color.White
        Me._ctlLabel_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_42.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_42, CType(42, Short))
        Me._ctlLabel_42.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_42.Name = "_ctlLabel_42"
        Me._ctlLabel_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_42.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_42.TabIndex = 41
        '
        '_ctlLabel_43
        '
        Me._ctlLabel_43.AutoSize = True
        Me._ctlLabel_43.BackColor = System.Drawing.Color.White
        Me._ctlLabel_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_43.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_43, CType(43, Short))
        Me._ctlLabel_43.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_43.Name = "_ctlLabel_43"
        Me._ctlLabel_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_43.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_43.TabIndex = 42
        '
        '_ctlLabel_44
        '
        Me._ctlLabel_44.AutoSize = True
        Me._ctlLabel_44.BackColor = System.Drawing.Color.White
        Me._ctlLabel_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_44.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_44, CType(44, Short))
        Me._ctlLabel_44.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_44.Name = "_ctlLabel_44"
        Me._ctlLabel_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_44.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_44.TabIndex = 43
        '
        '_ctlLabel_45
        '
        Me._ctlLabel_45.AutoSize = True
        Me._ctlLabel_45.BackColor = System.Drawing.Color.White
        Me._ctlLabel_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_45.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_45, CType(45, Short))
        Me._ctlLabel_45.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_45.Name = "_ctlLabel_45"
        Me._ctlLabel_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_45.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_45.TabIndex = 44
        '
        '_ctlLabel_46
        '
        Me._ctlLabel_46.AutoSize = True
        Me._ctlLabel_46.BackColor = System.Drawing.Color.White
        Me._ctlLabel_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_46.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_46, CType(46, Short))
        Me._ctlLabel_46.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_46.Name = "_ctlLabel_46"
        Me._ctlLabel_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_46.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_46.TabIndex = 45
        '
        '_ctlLabel_47
        '
        Me._ctlLabel_47.AutoSize = True
        Me._ctlLabel_47.BackColor = System.Drawing.Color.White
        Me._ctlLabel_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_47.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_47, CType(47, Short))
        Me._ctlLabel_47.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_47.Name = "_ctlLabel_47"
        Me._ctlLabel_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_47.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_47.TabIndex = 46
        '
        '_ctlLabel_48
        '
        Me._ctlLabel_48.AutoSize = True
        Me._ctlLabel_48.BackColor = System.Drawing.Color.White
        Me._ctlLabel_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_48.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_48, CType(48, Short))
        Me._ctlLabel_48.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_48.Name = "_ctlLabel_48"
        Me._ctlLabel_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_48.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_48.TabIndex = 47
        '
        '_ctlLabel_49
        '
        Me._ctlLabel_49.AutoSize = True
        Me._ctlLabel_49.BackColor = System.Drawing.Color.White
        Me._ctlLabel_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_49.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_49, CType(49, Short))
        Me._ctlLabel_49.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_49.Name = "_ctlLabel_49"
        Me._ctlLabel_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_49.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_49.TabIndex = 48
        '
        '_ctlLabel_50
        '
        Me._ctlLabel_50.AutoSize = True
        Me._ctlLabel_50.BackColor = System.Drawing.Color.White
        Me._ctlLabel_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_50.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_50, CType(50, Short))
        Me._ctlLabel_50.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_50.Name = "_ctlLabel_50"
        Me._ctlLabel_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_50.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_50.TabIndex = 49
        '
        '_ctlLabel_51
        '
        Me._ctlLabel_51.AutoSize = True
        Me._ctlLabel_51.BackColor = System.Drawing.Color.White
        Me._ctlLabel_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_51.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_51, CType(51, Short))
        Me._ctlLabel_51.Location = New System.Drawing.Point(-24, 3)
        Me._ctlLabel_51.Name = "_ctlLabel_51"
        Me._ctlLabel_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_51.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_51.TabIndex = 50
        '
        '_ctlLine_1
        '
        Me._ctlLine_1.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_1, CType(1, Short))
        Me._ctlLine_1.Location = New System.Drawing.Point(2, 7)
        Me._ctlLine_1.Name = "_ctlLine_1"
        Me._ctlLine_1.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_1.TabIndex = 760
        '
        '_ctlLine_2
        '
        Me._ctlLine_2.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_2, CType(2, Short))
        Me._ctlLine_2.Location = New System.Drawing.Point(2, 7)
        Me._ctlLine_2.Name = "_ctlLine_2"
        Me._ctlLine_2.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_2.TabIndex = 761
        '
        '_ctlLine_3
        '
        Me._ctlLine_3.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_3, CType(3, Short))
        Me._ctlLine_3.Location = New System.Drawing.Point(768, 7)
        Me._ctlLine_3.Name = "_ctlLine_3"
        Me._ctlLine_3.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_3.TabIndex = 762
        '
        '_ctlLine_4
        '
        Me._ctlLine_4.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_4, CType(4, Short))
        Me._ctlLine_4.Location = New System.Drawing.Point(2, 39)
        Me._ctlLine_4.Name = "_ctlLine_4"
        Me._ctlLine_4.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_4.TabIndex = 763
        '
        '_ctlLine_5
        '
        Me._ctlLine_5.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_5, CType(5, Short))
        Me._ctlLine_5.Location = New System.Drawing.Point(655, 7)
        Me._ctlLine_5.Name = "_ctlLine_5"
        Me._ctlLine_5.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_5.TabIndex = 764
        '
        '_ctlLine_6
        '
        Me._ctlLine_6.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_6, CType(6, Short))
        Me._ctlLine_6.Location = New System.Drawing.Point(655, 7)
        Me._ctlLine_6.Name = "_ctlLine_6"
        Me._ctlLine_6.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_6.TabIndex = 765
        '
        '_ctlLine_7
        '
        Me._ctlLine_7.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_7, CType(7, Short))
        Me._ctlLine_7.Location = New System.Drawing.Point(770, 7)
        Me._ctlLine_7.Name = "_ctlLine_7"
        Me._ctlLine_7.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_7.TabIndex = 766
        '
        '_ctlLine_8
        '
        Me._ctlLine_8.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_8, CType(8, Short))
        Me._ctlLine_8.Location = New System.Drawing.Point(655, 39)
        Me._ctlLine_8.Name = "_ctlLine_8"
        Me._ctlLine_8.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_8.TabIndex = 767
        '
        '_ctlLine_9
        '
        Me._ctlLine_9.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_9, CType(9, Short))
        Me._ctlLine_9.Location = New System.Drawing.Point(18, 31)
        Me._ctlLine_9.Name = "_ctlLine_9"
        Me._ctlLine_9.Size = New System.Drawing.Size(73, 1)
        Me._ctlLine_9.TabIndex = 768
        '
        '_ctlLine_10
        '
        Me._ctlLine_10.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_10, CType(10, Short))
        Me._ctlLine_10.Location = New System.Drawing.Point(2, 39)
        Me._ctlLine_10.Name = "_ctlLine_10"
        Me._ctlLine_10.Size = New System.Drawing.Size(303, 1)
        Me._ctlLine_10.TabIndex = 769
        '
        '_ctlLine_11
        '
        Me._ctlLine_11.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_11, CType(11, Short))
        Me._ctlLine_11.Location = New System.Drawing.Point(2, 39)
        Me._ctlLine_11.Name = "_ctlLine_11"
        Me._ctlLine_11.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_11.TabIndex = 770
        '
        '_ctlLine_12
        '
        Me._ctlLine_12.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_12, CType(12, Short))
        Me._ctlLine_12.Location = New System.Drawing.Point(2, 87)
        Me._ctlLine_12.Name = "_ctlLine_12"
        Me._ctlLine_12.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_12.TabIndex = 771
        '
        '_ctlLine_13
        '
        Me._ctlLine_13.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_13, CType(13, Short))
        Me._ctlLine_13.Location = New System.Drawing.Point(2, 135)
        Me._ctlLine_13.Name = "_ctlLine_13"
        Me._ctlLine_13.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_13.TabIndex = 772
        '
        '_ctlLine_14
        '
        Me._ctlLine_14.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_14, CType(14, Short))
        Me._ctlLine_14.Location = New System.Drawing.Point(304, 39)
        Me._ctlLine_14.Name = "_ctlLine_14"
        Me._ctlLine_14.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_14.TabIndex = 773
        '
        '_ctlLine_15
        '
        Me._ctlLine_15.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_15, CType(15, Short))
        Me._ctlLine_15.Location = New System.Drawing.Point(304, 87)
        Me._ctlLine_15.Name = "_ctlLine_15"
        Me._ctlLine_15.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_15.TabIndex = 774
        '
        '_ctlLine_16
        '
        Me._ctlLine_16.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_16, CType(16, Short))
        Me._ctlLine_16.Location = New System.Drawing.Point(304, 135)
        Me._ctlLine_16.Name = "_ctlLine_16"
        Me._ctlLine_16.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_16.TabIndex = 775
        '
        '_ctlLine_17
        '
        Me._ctlLine_17.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_17, CType(17, Short))
        Me._ctlLine_17.Location = New System.Drawing.Point(2, 167)
        Me._ctlLine_17.Name = "_ctlLine_17"
        Me._ctlLine_17.Size = New System.Drawing.Size(303, 1)
        Me._ctlLine_17.TabIndex = 776
        '
        '_ctlLine_18
        '
        Me._ctlLine_18.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_18, CType(18, Short))
        Me._ctlLine_18.Location = New System.Drawing.Point(64, 39)
        Me._ctlLine_18.Name = "_ctlLine_18"
        Me._ctlLine_18.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_18.TabIndex = 777
        '
        '_ctlLine_19
        '
        Me._ctlLine_19.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_19, CType(19, Short))
        Me._ctlLine_19.Location = New System.Drawing.Point(304, 39)
        Me._ctlLine_19.Name = "_ctlLine_19"
        Me._ctlLine_19.Size = New System.Drawing.Size(466, 1)
        Me._ctlLine_19.TabIndex = 778
        '
        '_ctlLine_20
        '
        Me._ctlLine_20.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_20, CType(20, Short))
        Me._ctlLine_20.Location = New System.Drawing.Point(304, 39)
        Me._ctlLine_20.Name = "_ctlLine_20"
        Me._ctlLine_20.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_20.TabIndex = 779
        '
        '_ctlLine_21
        '
        Me._ctlLine_21.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_21, CType(21, Short))
        Me._ctlLine_21.Location = New System.Drawing.Point(304, 87)
        Me._ctlLine_21.Name = "_ctlLine_21"
        Me._ctlLine_21.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_21.TabIndex = 780
        '
        '_ctlLine_22
        '
        Me._ctlLine_22.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_22, CType(22, Short))
        Me._ctlLine_22.Location = New System.Drawing.Point(304, 135)
        Me._ctlLine_22.Name = "_ctlLine_22"
        Me._ctlLine_22.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_22.TabIndex = 781
        '
        '_ctlLine_23
        '
        Me._ctlLine_23.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_23, CType(23, Short))
        Me._ctlLine_23.Location = New System.Drawing.Point(768, 39)
        Me._ctlLine_23.Name = "_ctlLine_23"
        Me._ctlLine_23.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_23.TabIndex = 782
        '
        '_ctlLine_24
        '
        Me._ctlLine_24.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_24, CType(24, Short))
        Me._ctlLine_24.Location = New System.Drawing.Point(768, 87)
        Me._ctlLine_24.Name = "_ctlLine_24"
        Me._ctlLine_24.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_24.TabIndex = 783
        '
        '_ctlLine_25
        '
        Me._ctlLine_25.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_25, CType(25, Short))
        Me._ctlLine_25.Location = New System.Drawing.Point(768, 135)
        Me._ctlLine_25.Name = "_ctlLine_25"
        Me._ctlLine_25.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_25.TabIndex = 784
        '
        '_ctlLine_26
        '
        Me._ctlLine_26.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_26, CType(26, Short))
        Me._ctlLine_26.Location = New System.Drawing.Point(304, 167)
        Me._ctlLine_26.Name = "_ctlLine_26"
        Me._ctlLine_26.Size = New System.Drawing.Size(466, 1)
        Me._ctlLine_26.TabIndex = 785
        '
        '_ctlLine_27
        '
        Me._ctlLine_27.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_27, CType(27, Short))
        Me._ctlLine_27.Location = New System.Drawing.Point(64, 55)
        Me._ctlLine_27.Name = "_ctlLine_27"
        Me._ctlLine_27.Size = New System.Drawing.Size(240, 1)
        Me._ctlLine_27.TabIndex = 786
        '
        '_ctlLine_28
        '
        Me._ctlLine_28.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_28, CType(28, Short))
        Me._ctlLine_28.Location = New System.Drawing.Point(64, 55)
        Me._ctlLine_28.Name = "_ctlLine_28"
        Me._ctlLine_28.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_28.TabIndex = 787
        '
        '_ctlLine_29
        '
        Me._ctlLine_29.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_29, CType(29, Short))
    End Sub
End Class

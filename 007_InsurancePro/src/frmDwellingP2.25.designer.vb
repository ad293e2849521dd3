Partial Class frmDwellingP2
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        _ctlLabel_1127.Size = New System.Drawing.Size(0, 11)
        _ctlLabel_1127.TabIndex = 1137
        _ctlLabel_0.AutoSize = True
        _ctlLabel_0.BackColor = System.Drawing.Color.White
        _ctlLabel_0.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_0, CType(0, Short))
        _ctlLabel_0.Location = New System.Drawing.Point(6, 774)
        _ctlLabel_0.Name = "_ctlLabel_0"
        _ctlLabel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_0.Size = New System.Drawing.Size(0, 11)
        _ctlLabel_0.TabIndex = 1136
        _ctlLabel_1.AutoSize = True
        _ctlLabel_1.BackColor = System.Drawing.Color.White
        _ctlLabel_1.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1, CType(1, Short))
        _ctlLabel_1.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_1.Name = "_ctlLabel_1"
        _ctlLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_1.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_1.TabIndex = 0
        _ctlLabel_2.AutoSize = True
        _ctlLabel_2.BackColor = System.Drawing.Color.White
        _ctlLabel_2.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_2.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_2, CType(2, Short))
        _ctlLabel_2.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_2.Name = "_ctlLabel_2"
        _ctlLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_2.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_2.TabIndex = 1
        _ctlLabel_3.AutoSize = True
        _ctlLabel_3.BackColor = System.Drawing.Color.White
        _ctlLabel_3.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_3.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_3, CType(3, Short))
        _ctlLabel_3.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_3.Name = "_ctlLabel_3"
        _ctlLabel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_3.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_3.TabIndex = 2
        _ctlLabel_4.AutoSize = True
        _ctlLabel_4.BackColor = System.Drawing.Color.White
        _ctlLabel_4.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_4.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_4, CType(4, Short))
        _ctlLabel_4.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_4.Name = "_ctlLabel_4"
        _ctlLabel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_4.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_4.TabIndex = 3
        _ctlLabel_5.AutoSize = True
        _ctlLabel_5.BackColor = System.Drawing.Color.White
        _ctlLabel_5.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_5.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_5, CType(5, Short))
        _ctlLabel_5.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_5.Name = "_ctlLabel_5"
        _ctlLabel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_5.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_5.TabIndex = 4
        _ctlLabel_6.AutoSize = True
        _ctlLabel_6.BackColor = System.Drawing.Color.White
        _ctlLabel_6.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_6.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_6, CType(6, Short))
        _ctlLabel_6.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_6.Name = "_ctlLabel_6"
        _ctlLabel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_6.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_6.TabIndex = 5
        _ctlLabel_7.AutoSize = True
        _ctlLabel_7.BackColor = System.Drawing.Color.White
        _ctlLabel_7.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_7.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_7, CType(7, Short))
        _ctlLabel_7.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_7.Name = "_ctlLabel_7"
        _ctlLabel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_7.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_7.TabIndex = 6
        _ctlLabel_8.AutoSize = True
        _ctlLabel_8.BackColor = System.Drawing.Color.White
        _ctlLabel_8.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_8.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_8, CType(8, Short))
        _ctlLabel_8.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_8.Name = "_ctlLabel_8"
        _ctlLabel_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_8.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_8.TabIndex = 7
        _ctlLabel_9.AutoSize = True
        _ctlLabel_9.BackColor = System.Drawing.Color.White
        _ctlLabel_9.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_9.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_9, CType(9, Short))
        _ctlLabel_9.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_9.Name = "_ctlLabel_9"
        _ctlLabel_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_9.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_9.TabIndex = 8
        _ctlLabel_10.AutoSize = True
        _ctlLabel_10.BackColor = System.Drawing.Color.White
        _ctlLabel_10.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_10.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_10, CType(10, Short))
        _ctlLabel_10.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_10.Name = "_ctlLabel_10"
        _ctlLabel_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_10.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_10.TabIndex = 9
        _ctlLabel_11.AutoSize = True
        _ctlLabel_11.BackColor = System.Drawing.Color.White
        _ctlLabel_11.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_11.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_11, CType(11, Short))
        _ctlLabel_11.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_11.Name = "_ctlLabel_11"
        _ctlLabel_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_11.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_11.TabIndex = 10
        _ctlLabel_12.AutoSize = True
        _ctlLabel_12.BackColor = System.Drawing.Color.White
        _ctlLabel_12.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_12.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_12, CType(12, Short))
        _ctlLabel_12.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_12.Name = "_ctlLabel_12"
        _ctlLabel_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_12.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_12.TabIndex = 11
        _ctlLabel_13.AutoSize = True
        _ctlLabel_13.BackColor = System.Drawing.Color.White
        _ctlLabel_13.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_13.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_13, CType(13, Short))
        _ctlLabel_13.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_13.Name = "_ctlLabel_13"
        _ctlLabel_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_13.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_13.TabIndex = 12
        _ctlLabel_14.AutoSize = True
        _ctlLabel_14.BackColor = System.Drawing.Color.White
        _ctlLabel_14.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_14.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_14, CType(14, Short))
        _ctlLabel_14.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_14.Name = "_ctlLabel_14"
        _ctlLabel_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_14.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_14.TabIndex = 13
        _ctlLabel_15.AutoSize = True
        _ctlLabel_15.BackColor = System.Drawing.Color.White
        _ctlLabel_15.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_15.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_15, CType(15, Short))
        _ctlLabel_15.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_15.Name = "_ctlLabel_15"
        _ctlLabel_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_15.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_15.TabIndex = 14
        _ctlLabel_16.AutoSize = True
        _ctlLabel_16.BackColor = System.Drawing.Color.White
        _ctlLabel_16.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_16.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_16, CType(16, Short))
        _ctlLabel_16.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_16.Name = "_ctlLabel_16"
        _ctlLabel_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_16.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_16.TabIndex = 15
        _ctlLabel_17.AutoSize = True
        _ctlLabel_17.BackColor = System.Drawing.Color.White
        _ctlLabel_17.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_17.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_17, CType(17, Short))
        _ctlLabel_17.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_17.Name = "_ctlLabel_17"
        _ctlLabel_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_17.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_17.TabIndex = 16
        _ctlLabel_18.AutoSize = True
        _ctlLabel_18.BackColor = System.Drawing.Color.White
        _ctlLabel_18.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_18.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_18, CType(18, Short))
        _ctlLabel_18.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_18.Name = "_ctlLabel_18"
        _ctlLabel_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_18.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_18.TabIndex = 17
        _ctlLabel_19.AutoSize = True
        _ctlLabel_19.BackColor = System.Drawing.Color.White
        _ctlLabel_19.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_19.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_19, CType(19, Short))
        _ctlLabel_19.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_19.Name = "_ctlLabel_19"
        _ctlLabel_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_19.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_19.TabIndex = 18
        _ctlLabel_20.AutoSize = True
        _ctlLabel_20.BackColor = System.Drawing.Color.White
        _ctlLabel_20.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_20.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_20, CType(20, Short))
        _ctlLabel_20.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_20.Name = "_ctlLabel_20"
        _ctlLabel_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_20.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_20.TabIndex = 19
        _ctlLabel_21.AutoSize = True
        _ctlLabel_21.BackColor = System.Drawing.Color.White
        _ctlLabel_21.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_21.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_21, CType(21, Short))
        _ctlLabel_21.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_21.Name = "_ctlLabel_21"
        _ctlLabel_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_21.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_21.TabIndex = 20
        _ctlLabel_22.AutoSize = True
        _ctlLabel_22.BackColor = System.Drawing.Color.White
        _ctlLabel_22.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_22.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_22, CType(22, Short))
        _ctlLabel_22.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_22.Name = "_ctlLabel_22"
        _ctlLabel_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_22.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_22.TabIndex = 21
        _ctlLabel_23.AutoSize = True
        _ctlLabel_23.BackColor = System.Drawing.Color.White
        _ctlLabel_23.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_23.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_23, CType(23, Short))
        _ctlLabel_23.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_23.Name = "_ctlLabel_23"
        _ctlLabel_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_23.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_23.TabIndex = 22
        _ctlLabel_24.AutoSize = True
        _ctlLabel_24.BackColor = System.Drawing.Color.White
        _ctlLabel_24.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_24.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_24, CType(24, Short))
        _ctlLabel_24.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_24.Name = "_ctlLabel_24"
        _ctlLabel_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_24.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_24.TabIndex = 23
        _ctlLabel_25.AutoSize = True
        _ctlLabel_25.BackColor = System.Drawing.Color.White
        _ctlLabel_25.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_25.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_25, CType(25, Short))
        _ctlLabel_25.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_25.Name = "_ctlLabel_25"
        _ctlLabel_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_25.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_25.TabIndex = 24
        _ctlLabel_26.AutoSize = True
        _ctlLabel_26.BackColor = System.Drawing.Color.White
        _ctlLabel_26.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_26.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_26, CType(26, Short))
        _ctlLabel_26.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_26.Name = "_ctlLabel_26"
        _ctlLabel_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_26.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_26.TabIndex = 25
        _ctlLabel_27.AutoSize = True
        _ctlLabel_27.BackColor = System.Drawing.Color.White
        _ctlLabel_27.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_27.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_27, CType(27, Short))
        _ctlLabel_27.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_27.Name = "_ctlLabel_27"
        _ctlLabel_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_27.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_27.TabIndex = 26
        _ctlLabel_28.AutoSize = True
        _ctlLabel_28.BackColor = System.Drawing.Color.White
        _ctlLabel_28.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_28.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_28, CType(28, Short))
        _ctlLabel_28.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_28.Name = "_ctlLabel_28"
        _ctlLabel_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_28.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_28.TabIndex = 27
        _ctlLabel_29.AutoSize = True
        _ctlLabel_29.BackColor = System.Drawing.Color.White
        _ctlLabel_29.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_29.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_29, CType(29, Short))
        _ctlLabel_29.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_29.Name = "_ctlLabel_29"
        _ctlLabel_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_29.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_29.TabIndex = 28
        _ctlLabel_30.AutoSize = True
        _ctlLabel_30.BackColor = System.Drawing.Color.White
        _ctlLabel_30.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_30.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_30, CType(30, Short))
        _ctlLabel_30.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_30.Name = "_ctlLabel_30"
        _ctlLabel_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_30.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_30.TabIndex = 29
        _ctlLabel_31.AutoSize = True
        _ctlLabel_31.BackColor = System.Drawing.Color.White
        _ctlLabel_31.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_31.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_31, CType(31, Short))
        _ctlLabel_31.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_31.Name = "_ctlLabel_31"
        _ctlLabel_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_31.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_31.TabIndex = 30
        _ctlLabel_32.AutoSize = True
        _ctlLabel_32.BackColor = System.Drawing.Color.White
        _ctlLabel_32.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_32.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_32, CType(32, Short))
        _ctlLabel_32.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_32.Name = "_ctlLabel_32"
        _ctlLabel_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_32.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_32.TabIndex = 31
        _ctlLabel_33.AutoSize = True
        _ctlLabel_33.BackColor = System.Drawing.Color.White
        _ctlLabel_33.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_33.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_33, CType(33, Short))
        _ctlLabel_33.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_33.Name = "_ctlLabel_33"
        _ctlLabel_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_33.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_33.TabIndex = 32
        _ctlLabel_34.AutoSize = True
        _ctlLabel_34.BackColor = System.Drawing.Color.White
        _ctlLabel_34.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_34.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_34, CType(34, Short))
        _ctlLabel_34.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_34.Name = "_ctlLabel_34"
        _ctlLabel_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_34.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_34.TabIndex = 33
        _ctlLabel_35.AutoSize = True
        _ctlLabel_35.BackColor = System.Drawing.Color.White
        _ctlLabel_35.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_35.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_35, CType(35, Short))
        _ctlLabel_35.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_35.Name = "_ctlLabel_35"
        _ctlLabel_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_35.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_35.TabIndex = 34
        _ctlLabel_36.AutoSize = True
        _ctlLabel_36.BackColor = System.Drawing.Color.White
        _ctlLabel_36.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_36.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_36, CType(36, Short))
        _ctlLabel_36.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_36.Name = "_ctlLabel_36"
        _ctlLabel_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_36.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_36.TabIndex = 35
        _ctlLabel_37.AutoSize = True
        _ctlLabel_37.BackColor = System.Drawing.Color.White
        _ctlLabel_37.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_37.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_37, CType(37, Short))
        _ctlLabel_37.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_37.Name = "_ctlLabel_37"
        _ctlLabel_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_37.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_37.TabIndex = 36
        _ctlLabel_38.AutoSize = True
        _ctlLabel_38.BackColor = System.Drawing.Color.White
        _ctlLabel_38.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_38.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_38, CType(38, Short))
        _ctlLabel_38.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_38.Name = "_ctlLabel_38"
        _ctlLabel_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_38.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_38.TabIndex = 37
        _ctlLabel_39.AutoSize = True
        _ctlLabel_39.BackColor = System.Drawing.Color.White
        _ctlLabel_39.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_39.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_39, CType(39, Short))
        _ctlLabel_39.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_39.Name = "_ctlLabel_39"
        _ctlLabel_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_39.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_39.TabIndex = 38
        _ctlLabel_40.AutoSize = True
        _ctlLabel_40.BackColor = System.Drawing.Color.White
        _ctlLabel_40.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_40.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_40, CType(40, Short))
        _ctlLabel_40.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_40.Name = "_ctlLabel_40"
        _ctlLabel_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_40.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_40.TabIndex = 39
        _ctlLabel_41.AutoSize = True
        _ctlLabel_41.BackColor = System.Drawing.Color.White
        _ctlLabel_41.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_41.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_41, CType(41, Short))
        _ctlLabel_41.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_41.Name = "_ctlLabel_41"
        _ctlLabel_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_41.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_41.TabIndex = 40
        _ctlLabel_42.AutoSize = True
        _ctlLabel_42.BackColor = System.Drawing.Color.White
        _ctlLabel_42.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_42.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_42, CType(42, Short))
        _ctlLabel_42.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_42.Name = "_ctlLabel_42"
        _ctlLabel_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_42.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_42.TabIndex = 41
        _ctlLabel_43.AutoSize = True
        _ctlLabel_43.BackColor = System.Drawing.Color.White
        _ctlLabel_43.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_43.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_43, CType(43, Short))
        _ctlLabel_43.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_43.Name = "_ctlLabel_43"
        _ctlLabel_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_43.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_43.TabIndex = 42
        _ctlLabel_44.AutoSize = True
        _ctlLabel_44.BackColor = System.Drawing.Color.White
        _ctlLabel_44.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_44.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_44, CType(44, Short))
        _ctlLabel_44.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_44.Name = "_ctlLabel_44"
        _ctlLabel_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_44.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_44.TabIndex = 43
        _ctlLabel_45.AutoSize = True
        _ctlLabel_45.BackColor = System.Drawing.Color.White
        _ctlLabel_45.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_45.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_45, CType(45, Short))
        _ctlLabel_45.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_45.Name = "_ctlLabel_45"
        _ctlLabel_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_45.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_45.TabIndex = 44
        _ctlLabel_46.AutoSize = True
        _ctlLabel_46.BackColor = System.Drawing.Color.White
        _ctlLabel_46.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_46.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_46, CType(46, Short))
        _ctlLabel_46.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_46.Name = "_ctlLabel_46"
        _ctlLabel_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_46.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_46.TabIndex = 45
        _ctlLabel_47.AutoSize = True
        _ctlLabel_47.BackColor = System.Drawing.Color.White
        _ctlLabel_47.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_47.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_47, CType(47, Short))
        _ctlLabel_47.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_47.Name = "_ctlLabel_47"
        _ctlLabel_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_47.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_47.TabIndex = 46
        _ctlLabel_48.AutoSize = True
        _ctlLabel_48.BackColor = System.Drawing.Color.White
        _ctlLabel_48.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_48.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_48, CType(48, Short))
        _ctlLabel_48.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_48.Name = "_ctlLabel_48"
        _ctlLabel_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_48.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_48.TabIndex = 47
        _ctlLabel_49.AutoSize = True
        _ctlLabel_49.BackColor = System.Drawing.Color.White
        _ctlLabel_49.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_49.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_49, CType(49, Short))
        _ctlLabel_49.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_49.Name = "_ctlLabel_49"
        _ctlLabel_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_49.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_49.TabIndex = 48
        _ctlLabel_50.AutoSize = True
        _ctlLabel_50.BackColor = System.Drawing.Color.White
        _ctlLabel_50.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_50.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_50, CType(50, Short))
        _ctlLabel_50.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_50.Name = "_ctlLabel_50"
        _ctlLabel_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_50.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_50.TabIndex = 49
        _ctlLabel_51.AutoSize = True
        _ctlLabel_51.BackColor = System.Drawing.Color.White
        _ctlLabel_51.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_51.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_51, CType(51, Short))
        _ctlLabel_51.Location = New System.Drawing.Point(-22, -32)
        _ctlLabel_51.Name = "_ctlLabel_51"
        _ctlLabel_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_51.Size = New System.Drawing.Size(0, 10)
        _ctlLabel_51.TabIndex = 50
        _ctlLine_1.BackColor = System.Drawing.Color.Red
        _ctlLine_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_1.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_1, CType(1, Short))
        _ctlLine_1.Location = New System.Drawing.Point(2, 28)
        _ctlLine_1.Name = "_ctlLine_1"
        _ctlLine_1.Size = New System.Drawing.Size(767, 1)
        _ctlLine_1.TabIndex = 1267
        _ctlLine_1.Text = "_ctlLine_1"
        _ctlLine_2.BackColor = System.Drawing.Color.Red
        _ctlLine_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_2.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_2, CType(2, Short))
        _ctlLine_2.Location = New System.Drawing.Point(2, 28)
        _ctlLine_2.Name = "_ctlLine_2"
        _ctlLine_2.Size = New System.Drawing.Size(1, 48)
        _ctlLine_2.TabIndex = 1268
        _ctlLine_2.Text = "_ctlLine_2"
        _ctlLine_3.BackColor = System.Drawing.Color.Red
        _ctlLine_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_3.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_3, CType(3, Short))
        _ctlLine_3.Location = New System.Drawing.Point(2, 76)
        _ctlLine_3.Name = "_ctlLine_3"
        _ctlLine_3.Size = New System.Drawing.Size(1, 48)
        _ctlLine_3.TabIndex = 1269
        _ctlLine_3.Text = "_ctlLine_3"
        _ctlLine_4.BackColor = System.Drawing.Color.Red
        _ctlLine_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_4.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_4, CType(4, Short))
        _ctlLine_4.Location = New System.Drawing.Point(2, 124)
        _ctlLine_4.Name = "_ctlLine_4"
        _ctlLine_4.Size = New System.Drawing.Size(1, 48)
        _ctlLine_4.TabIndex = 1270
        _ctlLine_4.Text = "_ctlLine_4"
        _ctlLine_5.BackColor = System.Drawing.Color.Red
        _ctlLine_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_5.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_5, CType(5, Short))
        _ctlLine_5.Location = New System.Drawing.Point(2, 172)
        _ctlLine_5.Name = "_ctlLine_5"
        _ctlLine_5.Size = New System.Drawing.Size(1, 48)
        _ctlLine_5.TabIndex = 1271
        _ctlLine_5.Text = "_ctlLine_5"
        _ctlLine_6.BackColor = System.Drawing.Color.Red
        _ctlLine_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_6.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_6, CType(6, Short))
        _ctlLine_6.Location = New System.Drawing.Point(2, 220)
        _ctlLine_6.Name = "_ctlLine_6"
        _ctlLine_6.Size = New System.Drawing.Size(1, 48)
        _ctlLine_6.TabIndex = 1272
        _ctlLine_6.Text = "_ctlLine_6"
        _ctlLine_7.BackColor = System.Drawing.Color.Red
        _ctlLine_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_7.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_7, CType(7, Short))
        _ctlLine_7.Location = New System.Drawing.Point(2, 268)
        _ctlLine_7.Name = "_ctlLine_7"
        _ctlLine_7.Size = New System.Drawing.Size(1, 32)
        _ctlLine_7.TabIndex = 1273
        _ctlLine_7.Text = "_ctlLine_7"
        _ctlLine_8.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_8, CType(8, Short))
        _ctlLine_8.Location = New System.Drawing.Point(769, 28)
        _ctlLine_8.Name = "_ctlLine_8"
        _ctlLine_8.Size = New System.Drawing.Size(1, 48)
        _ctlLine_8.TabIndex = 1274
        _ctlLine_9.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_9, CType(9, Short))
        _ctlLine_9.Location = New System.Drawing.Point(769, 76)
        _ctlLine_9.Name = "_ctlLine_9"
        _ctlLine_9.Size = New System.Drawing.Size(1, 48)
        _ctlLine_9.TabIndex = 1275
        _ctlLine_10.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_10, CType(10, Short))
        _ctlLine_10.Location = New System.Drawing.Point(769, 124)
        _ctlLine_10.Name = "_ctlLine_10"
        _ctlLine_10.Size = New System.Drawing.Size(1, 48)
        _ctlLine_10.TabIndex = 1276
        _ctlLine_11.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_11, CType(11, Short))
        _ctlLine_11.Location = New System.Drawing.Point(769, 172)
        _ctlLine_11.Name = "_ctlLine_11"
        _ctlLine_11.Size = New System.Drawing.Size(1, 48)
        _ctlLine_11.TabIndex = 1277
        _ctlLine_12.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_12, CType(12, Short))
        _ctlLine_12.Location = New System.Drawing.Point(769, 220)
        _ctlLine_12.Name = "_ctlLine_12"
        _ctlLine_12.Size = New System.Drawing.Size(1, 48)
        _ctlLine_12.TabIndex = 1278
        _ctlLine_13.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_13, CType(13, Short))
        _ctlLine_13.Location = New System.Drawing.Point(769, 268)
        _ctlLine_13.Name = "_ctlLine_13"
        _ctlLine_13.Size = New System.Drawing.Size(1, 32)
        _ctlLine_13.TabIndex = 1279
        _ctlLine_14.BackColor = System.Drawing.Color.Red
        _ctlLine_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_14.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_14, CType(14, Short))
        _ctlLine_14.Location = New System.Drawing.Point(2, 300)
        _ctlLine_14.Name = "_ctlLine_14"
        _ctlLine_14.Size = New System.Drawing.Size(767, 1)
        _ctlLine_14.TabIndex = 1280
        _ctlLine_14.Text = "_ctlLine_14"
        _ctlLine_15.BackColor = System.Drawing.Color.Red
        _ctlLine_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_15.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_15, CType(15, Short))
        _ctlLine_15.Location = New System.Drawing.Point(353, 28)
        _ctlLine_15.Name = "_ctlLine_15"
        _ctlLine_15.Size = New System.Drawing.Size(1, 48)
        _ctlLine_15.TabIndex = 1281
        _ctlLine_15.Text = "_ctlLine_15"
        _ctlLine_16.BackColor = System.Drawing.Color.Red
        _ctlLine_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_16.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_16, CType(16, Short))
        _ctlLine_16.Location = New System.Drawing.Point(353, 76)
        _ctlLine_16.Name = "_ctlLine_16"
        _ctlLine_16.Size = New System.Drawing.Size(1, 48)
        _ctlLine_16.TabIndex = 1282
        _ctlLine_16.Text = "_ctlLine_16"
        _ctlLine_17.BackColor = System.Drawing.Color.Red
        _ctlLine_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_17.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_17, CType(17, Short))
        _ctlLine_17.Location = New System.Drawing.Point(353, 124)
        _ctlLine_17.Name = "_ctlLine_17"
        _ctlLine_17.Size = New System.Drawing.Size(1, 48)
        _ctlLine_17.TabIndex = 1283
        _ctlLine_17.Text = "_ctlLine_17"
        _ctlLine_18.BackColor = System.Drawing.Color.Red
        _ctlLine_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_18.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_18, CType(18, Short))
        _ctlLine_18.Location = New System.Drawing.Point(353, 172)
        _ctlLine_18.Name = "_ctlLine_18"
        _ctlLine_18.Size = New System.Drawing.Size(1, 48)
        _ctlLine_18.TabIndex = 1284
        _ctlLine_18.Text = "_ctlLine_18"
        _ctlLine_19.BackColor = System.Drawing.Color.Red
        _ctlLine_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_19.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_19, CType(19, Short))
        _ctlLine_19.Location = New System.Drawing.Point(353, 220)
        _ctlLine_19.Name = "_ctlLine_19"
        _ctlLine_19.Size = New System.Drawing.Size(1, 48)
        _ctlLine_19.TabIndex = 1285
        _ctlLine_19.Text = "_ctlLine_19"
        _ctlLine_20.BackColor = System.Drawing.Color.Red
        _ctlLine_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_20.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_20, CType(20, Short))
        _ctlLine_20.Location = New System.Drawing.Point(353, 268)
        _ctlLine_20.Name = "_ctlLine_20"
        _ctlLine_20.Size = New System.Drawing.Size(1, 31)
        _ctlLine_20.TabIndex = 1286
        _ctlLine_20.Text = "_ctlLine_20"
        _ctlLine_21.BackColor = System.Drawing.Color.Red
        _ctlLine_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_21.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_21, CType(21, Short))
        _ctlLine_21.Location = New System.Drawing.Point(372, 28)
        _ctlLine_21.Name = "_ctlLine_21"
        _ctlLine_21.Size = New System.Drawing.Size(1, 48)
        _ctlLine_21.TabIndex = 1287
        _ctlLine_21.Text = "_ctlLine_21"
        _ctlLine_22.BackColor = System.Drawing.Color.Red
        _ctlLine_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_22.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_22, CType(22, Short))
        _ctlLine_22.Location = New System.Drawing.Point(372, 76)
        _ctlLine_22.Name = "_ctlLine_22"
        _ctlLine_22.Size = New System.Drawing.Size(1, 48)
        _ctlLine_22.TabIndex = 1288
        _ctlLine_22.Text = "_ctlLine_22"
        _ctlLine_23.BackColor = System.Drawing.Color.Red
        _ctlLine_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_23.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_23, CType(23, Short))
        _ctlLine_23.Location = New System.Drawing.Point(372, 124)
        _ctlLine_23.Name = "_ctlLine_23"
        _ctlLine_23.Size = New System.Drawing.Size(1, 48)
        _ctlLine_23.TabIndex = 1289
        _ctlLine_23.Text = "_ctlLine_23"
        _ctlLine_24.BackColor = System.Drawing.Color.Red
        _ctlLine_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_24.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_24, CType(24, Short))
        _ctlLine_24.Location = New System.Drawing.Point(372, 172)
        _ctlLine_24.Name = "_ctlLine_24"
        _ctlLine_24.Size = New System.Drawing.Size(1, 48)
        _ctlLine_24.TabIndex = 1290
        _ctlLine_24.Text = "_ctlLine_24"
        _ctlLine_25.BackColor = System.Drawing.Color.Red
        _ctlLine_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_25.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_25, CType(25, Short))
        _ctlLine_25.Location = New System.Drawing.Point(372, 220)
        _ctlLine_25.Name = "_ctlLine_25"
        _ctlLine_25.Size = New System.Drawing.Size(1, 48)
        _ctlLine_25.TabIndex = 1291
        _ctlLine_25.Text = "_ctlLine_25"
        _ctlLine_26.BackColor = System.Drawing.Color.Red
        _ctlLine_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_26.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_26, CType(26, Short))
        _ctlLine_26.Location = New System.Drawing.Point(372, 268)
        _ctlLine_26.Name = "_ctlLine_26"
        _ctlLine_26.Size = New System.Drawing.Size(1, 31)
        _ctlLine_26.TabIndex = 1292
        _ctlLine_26.Text = "_ctlLine_26"
        _ctlLine_27.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_27, CType(27, Short))
        _ctlLine_27.Location = New System.Drawing.Point(390, 28)
        _ctlLine_27.Name = "_ctlLine_27"
        _ctlLine_27.Size = New System.Drawing.Size(1, 16)
        _ctlLine_27.TabIndex = 1293
        _ctlLine_28.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_28, CType(28, Short))
        _ctlLine_28.Location = New System.Drawing.Point(726, 28)
        _ctlLine_28.Name = "_ctlLine_28"
        _ctlLine_28.Size = New System.Drawing.Size(1, 16)
        _ctlLine_28.TabIndex = 1294
        _ctlLine_29.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_29, CType(29, Short))
        _ctlLine_29.Location = New System.Drawing.Point(745, 28)
        _ctlLine_29.Name = "_ctlLine_29"
        _ctlLine_29.Size = New System.Drawing.Size(1, 16)
        _ctlLine_29.TabIndex = 1295
        _ctlLine_30.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_30, CType(30, Short))
        _ctlLine_30.Location = New System.Drawing.Point(390, 38)
        _ctlLine_30.Name = "_ctlLine_30"
        _ctlLine_30.Size = New System.Drawing.Size(1, 48)
        _ctlLine_30.TabIndex = 1296
        _ctlLine_31.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_31, CType(31, Short))
        _ctlLine_31.Location = New System.Drawing.Point(726, 38)
        _ctlLine_31.Name = "_ctlLine_31"
        _ctlLine_31.Size = New System.Drawing.Size(1, 48)
        _ctlLine_31.TabIndex = 1297
        _ctlLine_32.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_32, CType(32, Short))
        _ctlLine_32.Location = New System.Drawing.Point(745, 38)
        _ctlLine_32.Name = "_ctlLine_32"
        _ctlLine_32.Size = New System.Drawing.Size(1, 48)
        _ctlLine_32.TabIndex = 1298
        _ctlLine_33.BackColor = System.Drawing.Color.Red
        _ctlLine_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_33.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_33, CType(33, Short))
        _ctlLine_33.Location = New System.Drawing.Point(2, 54)
        _ctlLine_33.Name = "_ctlLine_33"
        _ctlLine_33.Size = New System.Drawing.Size(387, 1)
        _ctlLine_33.TabIndex = 1299
        _ctlLine_33.Text = "_ctlLine_33"
        _ctlLine_34.BackColor = System.Drawing.Color.Red
        _ctlLine_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_34.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_34, CType(34, Short))
        _ctlLine_34.Location = New System.Drawing.Point(2, 70)
        _ctlLine_34.Name = "_ctlLine_34"
        _ctlLine_34.Size = New System.Drawing.Size(387, 1)
        _ctlLine_34.TabIndex = 1300
        _ctlLine_34.Text = "_ctlLine_34"
        _ctlLine_35.BackColor = System.Drawing.Color.Red
        _ctlLine_35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_35.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_35, CType(35, Short))
        _ctlLine_35.Location = New System.Drawing.Point(2, 86)
        _ctlLine_35.Name = "_ctlLine_35"
        _ctlLine_35.Size = New System.Drawing.Size(387, 1)
        _ctlLine_35.TabIndex = 1301
        _ctlLine_35.Text = "_ctlLine_35"
        _ctlLine_36.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_36, CType(36, Short))
        _ctlLine_36.Location = New System.Drawing.Point(390, 86)
        _ctlLine_36.Name = "_ctlLine_36"
        _ctlLine_36.Size = New System.Drawing.Size(1, 48)
        _ctlLine_36.TabIndex = 1302
        _ctlLine_37.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_37, CType(37, Short))
        _ctlLine_37.Location = New System.Drawing.Point(390, 88)
        _ctlLine_37.Name = "_ctlLine_37"
        _ctlLine_37.Size = New System.Drawing.Size(379, 1)
        _ctlLine_37.TabIndex = 1303
        _ctlLine_38.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_38, CType(38, Short))
        _ctlLine_38.Location = New System.Drawing.Point(726, 86)
        _ctlLine_38.Name = "_ctlLine_38"
        _ctlLine_38.Size = New System.Drawing.Size(1, 48)
        _ctlLine_38.TabIndex = 1304
        _ctlLine_39.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_39, CType(39, Short))
        _ctlLine_39.Location = New System.Drawing.Point(745, 86)
        _ctlLine_39.Name = "_ctlLine_39"
        _ctlLine_39.Size = New System.Drawing.Size(1, 48)
        _ctlLine_39.TabIndex = 1305
        _ctlLine_40.BackColor = System.Drawing.Color.Red
        _ctlLine_40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_40.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_40, CType(40, Short))
        _ctlLine_40.Location = New System.Drawing.Point(2, 102)
        _ctlLine_40.Name = "_ctlLine_40"
        _ctlLine_40.Size = New System.Drawing.Size(387, 1)
        _ctlLine_40.TabIndex = 1306
        _ctlLine_40.Text = "_ctlLine_40"
        _ctlLine_41.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(_ctlLine_41, CType(41, Short))
        _ctlLine_41.Location = New System.Drawing.Point(481, 104)
        _ctlLine_41.Name = "_ctlLine_41"
        _ctlLine_41.Size = New System.Drawing.Size(288, 1)
        _ctlLine_41.TabIndex = 1307
        _ctlLine_42.BackColor = System.Drawing.Color.Red
        _ctlLine_42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _ctlLine_42.ForeColor = System.Drawing.Color.Black
        Me.ctlLine.SetIndex(_ctlLine_42, CType(42, Short))
        _ctlLine_42.Location = New System.Drawing.Point(2, 118)
        _ctlLine_42.Name = "_ctlLine_42"
        _ctlLine_42.Size = New System.Drawing.Size(387, 1)
        _ctlLine_42.TabIndex = 1308
        _ctlLine_42.Text = "_ctlLine_42"
    End Sub
#End Region
End Class

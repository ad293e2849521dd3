Partial Friend Class frmUmbrellaP2
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Me._ctlLabel_15.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_15, CType(15, Short))
        Me._ctlLabel_15.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_15.Name = "_ctlLabel_15"
        Me._ctlLabel_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_15.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_15.TabIndex = 14
        Me._ctlLabel_16.AutoSize = True
        Me._ctlLabel_16.BackColor = System.Drawing.Color.White
        Me._ctlLabel_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_16.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_16, CType(16, Short))
        Me._ctlLabel_16.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_16.Name = "_ctlLabel_16"
        Me._ctlLabel_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_16.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_16.TabIndex = 15
        Me._ctlLabel_17.AutoSize = True
        Me._ctlLabel_17.BackColor = System.Drawing.Color.White
        Me._ctlLabel_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_17.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_17, CType(17, Short))
        Me._ctlLabel_17.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_17.Name = "_ctlLabel_17"
        Me._ctlLabel_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_17.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_17.TabIndex = 16
        Me._ctlLabel_18.AutoSize = True
        Me._ctlLabel_18.BackColor = System.Drawing.Color.White
        Me._ctlLabel_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_18.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_18, CType(18, Short))
        Me._ctlLabel_18.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_18.Name = "_ctlLabel_18"
        Me._ctlLabel_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_18.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_18.TabIndex = 17
        Me._ctlLabel_19.AutoSize = True
        Me._ctlLabel_19.BackColor = System.Drawing.Color.White
        Me._ctlLabel_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_19.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_19, CType(19, Short))
        Me._ctlLabel_19.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_19.Name = "_ctlLabel_19"
        Me._ctlLabel_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_19.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_19.TabIndex = 18
        Me._ctlLabel_20.AutoSize = True
        Me._ctlLabel_20.BackColor = System.Drawing.Color.White
        Me._ctlLabel_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_20.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_20, CType(20, Short))
        Me._ctlLabel_20.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_20.Name = "_ctlLabel_20"
        Me._ctlLabel_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_20.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_20.TabIndex = 19
        Me._ctlLabel_21.AutoSize = True
        Me._ctlLabel_21.BackColor = System.Drawing.Color.White
        Me._ctlLabel_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_21.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_21, CType(21, Short))
        Me._ctlLabel_21.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_21.Name = "_ctlLabel_21"
        Me._ctlLabel_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_21.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_21.TabIndex = 20
        Me._ctlLabel_22.AutoSize = True
        Me._ctlLabel_22.BackColor = System.Drawing.Color.White
        Me._ctlLabel_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_22.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_22, CType(22, Short))
        Me._ctlLabel_22.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_22.Name = "_ctlLabel_22"
        Me._ctlLabel_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_22.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_22.TabIndex = 21
        Me._ctlLabel_23.AutoSize = True
        Me._ctlLabel_23.BackColor = System.Drawing.Color.White
        Me._ctlLabel_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_23.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_23, CType(23, Short))
        Me._ctlLabel_23.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_23.Name = "_ctlLabel_23"
        Me._ctlLabel_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_23.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_23.TabIndex = 22
        Me._ctlLabel_24.AutoSize = True
        Me._ctlLabel_24.BackColor = System.Drawing.Color.White
        Me._ctlLabel_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_24.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_24, CType(24, Short))
        Me._ctlLabel_24.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_24.Name = "_ctlLabel_24"
        Me._ctlLabel_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_24.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_24.TabIndex = 23
        Me._ctlLabel_25.AutoSize = True
        Me._ctlLabel_25.BackColor = System.Drawing.Color.White
        Me._ctlLabel_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_25.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_25, CType(25, Short))
        Me._ctlLabel_25.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_25.Name = "_ctlLabel_25"
        Me._ctlLabel_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_25.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_25.TabIndex = 24
        Me._ctlLabel_26.AutoSize = True
        Me._ctlLabel_26.BackColor = System.Drawing.Color.White
        Me._ctlLabel_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_26.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_26, CType(26, Short))
        Me._ctlLabel_26.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_26.Name = "_ctlLabel_26"
        Me._ctlLabel_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_26.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_26.TabIndex = 25
        Me._ctlLabel_27.AutoSize = True
        Me._ctlLabel_27.BackColor = System.Drawing.Color.White
        Me._ctlLabel_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_27.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_27, CType(27, Short))
        Me._ctlLabel_27.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_27.Name = "_ctlLabel_27"
        Me._ctlLabel_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_27.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_27.TabIndex = 26
        Me._ctlLabel_28.AutoSize = True
        Me._ctlLabel_28.BackColor = System.Drawing.Color.White
        Me._ctlLabel_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_28.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_28, CType(28, Short))
        Me._ctlLabel_28.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_28.Name = "_ctlLabel_28"
        Me._ctlLabel_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_28.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_28.TabIndex = 27
        Me._ctlLabel_29.AutoSize = True
        Me._ctlLabel_29.BackColor = System.Drawing.Color.White
        Me._ctlLabel_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_29.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_29, CType(29, Short))
        Me._ctlLabel_29.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_29.Name = "_ctlLabel_29"
        Me._ctlLabel_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_29.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_29.TabIndex = 28
        Me._ctlLabel_30.AutoSize = True
        Me._ctlLabel_30.BackColor = System.Drawing.Color.White
        Me._ctlLabel_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_30.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_30, CType(30, Short))
        Me._ctlLabel_30.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_30.Name = "_ctlLabel_30"
        Me._ctlLabel_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_30.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_30.TabIndex = 29
        Me._ctlLabel_31.AutoSize = True
        Me._ctlLabel_31.BackColor = System.Drawing.Color.White
        Me._ctlLabel_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_31.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_31, CType(31, Short))
        Me._ctlLabel_31.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_31.Name = "_ctlLabel_31"
        Me._ctlLabel_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_31.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_31.TabIndex = 30
        Me._ctlLabel_32.AutoSize = True
        Me._ctlLabel_32.BackColor = System.Drawing.Color.White
        Me._ctlLabel_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_32.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_32, CType(32, Short))
        Me._ctlLabel_32.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_32.Name = "_ctlLabel_32"
        Me._ctlLabel_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_32.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_32.TabIndex = 31
        Me._ctlLabel_33.AutoSize = True
        Me._ctlLabel_33.BackColor = System.Drawing.Color.White
        Me._ctlLabel_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_33.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_33, CType(33, Short))
        Me._ctlLabel_33.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_33.Name = "_ctlLabel_33"
        Me._ctlLabel_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_33.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_33.TabIndex = 32
        Me._ctlLabel_34.AutoSize = True
        Me._ctlLabel_34.BackColor = System.Drawing.Color.White
        Me._ctlLabel_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_34.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_34, CType(34, Short))
        Me._ctlLabel_34.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_34.Name = "_ctlLabel_34"
        Me._ctlLabel_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_34.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_34.TabIndex = 33
        Me._ctlLabel_35.AutoSize = True
        Me._ctlLabel_35.BackColor = System.Drawing.Color.White
        Me._ctlLabel_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_35.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_35, CType(35, Short))
        Me._ctlLabel_35.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_35.Name = "_ctlLabel_35"
        Me._ctlLabel_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_35.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_35.TabIndex = 34
        Me._ctlLabel_36.AutoSize = True
        Me._ctlLabel_36.BackColor = System.Drawing.Color.White
        Me._ctlLabel_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_36.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_36, CType(36, Short))
        Me._ctlLabel_36.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_36.Name = "_ctlLabel_36"
        Me._ctlLabel_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_36.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_36.TabIndex = 35
        Me._ctlLabel_37.AutoSize = True
        Me._ctlLabel_37.BackColor = System.Drawing.Color.White
        Me._ctlLabel_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_37.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_37, CType(37, Short))
        Me._ctlLabel_37.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_37.Name = "_ctlLabel_37"
        Me._ctlLabel_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_37.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_37.TabIndex = 36
        Me._ctlLabel_38.AutoSize = True
        Me._ctlLabel_38.BackColor = System.Drawing.Color.White
        Me._ctlLabel_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_38.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_38, CType(38, Short))
        Me._ctlLabel_38.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_38.Name = "_ctlLabel_38"
        Me._ctlLabel_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_38.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_38.TabIndex = 37
        Me._ctlLabel_39.AutoSize = True
        Me._ctlLabel_39.BackColor = System.Drawing.Color.White
        Me._ctlLabel_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_39.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_39, CType(39, Short))
        Me._ctlLabel_39.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_39.Name = "_ctlLabel_39"
        Me._ctlLabel_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_39.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_39.TabIndex = 38
        Me._ctlLabel_40.AutoSize = True
        Me._ctlLabel_40.BackColor = System.Drawing.Color.White
        Me._ctlLabel_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_40.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_40, CType(40, Short))
        Me._ctlLabel_40.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_40.Name = "_ctlLabel_40"
        Me._ctlLabel_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_40.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_40.TabIndex = 39
        Me._ctlLabel_41.AutoSize = True
        Me._ctlLabel_41.BackColor = System.Drawing.Color.White
        Me._ctlLabel_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_41.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_41, CType(41, Short))
        Me._ctlLabel_41.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_41.Name = "_ctlLabel_41"
        Me._ctlLabel_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_41.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_41.TabIndex = 40
        Me._ctlLabel_42.AutoSize = True
        Me._ctlLabel_42.BackColor = System.Drawing.Color.White
        Me._ctlLabel_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_42.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_42, CType(42, Short))
        Me._ctlLabel_42.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_42.Name = "_ctlLabel_42"
        Me._ctlLabel_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_42.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_42.TabIndex = 41
        Me._ctlLabel_43.AutoSize = True
        Me._ctlLabel_43.BackColor = System.Drawing.Color.White
        Me._ctlLabel_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_43.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_43, CType(43, Short))
        Me._ctlLabel_43.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_43.Name = "_ctlLabel_43"
        Me._ctlLabel_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_43.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_43.TabIndex = 42
        Me._ctlLabel_44.AutoSize = True
        Me._ctlLabel_44.BackColor = System.Drawing.Color.White
        Me._ctlLabel_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_44.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_44, CType(44, Short))
        Me._ctlLabel_44.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_44.Name = "_ctlLabel_44"
        Me._ctlLabel_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_44.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_44.TabIndex = 43
        Me._ctlLabel_45.AutoSize = True
        Me._ctlLabel_45.BackColor = System.Drawing.Color.White
        Me._ctlLabel_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_45.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_45, CType(45, Short))
        Me._ctlLabel_45.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_45.Name = "_ctlLabel_45"
        Me._ctlLabel_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_45.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_45.TabIndex = 44
        Me._ctlLabel_46.AutoSize = True
        Me._ctlLabel_46.BackColor = System.Drawing.Color.White
        Me._ctlLabel_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_46.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_46, CType(46, Short))
        Me._ctlLabel_46.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_46.Name = "_ctlLabel_46"
        Me._ctlLabel_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_46.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_46.TabIndex = 45
        Me._ctlLabel_47.AutoSize = True
        Me._ctlLabel_47.BackColor = System.Drawing.Color.White
        Me._ctlLabel_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_47.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_47, CType(47, Short))
        Me._ctlLabel_47.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_47.Name = "_ctlLabel_47"
        Me._ctlLabel_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_47.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_47.TabIndex = 46
        Me._ctlLabel_48.AutoSize = True
        Me._ctlLabel_48.BackColor = System.Drawing.Color.White
        Me._ctlLabel_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_48.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_48, CType(48, Short))
        Me._ctlLabel_48.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_48.Name = "_ctlLabel_48"
        Me._ctlLabel_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_48.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_48.TabIndex = 47
        Me._ctlLabel_49.AutoSize = True
        Me._ctlLabel_49.BackColor = System.Drawing.Color.White
        Me._ctlLabel_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_49.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_49, CType(49, Short))
        Me._ctlLabel_49.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_49.Name = "_ctlLabel_49"
        Me._ctlLabel_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_49.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_49.TabIndex = 48
        Me._ctlLabel_50.AutoSize = True
        Me._ctlLabel_50.BackColor = System.Drawing.Color.White
        Me._ctlLabel_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_50.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_50, CType(50, Short))
        Me._ctlLabel_50.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_50.Name = "_ctlLabel_50"
        Me._ctlLabel_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_50.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_50.TabIndex = 49
        Me._ctlLabel_51.AutoSize = True
        Me._ctlLabel_51.BackColor = System.Drawing.Color.White
        Me._ctlLabel_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_51.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_51, CType(51, Short))
        Me._ctlLabel_51.Location = New System.Drawing.Point(-25, -4)
        Me._ctlLabel_51.Name = "_ctlLabel_51"
        Me._ctlLabel_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_51.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_51.TabIndex = 50
        Me._ctlLine_1.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_1, CType(1, Short))
        Me._ctlLine_1.Location = New System.Drawing.Point(3, 19)
        Me._ctlLine_1.Name = "_ctlLine_1"
        Me._ctlLine_1.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_1.TabIndex = 838
        Me._ctlLine_2.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_2, CType(2, Short))
        Me._ctlLine_2.Location = New System.Drawing.Point(3, 19)
        Me._ctlLine_2.Name = "_ctlLine_2"
        Me._ctlLine_2.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_2.TabIndex = 839
        Me._ctlLine_3.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_3, CType(3, Short))
        Me._ctlLine_3.Location = New System.Drawing.Point(3, 67)
        Me._ctlLine_3.Name = "_ctlLine_3"
        Me._ctlLine_3.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_3.TabIndex = 840
        Me._ctlLine_4.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_4, CType(4, Short))
        Me._ctlLine_4.Location = New System.Drawing.Point(770, 19)
        Me._ctlLine_4.Name = "_ctlLine_4"
        Me._ctlLine_4.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_4.TabIndex = 841
        Me._ctlLine_5.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_5, CType(5, Short))
        Me._ctlLine_5.Location = New System.Drawing.Point(770, 67)
        Me._ctlLine_5.Name = "_ctlLine_5"
        Me._ctlLine_5.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_5.TabIndex = 842
        Me._ctlLine_6.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_6, CType(6, Short))
        Me._ctlLine_6.Location = New System.Drawing.Point(3, 115)
        Me._ctlLine_6.Name = "_ctlLine_6"
        Me._ctlLine_6.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_6.TabIndex = 843
        Me._ctlLine_7.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_7, CType(7, Short))
        Me._ctlLine_7.Location = New System.Drawing.Point(37, 19)
        Me._ctlLine_7.Name = "_ctlLine_7"
        Me._ctlLine_7.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_7.TabIndex = 844
        Me._ctlLine_8.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_8, CType(8, Short))
        Me._ctlLine_8.Location = New System.Drawing.Point(128, 19)
        Me._ctlLine_8.Name = "_ctlLine_8"
        Me._ctlLine_8.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_8.TabIndex = 845
        Me._ctlLine_9.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_9, CType(9, Short))
        Me._ctlLine_9.Location = New System.Drawing.Point(224, 19)
        Me._ctlLine_9.Name = "_ctlLine_9"
        Me._ctlLine_9.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_9.TabIndex = 846
        Me._ctlLine_10.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_10, CType(10, Short))
        Me._ctlLine_10.Location = New System.Drawing.Point(238, 19)
        Me._ctlLine_10.Name = "_ctlLine_10"
        Me._ctlLine_10.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_10.TabIndex = 847
        Me._ctlLine_11.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_11, CType(11, Short))
        Me._ctlLine_11.Location = New System.Drawing.Point(253, 19)
        Me._ctlLine_11.Name = "_ctlLine_11"
        Me._ctlLine_11.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_11.TabIndex = 848
        Me._ctlLine_12.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_12, CType(12, Short))
        Me._ctlLine_12.Location = New System.Drawing.Point(267, 19)
        Me._ctlLine_12.Name = "_ctlLine_12"
        Me._ctlLine_12.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_12.TabIndex = 849
        Me._ctlLine_13.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_13, CType(13, Short))
        Me._ctlLine_13.Location = New System.Drawing.Point(281, 19)
        Me._ctlLine_13.Name = "_ctlLine_13"
        Me._ctlLine_13.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_13.TabIndex = 850
        Me._ctlLine_14.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_14, CType(14, Short))
        Me._ctlLine_14.Location = New System.Drawing.Point(373, 19)
        Me._ctlLine_14.Name = "_ctlLine_14"
        Me._ctlLine_14.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_14.TabIndex = 851
        Me._ctlLine_15.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_15, CType(15, Short))
        Me._ctlLine_15.Location = New System.Drawing.Point(3, 35)
        Me._ctlLine_15.Name = "_ctlLine_15"
        Me._ctlLine_15.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_15.TabIndex = 852
        Me._ctlLine_16.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_16, CType(16, Short))
        Me._ctlLine_16.Location = New System.Drawing.Point(37, 35)
        Me._ctlLine_16.Name = "_ctlLine_16"
        Me._ctlLine_16.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_16.TabIndex = 853
        Me._ctlLine_17.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_17, CType(17, Short))
        Me._ctlLine_17.Location = New System.Drawing.Point(56, 35)
        Me._ctlLine_17.Name = "_ctlLine_17"
        Me._ctlLine_17.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_17.TabIndex = 854
        Me._ctlLine_18.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_18, CType(18, Short))
        Me._ctlLine_18.Location = New System.Drawing.Point(128, 35)
        Me._ctlLine_18.Name = "_ctlLine_18"
        Me._ctlLine_18.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_18.TabIndex = 855
        Me._ctlLine_19.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_19, CType(19, Short))
        Me._ctlLine_19.Location = New System.Drawing.Point(224, 35)
        Me._ctlLine_19.Name = "_ctlLine_19"
        Me._ctlLine_19.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_19.TabIndex = 856
        Me._ctlLine_20.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_20, CType(20, Short))
        Me._ctlLine_20.Location = New System.Drawing.Point(238, 35)
        Me._ctlLine_20.Name = "_ctlLine_20"
        Me._ctlLine_20.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_20.TabIndex = 857
        Me._ctlLine_21.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_21, CType(21, Short))
        Me._ctlLine_21.Location = New System.Drawing.Point(253, 35)
        Me._ctlLine_21.Name = "_ctlLine_21"
        Me._ctlLine_21.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_21.TabIndex = 858
        Me._ctlLine_22.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_22, CType(22, Short))
        Me._ctlLine_22.Location = New System.Drawing.Point(267, 35)
        Me._ctlLine_22.Name = "_ctlLine_22"
        Me._ctlLine_22.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_22.TabIndex = 859
        Me._ctlLine_23.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_23, CType(23, Short))
        Me._ctlLine_23.Location = New System.Drawing.Point(281, 35)
        Me._ctlLine_23.Name = "_ctlLine_23"
        Me._ctlLine_23.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_23.TabIndex = 860
        Me._ctlLine_24.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_24, CType(24, Short))
        Me._ctlLine_24.Location = New System.Drawing.Point(373, 35)
        Me._ctlLine_24.Name = "_ctlLine_24"
        Me._ctlLine_24.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_24.TabIndex = 861
        Me._ctlLine_25.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_25, CType(25, Short))
        Me._ctlLine_25.Location = New System.Drawing.Point(37, 51)
        Me._ctlLine_25.Name = "_ctlLine_25"
        Me._ctlLine_25.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_25.TabIndex = 862
        Me._ctlLine_26.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_26, CType(26, Short))
        Me._ctlLine_26.Location = New System.Drawing.Point(3, 67)
        Me._ctlLine_26.Name = "_ctlLine_26"
        Me._ctlLine_26.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_26.TabIndex = 863
        Me._ctlLine_27.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_27, CType(27, Short))
        Me._ctlLine_27.Location = New System.Drawing.Point(37, 67)
        Me._ctlLine_27.Name = "_ctlLine_27"
        Me._ctlLine_27.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_27.TabIndex = 864
        Me._ctlLine_28.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_28, CType(28, Short))
        Me._ctlLine_28.Location = New System.Drawing.Point(56, 67)
        Me._ctlLine_28.Name = "_ctlLine_28"
        Me._ctlLine_28.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_28.TabIndex = 865
        Me._ctlLine_29.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_29, CType(29, Short))
        Me._ctlLine_29.Location = New System.Drawing.Point(128, 67)
        Me._ctlLine_29.Name = "_ctlLine_29"
        Me._ctlLine_29.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_29.TabIndex = 866
        Me._ctlLine_30.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_30, CType(30, Short))
        Me._ctlLine_30.Location = New System.Drawing.Point(224, 67)
        Me._ctlLine_30.Name = "_ctlLine_30"
        Me._ctlLine_30.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_30.TabIndex = 867
        Me._ctlLine_31.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_31, CType(31, Short))
        Me._ctlLine_31.Location = New System.Drawing.Point(238, 67)
        Me._ctlLine_31.Name = "_ctlLine_31"
        Me._ctlLine_31.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_31.TabIndex = 868
        Me._ctlLine_32.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_32, CType(32, Short))
        Me._ctlLine_32.Location = New System.Drawing.Point(253, 67)
        Me._ctlLine_32.Name = "_ctlLine_32"
        Me._ctlLine_32.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_32.TabIndex = 869
        Me._ctlLine_33.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_33, CType(33, Short))
        Me._ctlLine_33.Location = New System.Drawing.Point(267, 67)
        Me._ctlLine_33.Name = "_ctlLine_33"
        Me._ctlLine_33.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_33.TabIndex = 870
        Me._ctlLine_34.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_34, CType(34, Short))
        Me._ctlLine_34.Location = New System.Drawing.Point(281, 67)
        Me._ctlLine_34.Name = "_ctlLine_34"
        Me._ctlLine_34.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_34.TabIndex = 871
        Me._ctlLine_35.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_35, CType(35, Short))
        Me._ctlLine_35.Location = New System.Drawing.Point(373, 67)
        Me._ctlLine_35.Name = "_ctlLine_35"
        Me._ctlLine_35.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_35.TabIndex = 872
        Me._ctlLine_36.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_36, CType(36, Short))
        Me._ctlLine_36.Location = New System.Drawing.Point(37, 83)
        Me._ctlLine_36.Name = "_ctlLine_36"
        Me._ctlLine_36.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_36.TabIndex = 873
        Me._ctlLine_37.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_37, CType(37, Short))
        Me._ctlLine_37.Location = New System.Drawing.Point(3, 99)
        Me._ctlLine_37.Name = "_ctlLine_37"
        Me._ctlLine_37.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_37.TabIndex = 874
        Me._ctlLine_38.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_38, CType(38, Short))
        Me._ctlLine_38.Location = New System.Drawing.Point(3, 115)
        Me._ctlLine_38.Name = "_ctlLine_38"
        Me._ctlLine_38.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_38.TabIndex = 875
        Me._ctlLine_39.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_39, CType(39, Short))
        Me._ctlLine_39.Location = New System.Drawing.Point(3, 131)
        Me._ctlLine_39.Name = "_ctlLine_39"
        Me._ctlLine_39.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_39.TabIndex = 876
        Me._ctlLine_40.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_40, CType(40, Short))
        Me._ctlLine_40.Location = New System.Drawing.Point(3, 131)
        Me._ctlLine_40.Name = "_ctlLine_40"
        Me._ctlLine_40.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_40.TabIndex = 877
        Me._ctlLine_41.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_41, CType(41, Short))
        Me._ctlLine_41.Location = New System.Drawing.Point(3, 179)
        Me._ctlLine_41.Name = "_ctlLine_41"
        Me._ctlLine_41.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_41.TabIndex = 878
        Me._ctlLine_42.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_42, CType(42, Short))
        Me._ctlLine_42.Location = New System.Drawing.Point(3, 227)
        Me._ctlLine_42.Name = "_ctlLine_42"
        Me._ctlLine_42.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_42.TabIndex = 879
        Me._ctlLine_43.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_43, CType(43, Short))
        Me._ctlLine_43.Location = New System.Drawing.Point(3, 275)
        Me._ctlLine_43.Name = "_ctlLine_43"
        Me._ctlLine_43.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_43.TabIndex = 880
        Me._ctlLine_44.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_44, CType(44, Short))
        Me._ctlLine_44.Location = New System.Drawing.Point(3, 323)
        Me._ctlLine_44.Name = "_ctlLine_44"
        Me._ctlLine_44.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_44.TabIndex = 881
        Me._ctlLine_45.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_45, CType(45, Short))
        Me._ctlLine_45.Location = New System.Drawing.Point(3, 371)
        Me._ctlLine_45.Name = "_ctlLine_45"
        Me._ctlLine_45.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_45.TabIndex = 882
        Me._ctlLine_46.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_46, CType(46, Short))
        Me._ctlLine_46.Location = New System.Drawing.Point(3, 419)
        Me._ctlLine_46.Name = "_ctlLine_46"
        Me._ctlLine_46.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_46.TabIndex = 883
        Me._ctlLine_47.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_47, CType(47, Short))
        Me._ctlLine_47.Location = New System.Drawing.Point(3, 467)
        Me._ctlLine_47.Name = "_ctlLine_47"
        Me._ctlLine_47.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_47.TabIndex = 884
        Me._ctlLine_48.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_48, CType(48, Short))
        Me._ctlLine_48.Location = New System.Drawing.Point(3, 515)
        Me._ctlLine_48.Name = "_ctlLine_48"
        Me._ctlLine_48.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_48.TabIndex = 885
        Me._ctlLine_49.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_49, CType(49, Short))
        Me._ctlLine_49.Location = New System.Drawing.Point(3, 563)
        Me._ctlLine_49.Name = "_ctlLine_49"
        Me._ctlLine_49.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_49.TabIndex = 886
        Me._ctlLine_50.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_50, CType(50, Short))
        Me._ctlLine_50.Location = New System.Drawing.Point(3, 611)
        Me._ctlLine_50.Name = "_ctlLine_50"
        Me._ctlLine_50.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_50.TabIndex = 887
        Me._ctlLine_51.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_51, CType(51, Short))
        Me._ctlLine_51.Location = New System.Drawing.Point(771, 131)
        Me._ctlLine_51.Name = "_ctlLine_51"
        Me._ctlLine_51.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_51.TabIndex = 888
        Me._ctlLine_52.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_52, CType(52, Short))
        Me._ctlLine_52.Location = New System.Drawing.Point(771, 179)
        Me._ctlLine_52.Name = "_ctlLine_52"
        Me._ctlLine_52.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_52.TabIndex = 889
        Me._ctlLine_53.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_53, CType(53, Short))
        Me._ctlLine_53.Location = New System.Drawing.Point(771, 227)
        Me._ctlLine_53.Name = "_ctlLine_53"
        Me._ctlLine_53.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_53.TabIndex = 890
        Me._ctlLine_54.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_54, CType(54, Short))
        Me._ctlLine_54.Location = New System.Drawing.Point(771, 275)
        Me._ctlLine_54.Name = "_ctlLine_54"
        Me._ctlLine_54.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_54.TabIndex = 891
        Me._ctlLine_55.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_55, CType(55, Short))
        Me._ctlLine_55.Location = New System.Drawing.Point(771, 323)
        Me._ctlLine_55.Name = "_ctlLine_55"
        Me._ctlLine_55.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_55.TabIndex = 892
        Me._ctlLine_56.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_56, CType(56, Short))
        Me._ctlLine_56.Location = New System.Drawing.Point(771, 371)
        Me._ctlLine_56.Name = "_ctlLine_56"
        Me._ctlLine_56.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_56.TabIndex = 893
        Me._ctlLine_57.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_57, CType(57, Short))
        Me._ctlLine_57.Location = New System.Drawing.Point(771, 419)
        Me._ctlLine_57.Name = "_ctlLine_57"
        Me._ctlLine_57.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_57.TabIndex = 894
        Me._ctlLine_58.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_58, CType(58, Short))
        Me._ctlLine_58.Location = New System.Drawing.Point(771, 467)
        Me._ctlLine_58.Name = "_ctlLine_58"
        Me._ctlLine_58.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_58.TabIndex = 895
        Me._ctlLine_59.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_59, CType(59, Short))
        Me._ctlLine_59.Location = New System.Drawing.Point(771, 515)
        Me._ctlLine_59.Name = "_ctlLine_59"
        Me._ctlLine_59.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_59.TabIndex = 896
        Me._ctlLine_60.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_60, CType(60, Short))
        Me._ctlLine_60.Location = New System.Drawing.Point(771, 563)
        Me._ctlLine_60.Name = "_ctlLine_60"
        Me._ctlLine_60.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_60.TabIndex = 897
        Me._ctlLine_61.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_61, CType(61, Short))
        Me._ctlLine_61.Location = New System.Drawing.Point(771, 611)
        Me._ctlLine_61.Name = "_ctlLine_61"
        Me._ctlLine_61.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_61.TabIndex = 898
        Me._ctlLine_62.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_62, CType(62, Short))
        Me._ctlLine_62.Location = New System.Drawing.Point(3, 659)
        Me._ctlLine_62.Name = "_ctlLine_62"
        Me._ctlLine_62.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_62.TabIndex = 899
        Me._ctlLine_63.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_63, CType(63, Short))
        Me._ctlLine_63.Location = New System.Drawing.Point(353, 131)
        Me._ctlLine_63.Name = "_ctlLine_63"
        Me._ctlLine_63.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_63.TabIndex = 900
        Me._ctlLine_64.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_64, CType(64, Short))
        Me._ctlLine_64.Location = New System.Drawing.Point(373, 131)
        Me._ctlLine_64.Name = "_ctlLine_64"
        Me._ctlLine_64.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_64.TabIndex = 901
        Me._ctlLine_65.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_65, CType(65, Short))
        Me._ctlLine_65.Location = New System.Drawing.Point(392, 131)
        Me._ctlLine_65.Name = "_ctlLine_65"
        Me._ctlLine_65.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_65.TabIndex = 902
        Me._ctlLine_66.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_66, CType(66, Short))
        Me._ctlLine_66.Location = New System.Drawing.Point(728, 131)
        Me._ctlLine_66.Name = "_ctlLine_66"
        Me._ctlLine_66.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_66.TabIndex = 903
        Me._ctlLine_67.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_67, CType(67, Short))
        Me._ctlLine_67.Location = New System.Drawing.Point(747, 131)
        Me._ctlLine_67.Name = "_ctlLine_67"
        Me._ctlLine_67.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_67.TabIndex = 904
        Me._ctlLine_68.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_68, CType(68, Short))
        Me._ctlLine_68.Location = New System.Drawing.Point(3, 147)
        Me._ctlLine_68.Name = "_ctlLine_68"
        Me._ctlLine_68.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_68.TabIndex = 905
        Me._ctlLine_69.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_69, CType(69, Short))
        Me._ctlLine_69.Location = New System.Drawing.Point(3, 147)
        Me._ctlLine_69.Name = "_ctlLine_69"
        Me._ctlLine_69.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_69.TabIndex = 906
        Me._ctlLine_70.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_70, CType(70, Short))
        Me._ctlLine_70.Location = New System.Drawing.Point(392, 147)
        Me._ctlLine_70.Name = "_ctlLine_70"
        Me._ctlLine_70.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_70.TabIndex = 907
        Me._ctlLine_71.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_71, CType(71, Short))
        Me._ctlLine_71.Location = New System.Drawing.Point(3, 163)
        Me._ctlLine_71.Name = "_ctlLine_71"
        Me._ctlLine_71.Size = New System.Drawing.Size(389, 1)
        Me._ctlLine_71.TabIndex = 908
        Me._ctlLine_72.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_72, CType(72, Short))
        Me._ctlLine_72.Location = New System.Drawing.Point(3, 163)
        Me._ctlLine_72.Name = "_ctlLine_72"
        Me._ctlLine_72.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_72.TabIndex = 909
        Me._ctlLine_73.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_73, CType(73, Short))
        Me._ctlLine_73.Location = New System.Drawing.Point(392, 163)
        Me._ctlLine_73.Name = "_ctlLine_73"
        Me._ctlLine_73.Size = New System.Drawing.Size(380, 1)
        Me._ctlLine_73.TabIndex = 910
        Me._ctlLine_74.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_74, CType(74, Short))
        Me._ctlLine_74.Location = New System.Drawing.Point(392, 163)
        Me._ctlLine_74.Name = "_ctlLine_74"
        Me._ctlLine_74.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_74.TabIndex = 911
        Me._ctlLine_75.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_75, CType(75, Short))
        Me._ctlLine_75.Location = New System.Drawing.Point(729, 163)
        Me._ctlLine_75.Name = "_ctlLine_75"
        Me._ctlLine_75.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_75.TabIndex = 912
        Me._ctlLine_76.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_76, CType(76, Short))
        Me._ctlLine_76.Location = New System.Drawing.Point(747, 163)
        Me._ctlLine_76.Name = "_ctlLine_76"
        Me._ctlLine_76.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_76.TabIndex = 913
        Me._ctlLine_77.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_77, CType(77, Short))
        Me._ctlLine_77.Location = New System.Drawing.Point(3, 179)
        Me._ctlLine_77.Name = "_ctlLine_77"
        Me._ctlLine_77.Size = New System.Drawing.Size(389, 1)
        Me._ctlLine_77.TabIndex = 914
        Me._ctlLine_78.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_78, CType(78, Short))
        Me._ctlLine_78.Location = New System.Drawing.Point(3, 179)
        Me._ctlLine_78.Name = "_ctlLine_78"
        Me._ctlLine_78.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_78.TabIndex = 915
        Me._ctlLine_79.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_79, CType(79, Short))
        Me._ctlLine_79.Location = New System.Drawing.Point(353, 179)
        Me._ctlLine_79.Name = "_ctlLine_79"
        Me._ctlLine_79.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_79.TabIndex = 916
        Me._ctlLine_80.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_80, CType(80, Short))
        Me._ctlLine_80.Location = New System.Drawing.Point(373, 179)
        Me._ctlLine_80.Name = "_ctlLine_80"
        Me._ctlLine_80.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_80.TabIndex = 917
        Me._ctlLine_81.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_81, CType(81, Short))
        Me._ctlLine_81.Location = New System.Drawing.Point(3, 195)
        Me._ctlLine_81.Name = "_ctlLine_81"
        Me._ctlLine_81.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_81.TabIndex = 918
        Me._ctlLine_82.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_82, CType(82, Short))
        Me._ctlLine_82.Location = New System.Drawing.Point(3, 195)
        Me._ctlLine_82.Name = "_ctlLine_82"
        Me._ctlLine_82.Size = New System.Drawing.Size(389, 1)
        Me._ctlLine_82.TabIndex = 919
        Me._ctlLine_83.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_83, CType(83, Short))
        Me._ctlLine_83.Location = New System.Drawing.Point(353, 195)
        Me._ctlLine_83.Name = "_ctlLine_83"
        Me._ctlLine_83.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_83.TabIndex = 920
        Me._ctlLine_84.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_84, CType(84, Short))
        Me._ctlLine_84.Location = New System.Drawing.Point(373, 195)
        Me._ctlLine_84.Name = "_ctlLine_84"
        Me._ctlLine_84.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_84.TabIndex = 921
        Me._ctlLine_85.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_85, CType(85, Short))
        Me._ctlLine_85.Location = New System.Drawing.Point(3, 211)
        Me._ctlLine_85.Name = "_ctlLine_85"
        Me._ctlLine_85.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_85.TabIndex = 922
        Me._ctlLine_86.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_86, CType(86, Short))
        Me._ctlLine_86.Location = New System.Drawing.Point(3, 211)
        Me._ctlLine_86.Name = "_ctlLine_86"
        Me._ctlLine_86.Size = New System.Drawing.Size(389, 1)
        Me._ctlLine_86.TabIndex = 923
        Me._ctlLine_87.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_87, CType(87, Short))
        Me._ctlLine_87.Location = New System.Drawing.Point(3, 211)
        Me._ctlLine_87.Name = "_ctlLine_87"
        Me._ctlLine_87.Size = New System.Drawing.Size(389, 1)
        Me._ctlLine_87.TabIndex = 924
        Me._ctlLine_88.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_88, CType(88, Short))
        Me._ctlLine_88.Location = New System.Drawing.Point(392, 211)
        Me._ctlLine_88.Name = "_ctlLine_88"
        Me._ctlLine_88.Size = New System.Drawing.Size(380, 1)
        Me._ctlLine_88.TabIndex = 925
        Me._ctlLine_89.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_89, CType(89, Short))
        Me._ctlLine_89.Location = New System.Drawing.Point(392, 211)
        Me._ctlLine_89.Name = "_ctlLine_89"
        Me._ctlLine_89.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_89.TabIndex = 926
        Me._ctlLine_90.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_90, CType(90, Short))
    End Sub
#End Region
End Class

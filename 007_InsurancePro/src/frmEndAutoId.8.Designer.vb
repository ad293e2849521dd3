Partial Class frmEndAutoId
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEndAutoId))
		Me._ctlLabel_50.BackColor = System.Drawing.Color.White
		Me._ctlLabel_50.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_50.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_50, CType(50, Short))
		Me._ctlLabel_50.Location = New System.Drawing.Point(144, 575)
		Me._ctlLabel_50.Name = "_ctlLabel_50"
		Me._ctlLabel_50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_50.Size = New System.Drawing.Size(35, 12)
		Me._ctlLabel_50.TabIndex = 72
		Me._ctlLabel_50.Text = "Vehicle"
		Me._ctlLabel_49.AutoSize = True
		Me._ctlLabel_49.BackColor = System.Drawing.Color.White
		Me._ctlLabel_49.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_49.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_49, CType(49, Short))
		Me._ctlLabel_49.Location = New System.Drawing.Point(114, 575)
		Me._ctlLabel_49.Name = "_ctlLabel_49"
		Me._ctlLabel_49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_49.Size = New System.Drawing.Size(28, 12)
		Me._ctlLabel_49.TabIndex = 71
		Me._ctlLabel_49.Text = "Motor"
		Me._ctlLabel_48.AutoSize = True
		Me._ctlLabel_48.BackColor = System.Drawing.Color.White
		Me._ctlLabel_48.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_48.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_48, CType(48, Short))
		Me._ctlLabel_48.Location = New System.Drawing.Point(505, 564)
		Me._ctlLabel_48.Name = "_ctlLabel_48"
		Me._ctlLabel_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_48.Size = New System.Drawing.Size(0, 12)
		Me._ctlLabel_48.TabIndex = 70
		Me._ctlLabel_47.AutoSize = True
		Me._ctlLabel_47.BackColor = System.Drawing.Color.White
		Me._ctlLabel_47.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_47.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_47, CType(47, Short))
		Me._ctlLabel_47.Location = New System.Drawing.Point(488, 564)
		Me._ctlLabel_47.Name = "_ctlLabel_47"
		Me._ctlLabel_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_47.Size = New System.Drawing.Size(18, 12)
		Me._ctlLabel_47.TabIndex = 69
		Me._ctlLabel_47.Text = "the"
		Me._ctlLabel_46.AutoSize = True
		Me._ctlLabel_46.BackColor = System.Drawing.Color.White
		Me._ctlLabel_46.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_46.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_46, CType(46, Short))
		Me._ctlLabel_46.Location = New System.Drawing.Point(474, 564)
		Me._ctlLabel_46.Name = "_ctlLabel_46"
		Me._ctlLabel_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_46.Size = New System.Drawing.Size(16, 12)
		Me._ctlLabel_46.TabIndex = 68
		Me._ctlLabel_46.Text = "by"
		Me._ctlLabel_45.AutoSize = True
		Me._ctlLabel_45.BackColor = System.Drawing.Color.White
		Me._ctlLabel_45.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_45.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_45, CType(45, Short))
		Me._ctlLabel_45.Location = New System.Drawing.Point(435, 564)
		Me._ctlLabel_45.Name = "_ctlLabel_45"
		Me._ctlLabel_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_45.Size = New System.Drawing.Size(38, 12)
		Me._ctlLabel_45.TabIndex = 67
		Me._ctlLabel_45.Text = "required"
		Me._ctlLabel_44.AutoSize = True
		Me._ctlLabel_44.BackColor = System.Drawing.Color.White
		Me._ctlLabel_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_44.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_44, CType(44, Short))
		Me._ctlLabel_44.Location = New System.Drawing.Point(389, 564)
		Me._ctlLabel_44.Name = "_ctlLabel_44"
		Me._ctlLabel_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_44.Size = New System.Drawing.Size(45, 12)
		Me._ctlLabel_44.TabIndex = 66
		Me._ctlLabel_44.Text = "insurance"
		Me._ctlLabel_43.AutoSize = True
		Me._ctlLabel_43.BackColor = System.Drawing.Color.White
		Me._ctlLabel_43.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_43.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_43, CType(43, Short))
		Me._ctlLabel_43.Location = New System.Drawing.Point(355, 564)
		Me._ctlLabel_43.Name = "_ctlLabel_43"
		Me._ctlLabel_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_43.Size = New System.Drawing.Size(34, 12)
		Me._ctlLabel_43.TabIndex = 65
		Me._ctlLabel_43.Text = "liability"
		Me._ctlLabel_42.AutoSize = True
		Me._ctlLabel_42.BackColor = System.Drawing.Color.White
		Me._ctlLabel_42.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_42.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_42, CType(42, Short))
		Me._ctlLabel_42.Location = New System.Drawing.Point(343, 564)
		Me._ctlLabel_42.Name = "_ctlLabel_42"
		Me._ctlLabel_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_42.Size = New System.Drawing.Size(14, 12)
		Me._ctlLabel_42.TabIndex = 64
		Me._ctlLabel_42.Text = "of"
		Me._ctlLabel_41.AutoSize = True
		Me._ctlLabel_41.BackColor = System.Drawing.Color.White
		Me._ctlLabel_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_41.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_41, CType(41, Short))
		Me._ctlLabel_41.Location = New System.Drawing.Point(302, 564)
		Me._ctlLabel_41.Name = "_ctlLabel_41"
		Me._ctlLabel_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_41.Size = New System.Drawing.Size(41, 12)
		Me._ctlLabel_41.TabIndex = 63
		Me._ctlLabel_41.Text = "amounts"
		Me._ctlLabel_40.AutoSize = True
		Me._ctlLabel_40.BackColor = System.Drawing.Color.White
		Me._ctlLabel_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_40.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_40, CType(40, Short))
		Me._ctlLabel_40.Location = New System.Drawing.Point(258, 564)
		Me._ctlLabel_40.Name = "_ctlLabel_40"
		Me._ctlLabel_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_40.Size = New System.Drawing.Size(43, 12)
		Me._ctlLabel_40.TabIndex = 62
		Me._ctlLabel_40.Text = "minimum"
		Me._ctlLabel_39.AutoSize = True
		Me._ctlLabel_39.BackColor = System.Drawing.Color.White
		Me._ctlLabel_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_39.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_39, CType(39, Short))
		Me._ctlLabel_39.Location = New System.Drawing.Point(241, 564)
		Me._ctlLabel_39.Name = "_ctlLabel_39"
		Me._ctlLabel_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_39.Size = New System.Drawing.Size(18, 12)
		Me._ctlLabel_39.TabIndex = 61
		Me._ctlLabel_39.Text = "the"
		Me._ctlLabel_38.AutoSize = True
		Me._ctlLabel_38.BackColor = System.Drawing.Color.White
		Me._ctlLabel_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_38.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_38, CType(38, Short))
		Me._ctlLabel_38.Location = New System.Drawing.Point(217, 564)
		Me._ctlLabel_38.Name = "_ctlLabel_38"
		Me._ctlLabel_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_38.Size = New System.Drawing.Size(25, 12)
		Me._ctlLabel_38.TabIndex = 60
		Me._ctlLabel_38.Text = "least"
		Me._ctlLabel_37.AutoSize = True
		Me._ctlLabel_37.BackColor = System.Drawing.Color.White
		Me._ctlLabel_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_37.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_37, CType(37, Short))
		Me._ctlLabel_37.Location = New System.Drawing.Point(205, 564)
		Me._ctlLabel_37.Name = "_ctlLabel_37"
		Me._ctlLabel_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_37.Size = New System.Drawing.Size(13, 12)
		Me._ctlLabel_37.TabIndex = 59
		Me._ctlLabel_37.Text = "at"
		Me._ctlLabel_36.AutoSize = True
		Me._ctlLabel_36.BackColor = System.Drawing.Color.White
		Me._ctlLabel_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_36.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_36, CType(36, Short))
		Me._ctlLabel_36.Location = New System.Drawing.Point(165, 564)
		Me._ctlLabel_36.Name = "_ctlLabel_36"
		Me._ctlLabel_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_36.Size = New System.Drawing.Size(41, 12)
		Me._ctlLabel_36.TabIndex = 58
		Me._ctlLabel_36.Text = "provides"
		Me._ctlLabel_35.AutoSize = True
		Me._ctlLabel_35.BackColor = System.Drawing.Color.White
		Me._ctlLabel_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_35.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_35, CType(35, Short))
		Me._ctlLabel_35.Location = New System.Drawing.Point(136, 564)
		Me._ctlLabel_35.Name = "_ctlLabel_35"
		Me._ctlLabel_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_35.Size = New System.Drawing.Size(30, 12)
		Me._ctlLabel_35.TabIndex = 57
		Me._ctlLabel_35.Text = "policy"
		Me._ctlLabel_34.AutoSize = True
		Me._ctlLabel_34.BackColor = System.Drawing.Color.White
		Me._ctlLabel_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_34.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(Me._ctlLabel_34, CType(34, Short))
		Me._ctlLabel_34.Location = New System.Drawing.Point(114, 564)
		Me._ctlLabel_34.Name = "_ctlLabel_34"
		Me._ctlLabel_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_34.Size = New System.Drawing.Size(22, 12)
		Me._ctlLabel_34.TabIndex = 56
		Me._ctlLabel_34.Text = "This"
		Me._Label3_15.BackColor = System.Drawing.SystemColors.Window
		Me._Label3_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_15, CType(15, Short))
		Me._Label3_15.Location = New System.Drawing.Point(336, 615)
		Me._Label3_15.Name = "_Label3_15"
		Me._Label3_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_15.Size = New System.Drawing.Size(299, 323)
		Me._Label3_15.TabIndex = 55
		Me._Label3_14.BackColor = System.Drawing.SystemColors.Window
		Me._Label3_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_14, CType(14, Short))
		Me._Label3_14.Location = New System.Drawing.Point(25, 615)
		Me._Label3_14.Name = "_Label3_14"
		Me._Label3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_14.Size = New System.Drawing.Size(299, 323)
		Me._Label3_14.TabIndex = 54
		Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.Location = New System.Drawing.Point(32741, 32673)
		Me.Line1.Name = "Line1"
		Me.Line1.Size = New System.Drawing.Size(65535, 1)
		Me.Line1.TabIndex = 276
		Me._Label3_13.BackColor = System.Drawing.Color.White
		Me._Label3_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_13, CType(13, Short))
		Me._Label3_13.Location = New System.Drawing.Point(433, 409)
		Me._Label3_13.Name = "_Label3_13"
		Me._Label3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_13.Size = New System.Drawing.Size(52, 14)
		Me._Label3_13.TabIndex = 53
		Me._Label3_13.Text = "VIN#"
		Me._Label3_7.BackColor = System.Drawing.Color.White
		Me._Label3_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_7, CType(7, Short))
		Me._Label3_7.Location = New System.Drawing.Point(277, 409)
		Me._Label3_7.Name = "_Label3_7"
		Me._Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_7.Size = New System.Drawing.Size(52, 14)
		Me._Label3_7.TabIndex = 52
		Me._Label3_7.Text = "Model"
		Me._Label3_6.BackColor = System.Drawing.Color.White
		Me._Label3_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_6, CType(6, Short))
		Me._Label3_6.Location = New System.Drawing.Point(121, 409)
		Me._Label3_6.Name = "_Label3_6"
		Me._Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_6.Size = New System.Drawing.Size(52, 14)
		Me._Label3_6.TabIndex = 51
		Me._Label3_6.Text = "Make"
		Me._Label3_1.AutoSize = True
		Me._Label3_1.BackColor = System.Drawing.Color.White
		Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
		Me._Label3_1.Location = New System.Drawing.Point(55, 409)
		Me._Label3_1.Name = "_Label3_1"
		Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_1.Size = New System.Drawing.Size(36, 16)
		Me._Label3_1.TabIndex = 50
		Me._Label3_1.Text = "Year"
		Me._Label3_12.BackColor = System.Drawing.Color.White
		Me._Label3_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_12, CType(12, Short))
		Me._Label3_12.Location = New System.Drawing.Point(268, 364)
		Me._Label3_12.Name = "_Label3_12"
		Me._Label3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_12.Size = New System.Drawing.Size(139, 17)
		Me._Label3_12.TabIndex = 49
		Me._Label3_12.Text = "Vehicle Information"
		Me._Label3_3.BackColor = System.Drawing.Color.White
		Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
		Me._Label3_3.Location = New System.Drawing.Point(34, 328)
		Me._Label3_3.Name = "_Label3_3"
		Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_3.Size = New System.Drawing.Size(96, 16)
		Me._Label3_3.TabIndex = 48
		Me._Label3_3.Text = "Expiration Date:"
		Me._Label3_11.BackColor = System.Drawing.Color.White
		Me._Label3_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_11, CType(11, Short))
		Me._Label3_11.Location = New System.Drawing.Point(418, 184)
		Me._Label3_11.Name = "_Label3_11"
		Me._Label3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_11.Size = New System.Drawing.Size(151, 17)
		Me._Label3_11.TabIndex = 47
		Me._Label3_11.Text = "Agency Information"
		Me._Label3_10.AutoSize = True
		Me._Label3_10.BackColor = System.Drawing.Color.White
		Me._Label3_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_10, CType(10, Short))
		Me._Label3_10.Location = New System.Drawing.Point(109, 184)
		Me._Label3_10.Name = "_Label3_10"
		Me._Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_10.Size = New System.Drawing.Size(145, 16)
		Me._Label3_10.TabIndex = 46
		Me._Label3_10.Text = "Company Information"
		Me._Label3_9.BackColor = System.Drawing.Color.White
		Me._Label3_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_9, CType(9, Short))
		Me._Label3_9.Location = New System.Drawing.Point(31, 121)
		Me._Label3_9.Name = "_Label3_9"
		Me._Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_9.Size = New System.Drawing.Size(58, 17)
		Me._Label3_9.TabIndex = 45
		Me._Label3_9.Text = "Address:"
		Me._Label3_4.BackColor = System.Drawing.Color.White
		Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
		Me._Label3_4.Location = New System.Drawing.Point(427, 79)
		Me._Label3_4.Name = "_Label3_4"
		Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_4.Size = New System.Drawing.Size(148, 17)
		Me._Label3_4.TabIndex = 44
		Me._Label3_4.Text = "Additional Drivers"
		Me.Shape2.BackColor = System.Drawing.Color.Transparent
		Me.Shape2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Shape2.Location = New System.Drawing.Point(331, 76)
		Me.Shape2.Name = "Shape2"
		Me.Shape2.Size = New System.Drawing.Size(301, 22)
		Me.Shape2.TabIndex = 280
		Me._Label3_8.BackColor = System.Drawing.Color.White
		Me._Label3_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_8, CType(8, Short))
		Me._Label3_8.Location = New System.Drawing.Point(34, 304)
		Me._Label3_8.Name = "_Label3_8"
		Me._Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_8.Size = New System.Drawing.Size(93, 16)
		Me._Label3_8.TabIndex = 41
		Me._Label3_8.Text = "Effective Date:"
		Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line2.Location = New System.Drawing.Point(32741, 32673)
		Me.Line2.Name = "Line2"
		Me.Line2.Size = New System.Drawing.Size(65535, 1)
		Me.Line2.TabIndex = 282
		Me._Label2_4.BackColor = System.Drawing.Color.White
		Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
		Me._Label2_4.Location = New System.Drawing.Point(340, 295)
		Me._Label2_4.Name = "_Label2_4"
		Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_4.Size = New System.Drawing.Size(41, 17)
		Me._Label2_4.TabIndex = 40
		Me._Label2_4.Text = "Fax:"
		Me.label1.BackColor = System.Drawing.Color.White
		Me.label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.Location = New System.Drawing.Point(340, 274)
		Me.label1.Name = "label1"
		Me.label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.label1.Size = New System.Drawing.Size(49, 17)
		Me.label1.TabIndex = 39
		Me.label1.Text = "Phone:"
		Me._lblAgency_8.BackColor = System.Drawing.Color.White
		Me._lblAgency_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAgency_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAgency_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAgency.SetIndex(Me._lblAgency_8, CType(8, Short))
		Me._lblAgency_8.Location = New System.Drawing.Point(409, 295)
		Me._lblAgency_8.Name = "_lblAgency_8"
		Me._lblAgency_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAgency_8.Size = New System.Drawing.Size(212, 17)
		Me._lblAgency_8.TabIndex = 38
		Me._lblAgency_8.Text = "Fax#"
		Me._lblAgency_6.BackColor = System.Drawing.Color.White
		Me._lblAgency_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAgency_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAgency_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAgency.SetIndex(Me._lblAgency_6, CType(6, Short))
		Me._lblAgency_6.Location = New System.Drawing.Point(409, 274)
		Me._lblAgency_6.Name = "_lblAgency_6"
		Me._lblAgency_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAgency_6.Size = New System.Drawing.Size(215, 17)
		Me._lblAgency_6.TabIndex = 37
		Me._lblAgency_6.Text = "Phone#"
		Me._lblAgency_5.BackColor = System.Drawing.Color.White
		Me._lblAgency_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAgency_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAgency_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAgency.SetIndex(Me._lblAgency_5, CType(5, Short))
		Me._lblAgency_5.Location = New System.Drawing.Point(534, 295)
		Me._lblAgency_5.Name = "_lblAgency_5"
		Me._lblAgency_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAgency_5.Size = New System.Drawing.Size(75, 17)
		Me._lblAgency_5.TabIndex = 36
		Me._lblAgency_4.BackColor = System.Drawing.Color.White
		Me._lblAgency_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAgency_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAgency_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAgency.SetIndex(Me._lblAgency_4, CType(4, Short))
		Me._lblAgency_4.Location = New System.Drawing.Point(486, 295)
		Me._lblAgency_4.Name = "_lblAgency_4"
		Me._lblAgency_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAgency_4.Size = New System.Drawing.Size(45, 17)
		Me._lblAgency_4.TabIndex = 35
		Me._lblAgency_3.BackColor = System.Drawing.Color.White
		Me._lblAgency_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAgency_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAgency_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAgency.SetIndex(Me._lblAgency_3, CType(3, Short))
		Me._lblAgency_3.Location = New System.Drawing.Point(340, 244)
		Me._lblAgency_3.Name = "_lblAgency_3"
		Me._lblAgency_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAgency_3.Size = New System.Drawing.Size(157, 17)
		Me._lblAgency_3.TabIndex = 34
		Me._lblAgency_3.Text = "City"
		Me._lblAgency_2.BackColor = System.Drawing.Color.White
		Me._lblAgency_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAgency_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAgency_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAgency.SetIndex(Me._lblAgency_2, CType(2, Short))
		Me._lblAgency_2.Location = New System.Drawing.Point(340, 208)
		Me._lblAgency_2.Name = "_lblAgency_2"
		Me._lblAgency_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAgency_2.Size = New System.Drawing.Size(284, 17)
		Me._lblAgency_2.TabIndex = 33
		Me._lblAgency_2.Text = "Line2"
		Me.Label.BackColor = System.Drawing.Color.White
		Me.Label.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label.Location = New System.Drawing.Point(73, 14)
		Me.Label.Name = "Label"
		Me.Label.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label.Size = New System.Drawing.Size(520, 50)
		Me.Label.TabIndex = 32
		Me.Label.Text = "AUTOMOBILE INSURANCE ID CARD"
		Me.Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._lblAgency_1.BackColor = System.Drawing.Color.White
		Me._lblAgency_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAgency_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAgency_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAgency.SetIndex(Me._lblAgency_1, CType(1, Short))
		Me._lblAgency_1.Location = New System.Drawing.Point(340, 226)
		Me._lblAgency_1.Name = "_lblAgency_1"
		Me._lblAgency_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAgency_1.Size = New System.Drawing.Size(285, 17)
		Me._lblAgency_1.TabIndex = 31
		Me._lblAgency_1.Text = "Address"
		Me._Label3_0.AutoSize = True
		Me._Label3_0.BackColor = System.Drawing.Color.White
		Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
		Me._Label3_0.Location = New System.Drawing.Point(145, 79)
		Me._Label3_0.Name = "_Label3_0"
		Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_0.Size = New System.Drawing.Size(55, 16)
		Me._Label3_0.TabIndex = 30
		Me._Label3_0.Text = "Insured"
		Me._Label3_2.BackColor = System.Drawing.Color.White
		Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
		Me._Label3_2.Location = New System.Drawing.Point(31, 103)
		Me._Label3_2.Name = "_Label3_2"
		Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_2.Size = New System.Drawing.Size(50, 17)
		Me._Label3_2.TabIndex = 29
		Me._Label3_2.Text = "Insured:"
		Me._Label3_5.BackColor = System.Drawing.Color.White
		Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_5, CType(5, Short))
		Me._Label3_5.Location = New System.Drawing.Point(34, 271)
		Me._Label3_5.Name = "_Label3_5"
		Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_5.Size = New System.Drawing.Size(98, 17)
		Me._Label3_5.TabIndex = 28
		Me._Label3_5.Text = "Policy Number:"
		Me.Shape1.BackColor = System.Drawing.Color.Transparent
		Me.Shape1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Shape1.Location = New System.Drawing.Point(28, 76)
		Me.Shape1.Name = "Shape1"
		Me.Shape1.Size = New System.Drawing.Size(295, 22)
		Me.Shape1.TabIndex = 281
		Me.Shape3.BackColor = System.Drawing.Color.Transparent
		Me.Shape3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Shape3.Location = New System.Drawing.Point(28, 181)
		Me.Shape3.Name = "Shape3"
		Me.Shape3.Size = New System.Drawing.Size(295, 22)
		Me.Shape3.TabIndex = 279
		Me.Shape4.BackColor = System.Drawing.Color.Transparent
		Me.Shape4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Shape4.Location = New System.Drawing.Point(331, 181)
		Me.Shape4.Name = "Shape4"
		Me.Shape4.Size = New System.Drawing.Size(301, 22)
		Me.Shape4.TabIndex = 278
		Me.Shape5.BackColor = System.Drawing.Color.Transparent
		Me.Shape5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Shape5.Location = New System.Drawing.Point(28, 361)
		Me.Shape5.Name = "Shape5"
		Me.Shape5.Size = New System.Drawing.Size(607, 22)
		Me.Shape5.TabIndex = 277
		Me._Check_0.BackColor = System.Drawing.SystemColors.Window
		Me._Check_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_0.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Check.SetIndex(Me._Check_0, CType(0, Short))
		Me._Check_0.Location = New System.Drawing.Point(177, -2)
		Me._Check_0.Name = "_Check_0"
		Me._Check_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_0.Size = New System.Drawing.Size(157, 21)
		Me._Check_0.TabIndex = 42
		Me._Check_0.Text = "Additional Insured"
		Me._Check_0.UseVisualStyleBackColor = False
		Me._Check_0.Visible = False
		Me._Label3_16.BackColor = System.Drawing.Color.White
		Me._Label3_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_16, CType(16, Short))
		Me._Label3_16.Location = New System.Drawing.Point(434, 967)
		Me._Label3_16.Name = "_Label3_16"
		Me._Label3_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_16.Size = New System.Drawing.Size(281, 17)
		Me._Label3_16.TabIndex = 43
		Me.MainMenu1.AllowMerge = False
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuExit})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(721, 24)
		Me.MainMenu1.TabIndex = 44
		Me.mnuSaveAs.Name = "mnuSaveAs"
		Me.mnuSaveAs.Size = New System.Drawing.Size(59, 20)
		Me.mnuSaveAs.Text = "Save &As"
		Me.mnuPrint.Name = "mnuPrint"
		Me.mnuPrint.Size = New System.Drawing.Size(44, 20)
		Me.mnuPrint.Text = "&Print"
		Me.mnuExit.Name = "mnuExit"
		Me.mnuExit.Size = New System.Drawing.Size(48, 20)
		Me.mnuExit.Text = "&Close"
		Me.PrintForm1.DocumentName = "document"
		Me.PrintForm1.Form = Me
		Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
		Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
		Me.PrintForm1.PrintFileName = Nothing
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Window
		Me.ClientSize = New System.Drawing.Size(721, 1002)
		Me.Controls.Add(Me.Frame)
		Me.Controls.Add(Me._Check_0)
		Me.Controls.Add(Me._Label3_16)
		Me.Controls.Add(Me.MainMenu1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 41)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmEndAutoId"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "Auto ID Card"
		Me.Frame.ResumeLayout(False)
		Me.Frame.PerformLayout()
		CType(Me.Check, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ctlLabel, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblAgency, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblText, System.ComponentModel.ISupportInitialize).EndInit()
		Me.MainMenu1.ResumeLayout(False)
		Me.MainMenu1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class

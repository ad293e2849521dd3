Partial Class frmQAuto
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQAuto))
		Me._Label3_41.Size = New System.Drawing.Size(119, 16)
		Me._Label3_41.TabIndex = 152
		Me._Label3_41.Text = "UM  - Bodily Injury:"
		Me._Label3_40.AutoSize = True
		Me._Label3_40.BackColor = System.Drawing.Color.White
		Me._Label3_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_40, CType(40, Short))
		Me._Label3_40.Location = New System.Drawing.Point(27, 741)
		Me._Label3_40.Name = "_Label3_40"
		Me._Label3_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_40.Size = New System.Drawing.Size(161, 16)
		Me._Label3_40.TabIndex = 150
		Me._Label3_40.Text = "Personal Injury Protection:"
		Me._Label3_39.AutoSize = True
		Me._Label3_39.BackColor = System.Drawing.Color.White
		Me._Label3_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_39, CType(39, Short))
		Me._Label3_39.Location = New System.Drawing.Point(27, 716)
		Me._Label3_39.Name = "_Label3_39"
		Me._Label3_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_39.Size = New System.Drawing.Size(173, 16)
		Me._Label3_39.TabIndex = 148
		Me._Label3_39.Text = "Liability - Property Damage :"
		Me._Label3_38.AutoSize = True
		Me._Label3_38.BackColor = System.Drawing.Color.White
		Me._Label3_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_38, CType(38, Short))
		Me._Label3_38.Location = New System.Drawing.Point(27, 691)
		Me._Label3_38.Name = "_Label3_38"
		Me._Label3_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_38.Size = New System.Drawing.Size(143, 16)
		Me._Label3_38.TabIndex = 146
		Me._Label3_38.Text = "Liability - Bodily Injury :"
		Me._Label3_37.AutoSize = True
		Me._Label3_37.BackColor = System.Drawing.Color.White
		Me._Label3_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_37, CType(37, Short))
		Me._Label3_37.Location = New System.Drawing.Point(25, 664)
		Me._Label3_37.Name = "_Label3_37"
		Me._Label3_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_37.Size = New System.Drawing.Size(224, 16)
		Me._Label3_37.TabIndex = 144
		Me._Label3_37.Text = " Coverage / Premium Information:"
		Me._Label3_50.BackColor = System.Drawing.Color.White
		Me._Label3_50.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_50, CType(50, Short))
		Me._Label3_50.Location = New System.Drawing.Point(491, 959)
		Me._Label3_50.Name = "_Label3_50"
		Me._Label3_50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_50.Size = New System.Drawing.Size(101, 17)
		Me._Label3_50.TabIndex = 143
		Me._Label3_50.Text = "No. of Payments"
		Me._Label3_50.Visible = False
		Me.pic.Cursor = System.Windows.Forms.Cursors.Default
		Me.pic.Location = New System.Drawing.Point(5, 5)
		Me.pic.Name = "pic"
		Me.pic.Size = New System.Drawing.Size(65, 65)
		Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.pic.TabIndex = 186
		Me.pic.TabStop = False
		Me._Label2_4.BackColor = System.Drawing.Color.White
		Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
		Me._Label2_4.Location = New System.Drawing.Point(257, 59)
		Me._Label2_4.Name = "_Label2_4"
		Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_4.Size = New System.Drawing.Size(41, 17)
		Me._Label2_4.TabIndex = 142
		Me._Label2_4.Text = "Fax:"
		Me.label1.BackColor = System.Drawing.Color.White
		Me.label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label1.Location = New System.Drawing.Point(76, 59)
		Me.label1.Name = "label1"
		Me.label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.label1.Size = New System.Drawing.Size(49, 17)
		Me.label1.TabIndex = 141
		Me.label1.Text = "Phone:"
		Me._lblAgency_8.BackColor = System.Drawing.Color.White
		Me._lblAgency_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAgency_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAgency_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAgency.SetIndex(Me._lblAgency_8, CType(8, Short))
		Me._lblAgency_8.Location = New System.Drawing.Point(313, 57)
		Me._lblAgency_8.Name = "_lblAgency_8"
		Me._lblAgency_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAgency_8.Size = New System.Drawing.Size(113, 17)
		Me._lblAgency_8.TabIndex = 0
		Me._lblAgency_7.BackColor = System.Drawing.Color.White
		Me._lblAgency_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAgency_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAgency_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAgency.SetIndex(Me._lblAgency_7, CType(7, Short))
		Me._lblAgency_7.Location = New System.Drawing.Point(506, 54)
		Me._lblAgency_7.Name = "_lblAgency_7"
		Me._lblAgency_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAgency_7.Size = New System.Drawing.Size(113, 17)
		Me._lblAgency_7.TabIndex = 139
		Me._lblAgency_7.Text = "Ph2"
		Me._lblAgency_7.Visible = False
		Me._lblAgency_6.BackColor = System.Drawing.Color.White
		Me._lblAgency_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAgency_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAgency_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAgency.SetIndex(Me._lblAgency_6, CType(6, Short))
		Me._lblAgency_6.Location = New System.Drawing.Point(129, 59)
		Me._lblAgency_6.Name = "_lblAgency_6"
		Me._lblAgency_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAgency_6.Size = New System.Drawing.Size(113, 17)
		Me._lblAgency_6.TabIndex = 0
		Me._lblAgency_5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me._lblAgency_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAgency_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAgency_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAgency.SetIndex(Me._lblAgency_5, CType(5, Short))
		Me._lblAgency_5.Location = New System.Drawing.Point(580, -33)
		Me._lblAgency_5.Name = "_lblAgency_5"
		Me._lblAgency_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAgency_5.Size = New System.Drawing.Size(81, 17)
		Me._lblAgency_5.TabIndex = 137
		Me._lblAgency_5.Visible = False
		Me._lblAgency_4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
		Me._lblAgency_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAgency_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAgency_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAgency.SetIndex(Me._lblAgency_4, CType(4, Short))
		Me._lblAgency_4.Location = New System.Drawing.Point(540, -32)
		Me._lblAgency_4.Name = "_lblAgency_4"
		Me._lblAgency_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAgency_4.Size = New System.Drawing.Size(33, 17)
		Me._lblAgency_4.TabIndex = 136
		Me._lblAgency_4.Visible = False
		Me._lblAgency_3.BackColor = System.Drawing.Color.White
		Me._lblAgency_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAgency_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAgency_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAgency.SetIndex(Me._lblAgency_3, CType(3, Short))
		Me._lblAgency_3.Location = New System.Drawing.Point(76, 43)
		Me._lblAgency_3.Name = "_lblAgency_3"
		Me._lblAgency_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAgency_3.Size = New System.Drawing.Size(73, 17)
		Me._lblAgency_3.TabIndex = 135
		Me._lblAgency_2.BackColor = System.Drawing.Color.White
		Me._lblAgency_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAgency_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAgency_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAgency.SetIndex(Me._lblAgency_2, CType(2, Short))
		Me._lblAgency_2.Location = New System.Drawing.Point(369, -16)
		Me._lblAgency_2.Name = "_lblAgency_2"
		Me._lblAgency_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAgency_2.Size = New System.Drawing.Size(113, 17)
		Me._lblAgency_2.TabIndex = 134
		Me._lblAgency_2.Text = "Line2"
		Me._lblAgency_2.Visible = False
		Me._lblAgency_0.BackColor = System.Drawing.Color.White
		Me._lblAgency_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAgency_0.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAgency_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAgency.SetIndex(Me._lblAgency_0, CType(0, Short))
		Me._lblAgency_0.Location = New System.Drawing.Point(73, 1)
		Me._lblAgency_0.Name = "_lblAgency_0"
		Me._lblAgency_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAgency_0.Size = New System.Drawing.Size(529, 24)
		Me._lblAgency_0.TabIndex = 133
		Me._lblAgency_0.Text = "Insurance Agency"
		Me._lblAgency_1.BackColor = System.Drawing.Color.White
		Me._lblAgency_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAgency_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAgency_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAgency.SetIndex(Me._lblAgency_1, CType(1, Short))
		Me._lblAgency_1.Location = New System.Drawing.Point(73, 27)
		Me._lblAgency_1.Name = "_lblAgency_1"
		Me._lblAgency_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAgency_1.Size = New System.Drawing.Size(321, 17)
		Me._lblAgency_1.TabIndex = 0
		Me._Label3_3.AutoSize = True
		Me._Label3_3.BackColor = System.Drawing.Color.White
		Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
		Me._Label3_3.Location = New System.Drawing.Point(451, 87)
		Me._Label3_3.Name = "_Label3_3"
		Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_3.Size = New System.Drawing.Size(78, 16)
		Me._Label3_3.TabIndex = 131
		Me._Label3_3.Text = "Quote Date:"
		Me._Label3_4.BackColor = System.Drawing.Color.White
		Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
		Me._Label3_4.Location = New System.Drawing.Point(29, 80)
		Me._Label3_4.Name = "_Label3_4"
		Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_4.Size = New System.Drawing.Size(372, 25)
		Me._Label3_4.TabIndex = 130
		Me._Label3_4.Text = "Personal Auto Insurance Quote Sheet"
		Me._Label3_0.AutoSize = True
		Me._Label3_0.BackColor = System.Drawing.Color.White
		Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
		Me._Label3_0.Location = New System.Drawing.Point(30, 103)
		Me._Label3_0.Name = "_Label3_0"
		Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_0.Size = New System.Drawing.Size(158, 16)
		Me._Label3_0.TabIndex = 129
		Me._Label3_0.Text = "Applicant's Information:"
		Me._Label3_1.AutoSize = True
		Me._Label3_1.BackColor = System.Drawing.Color.White
		Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
		Me._Label3_1.Location = New System.Drawing.Point(451, 111)
		Me._Label3_1.Name = "_Label3_1"
		Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_1.Size = New System.Drawing.Size(73, 16)
		Me._Label3_1.TabIndex = 128
		Me._Label3_1.Text = "Home Tel#:"
		Me._Label3_2.AutoSize = True
		Me._Label3_2.BackColor = System.Drawing.Color.White
		Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
		Me._Label3_2.Location = New System.Drawing.Point(455, 139)
		Me._Label3_2.Name = "_Label3_2"
		Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_2.Size = New System.Drawing.Size(70, 16)
		Me._Label3_2.TabIndex = 127
		Me._Label3_2.Text = "Work Tel#:"
		Me._Label3_5.AutoSize = True
		Me._Label3_5.BackColor = System.Drawing.Color.White
		Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_5, CType(5, Short))
		Me._Label3_5.Location = New System.Drawing.Point(31, 201)
		Me._Label3_5.Name = "_Label3_5"
		Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_5.Size = New System.Drawing.Size(127, 16)
		Me._Label3_5.TabIndex = 126
		Me._Label3_5.Text = "Driver Information:"
		Me._Label3_6.AutoSize = True
		Me._Label3_6.BackColor = System.Drawing.Color.White
		Me._Label3_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_6, CType(6, Short))
		Me._Label3_6.Location = New System.Drawing.Point(31, 222)
		Me._Label3_6.Name = "_Label3_6"
		Me._Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_6.Size = New System.Drawing.Size(72, 16)
		Me._Label3_6.TabIndex = 125
		Me._Label3_6.Text = "First Name"
		Me._Label3_7.AutoSize = True
		Me._Label3_7.BackColor = System.Drawing.Color.White
		Me._Label3_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_7, CType(7, Short))
		Me._Label3_7.Location = New System.Drawing.Point(181, 223)
		Me._Label3_7.Name = "_Label3_7"
		Me._Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_7.Size = New System.Drawing.Size(71, 16)
		Me._Label3_7.TabIndex = 124
		Me._Label3_7.Text = "Last Name"
		Me._Label3_8.AutoSize = True
		Me._Label3_8.BackColor = System.Drawing.Color.White
		Me._Label3_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_8, CType(8, Short))
		Me._Label3_8.Location = New System.Drawing.Point(351, 224)
		Me._Label3_8.Name = "_Label3_8"
		Me._Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_8.Size = New System.Drawing.Size(36, 16)
		Me._Label3_8.TabIndex = 123
		Me._Label3_8.Text = "M.S."
		Me._Label3_9.AutoSize = True
		Me._Label3_9.BackColor = System.Drawing.Color.White
		Me._Label3_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_9, CType(9, Short))
		Me._Label3_9.Location = New System.Drawing.Point(314, 224)
		Me._Label3_9.Name = "_Label3_9"
		Me._Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_9.Size = New System.Drawing.Size(31, 16)
		Me._Label3_9.TabIndex = 122
		Me._Label3_9.Text = "Sex"
		Me._Label3_10.AutoSize = True
		Me._Label3_10.BackColor = System.Drawing.Color.White
		Me._Label3_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_10, CType(10, Short))
		Me._Label3_10.Location = New System.Drawing.Point(388, 225)
		Me._Label3_10.Name = "_Label3_10"
		Me._Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_10.Size = New System.Drawing.Size(36, 16)
		Me._Label3_10.TabIndex = 121
		Me._Label3_10.Text = "DOB"
		Me._Label3_11.AutoSize = True
		Me._Label3_11.BackColor = System.Drawing.Color.White
		Me._Label3_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_11, CType(11, Short))
		Me._Label3_11.Location = New System.Drawing.Point(456, 223)
		Me._Label3_11.Name = "_Label3_11"
		Me._Label3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_11.Size = New System.Drawing.Size(64, 16)
		Me._Label3_11.TabIndex = 120
		Me._Label3_11.Text = "License #"
		Me._Label3_12.AutoSize = True
		Me._Label3_12.BackColor = System.Drawing.Color.White
		Me._Label3_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_12, CType(12, Short))
		Me._Label3_12.Location = New System.Drawing.Point(536, 224)
		Me._Label3_12.Name = "_Label3_12"
		Me._Label3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_12.Size = New System.Drawing.Size(39, 16)
		Me._Label3_12.TabIndex = 119
		Me._Label3_12.Text = "State"
		Me._Label3_13.AutoSize = True
		Me._Label3_13.BackColor = System.Drawing.Color.White
		Me._Label3_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_13, CType(13, Short))
		Me._Label3_13.Location = New System.Drawing.Point(580, 224)
		Me._Label3_13.Name = "_Label3_13"
		Me._Label3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_13.Size = New System.Drawing.Size(35, 16)
		Me._Label3_13.TabIndex = 118
		Me._Label3_13.Text = "SSN"
		Me._Label3_14.AutoSize = True
		Me._Label3_14.BackColor = System.Drawing.Color.White
		Me._Label3_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_14, CType(14, Short))
		Me._Label3_14.Location = New System.Drawing.Point(32, 369)
		Me._Label3_14.Name = "_Label3_14"
		Me._Label3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_14.Size = New System.Drawing.Size(144, 16)
		Me._Label3_14.TabIndex = 117
		Me._Label3_14.Text = "Accident Information:"
		Me._Label3_15.AutoSize = True
		Me._Label3_15.BackColor = System.Drawing.Color.White
		Me._Label3_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_15, CType(15, Short))
		Me._Label3_15.Location = New System.Drawing.Point(19, 242)
		Me._Label3_15.Name = "_Label3_15"
		Me._Label3_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_15.Size = New System.Drawing.Size(15, 16)
		Me._Label3_15.TabIndex = 116
		Me._Label3_15.Text = "1"
		Me._Label3_16.AutoSize = True
		Me._Label3_16.BackColor = System.Drawing.Color.White
		Me._Label3_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_16, CType(16, Short))
		Me._Label3_16.Location = New System.Drawing.Point(19, 263)
		Me._Label3_16.Name = "_Label3_16"
		Me._Label3_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_16.Size = New System.Drawing.Size(15, 16)
		Me._Label3_16.TabIndex = 115
		Me._Label3_16.Text = "2"
		Me._Label3_17.AutoSize = True
		Me._Label3_17.BackColor = System.Drawing.Color.White
		Me._Label3_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_17, CType(17, Short))
		Me._Label3_17.Location = New System.Drawing.Point(19, 284)
		Me._Label3_17.Name = "_Label3_17"
		Me._Label3_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_17.Size = New System.Drawing.Size(15, 16)
		Me._Label3_17.TabIndex = 114
		Me._Label3_17.Text = "3"
		Me._Label3_18.AutoSize = True
		Me._Label3_18.BackColor = System.Drawing.Color.White
		Me._Label3_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_18, CType(18, Short))
		Me._Label3_18.Location = New System.Drawing.Point(19, 306)
		Me._Label3_18.Name = "_Label3_18"
		Me._Label3_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_18.Size = New System.Drawing.Size(15, 16)
		Me._Label3_18.TabIndex = 113
		Me._Label3_18.Text = "4"
		Me._Label3_19.AutoSize = True
		Me._Label3_19.BackColor = System.Drawing.Color.White
		Me._Label3_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_19, CType(19, Short))
		Me._Label3_19.Location = New System.Drawing.Point(30, 389)
		Me._Label3_19.Name = "_Label3_19"
		Me._Label3_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_19.Size = New System.Drawing.Size(37, 16)
		Me._Label3_19.TabIndex = 112
		Me._Label3_19.Text = "Drv #"
		Me._Label3_20.AutoSize = True
		Me._Label3_20.BackColor = System.Drawing.Color.White
		Me._Label3_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_20, CType(20, Short))
		Me._Label3_20.Location = New System.Drawing.Point(74, 390)
		Me._Label3_20.Name = "_Label3_20"
		Me._Label3_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_20.Size = New System.Drawing.Size(35, 16)
		Me._Label3_20.TabIndex = 111
		Me._Label3_20.Text = "Date"
		Me._Label3_21.AutoSize = True
		Me._Label3_21.BackColor = System.Drawing.Color.White
		Me._Label3_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_21, CType(21, Short))
		Me._Label3_21.Location = New System.Drawing.Point(162, 390)
		Me._Label3_21.Name = "_Label3_21"
		Me._Label3_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_21.Size = New System.Drawing.Size(58, 16)
		Me._Label3_21.TabIndex = 110
		Me._Label3_21.Text = "Violation"
		Me._Label3_22.AutoSize = True
		Me._Label3_22.BackColor = System.Drawing.Color.White
		Me._Label3_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_22, CType(22, Short))
		Me._Label3_22.Location = New System.Drawing.Point(395, 390)
		Me._Label3_22.Name = "_Label3_22"
		Me._Label3_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_22.Size = New System.Drawing.Size(37, 16)
		Me._Label3_22.TabIndex = 109
		Me._Label3_22.Text = "Drv #"
		Me._Label3_23.AutoSize = True
		Me._Label3_23.BackColor = System.Drawing.Color.White
		Me._Label3_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_23, CType(23, Short))
		Me._Label3_23.Location = New System.Drawing.Point(439, 391)
		Me._Label3_23.Name = "_Label3_23"
		Me._Label3_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_23.Size = New System.Drawing.Size(35, 16)
		Me._Label3_23.TabIndex = 108
		Me._Label3_23.Text = "Date"
		Me._Label3_24.AutoSize = True
		Me._Label3_24.BackColor = System.Drawing.Color.White
		Me._Label3_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_24, CType(24, Short))
		Me._Label3_24.Location = New System.Drawing.Point(527, 391)
		Me._Label3_24.Name = "_Label3_24"
		Me._Label3_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_24.Size = New System.Drawing.Size(58, 16)
		Me._Label3_24.TabIndex = 107
		Me._Label3_24.Text = "Violation"
		Me._Label3_33.AutoSize = True
		Me._Label3_33.BackColor = System.Drawing.Color.White
		Me._Label3_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_33, CType(33, Short))
		Me._Label3_33.Location = New System.Drawing.Point(25, 496)
		Me._Label3_33.Name = "_Label3_33"
		Me._Label3_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_33.Size = New System.Drawing.Size(209, 16)
		Me._Label3_33.TabIndex = 106
		Me._Label3_33.Text = "Vehicle / Coverage Information:"
		Me._Label3_25.AutoSize = True
		Me._Label3_25.BackColor = System.Drawing.Color.White
		Me._Label3_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_25, CType(25, Short))
		Me._Label3_25.Location = New System.Drawing.Point(28, 517)
		Me._Label3_25.Name = "_Label3_25"
		Me._Label3_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_25.Size = New System.Drawing.Size(34, 16)
		Me._Label3_25.TabIndex = 105
		Me._Label3_25.Text = "Year"
		Me._Label3_26.AutoSize = True
		Me._Label3_26.BackColor = System.Drawing.Color.White
		Me._Label3_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_26, CType(26, Short))
		Me._Label3_26.Location = New System.Drawing.Point(74, 518)
		Me._Label3_26.Name = "_Label3_26"
		Me._Label3_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_26.Size = New System.Drawing.Size(40, 16)
		Me._Label3_26.TabIndex = 104
		Me._Label3_26.Text = "Make"
		Me._Label3_27.AutoSize = True
		Me._Label3_27.BackColor = System.Drawing.Color.White
		Me._Label3_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_27, CType(27, Short))
		Me._Label3_27.Location = New System.Drawing.Point(288, 519)
		Me._Label3_27.Name = "_Label3_27"
		Me._Label3_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_27.Size = New System.Drawing.Size(29, 16)
		Me._Label3_27.TabIndex = 103
		Me._Label3_27.Text = "VIN"
		Me._Label3_28.AutoSize = True
		Me._Label3_28.BackColor = System.Drawing.Color.White
		Me._Label3_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_28, CType(28, Short))
		Me._Label3_28.Location = New System.Drawing.Point(177, 519)
		Me._Label3_28.Name = "_Label3_28"
		Me._Label3_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_28.Size = New System.Drawing.Size(43, 16)
		Me._Label3_28.TabIndex = 102
		Me._Label3_28.Text = "Model"
		Me._Label3_29.AutoSize = True
		Me._Label3_29.BackColor = System.Drawing.Color.White
		Me._Label3_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_29, CType(29, Short))
		Me._Label3_29.Location = New System.Drawing.Point(461, 519)
		Me._Label3_29.Name = "_Label3_29"
		Me._Label3_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_29.Size = New System.Drawing.Size(68, 16)
		Me._Label3_29.TabIndex = 101
		Me._Label3_29.Text = "Comp/Coll"
		Me._Label3_30.AutoSize = True
		Me._Label3_30.BackColor = System.Drawing.Color.White
		Me._Label3_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_30, CType(30, Short))
		Me._Label3_30.Location = New System.Drawing.Point(532, 519)
		Me._Label3_30.Name = "_Label3_30"
		Me._Label3_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_30.Size = New System.Drawing.Size(26, 16)
		Me._Label3_30.TabIndex = 100
		Me._Label3_30.Text = "T/L"
		Me._Label3_31.AutoSize = True
		Me._Label3_31.BackColor = System.Drawing.Color.White
		Me._Label3_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_31, CType(31, Short))
		Me._Label3_31.Location = New System.Drawing.Point(588, 518)
		Me._Label3_31.Name = "_Label3_31"
		Me._Label3_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_31.Size = New System.Drawing.Size(45, 16)
		Me._Label3_31.TabIndex = 99
		Me._Label3_31.Text = "Rental"
		Me._Label3_34.AutoSize = True
		Me._Label3_34.BackColor = System.Drawing.Color.White
		Me._Label3_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_34, CType(34, Short))
		Me._Label3_34.Location = New System.Drawing.Point(16, 537)
		Me._Label3_34.Name = "_Label3_34"
		Me._Label3_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_34.Size = New System.Drawing.Size(15, 16)
		Me._Label3_34.TabIndex = 98
		Me._Label3_34.Text = "1"
		Me._Label3_32.AutoSize = True
		Me._Label3_32.BackColor = System.Drawing.Color.White
		Me._Label3_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_32, CType(32, Short))
		Me._Label3_32.Location = New System.Drawing.Point(16, 558)
		Me._Label3_32.Name = "_Label3_32"
		Me._Label3_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_32.Size = New System.Drawing.Size(15, 16)
		Me._Label3_32.TabIndex = 97
		Me._Label3_32.Text = "2"
		Me._Label3_35.AutoSize = True
		Me._Label3_35.BackColor = System.Drawing.Color.White
		Me._Label3_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_35, CType(35, Short))
		Me._Label3_35.Location = New System.Drawing.Point(16, 579)
		Me._Label3_35.Name = "_Label3_35"
		Me._Label3_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_35.Size = New System.Drawing.Size(15, 16)
		Me._Label3_35.TabIndex = 96
		Me._Label3_35.Text = "3"
		Me._Label3_36.AutoSize = True
		Me._Label3_36.BackColor = System.Drawing.Color.White
		Me._Label3_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_36, CType(36, Short))
		Me._Label3_36.Location = New System.Drawing.Point(16, 601)
		Me._Label3_36.Name = "_Label3_36"
		Me._Label3_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_36.Size = New System.Drawing.Size(15, 16)
		Me._Label3_36.TabIndex = 91
		Me._Label3_36.Text = "4"
		Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
		Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer1.Name = "ShapeContainer1"
		Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2})
		Me.ShapeContainer1.Size = New System.Drawing.Size(792, 978)
		Me.ShapeContainer1.TabIndex = 187
		Me.ShapeContainer1.TabStop = False
		Me.LineShape5.Name = "LineShape5"
		Me.LineShape5.X1 = 29
		Me.LineShape5.X2 = 701
		Me.LineShape5.Y1 = 681
		Me.LineShape5.Y2 = 681
		Me.LineShape4.Name = "LineShape4"
		Me.LineShape4.X1 = 25
		Me.LineShape4.X2 = 697
		Me.LineShape4.Y1 = 514
		Me.LineShape4.Y2 = 514
		Me.LineShape3.Name = "LineShape3"
		Me.LineShape3.X1 = 29
		Me.LineShape3.X2 = 701
		Me.LineShape3.Y1 = 387
		Me.LineShape3.Y2 = 387
		Me.LineShape2.Name = "LineShape2"
		Me.LineShape2.X1 = 29
		Me.LineShape2.X2 = 701
		Me.LineShape2.Y1 = 220
		Me.LineShape2.Y2 = 220
		Me.Label6.AutoSize = True
		Me.Label6.BackColor = System.Drawing.Color.White
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(18, 327)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(15, 16)
		Me.Label6.TabIndex = 539
		Me.Label6.Text = "5"
		Me.Label7.AutoSize = True
		Me.Label7.BackColor = System.Drawing.Color.White
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(18, 348)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(15, 16)
		Me.Label7.TabIndex = 540
		Me.Label7.Text = "6"
		Me.MainMenu1.AllowMerge = False
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuExit})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(792, 24)
		Me.MainMenu1.TabIndex = 0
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
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(792, 1002)
		Me.Controls.Add(Me.Frame)
		Me.Controls.Add(Me.MainMenu1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 41)
		Me.MinimizeBox = False
		Me.Name = "frmQAuto"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Auto Quote Sheet"
		Me.Frame.ResumeLayout(False)
		Me.Frame.PerformLayout()
		CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Check, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Lne, System.ComponentModel.ISupportInitialize).EndInit()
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

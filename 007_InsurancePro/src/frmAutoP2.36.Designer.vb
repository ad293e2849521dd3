Partial Class frmAutoP2
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart19()
		Me._ctlLabel_1002.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1002.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1002, CType(1002, Short))
		Me._ctlLabel_1002.Location = New System.Drawing.Point(31, 893)
		Me._ctlLabel_1002.Name = "_ctlLabel_1002"
		Me._ctlLabel_1002.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1002.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1002.TabIndex = 1001
		Me._ctlLabel_1003.AutoSize = True
		Me._ctlLabel_1003.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1003.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1003.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1003.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1003, CType(1003, Short))
		Me._ctlLabel_1003.Location = New System.Drawing.Point(37, 893)
		Me._ctlLabel_1003.Name = "_ctlLabel_1003"
		Me._ctlLabel_1003.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1003.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1003.TabIndex = 1002
		Me._ctlLabel_1004.AutoSize = True
		Me._ctlLabel_1004.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1004.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1004.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1004.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1004, CType(1004, Short))
		Me._ctlLabel_1004.Location = New System.Drawing.Point(67, 893)
		Me._ctlLabel_1004.Name = "_ctlLabel_1004"
		Me._ctlLabel_1004.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1004.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1004.TabIndex = 1003
		Me._ctlLabel_1005.AutoSize = True
		Me._ctlLabel_1005.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1005.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1005.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1005.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1005, CType(1005, Short))
		Me._ctlLabel_1005.Location = New System.Drawing.Point(94, 893)
		Me._ctlLabel_1005.Name = "_ctlLabel_1005"
		Me._ctlLabel_1005.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1005.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1005.TabIndex = 1004
		Me._ctlLabel_1006.AutoSize = True
		Me._ctlLabel_1006.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1006.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1006.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1006.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1006, CType(1006, Short))
		Me._ctlLabel_1006.Location = New System.Drawing.Point(139, 893)
		Me._ctlLabel_1006.Name = "_ctlLabel_1006"
		Me._ctlLabel_1006.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1006.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1006.TabIndex = 1005
		Me._ctlLabel_1007.AutoSize = True
		Me._ctlLabel_1007.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1007.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1007.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1007.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1007, CType(1007, Short))
		Me._ctlLabel_1007.Location = New System.Drawing.Point(164, 893)
		Me._ctlLabel_1007.Name = "_ctlLabel_1007"
		Me._ctlLabel_1007.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1007.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1007.TabIndex = 1006
		Me._ctlLabel_1008.AutoSize = True
		Me._ctlLabel_1008.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1008.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1008.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1008.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1008, CType(1008, Short))
		Me._ctlLabel_1008.Location = New System.Drawing.Point(216, 893)
		Me._ctlLabel_1008.Name = "_ctlLabel_1008"
		Me._ctlLabel_1008.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1008.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1008.TabIndex = 1007
		Me._ctlLabel_1009.AutoSize = True
		Me._ctlLabel_1009.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1009.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1009.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1009.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1009, CType(1009, Short))
		Me._ctlLabel_1009.Location = New System.Drawing.Point(223, 893)
		Me._ctlLabel_1009.Name = "_ctlLabel_1009"
		Me._ctlLabel_1009.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1009.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1009.TabIndex = 1008
		Me._ctlLabel_1010.AutoSize = True
		Me._ctlLabel_1010.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1010.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1010.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1010.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1010, CType(1010, Short))
		Me._ctlLabel_1010.Location = New System.Drawing.Point(234, 893)
		Me._ctlLabel_1010.Name = "_ctlLabel_1010"
		Me._ctlLabel_1010.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1010.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1010.TabIndex = 1009
		Me._ctlLabel_1011.AutoSize = True
		Me._ctlLabel_1011.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1011.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1011.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1011.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1011, CType(1011, Short))
		Me._ctlLabel_1011.Location = New System.Drawing.Point(240, 893)
		Me._ctlLabel_1011.Name = "_ctlLabel_1011"
		Me._ctlLabel_1011.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1011.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1011.TabIndex = 1010
		Me._ctlLabel_1012.AutoSize = True
		Me._ctlLabel_1012.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1012.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1012.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1012.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1012, CType(1012, Short))
		Me._ctlLabel_1012.Location = New System.Drawing.Point(270, 893)
		Me._ctlLabel_1012.Name = "_ctlLabel_1012"
		Me._ctlLabel_1012.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1012.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1012.TabIndex = 1011
		Me._ctlLabel_1013.AutoSize = True
		Me._ctlLabel_1013.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1013.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1013.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1013.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1013, CType(1013, Short))
		Me._ctlLabel_1013.Location = New System.Drawing.Point(320, 893)
		Me._ctlLabel_1013.Name = "_ctlLabel_1013"
		Me._ctlLabel_1013.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1013.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1013.TabIndex = 1012
		Me._ctlLabel_1014.AutoSize = True
		Me._ctlLabel_1014.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1014.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1014.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1014.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1014, CType(1014, Short))
		Me._ctlLabel_1014.Location = New System.Drawing.Point(345, 893)
		Me._ctlLabel_1014.Name = "_ctlLabel_1014"
		Me._ctlLabel_1014.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1014.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1014.TabIndex = 1013
		Me._ctlLabel_1015.AutoSize = True
		Me._ctlLabel_1015.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1015.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1015.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1015.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1015, CType(1015, Short))
		Me._ctlLabel_1015.Location = New System.Drawing.Point(397, 893)
		Me._ctlLabel_1015.Name = "_ctlLabel_1015"
		Me._ctlLabel_1015.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1015.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1015.TabIndex = 1014
		Me._ctlLabel_1016.AutoSize = True
		Me._ctlLabel_1016.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1016.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1016.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1016.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1016, CType(1016, Short))
		Me._ctlLabel_1016.Location = New System.Drawing.Point(404, 893)
		Me._ctlLabel_1016.Name = "_ctlLabel_1016"
		Me._ctlLabel_1016.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1016.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1016.TabIndex = 1015
		Me._ctlLabel_1017.AutoSize = True
		Me._ctlLabel_1017.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1017.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1017.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1017.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1017, CType(1017, Short))
		Me._ctlLabel_1017.Location = New System.Drawing.Point(422, 893)
		Me._ctlLabel_1017.Name = "_ctlLabel_1017"
		Me._ctlLabel_1017.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1017.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1017.TabIndex = 1016
		Me._ctlLabel_1018.AutoSize = True
		Me._ctlLabel_1018.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1018.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1018.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1018.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1018, CType(1018, Short))
		Me._ctlLabel_1018.Location = New System.Drawing.Point(465, 893)
		Me._ctlLabel_1018.Name = "_ctlLabel_1018"
		Me._ctlLabel_1018.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1018.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1018.TabIndex = 1017
		Me._ctlLabel_1019.AutoSize = True
		Me._ctlLabel_1019.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1019.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1019.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1019.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1019, CType(1019, Short))
		Me._ctlLabel_1019.Location = New System.Drawing.Point(486, 893)
		Me._ctlLabel_1019.Name = "_ctlLabel_1019"
		Me._ctlLabel_1019.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1019.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1019.TabIndex = 1018
		Me._ctlLabel_1020.AutoSize = True
		Me._ctlLabel_1020.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1020.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1020.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1020.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1020, CType(1020, Short))
		Me._ctlLabel_1020.Location = New System.Drawing.Point(538, 893)
		Me._ctlLabel_1020.Name = "_ctlLabel_1020"
		Me._ctlLabel_1020.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1020.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1020.TabIndex = 1019
		Me._ctlLabel_1021.AutoSize = True
		Me._ctlLabel_1021.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1021.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1021.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1021.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1021, CType(1021, Short))
		Me._ctlLabel_1021.Location = New System.Drawing.Point(562, 893)
		Me._ctlLabel_1021.Name = "_ctlLabel_1021"
		Me._ctlLabel_1021.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1021.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1021.TabIndex = 1020
		Me._ctlLabel_1022.AutoSize = True
		Me._ctlLabel_1022.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1022.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1022.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1022.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1022, CType(1022, Short))
		Me._ctlLabel_1022.Location = New System.Drawing.Point(679, 893)
		Me._ctlLabel_1022.Name = "_ctlLabel_1022"
		Me._ctlLabel_1022.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1022.Size = New System.Drawing.Size(56, 13)
		Me._ctlLabel_1022.TabIndex = 1021
		Me._ctlLabel_1022.Text = "(INITIALS)"
		Me._ctlLabel_1023.AutoSize = True
		Me._ctlLabel_1023.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1023.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1023.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1023.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1023, CType(1023, Short))
		Me._ctlLabel_1023.Location = New System.Drawing.Point(682, 893)
		Me._ctlLabel_1023.Name = "_ctlLabel_1023"
		Me._ctlLabel_1023.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1023.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1023.TabIndex = 1022
		Me._ctlLabel_1024.AutoSize = True
		Me._ctlLabel_1024.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1024.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1024.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1024.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1024, CType(1024, Short))
		Me._ctlLabel_1024.Location = New System.Drawing.Point(721, 893)
		Me._ctlLabel_1024.Name = "_ctlLabel_1024"
		Me._ctlLabel_1024.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1024.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1024.TabIndex = 1023
		Me._ctlLabel_1025.AutoSize = True
		Me._ctlLabel_1025.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1025.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1025.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1025.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1025, CType(1025, Short))
		Me._ctlLabel_1025.Location = New System.Drawing.Point(7, 915)
		Me._ctlLabel_1025.Name = "_ctlLabel_1025"
		Me._ctlLabel_1025.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1025.Size = New System.Drawing.Size(769, 13)
		Me._ctlLabel_1025.TabIndex = 1024
		Me._ctlLabel_1025.Text = "I UNDERSTAND THAT THE COVERAGE SELECTION AND LIMIT CHOICES INDICATED HERE OR IN AN" & "Y STATE SUPPLEMENT WILL APPLY TO ALL FUTURE"
		Me._ctlLabel_1026.AutoSize = True
		Me._ctlLabel_1026.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1026.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1026.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1026.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1026, CType(1026, Short))
		Me._ctlLabel_1026.Location = New System.Drawing.Point(13, 915)
		Me._ctlLabel_1026.Name = "_ctlLabel_1026"
		Me._ctlLabel_1026.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1026.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1026.TabIndex = 1025
		Me._ctlLabel_1027.AutoSize = True
		Me._ctlLabel_1027.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1027.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1027.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1027.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1027, CType(1027, Short))
		Me._ctlLabel_1027.Location = New System.Drawing.Point(82, 915)
		Me._ctlLabel_1027.Name = "_ctlLabel_1027"
		Me._ctlLabel_1027.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1027.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1027.TabIndex = 1026
		Me._ctlLabel_1028.AutoSize = True
		Me._ctlLabel_1028.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1028.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1028.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1028.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1028, CType(1028, Short))
		Me._ctlLabel_1028.Location = New System.Drawing.Point(111, 915)
		Me._ctlLabel_1028.Name = "_ctlLabel_1028"
		Me._ctlLabel_1028.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1028.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1028.TabIndex = 1027
		Me._ctlLabel_1029.AutoSize = True
		Me._ctlLabel_1029.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1029.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1029.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1029.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1029, CType(1029, Short))
		Me._ctlLabel_1029.Location = New System.Drawing.Point(133, 915)
		Me._ctlLabel_1029.Name = "_ctlLabel_1029"
		Me._ctlLabel_1029.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1029.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1029.TabIndex = 1028
		Me._ctlLabel_1030.AutoSize = True
		Me._ctlLabel_1030.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1030.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1030.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1030.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1030, CType(1030, Short))
		Me._ctlLabel_1030.Location = New System.Drawing.Point(188, 915)
		Me._ctlLabel_1030.Name = "_ctlLabel_1030"
		Me._ctlLabel_1030.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1030.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1030.TabIndex = 1029
		Me._ctlLabel_1031.AutoSize = True
		Me._ctlLabel_1031.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1031.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1031.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1031.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1031, CType(1031, Short))
		Me._ctlLabel_1031.Location = New System.Drawing.Point(243, 915)
		Me._ctlLabel_1031.Name = "_ctlLabel_1031"
		Me._ctlLabel_1031.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1031.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1031.TabIndex = 1030
		Me._ctlLabel_1032.AutoSize = True
		Me._ctlLabel_1032.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1032.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1032.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1032.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1032, CType(1032, Short))
		Me._ctlLabel_1032.Location = New System.Drawing.Point(268, 915)
		Me._ctlLabel_1032.Name = "_ctlLabel_1032"
		Me._ctlLabel_1032.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1032.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1032.TabIndex = 1031
		Me._ctlLabel_1033.AutoSize = True
		Me._ctlLabel_1033.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1033.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1033.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1033.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1033, CType(1033, Short))
		Me._ctlLabel_1033.Location = New System.Drawing.Point(296, 915)
		Me._ctlLabel_1033.Name = "_ctlLabel_1033"
		Me._ctlLabel_1033.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1033.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1033.TabIndex = 1032
		Me._ctlLabel_1034.AutoSize = True
		Me._ctlLabel_1034.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1034.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1034.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1034.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1034, CType(1034, Short))
		Me._ctlLabel_1034.Location = New System.Drawing.Point(341, 915)
		Me._ctlLabel_1034.Name = "_ctlLabel_1034"
		Me._ctlLabel_1034.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1034.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1034.TabIndex = 1033
		Me._ctlLabel_1035.AutoSize = True
		Me._ctlLabel_1035.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1035.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1035.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1035.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1035, CType(1035, Short))
		Me._ctlLabel_1035.Location = New System.Drawing.Point(396, 915)
		Me._ctlLabel_1035.Name = "_ctlLabel_1035"
		Me._ctlLabel_1035.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1035.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1035.TabIndex = 1034
		Me._ctlLabel_1036.AutoSize = True
		Me._ctlLabel_1036.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1036.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1036.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1036.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1036, CType(1036, Short))
		Me._ctlLabel_1036.Location = New System.Drawing.Point(423, 915)
		Me._ctlLabel_1036.Name = "_ctlLabel_1036"
		Me._ctlLabel_1036.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1036.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1036.TabIndex = 1035
		Me._ctlLabel_1037.AutoSize = True
		Me._ctlLabel_1037.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1037.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1037.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1037.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1037, CType(1037, Short))
		Me._ctlLabel_1037.Location = New System.Drawing.Point(439, 915)
		Me._ctlLabel_1037.Name = "_ctlLabel_1037"
		Me._ctlLabel_1037.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1037.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1037.TabIndex = 1036
		Me._ctlLabel_1038.AutoSize = True
		Me._ctlLabel_1038.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1038.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1038.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1038.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1038, CType(1038, Short))
		Me._ctlLabel_1038.Location = New System.Drawing.Point(452, 915)
		Me._ctlLabel_1038.Name = "_ctlLabel_1038"
		Me._ctlLabel_1038.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1038.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1038.TabIndex = 1037
		Me._ctlLabel_1039.AutoSize = True
		Me._ctlLabel_1039.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1039.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1039.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1039.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1039, CType(1039, Short))
		Me._ctlLabel_1039.Location = New System.Drawing.Point(476, 915)
		Me._ctlLabel_1039.Name = "_ctlLabel_1039"
		Me._ctlLabel_1039.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1039.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1039.TabIndex = 1038
		Me._ctlLabel_1040.AutoSize = True
		Me._ctlLabel_1040.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1040.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1040.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1040.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1040, CType(1040, Short))
		Me._ctlLabel_1040.Location = New System.Drawing.Point(510, 915)
		Me._ctlLabel_1040.Name = "_ctlLabel_1040"
		Me._ctlLabel_1040.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1040.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1040.TabIndex = 1039
		Me._ctlLabel_1041.AutoSize = True
		Me._ctlLabel_1041.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1041.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1041.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1041.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1041, CType(1041, Short))
		Me._ctlLabel_1041.Location = New System.Drawing.Point(576, 915)
		Me._ctlLabel_1041.Name = "_ctlLabel_1041"
		Me._ctlLabel_1041.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1041.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1041.TabIndex = 1040
		Me._ctlLabel_1042.AutoSize = True
		Me._ctlLabel_1042.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1042.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1042.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1042.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1042, CType(1042, Short))
		Me._ctlLabel_1042.Location = New System.Drawing.Point(601, 915)
		Me._ctlLabel_1042.Name = "_ctlLabel_1042"
		Me._ctlLabel_1042.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1042.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1042.TabIndex = 1041
		Me._ctlLabel_1043.AutoSize = True
		Me._ctlLabel_1043.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1043.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1043.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1043.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1043, CType(1043, Short))
		Me._ctlLabel_1043.Location = New System.Drawing.Point(635, 915)
		Me._ctlLabel_1043.Name = "_ctlLabel_1043"
		Me._ctlLabel_1043.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1043.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1043.TabIndex = 1042
		Me._ctlLabel_1044.AutoSize = True
		Me._ctlLabel_1044.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1044.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1044.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1044.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1044, CType(1044, Short))
		Me._ctlLabel_1044.Location = New System.Drawing.Point(652, 915)
		Me._ctlLabel_1044.Name = "_ctlLabel_1044"
		Me._ctlLabel_1044.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1044.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1044.TabIndex = 1043
		Me._ctlLabel_1045.AutoSize = True
		Me._ctlLabel_1045.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1045.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1045.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1045.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1045, CType(1045, Short))
		Me._ctlLabel_1045.Location = New System.Drawing.Point(672, 915)
		Me._ctlLabel_1045.Name = "_ctlLabel_1045"
		Me._ctlLabel_1045.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1045.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1045.TabIndex = 1044
		Me._ctlLabel_1046.AutoSize = True
		Me._ctlLabel_1046.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1046.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1046.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1046.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1046, CType(1046, Short))
		Me._ctlLabel_1046.Location = New System.Drawing.Point(7, 925)
		Me._ctlLabel_1046.Name = "_ctlLabel_1046"
		Me._ctlLabel_1046.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1046.Size = New System.Drawing.Size(508, 13)
		Me._ctlLabel_1046.TabIndex = 1045
		Me._ctlLabel_1046.Text = "POLICY RENEWALS,CONTINUATIONS AND CHANGES UNLESSINOTIFY YOU OTHERWISE IN WRITING."
		Me._ctlLabel_1047.AutoSize = True
		Me._ctlLabel_1047.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1047.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1047.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1047.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1047, CType(1047, Short))
		Me._ctlLabel_1047.Location = New System.Drawing.Point(44, 925)
		Me._ctlLabel_1047.Name = "_ctlLabel_1047"
		Me._ctlLabel_1047.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1047.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1047.TabIndex = 1046
		Me._ctlLabel_1048.AutoSize = True
		Me._ctlLabel_1048.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1048.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1048.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1048.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1048, CType(1048, Short))
		Me._ctlLabel_1048.Location = New System.Drawing.Point(96, 925)
		Me._ctlLabel_1048.Name = "_ctlLabel_1048"
		Me._ctlLabel_1048.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1048.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1048.TabIndex = 1047
		Me._ctlLabel_1049.AutoSize = True
		Me._ctlLabel_1049.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1049.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1049.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1049.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1049, CType(1049, Short))
		Me._ctlLabel_1049.Location = New System.Drawing.Point(102, 925)
		Me._ctlLabel_1049.Name = "_ctlLabel_1049"
		Me._ctlLabel_1049.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1049.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1049.TabIndex = 1048
		Me._ctlLabel_1050.AutoSize = True
		Me._ctlLabel_1050.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1050.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1050.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1050.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1050, CType(1050, Short))
		Me._ctlLabel_1050.Location = New System.Drawing.Point(186, 925)
		Me._ctlLabel_1050.Name = "_ctlLabel_1050"
		Me._ctlLabel_1050.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1050.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1050.TabIndex = 1049
		Me._ctlLabel_1051.AutoSize = True
		Me._ctlLabel_1051.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1051.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1051.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1051.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1051, CType(1051, Short))
		Me._ctlLabel_1051.Location = New System.Drawing.Point(210, 925)
		Me._ctlLabel_1051.Name = "_ctlLabel_1051"
		Me._ctlLabel_1051.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1051.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1051.TabIndex = 1050
		Me._ctlLabel_1052.AutoSize = True
		Me._ctlLabel_1052.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1052.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1052.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1052.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1052, CType(1052, Short))
		Me._ctlLabel_1052.Location = New System.Drawing.Point(260, 925)
		Me._ctlLabel_1052.Name = "_ctlLabel_1052"
		Me._ctlLabel_1052.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1052.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1052.TabIndex = 1051
		Me._ctlLabel_1053.AutoSize = True
		Me._ctlLabel_1053.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1053.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1053.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1053.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1053, CType(1053, Short))
		Me._ctlLabel_1053.Location = New System.Drawing.Point(300, 925)
		Me._ctlLabel_1053.Name = "_ctlLabel_1053"
		Me._ctlLabel_1053.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1053.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1053.TabIndex = 1052
		Me._ctlLabel_1054.AutoSize = True
		Me._ctlLabel_1054.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1054.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1054.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1054.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1054, CType(1054, Short))
		Me._ctlLabel_1054.Location = New System.Drawing.Point(305, 925)
		Me._ctlLabel_1054.Name = "_ctlLabel_1054"
		Me._ctlLabel_1054.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1054.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1054.TabIndex = 1053
		Me._ctlLabel_1055.AutoSize = True
		Me._ctlLabel_1055.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1055.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1055.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1055.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1055, CType(1055, Short))
		Me._ctlLabel_1055.Location = New System.Drawing.Point(344, 925)
		Me._ctlLabel_1055.Name = "_ctlLabel_1055"
		Me._ctlLabel_1055.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1055.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1055.TabIndex = 1054
		Me._ctlLabel_1056.AutoSize = True
		Me._ctlLabel_1056.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1056.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1056.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1056.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1056, CType(1056, Short))
		Me._ctlLabel_1056.Location = New System.Drawing.Point(368, 925)
		Me._ctlLabel_1056.Name = "_ctlLabel_1056"
		Me._ctlLabel_1056.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1056.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1056.TabIndex = 1055
		Me._ctlLabel_1057.AutoSize = True
		Me._ctlLabel_1057.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1057.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1057.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1057.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1057, CType(1057, Short))
		Me._ctlLabel_1057.Location = New System.Drawing.Point(427, 925)
		Me._ctlLabel_1057.Name = "_ctlLabel_1057"
		Me._ctlLabel_1057.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1057.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1057.TabIndex = 1056
		Me._ctlLabel_1058.AutoSize = True
		Me._ctlLabel_1058.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1058.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1058.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1058.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1058, CType(1058, Short))
		Me._ctlLabel_1058.Location = New System.Drawing.Point(440, 925)
		Me._ctlLabel_1058.Name = "_ctlLabel_1058"
		Me._ctlLabel_1058.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1058.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1058.TabIndex = 1057
		Me._ctlLabel_1059.AutoSize = True
		Me._ctlLabel_1059.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1059.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1059.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1059.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1059, CType(1059, Short))
		Me._ctlLabel_1059.Location = New System.Drawing.Point(481, 925)
		Me._ctlLabel_1059.Name = "_ctlLabel_1059"
		Me._ctlLabel_1059.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1059.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1059.TabIndex = 1058
		Me._ctlLabel_1060.AutoSize = True
		Me._ctlLabel_1060.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1060.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1060.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1060.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1060, CType(1060, Short))
		Me._ctlLabel_1060.Location = New System.Drawing.Point(374, 944)
		Me._ctlLabel_1060.Name = "_ctlLabel_1060"
		Me._ctlLabel_1060.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1060.Size = New System.Drawing.Size(26, 10)
		Me._ctlLabel_1060.TabIndex = 1059
		Me._ctlLabel_1060.Text = "DATE"
		Me._ctlLabel_1061.AutoSize = True
		Me._ctlLabel_1061.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1061.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1061.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1061.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1061, CType(1061, Short))
		Me._ctlLabel_1061.Location = New System.Drawing.Point(10, 951)
		Me._ctlLabel_1061.Name = "_ctlLabel_1061"
		Me._ctlLabel_1061.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1061.Size = New System.Drawing.Size(55, 10)
		Me._ctlLabel_1061.TabIndex = 1060
		Me._ctlLabel_1061.Text = "APPLICANT'S"
		Me._ctlLabel_1062.AutoSize = True
		Me._ctlLabel_1062.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1062.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1062.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1062.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1062, CType(1062, Short))
		Me._ctlLabel_1062.Location = New System.Drawing.Point(53, 951)
		Me._ctlLabel_1062.Name = "_ctlLabel_1062"
		Me._ctlLabel_1062.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1062.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_1062.TabIndex = 1061
		Me._ctlLabel_1063.AutoSize = True
		Me._ctlLabel_1063.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1063.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1063.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1063.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1063, CType(1063, Short))
		Me._ctlLabel_1063.Location = New System.Drawing.Point(56, 951)
		Me._ctlLabel_1063.Name = "_ctlLabel_1063"
		Me._ctlLabel_1063.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1063.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_1063.TabIndex = 1062
		Me._ctlLabel_1064.AutoSize = True
		Me._ctlLabel_1064.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1064.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1064.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1064.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1064, CType(1064, Short))
		Me._ctlLabel_1064.Location = New System.Drawing.Point(440, 951)
		Me._ctlLabel_1064.Name = "_ctlLabel_1064"
		Me._ctlLabel_1064.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1064.Size = New System.Drawing.Size(58, 10)
		Me._ctlLabel_1064.TabIndex = 1063
		Me._ctlLabel_1064.Text = "PRODUCER'S"
		Me._ctlLabel_1065.AutoSize = True
		Me._ctlLabel_1065.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1065.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1065.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1065.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1065, CType(1065, Short))
		Me._ctlLabel_1065.Location = New System.Drawing.Point(485, 951)
		Me._ctlLabel_1065.Name = "_ctlLabel_1065"
		Me._ctlLabel_1065.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1065.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_1065.TabIndex = 1064
		Me._ctlLabel_1066.AutoSize = True
		Me._ctlLabel_1066.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1066.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1066.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1066.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1066, CType(1066, Short))
		Me._ctlLabel_1066.Location = New System.Drawing.Point(487, 951)
		Me._ctlLabel_1066.Name = "_ctlLabel_1066"
		Me._ctlLabel_1066.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1066.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_1066.TabIndex = 1065
		Me._ctlLabel_1067.AutoSize = True
		Me._ctlLabel_1067.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1067.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1067.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1067.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1067, CType(1067, Short))
		Me._ctlLabel_1067.Location = New System.Drawing.Point(9, 962)
		Me._ctlLabel_1067.Name = "_ctlLabel_1067"
		Me._ctlLabel_1067.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1067.Size = New System.Drawing.Size(51, 10)
		Me._ctlLabel_1067.TabIndex = 1066
		Me._ctlLabel_1067.Text = "SIGNATURE"
		Me._ctlLabel_1068.AutoSize = True
		Me._ctlLabel_1068.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1068.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1068.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1068.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1068, CType(1068, Short))
		Me._ctlLabel_1068.Location = New System.Drawing.Point(441, 961)
		Me._ctlLabel_1068.Name = "_ctlLabel_1068"
		Me._ctlLabel_1068.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1068.Size = New System.Drawing.Size(51, 10)
		Me._ctlLabel_1068.TabIndex = 1067
		Me._ctlLabel_1068.Text = "SIGNATURE"
		Me._ctlLabel_1069.AutoSize = True
		Me._ctlLabel_1069.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1069.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1069.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1069.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1069, CType(1069, Short))
		Me._ctlLabel_1069.Location = New System.Drawing.Point(7, 974)
		Me._ctlLabel_1069.Name = "_ctlLabel_1069"
		Me._ctlLabel_1069.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1069.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1069.TabIndex = 1068
		Me._ctlLabel_1070.AutoSize = True
		Me._ctlLabel_1070.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1070.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1070.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1070.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1070, CType(1070, Short))
		Me._ctlLabel_1070.Location = New System.Drawing.Point(51, 974)
		Me._ctlLabel_1070.Name = "_ctlLabel_1070"
		Me._ctlLabel_1070.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1070.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1070.TabIndex = 1069
		Me._ctlLabel_1071.AutoSize = True
		Me._ctlLabel_1071.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1071.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1071.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1071.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1071, CType(1071, Short))
		Me._ctlLabel_1071.Location = New System.Drawing.Point(68, 974)
		Me._ctlLabel_1071.Name = "_ctlLabel_1071"
		Me._ctlLabel_1071.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1071.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1071.TabIndex = 1070
		Me._ctlLabel_1072.AutoSize = True
		Me._ctlLabel_1072.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1072.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1072.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1072.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1072, CType(1072, Short))
		Me._ctlLabel_1072.Location = New System.Drawing.Point(87, 974)
		Me._ctlLabel_1072.Name = "_ctlLabel_1072"
		Me._ctlLabel_1072.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1072.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1072.TabIndex = 1071
		Me._ctlLabel_1073.AutoSize = True
		Me._ctlLabel_1073.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1073.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1073.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1073.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1073, CType(1073, Short))
		Me._ctlLabel_1073.Location = New System.Drawing.Point(91, 974)
		Me._ctlLabel_1073.Name = "_ctlLabel_1073"
		Me._ctlLabel_1073.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1073.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1073.TabIndex = 1072
		Me._ctlLabel_1074.AutoSize = True
		Me._ctlLabel_1074.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1074.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1074.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1074.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1074, CType(1074, Short))
		Me._ctlLabel_1074.Location = New System.Drawing.Point(105, 974)
		Me._ctlLabel_1074.Name = "_ctlLabel_1074"
		Me._ctlLabel_1074.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1074.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1074.TabIndex = 1073
		Me._ctlLabel_1075.AutoSize = True
		Me._ctlLabel_1075.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1075.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1075.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1075.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1075, CType(1075, Short))
		Me._ctlLabel_1075.Location = New System.Drawing.Point(109, 974)
	End Sub
#End Region 
End Class

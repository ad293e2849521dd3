Partial Class frmHomeOwnerP2
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart19()
		Me._ctlLabel_1040.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1040, CType(1040, Short))
		Me._ctlLabel_1040.Location = New System.Drawing.Point(530, 876)
		Me._ctlLabel_1040.Name = "_ctlLabel_1040"
		Me._ctlLabel_1040.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1040.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1040.TabIndex = 979
		Me._ctlLabel_1041.AutoSize = True
		Me._ctlLabel_1041.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1041.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1041.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1041.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1041, CType(1041, Short))
		Me._ctlLabel_1041.Location = New System.Drawing.Point(543, 876)
		Me._ctlLabel_1041.Name = "_ctlLabel_1041"
		Me._ctlLabel_1041.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1041.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1041.TabIndex = 980
		Me._ctlLabel_1042.AutoSize = True
		Me._ctlLabel_1042.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1042.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1042.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1042.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1042, CType(1042, Short))
		Me._ctlLabel_1042.Location = New System.Drawing.Point(550, 876)
		Me._ctlLabel_1042.Name = "_ctlLabel_1042"
		Me._ctlLabel_1042.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1042.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1042.TabIndex = 981
		Me._ctlLabel_1043.AutoSize = True
		Me._ctlLabel_1043.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1043.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1043.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1043.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1043, CType(1043, Short))
		Me._ctlLabel_1043.Location = New System.Drawing.Point(563, 876)
		Me._ctlLabel_1043.Name = "_ctlLabel_1043"
		Me._ctlLabel_1043.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1043.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1043.TabIndex = 982
		Me._ctlLabel_1044.AutoSize = True
		Me._ctlLabel_1044.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1044.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1044.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1044.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1044, CType(1044, Short))
		Me._ctlLabel_1044.Location = New System.Drawing.Point(569, 876)
		Me._ctlLabel_1044.Name = "_ctlLabel_1044"
		Me._ctlLabel_1044.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1044.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1044.TabIndex = 983
		Me._ctlLabel_1045.AutoSize = True
		Me._ctlLabel_1045.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1045.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1045.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1045.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1045, CType(1045, Short))
		Me._ctlLabel_1045.Location = New System.Drawing.Point(580, 876)
		Me._ctlLabel_1045.Name = "_ctlLabel_1045"
		Me._ctlLabel_1045.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1045.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1045.TabIndex = 984
		Me._ctlLabel_1046.AutoSize = True
		Me._ctlLabel_1046.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1046.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1046.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1046.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1046, CType(1046, Short))
		Me._ctlLabel_1046.Location = New System.Drawing.Point(594, 876)
		Me._ctlLabel_1046.Name = "_ctlLabel_1046"
		Me._ctlLabel_1046.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1046.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1046.TabIndex = 985
		Me._ctlLabel_1047.AutoSize = True
		Me._ctlLabel_1047.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1047.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1047.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1047.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1047, CType(1047, Short))
		Me._ctlLabel_1047.Location = New System.Drawing.Point(601, 876)
		Me._ctlLabel_1047.Name = "_ctlLabel_1047"
		Me._ctlLabel_1047.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1047.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1047.TabIndex = 986
		Me._ctlLabel_1048.AutoSize = True
		Me._ctlLabel_1048.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1048.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1048.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1048.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1048, CType(1048, Short))
		Me._ctlLabel_1048.Location = New System.Drawing.Point(613, 876)
		Me._ctlLabel_1048.Name = "_ctlLabel_1048"
		Me._ctlLabel_1048.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1048.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1048.TabIndex = 987
		Me._ctlLabel_1049.AutoSize = True
		Me._ctlLabel_1049.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1049.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1049.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1049.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1049, CType(1049, Short))
		Me._ctlLabel_1049.Location = New System.Drawing.Point(619, 876)
		Me._ctlLabel_1049.Name = "_ctlLabel_1049"
		Me._ctlLabel_1049.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1049.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1049.TabIndex = 988
		Me._ctlLabel_1050.AutoSize = True
		Me._ctlLabel_1050.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1050.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1050.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1050.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1050, CType(1050, Short))
		Me._ctlLabel_1050.Location = New System.Drawing.Point(633, 876)
		Me._ctlLabel_1050.Name = "_ctlLabel_1050"
		Me._ctlLabel_1050.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1050.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1050.TabIndex = 989
		Me._ctlLabel_1051.AutoSize = True
		Me._ctlLabel_1051.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1051.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1051.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1051.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1051, CType(1051, Short))
		Me._ctlLabel_1051.Location = New System.Drawing.Point(640, 876)
		Me._ctlLabel_1051.Name = "_ctlLabel_1051"
		Me._ctlLabel_1051.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1051.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1051.TabIndex = 990
		Me._ctlLabel_1052.AutoSize = True
		Me._ctlLabel_1052.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1052.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1052.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1052.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1052, CType(1052, Short))
		Me._ctlLabel_1052.Location = New System.Drawing.Point(659, 876)
		Me._ctlLabel_1052.Name = "_ctlLabel_1052"
		Me._ctlLabel_1052.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1052.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1052.TabIndex = 991
		Me._ctlLabel_1053.AutoSize = True
		Me._ctlLabel_1053.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1053.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1053.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1053.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1053, CType(1053, Short))
		Me._ctlLabel_1053.Location = New System.Drawing.Point(673, 876)
		Me._ctlLabel_1053.Name = "_ctlLabel_1053"
		Me._ctlLabel_1053.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1053.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1053.TabIndex = 992
		Me._ctlLabel_1054.AutoSize = True
		Me._ctlLabel_1054.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1054.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1054.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1054.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1054, CType(1054, Short))
		Me._ctlLabel_1054.Location = New System.Drawing.Point(676, 876)
		Me._ctlLabel_1054.Name = "_ctlLabel_1054"
		Me._ctlLabel_1054.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1054.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1054.TabIndex = 993
		Me._ctlLabel_1055.AutoSize = True
		Me._ctlLabel_1055.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1055.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1055.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1055.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1055, CType(1055, Short))
		Me._ctlLabel_1055.Location = New System.Drawing.Point(722, 876)
		Me._ctlLabel_1055.Name = "_ctlLabel_1055"
		Me._ctlLabel_1055.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1055.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1055.TabIndex = 994
		Me._ctlLabel_1056.AutoSize = True
		Me._ctlLabel_1056.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1056.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1056.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1056.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1056, CType(1056, Short))
		Me._ctlLabel_1056.Location = New System.Drawing.Point(5, 888)
		Me._ctlLabel_1056.Name = "_ctlLabel_1056"
		Me._ctlLabel_1056.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1056.Size = New System.Drawing.Size(238, 13)
		Me._ctlLabel_1056.TabIndex = 995
		Me._ctlLabel_1056.Text = "and VA , Insurance benefits may also be denied )"
		Me._ctlLabel_1057.AutoSize = True
		Me._ctlLabel_1057.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1057.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1057.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1057.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1057, CType(1057, Short))
		Me._ctlLabel_1057.Location = New System.Drawing.Point(27, 888)
		Me._ctlLabel_1057.Name = "_ctlLabel_1057"
		Me._ctlLabel_1057.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1057.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1057.TabIndex = 996
		Me._ctlLabel_1058.AutoSize = True
		Me._ctlLabel_1058.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1058.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1058.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1058.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1058, CType(1058, Short))
		Me._ctlLabel_1058.Location = New System.Drawing.Point(48, 888)
		Me._ctlLabel_1058.Name = "_ctlLabel_1058"
		Me._ctlLabel_1058.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1058.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1058.TabIndex = 997
		Me._ctlLabel_1059.AutoSize = True
		Me._ctlLabel_1059.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1059.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1059.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1059.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1059, CType(1059, Short))
		Me._ctlLabel_1059.Location = New System.Drawing.Point(61, 888)
		Me._ctlLabel_1059.Name = "_ctlLabel_1059"
		Me._ctlLabel_1059.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1059.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1059.TabIndex = 998
		Me._ctlLabel_1060.AutoSize = True
		Me._ctlLabel_1060.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1060.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1060.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1060.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1060, CType(1060, Short))
		Me._ctlLabel_1060.Location = New System.Drawing.Point(90, 888)
		Me._ctlLabel_1060.Name = "_ctlLabel_1060"
		Me._ctlLabel_1060.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1060.Size = New System.Drawing.Size(0, 13)
		Me._ctlLabel_1060.TabIndex = 999
		Me._ctlLabel_1061.AutoSize = True
		Me._ctlLabel_1061.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1061.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1061.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1061.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1061, CType(1061, Short))
		Me._ctlLabel_1061.Location = New System.Drawing.Point(6, 902)
		Me._ctlLabel_1061.Name = "_ctlLabel_1061"
		Me._ctlLabel_1061.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1061.Size = New System.Drawing.Size(710, 14)
		Me._ctlLabel_1061.TabIndex = 1000
		Me._ctlLabel_1061.Text = "Applicant's Statement: I have read the above application and any attachments. I d" & _
	"eclare that the information provided in them is true, complete and "
		Me._ctlLabel_1062.AutoSize = True
		Me._ctlLabel_1062.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1062.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1062.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1062.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1062, CType(1062, Short))
		Me._ctlLabel_1062.Location = New System.Drawing.Point(52, 902)
		Me._ctlLabel_1062.Name = "_ctlLabel_1062"
		Me._ctlLabel_1062.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1062.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1062.TabIndex = 1001
		Me._ctlLabel_1063.AutoSize = True
		Me._ctlLabel_1063.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1063.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1063.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1063.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1063, CType(1063, Short))
		Me._ctlLabel_1063.Location = New System.Drawing.Point(55, 902)
		Me._ctlLabel_1063.Name = "_ctlLabel_1063"
		Me._ctlLabel_1063.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1063.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1063.TabIndex = 1002
		Me._ctlLabel_1064.AutoSize = True
		Me._ctlLabel_1064.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1064.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1064.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1064.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1064, CType(1064, Short))
		Me._ctlLabel_1064.Location = New System.Drawing.Point(64, 902)
		Me._ctlLabel_1064.Name = "_ctlLabel_1064"
		Me._ctlLabel_1064.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1064.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1064.TabIndex = 1003
		Me._ctlLabel_1065.AutoSize = True
		Me._ctlLabel_1065.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1065.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1065.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1065.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1065, CType(1065, Short))
		Me._ctlLabel_1065.Location = New System.Drawing.Point(115, 902)
		Me._ctlLabel_1065.Name = "_ctlLabel_1065"
		Me._ctlLabel_1065.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1065.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1065.TabIndex = 1004
		Me._ctlLabel_1066.AutoSize = True
		Me._ctlLabel_1066.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1066.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1066.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1066.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1066, CType(1066, Short))
		Me._ctlLabel_1066.Location = New System.Drawing.Point(122, 902)
		Me._ctlLabel_1066.Name = "_ctlLabel_1066"
		Me._ctlLabel_1066.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1066.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1066.TabIndex = 1005
		Me._ctlLabel_1067.AutoSize = True
		Me._ctlLabel_1067.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1067.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1067.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1067.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1067, CType(1067, Short))
		Me._ctlLabel_1067.Location = New System.Drawing.Point(128, 902)
		Me._ctlLabel_1067.Name = "_ctlLabel_1067"
		Me._ctlLabel_1067.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1067.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1067.TabIndex = 1006
		Me._ctlLabel_1068.AutoSize = True
		Me._ctlLabel_1068.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1068.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1068.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1068.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1068, CType(1068, Short))
		Me._ctlLabel_1068.Location = New System.Drawing.Point(155, 902)
		Me._ctlLabel_1068.Name = "_ctlLabel_1068"
		Me._ctlLabel_1068.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1068.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1068.TabIndex = 1007
		Me._ctlLabel_1069.AutoSize = True
		Me._ctlLabel_1069.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1069.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1069.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1069.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1069, CType(1069, Short))
		Me._ctlLabel_1069.Location = New System.Drawing.Point(180, 902)
		Me._ctlLabel_1069.Name = "_ctlLabel_1069"
		Me._ctlLabel_1069.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1069.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1069.TabIndex = 1008
		Me._ctlLabel_1070.AutoSize = True
		Me._ctlLabel_1070.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1070.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1070.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1070.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1070, CType(1070, Short))
		Me._ctlLabel_1070.Location = New System.Drawing.Point(199, 902)
		Me._ctlLabel_1070.Name = "_ctlLabel_1070"
		Me._ctlLabel_1070.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1070.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1070.TabIndex = 1009
		Me._ctlLabel_1071.AutoSize = True
		Me._ctlLabel_1071.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1071.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1071.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1071.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1071, CType(1071, Short))
		Me._ctlLabel_1071.Location = New System.Drawing.Point(232, 902)
		Me._ctlLabel_1071.Name = "_ctlLabel_1071"
		Me._ctlLabel_1071.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1071.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1071.TabIndex = 1010
		Me._ctlLabel_1072.AutoSize = True
		Me._ctlLabel_1072.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1072.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1072.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1072.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1072, CType(1072, Short))
		Me._ctlLabel_1072.Location = New System.Drawing.Point(289, 902)
		Me._ctlLabel_1072.Name = "_ctlLabel_1072"
		Me._ctlLabel_1072.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1072.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1072.TabIndex = 1011
		Me._ctlLabel_1073.AutoSize = True
		Me._ctlLabel_1073.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1073.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1073.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1073.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1073, CType(1073, Short))
		Me._ctlLabel_1073.Location = New System.Drawing.Point(310, 902)
		Me._ctlLabel_1073.Name = "_ctlLabel_1073"
		Me._ctlLabel_1073.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1073.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1073.TabIndex = 1012
		Me._ctlLabel_1074.AutoSize = True
		Me._ctlLabel_1074.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1074.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1074.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1074.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1074, CType(1074, Short))
		Me._ctlLabel_1074.Location = New System.Drawing.Point(331, 902)
		Me._ctlLabel_1074.Name = "_ctlLabel_1074"
		Me._ctlLabel_1074.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1074.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1074.TabIndex = 1013
		Me._ctlLabel_1075.AutoSize = True
		Me._ctlLabel_1075.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1075.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1075.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1075.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1075, CType(1075, Short))
		Me._ctlLabel_1075.Location = New System.Drawing.Point(393, 902)
		Me._ctlLabel_1075.Name = "_ctlLabel_1075"
		Me._ctlLabel_1075.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1075.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1075.TabIndex = 1014
		Me._ctlLabel_1076.AutoSize = True
		Me._ctlLabel_1076.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1076.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1076.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1076.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1076, CType(1076, Short))
		Me._ctlLabel_1076.Location = New System.Drawing.Point(400, 902)
		Me._ctlLabel_1076.Name = "_ctlLabel_1076"
		Me._ctlLabel_1076.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1076.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1076.TabIndex = 1015
		Me._ctlLabel_1077.AutoSize = True
		Me._ctlLabel_1077.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1077.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1077.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1077.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1077, CType(1077, Short))
		Me._ctlLabel_1077.Location = New System.Drawing.Point(406, 902)
		Me._ctlLabel_1077.Name = "_ctlLabel_1077"
		Me._ctlLabel_1077.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1077.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1077.TabIndex = 1016
		Me._ctlLabel_1078.AutoSize = True
		Me._ctlLabel_1078.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1078.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1078.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1078.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1078, CType(1078, Short))
		Me._ctlLabel_1078.Location = New System.Drawing.Point(445, 902)
		Me._ctlLabel_1078.Name = "_ctlLabel_1078"
		Me._ctlLabel_1078.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1078.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1078.TabIndex = 1017
		Me._ctlLabel_1079.AutoSize = True
		Me._ctlLabel_1079.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1079.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1079.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1079.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1079, CType(1079, Short))
		Me._ctlLabel_1079.Location = New System.Drawing.Point(468, 902)
		Me._ctlLabel_1079.Name = "_ctlLabel_1079"
		Me._ctlLabel_1079.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1079.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1079.TabIndex = 1018
		Me._ctlLabel_1080.AutoSize = True
		Me._ctlLabel_1080.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1080.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1080.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1080.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1080, CType(1080, Short))
		Me._ctlLabel_1080.Location = New System.Drawing.Point(488, 902)
		Me._ctlLabel_1080.Name = "_ctlLabel_1080"
		Me._ctlLabel_1080.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1080.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1080.TabIndex = 1019
		Me._ctlLabel_1081.AutoSize = True
		Me._ctlLabel_1081.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1081.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1081.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1081.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1081, CType(1081, Short))
		Me._ctlLabel_1081.Location = New System.Drawing.Point(547, 902)
		Me._ctlLabel_1081.Name = "_ctlLabel_1081"
		Me._ctlLabel_1081.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1081.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1081.TabIndex = 1020
		Me._ctlLabel_1082.AutoSize = True
		Me._ctlLabel_1082.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1082.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1082.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1082.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1082, CType(1082, Short))
		Me._ctlLabel_1082.Location = New System.Drawing.Point(593, 902)
		Me._ctlLabel_1082.Name = "_ctlLabel_1082"
		Me._ctlLabel_1082.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1082.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1082.TabIndex = 1021
		Me._ctlLabel_1083.AutoSize = True
		Me._ctlLabel_1083.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1083.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1083.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1083.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1083, CType(1083, Short))
		Me._ctlLabel_1083.Location = New System.Drawing.Point(605, 902)
		Me._ctlLabel_1083.Name = "_ctlLabel_1083"
		Me._ctlLabel_1083.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1083.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1083.TabIndex = 1022
		Me._ctlLabel_1084.AutoSize = True
		Me._ctlLabel_1084.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1084.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1084.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1084.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1084, CType(1084, Short))
		Me._ctlLabel_1084.Location = New System.Drawing.Point(634, 902)
		Me._ctlLabel_1084.Name = "_ctlLabel_1084"
		Me._ctlLabel_1084.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1084.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1084.TabIndex = 1023
		Me._ctlLabel_1085.AutoSize = True
		Me._ctlLabel_1085.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1085.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1085.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1085.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1085, CType(1085, Short))
		Me._ctlLabel_1085.Location = New System.Drawing.Point(645, 902)
		Me._ctlLabel_1085.Name = "_ctlLabel_1085"
		Me._ctlLabel_1085.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1085.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1085.TabIndex = 1024
		Me._ctlLabel_1086.AutoSize = True
		Me._ctlLabel_1086.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1086.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1086.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1086.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1086, CType(1086, Short))
		Me._ctlLabel_1086.Location = New System.Drawing.Point(665, 902)
		Me._ctlLabel_1086.Name = "_ctlLabel_1086"
		Me._ctlLabel_1086.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1086.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1086.TabIndex = 1025
		Me._ctlLabel_1087.AutoSize = True
		Me._ctlLabel_1087.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1087.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1087.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1087.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1087, CType(1087, Short))
		Me._ctlLabel_1087.Location = New System.Drawing.Point(672, 902)
		Me._ctlLabel_1087.Name = "_ctlLabel_1087"
		Me._ctlLabel_1087.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1087.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1087.TabIndex = 1026
		Me._ctlLabel_1088.AutoSize = True
		Me._ctlLabel_1088.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1088.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1088.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1088.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1088, CType(1088, Short))
		Me._ctlLabel_1088.Location = New System.Drawing.Point(720, 902)
		Me._ctlLabel_1088.Name = "_ctlLabel_1088"
		Me._ctlLabel_1088.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1088.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1088.TabIndex = 1027
		Me._ctlLabel_1089.AutoSize = True
		Me._ctlLabel_1089.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1089.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1089.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1089.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1089, CType(1089, Short))
		Me._ctlLabel_1089.Location = New System.Drawing.Point(5, 914)
		Me._ctlLabel_1089.Name = "_ctlLabel_1089"
		Me._ctlLabel_1089.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1089.Size = New System.Drawing.Size(723, 14)
		Me._ctlLabel_1089.TabIndex = 1028
		Me._ctlLabel_1089.Text = "correct to the best of my knowledge and belief. This information is being offere" & _
	"d to the company as an inducement to issue the policy for which I am "
		Me._ctlLabel_1090.AutoSize = True
		Me._ctlLabel_1090.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1090.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1090.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1090.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1090, CType(1090, Short))
		Me._ctlLabel_1090.Location = New System.Drawing.Point(43, 914)
		Me._ctlLabel_1090.Name = "_ctlLabel_1090"
		Me._ctlLabel_1090.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1090.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1090.TabIndex = 1029
		Me._ctlLabel_1091.AutoSize = True
		Me._ctlLabel_1091.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1091.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1091.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1091.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1091, CType(1091, Short))
		Me._ctlLabel_1091.Location = New System.Drawing.Point(57, 914)
		Me._ctlLabel_1091.Name = "_ctlLabel_1091"
		Me._ctlLabel_1091.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1091.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1091.TabIndex = 1030
		Me._ctlLabel_1092.AutoSize = True
		Me._ctlLabel_1092.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1092.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1092.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1092.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1092, CType(1092, Short))
		Me._ctlLabel_1092.Location = New System.Drawing.Point(76, 914)
		Me._ctlLabel_1092.Name = "_ctlLabel_1092"
		Me._ctlLabel_1092.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1092.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1092.TabIndex = 1031
		Me._ctlLabel_1093.AutoSize = True
		Me._ctlLabel_1093.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1093.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1093.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1093.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1093, CType(1093, Short))
		Me._ctlLabel_1093.Location = New System.Drawing.Point(100, 914)
		Me._ctlLabel_1093.Name = "_ctlLabel_1093"
		Me._ctlLabel_1093.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1093.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1093.TabIndex = 1032
		Me._ctlLabel_1094.AutoSize = True
		Me._ctlLabel_1094.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1094.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1094.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1094.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1094, CType(1094, Short))
		Me._ctlLabel_1094.Location = New System.Drawing.Point(114, 914)
		Me._ctlLabel_1094.Name = "_ctlLabel_1094"
		Me._ctlLabel_1094.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1094.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1094.TabIndex = 1033
		Me._ctlLabel_1095.AutoSize = True
		Me._ctlLabel_1095.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1095.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1095.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1095.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1095, CType(1095, Short))
		Me._ctlLabel_1095.Location = New System.Drawing.Point(132, 914)
		Me._ctlLabel_1095.Name = "_ctlLabel_1095"
		Me._ctlLabel_1095.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1095.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1095.TabIndex = 1034
		Me._ctlLabel_1096.AutoSize = True
		Me._ctlLabel_1096.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1096.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1096.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1096.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1096, CType(1096, Short))
		Me._ctlLabel_1096.Location = New System.Drawing.Point(189, 914)
		Me._ctlLabel_1096.Name = "_ctlLabel_1096"
		Me._ctlLabel_1096.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1096.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1096.TabIndex = 1035
		Me._ctlLabel_1097.AutoSize = True
		Me._ctlLabel_1097.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1097.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1097.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1097.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1097, CType(1097, Short))
		Me._ctlLabel_1097.Location = New System.Drawing.Point(211, 914)
		Me._ctlLabel_1097.Name = "_ctlLabel_1097"
		Me._ctlLabel_1097.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1097.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1097.TabIndex = 1036
		Me._ctlLabel_1098.AutoSize = True
		Me._ctlLabel_1098.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1098.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1098.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1098.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1098, CType(1098, Short))
		Me._ctlLabel_1098.Location = New System.Drawing.Point(237, 914)
		Me._ctlLabel_1098.Name = "_ctlLabel_1098"
		Me._ctlLabel_1098.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1098.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1098.TabIndex = 1037
		Me._ctlLabel_1099.AutoSize = True
		Me._ctlLabel_1099.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1099.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1099.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1099.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1099, CType(1099, Short))
		Me._ctlLabel_1099.Location = New System.Drawing.Point(244, 914)
		Me._ctlLabel_1099.Name = "_ctlLabel_1099"
		Me._ctlLabel_1099.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1099.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1099.TabIndex = 1038
		Me._ctlLabel_1100.AutoSize = True
		Me._ctlLabel_1100.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1100.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1100.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1100, CType(1100, Short))
		Me._ctlLabel_1100.Location = New System.Drawing.Point(269, 914)
		Me._ctlLabel_1100.Name = "_ctlLabel_1100"
		Me._ctlLabel_1100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1100.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1100.TabIndex = 1039
		Me._ctlLabel_1101.AutoSize = True
		Me._ctlLabel_1101.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1101.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1101.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1101.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1101, CType(1101, Short))
		Me._ctlLabel_1101.Location = New System.Drawing.Point(328, 914)
		Me._ctlLabel_1101.Name = "_ctlLabel_1101"
		Me._ctlLabel_1101.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1101.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1101.TabIndex = 1040
		Me._ctlLabel_1102.AutoSize = True
		Me._ctlLabel_1102.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1102.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1102.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1102.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1102, CType(1102, Short))
		Me._ctlLabel_1102.Location = New System.Drawing.Point(340, 914)
		Me._ctlLabel_1102.Name = "_ctlLabel_1102"
		Me._ctlLabel_1102.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1102.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1102.TabIndex = 1041
		Me._ctlLabel_1103.AutoSize = True
		Me._ctlLabel_1103.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1103.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1103.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1103.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1103, CType(1103, Short))
		Me._ctlLabel_1103.Location = New System.Drawing.Point(370, 914)
		Me._ctlLabel_1103.Name = "_ctlLabel_1103"
		Me._ctlLabel_1103.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1103.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1103.TabIndex = 1042
		Me._ctlLabel_1104.AutoSize = True
		Me._ctlLabel_1104.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1104.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1104.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1104.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1104, CType(1104, Short))
		Me._ctlLabel_1104.Location = New System.Drawing.Point(409, 914)
		Me._ctlLabel_1104.Name = "_ctlLabel_1104"
		Me._ctlLabel_1104.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1104.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1104.TabIndex = 1043
		Me._ctlLabel_1105.AutoSize = True
		Me._ctlLabel_1105.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1105.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1105.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1105.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1105, CType(1105, Short))
		Me._ctlLabel_1105.Location = New System.Drawing.Point(422, 914)
		Me._ctlLabel_1105.Name = "_ctlLabel_1105"
		Me._ctlLabel_1105.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1105.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1105.TabIndex = 1044
		Me._ctlLabel_1106.AutoSize = True
		Me._ctlLabel_1106.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1106.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1106.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1106.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1106, CType(1106, Short))
		Me._ctlLabel_1106.Location = New System.Drawing.Point(441, 914)
		Me._ctlLabel_1106.Name = "_ctlLabel_1106"
		Me._ctlLabel_1106.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1106.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1106.TabIndex = 1045
		Me._ctlLabel_1107.AutoSize = True
		Me._ctlLabel_1107.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1107.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1107.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1107, CType(1107, Short))
		Me._ctlLabel_1107.Location = New System.Drawing.Point(490, 914)
		Me._ctlLabel_1107.Name = "_ctlLabel_1107"
		Me._ctlLabel_1107.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1107.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1107.TabIndex = 1046
		Me._ctlLabel_1108.AutoSize = True
		Me._ctlLabel_1108.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1108.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1108.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1108.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1108, CType(1108, Short))
		Me._ctlLabel_1108.Location = New System.Drawing.Point(504, 914)
		Me._ctlLabel_1108.Name = "_ctlLabel_1108"
		Me._ctlLabel_1108.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1108.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1108.TabIndex = 1047
		Me._ctlLabel_1109.AutoSize = True
		Me._ctlLabel_1109.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1109.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1109.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1109.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1109, CType(1109, Short))
		Me._ctlLabel_1109.Location = New System.Drawing.Point(520, 914)
		Me._ctlLabel_1109.Name = "_ctlLabel_1109"
		Me._ctlLabel_1109.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1109.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1109.TabIndex = 1048
		Me._ctlLabel_1110.AutoSize = True
		Me._ctlLabel_1110.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1110.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1110.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1110.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1110, CType(1110, Short))
		Me._ctlLabel_1110.Location = New System.Drawing.Point(580, 914)
		Me._ctlLabel_1110.Name = "_ctlLabel_1110"
		Me._ctlLabel_1110.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1110.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1110.TabIndex = 1049
		Me._ctlLabel_1111.AutoSize = True
		Me._ctlLabel_1111.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1111.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1111.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1111.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1111, CType(1111, Short))
		Me._ctlLabel_1111.Location = New System.Drawing.Point(594, 914)
		Me._ctlLabel_1111.Name = "_ctlLabel_1111"
		Me._ctlLabel_1111.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1111.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1111.TabIndex = 1050
		Me._ctlLabel_1112.AutoSize = True
		Me._ctlLabel_1112.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1112.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1112.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1112.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1112, CType(1112, Short))
		Me._ctlLabel_1112.Location = New System.Drawing.Point(623, 914)
		Me._ctlLabel_1112.Name = "_ctlLabel_1112"
		Me._ctlLabel_1112.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1112.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1112.TabIndex = 1051
		Me._ctlLabel_1113.AutoSize = True
		Me._ctlLabel_1113.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1113.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1113.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1113.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1113, CType(1113, Short))
		Me._ctlLabel_1113.Location = New System.Drawing.Point(642, 914)
		Me._ctlLabel_1113.Name = "_ctlLabel_1113"
		Me._ctlLabel_1113.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1113.Size = New System.Drawing.Size(0, 14)
		Me._ctlLabel_1113.TabIndex = 1052
		Me._ctlLabel_1114.AutoSize = True
	End Sub
#End Region 
End Class

Partial Class frmHomeOwnerP2
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart20()
        Me._ctlLabel_1114.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1114.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1114.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1114, CType(1114, Short))
        Me._ctlLabel_1114.Location = New System.Drawing.Point(674, 914)
        Me._ctlLabel_1114.Name = "_ctlLabel_1114"
        Me._ctlLabel_1114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1114.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_1114.TabIndex = 1053
        Me._ctlLabel_1115.AutoSize = True
        Me._ctlLabel_1115.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1115.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1115.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1115, CType(1115, Short))
        Me._ctlLabel_1115.Location = New System.Drawing.Point(691, 914)
        Me._ctlLabel_1115.Name = "_ctlLabel_1115"
        Me._ctlLabel_1115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1115.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_1115.TabIndex = 1054
        Me._ctlLabel_1116.AutoSize = True
        Me._ctlLabel_1116.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1116.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1116.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1116, CType(1116, Short))
        Me._ctlLabel_1116.Location = New System.Drawing.Point(725, 914)
        Me._ctlLabel_1116.Name = "_ctlLabel_1116"
        Me._ctlLabel_1116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1116.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_1116.TabIndex = 1055
        Me._ctlLabel_1117.AutoSize = True
        Me._ctlLabel_1117.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1117.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1117.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1117, CType(1117, Short))
        Me._ctlLabel_1117.Location = New System.Drawing.Point(731, 914)
        Me._ctlLabel_1117.Name = "_ctlLabel_1117"
        Me._ctlLabel_1117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1117.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_1117.TabIndex = 1056
        Me._ctlLabel_1118.AutoSize = True
        Me._ctlLabel_1118.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1118.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1118.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1118, CType(1118, Short))
        Me._ctlLabel_1118.Location = New System.Drawing.Point(5, 927)
        Me._ctlLabel_1118.Name = "_ctlLabel_1118"
        Me._ctlLabel_1118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1118.Size = New System.Drawing.Size(50, 14)
        Me._ctlLabel_1118.TabIndex = 1057
        Me._ctlLabel_1118.Text = "applying."
        Me._ctlLabel_1119.AutoSize = True
        Me._ctlLabel_1119.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1119.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1119.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1119, CType(1119, Short))
        Me._ctlLabel_1119.Location = New System.Drawing.Point(46, 927)
        Me._ctlLabel_1119.Name = "_ctlLabel_1119"
        Me._ctlLabel_1119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1119.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_1119.TabIndex = 1058
        Me._ctlLabel_1120.AutoSize = True
        Me._ctlLabel_1120.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1120.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1120.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1120, CType(1120, Short))
        Me._ctlLabel_1120.Location = New System.Drawing.Point(375, 946)
        Me._ctlLabel_1120.Name = "_ctlLabel_1120"
        Me._ctlLabel_1120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1120.Size = New System.Drawing.Size(26, 10)
        Me._ctlLabel_1120.TabIndex = 1059
        Me._ctlLabel_1120.Text = "DATE"
        Me._ctlLabel_1121.AutoSize = True
        Me._ctlLabel_1121.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1121.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1121.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1121, CType(1121, Short))
        Me._ctlLabel_1121.Location = New System.Drawing.Point(8, 953)
        Me._ctlLabel_1121.Name = "_ctlLabel_1121"
        Me._ctlLabel_1121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1121.Size = New System.Drawing.Size(57, 10)
        Me._ctlLabel_1121.TabIndex = 1060
        Me._ctlLabel_1121.Text = "APPLICANT 'S"
        Me._ctlLabel_1122.AutoSize = True
        Me._ctlLabel_1122.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1122.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1122.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1122.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1122, CType(1122, Short))
        Me._ctlLabel_1122.Location = New System.Drawing.Point(51, 953)
        Me._ctlLabel_1122.Name = "_ctlLabel_1122"
        Me._ctlLabel_1122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1122.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_1122.TabIndex = 1061
        Me._ctlLabel_1123.AutoSize = True
        Me._ctlLabel_1123.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1123.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1123.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1123, CType(1123, Short))
        Me._ctlLabel_1123.Location = New System.Drawing.Point(54, 953)
        Me._ctlLabel_1123.Name = "_ctlLabel_1123"
        Me._ctlLabel_1123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1123.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_1123.TabIndex = 1062
        Me._ctlLabel_1124.AutoSize = True
        Me._ctlLabel_1124.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1124.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1124.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1124, CType(1124, Short))
        Me._ctlLabel_1124.Location = New System.Drawing.Point(441, 953)
        Me._ctlLabel_1124.Name = "_ctlLabel_1124"
        Me._ctlLabel_1124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1124.Size = New System.Drawing.Size(58, 10)
        Me._ctlLabel_1124.TabIndex = 1063
        Me._ctlLabel_1124.Text = "PRODUCER'S"
        Me._ctlLabel_1125.AutoSize = True
        Me._ctlLabel_1125.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1125.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1125.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1125, CType(1125, Short))
        Me._ctlLabel_1125.Location = New System.Drawing.Point(483, 953)
        Me._ctlLabel_1125.Name = "_ctlLabel_1125"
        Me._ctlLabel_1125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1125.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_1125.TabIndex = 1064
        Me._ctlLabel_1127.AutoSize = True
        Me._ctlLabel_1127.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1127.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1127.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1127, CType(1127, Short))
        Me._ctlLabel_1127.Location = New System.Drawing.Point(9, 961)
        Me._ctlLabel_1127.Name = "_ctlLabel_1127"
        Me._ctlLabel_1127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1127.Size = New System.Drawing.Size(51, 10)
        Me._ctlLabel_1127.TabIndex = 1065
        Me._ctlLabel_1127.Text = "SIGNATURE"
        Me._ctlLabel_1128.AutoSize = True
        Me._ctlLabel_1128.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1128.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1128.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1128, CType(1128, Short))
        Me._ctlLabel_1128.Location = New System.Drawing.Point(441, 961)
        Me._ctlLabel_1128.Name = "_ctlLabel_1128"
        Me._ctlLabel_1128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1128.Size = New System.Drawing.Size(51, 10)
        Me._ctlLabel_1128.TabIndex = 1066
        Me._ctlLabel_1128.Text = "SIGNATURE"
        Me._ctlLabel_1129.AutoSize = True
        Me._ctlLabel_1129.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1129.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1129.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1129, CType(1129, Short))
        Me._ctlLabel_1129.Location = New System.Drawing.Point(5, 979)
        Me._ctlLabel_1129.Name = "_ctlLabel_1129"
        Me._ctlLabel_1129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1129.Size = New System.Drawing.Size(116, 14)
        Me._ctlLabel_1129.TabIndex = 1067
        Me._ctlLabel_1129.Text = "ACCORD 80 (2000/08)"
        Me._ctlLabel_1130.AutoSize = True
        Me._ctlLabel_1130.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1130.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1130.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1130, CType(1130, Short))
        Me._ctlLabel_1130.Location = New System.Drawing.Point(49, 979)
        Me._ctlLabel_1130.Name = "_ctlLabel_1130"
        Me._ctlLabel_1130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1130.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_1130.TabIndex = 1068
        Me._ctlLabel_1131.AutoSize = True
        Me._ctlLabel_1131.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1131.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1131.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1131.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1131, CType(1131, Short))
        Me._ctlLabel_1131.Location = New System.Drawing.Point(66, 979)
        Me._ctlLabel_1131.Name = "_ctlLabel_1131"
        Me._ctlLabel_1131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1131.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_1131.TabIndex = 1069
        Me._ctlLabel_1132.AutoSize = True
        Me._ctlLabel_1132.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1132.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1132.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1132.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1132, CType(1132, Short))
        Me._ctlLabel_1132.Location = New System.Drawing.Point(70, 979)
        Me._ctlLabel_1132.Name = "_ctlLabel_1132"
        Me._ctlLabel_1132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1132.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_1132.TabIndex = 1070
        Me._ctlLabel_1133.AutoSize = True
        Me._ctlLabel_1133.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1133.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1133.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1133.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1133, CType(1133, Short))
        Me._ctlLabel_1133.Location = New System.Drawing.Point(99, 979)
        Me._ctlLabel_1133.Name = "_ctlLabel_1133"
        Me._ctlLabel_1133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1133.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_1133.TabIndex = 1071
        Me._ctlLabel_1134.AutoSize = True
        Me._ctlLabel_1134.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1134.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1134.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1134.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1134, CType(1134, Short))
        Me._ctlLabel_1134.Location = New System.Drawing.Point(102, 979)
        Me._ctlLabel_1134.Name = "_ctlLabel_1134"
        Me._ctlLabel_1134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1134.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_1134.TabIndex = 1072
        Me._ctlLabel_1135.AutoSize = True
        Me._ctlLabel_1135.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1135.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1135.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1135.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_1135, CType(1135, Short))
        Me._ctlLabel_1135.Location = New System.Drawing.Point(116, 979)
        Me._ctlLabel_1135.Name = "_ctlLabel_1135"
        Me._ctlLabel_1135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1135.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_1135.TabIndex = 1073
        '
        'MainMenu1
        '
        Me.MainMenu1.AllowMerge = False
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuP1, Me.mnuP2, Me.mnuClose})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(779, 24)
        Me.MainMenu1.TabIndex = 1452
        '
        'mnuSaveAs
        '
        Me.mnuSaveAs.Name = "mnuSaveAs"
        Me.mnuSaveAs.Size = New System.Drawing.Size(58, 20)
        Me.mnuSaveAs.Text = "Save &As"
        '
        'mnuPrint
        '
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.Size = New System.Drawing.Size(41, 20)
        Me.mnuPrint.Text = "&Print"
        '
        'mnuP1
        '
        Me.mnuP1.Name = "mnuP1"
        Me.mnuP1.Size = New System.Drawing.Size(52, 20)
        Me.mnuP1.Text = "Page 1"
        '
        'mnuP2
        '
        Me.mnuP2.Name = "mnuP2"
        Me.mnuP2.Size = New System.Drawing.Size(52, 20)
        Me.mnuP2.Text = "Page 2"
        '
        'mnuClose
        '
        Me.mnuClose.Name = "mnuClose"
        Me.mnuClose.Size = New System.Drawing.Size(45, 20)
        Me.mnuClose.Text = "&Close"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me._ctlLine_187)
        Me.Panel1.Controls.Add(Me._ctlLabel_238)
        Me.Panel1.Controls.Add(Me._ctlLabel_267)
        Me.Panel1.Controls.Add(Me._ctlLabel_330)
        Me.Panel1.Controls.Add(Me._ctlLabel_351)
        Me.Panel1.Controls.Add(Me._ctlLabel_381)
        Me.Panel1.Controls.Add(Me._ctlLabel_410)
        Me.Panel1.Controls.Add(Me._ctlLabel_434)
        Me.Panel1.Controls.Add(Me._ctlLabel_363)
        Me.Panel1.Controls.Add(Me._Check_1)
        Me.Panel1.Controls.Add(Me._Check_2)
        Me.Panel1.Controls.Add(Me._Check_3)
        Me.Panel1.Controls.Add(Me._Check_4)
        Me.Panel1.Controls.Add(Me._Check_5)
        Me.Panel1.Controls.Add(Me._Check_6)
        Me.Panel1.Controls.Add(Me._Check_7)
        Me.Panel1.Controls.Add(Me._Check_8)
        Me.Panel1.Controls.Add(Me._Check_9)
        Me.Panel1.Controls.Add(Me._Check_10)
        Me.Panel1.Controls.Add(Me._Check_11)
        Me.Panel1.Controls.Add(Me._Check_12)
        Me.Panel1.Controls.Add(Me._Check_13)
        Me.Panel1.Controls.Add(Me._Check_14)
        Me.Panel1.Controls.Add(Me._Check_15)
        Me.Panel1.Controls.Add(Me._Check_16)
        Me.Panel1.Controls.Add(Me._Check_17)
        Me.Panel1.Controls.Add(Me._Check_18)
        Me.Panel1.Controls.Add(Me._Check_19)
        Me.Panel1.Controls.Add(Me._Check_20)
        Me.Panel1.Controls.Add(Me._Check_21)
        Me.Panel1.Controls.Add(Me._Check_22)
        Me.Panel1.Controls.Add(Me._Check_23)
        Me.Panel1.Controls.Add(Me._Check_24)
        Me.Panel1.Controls.Add(Me._Check_25)
        Me.Panel1.Controls.Add(Me._Check_26)
        Me.Panel1.Controls.Add(Me._Check_27)
        Me.Panel1.Controls.Add(Me._Check_28)
        Me.Panel1.Controls.Add(Me._Check_29)
        Me.Panel1.Controls.Add(Me._Check_30)
        Me.Panel1.Controls.Add(Me._Check_31)
        Me.Panel1.Controls.Add(Me._Check_32)
        Me.Panel1.Controls.Add(Me._Check_33)
        Me.Panel1.Controls.Add(Me._Check_34)
        Me.Panel1.Controls.Add(Me._Check_35)
        Me.Panel1.Controls.Add(Me._Check_36)
        Me.Panel1.Controls.Add(Me._Check_37)
        Me.Panel1.Controls.Add(Me._Check_38)
        Me.Panel1.Controls.Add(Me._Check_39)
        Me.Panel1.Controls.Add(Me._Check_40)
        Me.Panel1.Controls.Add(Me._Check_41)
        Me.Panel1.Controls.Add(Me._Check_42)
        Me.Panel1.Controls.Add(Me._Check_43)
        Me.Panel1.Controls.Add(Me._Check_44)
        Me.Panel1.Controls.Add(Me._Check_45)
        Me.Panel1.Controls.Add(Me._Check_46)
        Me.Panel1.Controls.Add(Me._Check_47)
        Me.Panel1.Controls.Add(Me._Check_48)
        Me.Panel1.Controls.Add(Me._Check_49)
        Me.Panel1.Controls.Add(Me._Check_50)
        Me.Panel1.Controls.Add(Me._Check_51)
        Me.Panel1.Controls.Add(Me._Check_52)
        Me.Panel1.Controls.Add(Me._TextBox_1)
        Me.Panel1.Controls.Add(Me._TextBox_2)
        Me.Panel1.Controls.Add(Me._TextBox_3)
        Me.Panel1.Controls.Add(Me._TextBox_4)
        Me.Panel1.Controls.Add(Me._TextBox_5)
        Me.Panel1.Controls.Add(Me._TextBox_6)
        Me.Panel1.Controls.Add(Me._TextBox_7)
        Me.Panel1.Controls.Add(Me._TextBox_8)
        Me.Panel1.Controls.Add(Me._TextBox_9)
        Me.Panel1.Controls.Add(Me._TextBox_10)
        Me.Panel1.Controls.Add(Me._TextBox_11)
        Me.Panel1.Controls.Add(Me._TextBox_12)
        Me.Panel1.Controls.Add(Me._TextBox_13)
        Me.Panel1.Controls.Add(Me._TextBox_14)
        Me.Panel1.Controls.Add(Me._TextBox_15)
        Me.Panel1.Controls.Add(Me._TextBox_16)
        Me.Panel1.Controls.Add(Me._Check_53)
        Me.Panel1.Controls.Add(Me._Check_54)
        Me.Panel1.Controls.Add(Me._Check_55)
        Me.Panel1.Controls.Add(Me._TextBox_17)
        Me.Panel1.Controls.Add(Me._Check_56)
        Me.Panel1.Controls.Add(Me._TextBox_18)
        Me.Panel1.Controls.Add(Me._TextBox_19)
        Me.Panel1.Controls.Add(Me._TextBox_20)
        Me.Panel1.Controls.Add(Me._Check_57)
        Me.Panel1.Controls.Add(Me._TextBox_21)
        Me.Panel1.Controls.Add(Me._Check_58)
        Me.Panel1.Controls.Add(Me._TextBox_22)
        Me.Panel1.Controls.Add(Me._TextBox_23)
        Me.Panel1.Controls.Add(Me._TextBox_24)
        Me.Panel1.Controls.Add(Me._TextBox_25)
        Me.Panel1.Controls.Add(Me._Check_59)
        Me.Panel1.Controls.Add(Me._Check_60)
        Me.Panel1.Controls.Add(Me._TextBox_26)
        Me.Panel1.Controls.Add(Me._Check_61)
        Me.Panel1.Controls.Add(Me._Check_62)
        Me.Panel1.Controls.Add(Me._TextBox_27)
        Me.Panel1.Controls.Add(Me._Check_63)
        Me.Panel1.Controls.Add(Me._Check_64)
        Me.Panel1.Controls.Add(Me._TextBox_28)
        Me.Panel1.Controls.Add(Me._Check_65)
        Me.Panel1.Controls.Add(Me._Check_66)
        Me.Panel1.Controls.Add(Me._TextBox_29)
        Me.Panel1.Controls.Add(Me._Check_67)
        Me.Panel1.Controls.Add(Me._Check_68)
        Me.Panel1.Controls.Add(Me._TextBox_30)
        Me.Panel1.Controls.Add(Me._Check_69)
        Me.Panel1.Controls.Add(Me._TextBox_31)
        Me.Panel1.Controls.Add(Me._TextBox_32)
        Me.Panel1.Controls.Add(Me._Check_70)
        Me.Panel1.Controls.Add(Me._TextBox_33)
        Me.Panel1.Controls.Add(Me._Check_71)
        Me.Panel1.Controls.Add(Me._Check_72)
        Me.Panel1.Controls.Add(Me._Check_73)
        Me.Panel1.Controls.Add(Me._TextBox_34)
        Me.Panel1.Controls.Add(Me._TextBox_35)
        Me.Panel1.Controls.Add(Me._TextBox_36)
        Me.Panel1.Controls.Add(Me._TextBox_37)
        Me.Panel1.Controls.Add(Me._TextBox_38)
        Me.Panel1.Controls.Add(Me._TextBox_39)
        Me.Panel1.Controls.Add(Me._TextBox_40)
        Me.Panel1.Controls.Add(Me._TextBox_41)
        Me.Panel1.Controls.Add(Me._TextBox_42)
        Me.Panel1.Controls.Add(Me._TextBox_43)
        Me.Panel1.Controls.Add(Me._TextBox_44)
        Me.Panel1.Controls.Add(Me._ctlLabel_1)
        Me.Panel1.Controls.Add(Me._ctlLabel_2)
        Me.Panel1.Controls.Add(Me._ctlLabel_3)
        Me.Panel1.Controls.Add(Me._ctlLabel_4)
        Me.Panel1.Controls.Add(Me._ctlLabel_5)
        Me.Panel1.Controls.Add(Me._ctlLabel_6)
        Me.Panel1.Controls.Add(Me._ctlLabel_7)
        Me.Panel1.Controls.Add(Me._ctlLabel_8)
        Me.Panel1.Controls.Add(Me._ctlLabel_9)
        Me.Panel1.Controls.Add(Me._ctlLabel_10)
        Me.Panel1.Controls.Add(Me._ctlLabel_11)
        Me.Panel1.Controls.Add(Me._ctlLabel_12)
        Me.Panel1.Controls.Add(Me._ctlLabel_13)
        Me.Panel1.Controls.Add(Me._ctlLabel_14)
        Me.Panel1.Controls.Add(Me._ctlLabel_15)
        Me.Panel1.Controls.Add(Me._ctlLabel_16)
        Me.Panel1.Controls.Add(Me._ctlLabel_17)
        Me.Panel1.Controls.Add(Me._ctlLabel_18)
        Me.Panel1.Controls.Add(Me._ctlLabel_19)
        Me.Panel1.Controls.Add(Me._ctlLabel_20)
        Me.Panel1.Controls.Add(Me._ctlLabel_21)
        Me.Panel1.Controls.Add(Me._ctlLabel_22)
        Me.Panel1.Controls.Add(Me._ctlLabel_23)
        Me.Panel1.Controls.Add(Me._ctlLabel_24)
        Me.Panel1.Controls.Add(Me._ctlLabel_25)
        Me.Panel1.Controls.Add(Me._ctlLabel_26)
        Me.Panel1.Controls.Add(Me._ctlLabel_27)
        Me.Panel1.Controls.Add(Me._ctlLabel_28)
        Me.Panel1.Controls.Add(Me._ctlLabel_29)
        Me.Panel1.Controls.Add(Me._ctlLabel_30)
        Me.Panel1.Controls.Add(Me._ctlLabel_31)
        Me.Panel1.Controls.Add(Me._ctlLabel_32)
        Me.Panel1.Controls.Add(Me._ctlLabel_33)
        Me.Panel1.Controls.Add(Me._ctlLabel_34)
        Me.Panel1.Controls.Add(Me._ctlLabel_35)
        Me.Panel1.Controls.Add(Me._ctlLabel_36)
        Me.Panel1.Controls.Add(Me._ctlLabel_37)
        Me.Panel1.Controls.Add(Me._ctlLabel_38)
        Me.Panel1.Controls.Add(Me._ctlLabel_39)
        Me.Panel1.Controls.Add(Me._ctlLabel_40)
        Me.Panel1.Controls.Add(Me._ctlLabel_41)
        Me.Panel1.Controls.Add(Me._ctlLabel_42)
        Me.Panel1.Controls.Add(Me._ctlLabel_43)
        Me.Panel1.Controls.Add(Me._ctlLabel_44)
        Me.Panel1.Controls.Add(Me._ctlLabel_45)
        Me.Panel1.Controls.Add(Me._ctlLabel_46)
        Me.Panel1.Controls.Add(Me._ctlLabel_47)
        Me.Panel1.Controls.Add(Me._ctlLabel_48)
        Me.Panel1.Controls.Add(Me._ctlLabel_49)
        Me.Panel1.Controls.Add(Me._ctlLabel_50)
        Me.Panel1.Controls.Add(Me._ctlLabel_51)
        Me.Panel1.Controls.Add(Me._ctlLine_1)
        Me.Panel1.Controls.Add(Me._ctlLine_2)
        Me.Panel1.Controls.Add(Me._ctlLine_3)
        Me.Panel1.Controls.Add(Me._ctlLine_4)
        Me.Panel1.Controls.Add(Me._ctlLine_5)
        Me.Panel1.Controls.Add(Me._ctlLine_6)
        Me.Panel1.Controls.Add(Me._ctlLine_7)
        Me.Panel1.Controls.Add(Me._ctlLine_8)
        Me.Panel1.Controls.Add(Me._ctlLine_9)
        Me.Panel1.Controls.Add(Me._ctlLine_10)
        Me.Panel1.Controls.Add(Me._ctlLine_11)
        Me.Panel1.Controls.Add(Me._ctlLine_12)
        Me.Panel1.Controls.Add(Me._ctlLine_13)
        Me.Panel1.Controls.Add(Me._ctlLine_14)
        Me.Panel1.Controls.Add(Me._ctlLine_15)
        Me.Panel1.Controls.Add(Me._ctlLine_16)
        Me.Panel1.Controls.Add(Me._ctlLine_17)
        Me.Panel1.Controls.Add(Me._ctlLine_18)
        Me.Panel1.Controls.Add(Me._ctlLine_19)
        Me.Panel1.Controls.Add(Me._ctlLine_20)
        Me.Panel1.Controls.Add(Me._ctlLine_21)
        Me.Panel1.Controls.Add(Me._ctlLine_22)
        Me.Panel1.Controls.Add(Me._ctlLine_23)
        Me.Panel1.Controls.Add(Me._ctlLine_24)
        Me.Panel1.Controls.Add(Me._ctlLine_25)
        Me.Panel1.Controls.Add(Me._ctlLine_26)
        Me.Panel1.Controls.Add(Me._ctlLine_27)
        Me.Panel1.Controls.Add(Me._ctlLine_28)
        Me.Panel1.Controls.Add(Me._ctlLine_29)
        Me.Panel1.Controls.Add(Me._ctlLine_30)
        Me.Panel1.Controls.Add(Me._ctlLine_31)
        Me.Panel1.Controls.Add(Me._ctlLine_32)
        Me.Panel1.Controls.Add(Me._ctlLine_33)
        Me.Panel1.Controls.Add(Me._ctlLine_34)
        Me.Panel1.Controls.Add(Me._ctlLine_35)
        Me.Panel1.Controls.Add(Me._ctlLine_36)
        Me.Panel1.Controls.Add(Me._ctlLine_37)
        Me.Panel1.Controls.Add(Me._ctlLine_38)
        Me.Panel1.Controls.Add(Me._ctlLine_39)
        Me.Panel1.Controls.Add(Me._ctlLine_40)
        Me.Panel1.Controls.Add(Me._ctlLine_41)
        Me.Panel1.Controls.Add(Me._ctlLine_42)
        Me.Panel1.Controls.Add(Me._ctlLine_43)
        Me.Panel1.Controls.Add(Me._ctlLine_44)
        Me.Panel1.Controls.Add(Me._ctlLine_45)
        Me.Panel1.Controls.Add(Me._ctlLine_46)
        Me.Panel1.Controls.Add(Me._ctlLine_47)
        Me.Panel1.Controls.Add(Me._ctlLine_48)
        Me.Panel1.Controls.Add(Me._ctlLine_49)
        Me.Panel1.Controls.Add(Me._ctlLine_50)
        Me.Panel1.Controls.Add(Me._ctlLine_51)
        Me.Panel1.Controls.Add(Me._ctlLine_52)
        Me.Panel1.Controls.Add(Me._ctlLine_53)
        Me.Panel1.Controls.Add(Me._ctlLine_54)
        Me.Panel1.Controls.Add(Me._ctlLine_55)
        Me.Panel1.Controls.Add(Me._ctlLine_56)
        Me.Panel1.Controls.Add(Me._ctlLine_57)
        Me.Panel1.Controls.Add(Me._ctlLine_58)
        Me.Panel1.Controls.Add(Me._ctlLine_59)
        Me.Panel1.Controls.Add(Me._ctlLine_60)
        Me.Panel1.Controls.Add(Me._ctlLine_61)
        Me.Panel1.Controls.Add(Me._ctlLine_62)
        Me.Panel1.Controls.Add(Me._ctlLine_63)
        Me.Panel1.Controls.Add(Me._ctlLine_64)
        Me.Panel1.Controls.Add(Me._ctlLine_65)
        Me.Panel1.Controls.Add(Me._ctlLine_66)
        Me.Panel1.Controls.Add(Me._ctlLine_67)
        Me.Panel1.Controls.Add(Me._ctlLine_68)
        Me.Panel1.Controls.Add(Me._ctlLine_69)
        Me.Panel1.Controls.Add(Me._ctlLine_70)
        Me.Panel1.Controls.Add(Me._ctlLine_71)
        Me.Panel1.Controls.Add(Me._ctlLine_72)
        Me.Panel1.Controls.Add(Me._ctlLine_73)
        Me.Panel1.Controls.Add(Me._ctlLine_74)
        Me.Panel1.Controls.Add(Me._ctlLine_75)
        Me.Panel1.Controls.Add(Me._ctlLine_76)
        Me.Panel1.Controls.Add(Me._ctlLine_77)
        Me.Panel1.Controls.Add(Me._ctlLine_78)
        Me.Panel1.Controls.Add(Me._ctlLine_79)
        Me.Panel1.Controls.Add(Me._ctlLine_80)
        Me.Panel1.Controls.Add(Me._ctlLine_81)
        Me.Panel1.Controls.Add(Me._ctlLine_82)
        Me.Panel1.Controls.Add(Me._ctlLine_83)
        Me.Panel1.Controls.Add(Me._ctlLine_84)
        Me.Panel1.Controls.Add(Me._ctlLine_85)
        Me.Panel1.Controls.Add(Me._ctlLine_86)
        Me.Panel1.Controls.Add(Me._ctlLine_87)
        Me.Panel1.Controls.Add(Me._ctlLine_88)
        Me.Panel1.Controls.Add(Me._ctlLine_89)
        Me.Panel1.Controls.Add(Me._ctlLine_90)
        Me.Panel1.Controls.Add(Me._ctlLine_91)
        Me.Panel1.Controls.Add(Me._ctlLine_92)
        Me.Panel1.Controls.Add(Me._ctlLine_93)
        Me.Panel1.Controls.Add(Me._ctlLine_94)
        Me.Panel1.Controls.Add(Me._ctlLine_95)
        Me.Panel1.Controls.Add(Me._ctlLine_96)
        Me.Panel1.Controls.Add(Me._ctlLine_97)
        Me.Panel1.Controls.Add(Me._ctlLine_98)
        Me.Panel1.Controls.Add(Me._ctlLine_99)
        Me.Panel1.Controls.Add(Me._ctlLine_100)
        Me.Panel1.Controls.Add(Me._ctlLine_101)
        Me.Panel1.Controls.Add(Me._ctlLine_102)
        Me.Panel1.Controls.Add(Me._ctlLine_103)
        Me.Panel1.Controls.Add(Me._ctlLine_104)
        Me.Panel1.Controls.Add(Me._ctlLine_105)
        Me.Panel1.Controls.Add(Me._ctlLine_106)
        Me.Panel1.Controls.Add(Me._ctlLine_107)
        Me.Panel1.Controls.Add(Me._ctlLine_108)
        Me.Panel1.Controls.Add(Me._ctlLine_109)
        Me.Panel1.Controls.Add(Me._ctlLine_110)
        Me.Panel1.Controls.Add(Me._ctlLine_111)
        Me.Panel1.Controls.Add(Me._ctlLine_112)
        Me.Panel1.Controls.Add(Me._ctlLine_113)
        Me.Panel1.Controls.Add(Me._ctlLine_114)
        Me.Panel1.Controls.Add(Me._ctlLine_115)
        Me.Panel1.Controls.Add(Me._ctlLine_116)
        Me.Panel1.Controls.Add(Me._ctlLine_117)
        Me.Panel1.Controls.Add(Me._ctlLine_118)
        Me.Panel1.Controls.Add(Me._ctlLine_119)
        Me.Panel1.Controls.Add(Me._ctlLine_120)
        Me.Panel1.Controls.Add(Me._ctlLine_121)
        Me.Panel1.Controls.Add(Me._ctlLine_122)
        Me.Panel1.Controls.Add(Me._ctlLine_123)
        Me.Panel1.Controls.Add(Me._ctlLine_124)
        Me.Panel1.Controls.Add(Me._ctlLine_125)
        Me.Panel1.Controls.Add(Me._ctlLine_126)
        Me.Panel1.Controls.Add(Me._ctlLine_127)
        Me.Panel1.Controls.Add(Me._ctlLine_128)
        Me.Panel1.Controls.Add(Me._ctlLine_129)
        Me.Panel1.Controls.Add(Me._ctlLine_130)
        Me.Panel1.Controls.Add(Me._ctlLine_131)
        Me.Panel1.Controls.Add(Me._ctlLine_132)
        Me.Panel1.Controls.Add(Me._ctlLine_133)
        Me.Panel1.Controls.Add(Me._ctlLine_134)
        Me.Panel1.Controls.Add(Me._ctlLine_135)
        Me.Panel1.Controls.Add(Me._ctlLine_136)
        Me.Panel1.Controls.Add(Me._ctlLine_137)
        Me.Panel1.Controls.Add(Me._ctlLine_138)
        Me.Panel1.Controls.Add(Me._ctlLine_139)
        Me.Panel1.Controls.Add(Me._ctlLine_140)
        Me.Panel1.Controls.Add(Me._ctlLine_141)
        Me.Panel1.Controls.Add(Me._ctlLine_142)
        Me.Panel1.Controls.Add(Me._ctlLine_143)
        Me.Panel1.Controls.Add(Me._ctlLine_144)
        Me.Panel1.Controls.Add(Me._ctlLine_145)
        Me.Panel1.Controls.Add(Me._ctlLine_146)
        Me.Panel1.Controls.Add(Me._ctlLine_147)
        Me.Panel1.Controls.Add(Me._ctlLine_148)
        Me.Panel1.Controls.Add(Me._ctlLine_149)
        Me.Panel1.Controls.Add(Me._ctlLine_150)
        Me.Panel1.Controls.Add(Me._ctlLine_151)
        Me.Panel1.Controls.Add(Me._ctlLine_152)
        Me.Panel1.Controls.Add(Me._ctlLine_153)
        Me.Panel1.Controls.Add(Me._ctlLine_154)
        Me.Panel1.Controls.Add(Me._ctlLine_155)
        Me.Panel1.Controls.Add(Me._ctlLine_156)
        Me.Panel1.Controls.Add(Me._ctlLine_157)
        Me.Panel1.Controls.Add(Me._ctlLine_158)
        Me.Panel1.Controls.Add(Me._ctlLine_159)
        Me.Panel1.Controls.Add(Me._ctlLine_160)
        Me.Panel1.Controls.Add(Me._ctlLine_161)
        Me.Panel1.Controls.Add(Me._ctlLine_162)
        Me.Panel1.Controls.Add(Me._ctlLine_163)
        Me.Panel1.Controls.Add(Me._ctlLine_164)
        Me.Panel1.Controls.Add(Me._ctlLine_165)
        Me.Panel1.Controls.Add(Me._ctlLine_166)
        Me.Panel1.Controls.Add(Me._ctlLine_167)
        Me.Panel1.Controls.Add(Me._ctlLine_168)
        Me.Panel1.Controls.Add(Me._ctlLine_169)
        Me.Panel1.Controls.Add(Me._ctlLine_170)
        Me.Panel1.Controls.Add(Me._ctlLine_171)
        Me.Panel1.Controls.Add(Me._ctlLine_172)
        Me.Panel1.Controls.Add(Me._ctlLine_173)
        Me.Panel1.Controls.Add(Me._ctlLine_174)
        Me.Panel1.Controls.Add(Me._ctlLine_175)
        Me.Panel1.Controls.Add(Me._ctlLine_176)
        Me.Panel1.Controls.Add(Me._ctlLine_177)
        Me.Panel1.Controls.Add(Me._ctlLine_178)
        Me.Panel1.Controls.Add(Me._ctlLine_179)
        Me.Panel1.Controls.Add(Me._ctlLine_180)
        Me.Panel1.Controls.Add(Me._ctlLine_181)
        Me.Panel1.Controls.Add(Me._ctlLine_182)
        Me.Panel1.Controls.Add(Me._ctlLine_183)
        Me.Panel1.Controls.Add(Me._ctlLine_184)
        Me.Panel1.Controls.Add(Me._ctlLine_185)
        Me.Panel1.Controls.Add(Me._ctlLine_186)
        Me.Panel1.Controls.Add(Me._ctlLine_188)
        Me.Panel1.Controls.Add(Me._ctlLine_189)
        Me.Panel1.Controls.Add(Me._ctlLine_190)
        Me.Panel1.Controls.Add(Me._ctlLine_191)
        Me.Panel1.Controls.Add(Me._ctlLine_192)
        Me.Panel1.Controls.Add(Me._ctlLine_193)
        Me.Panel1.Controls.Add(Me._ctlLine_194)
        Me.Panel1.Controls.Add(Me._ctlLine_195)
        Me.Panel1.Controls.Add(Me._ctlLine_196)
        Me.Panel1.Controls.Add(Me._ctlLine_197)
        Me.Panel1.Controls.Add(Me._ctlLine_198)
        Me.Panel1.Controls.Add(Me._ctlLine_199)
        Me.Panel1.Controls.Add(Me._ctlLine_200)
        Me.Panel1.Controls.Add(Me._ctlLine_201)
        Me.Panel1.Controls.Add(Me._ctlLine_202)
        Me.Panel1.Controls.Add(Me._ctlLine_203)
        Me.Panel1.Controls.Add(Me._ctlLine_204)
        Me.Panel1.Controls.Add(Me._ctlLine_205)
        Me.Panel1.Controls.Add(Me._ctlLine_206)
        Me.Panel1.Controls.Add(Me._ctlLine_207)
        Me.Panel1.Controls.Add(Me._ctlLine_208)
        Me.Panel1.Controls.Add(Me._ctlLine_209)
        Me.Panel1.Controls.Add(Me._ctlLine_210)
        Me.Panel1.Controls.Add(Me._ctlLine_211)
        Me.Panel1.Controls.Add(Me._ctlLine_212)
        Me.Panel1.Controls.Add(Me._ctlLine_213)
        Me.Panel1.Controls.Add(Me._ctlLine_214)
        Me.Panel1.Controls.Add(Me._ctlLine_215)
        Me.Panel1.Controls.Add(Me._ctlLine_216)
        Me.Panel1.Controls.Add(Me._ctlLine_217)
        Me.Panel1.Controls.Add(Me._ctlLine_218)
        Me.Panel1.Controls.Add(Me._ctlLine_219)
        Me.Panel1.Controls.Add(Me._ctlLine_220)
        Me.Panel1.Controls.Add(Me._ctlLine_221)
        Me.Panel1.Controls.Add(Me._ctlLine_222)
        Me.Panel1.Controls.Add(Me._ctlLine_223)
        Me.Panel1.Controls.Add(Me._ctlLine_224)
        Me.Panel1.Controls.Add(Me._ctlLine_225)
        Me.Panel1.Controls.Add(Me._ctlLine_226)
        Me.Panel1.Controls.Add(Me._ctlLine_227)
        Me.Panel1.Controls.Add(Me._ctlLine_228)
        Me.Panel1.Controls.Add(Me._ctlLine_229)
        Me.Panel1.Controls.Add(Me._ctlLine_230)
        Me.Panel1.Controls.Add(Me._ctlLine_231)
        Me.Panel1.Controls.Add(Me._ctlLine_232)
        Me.Panel1.Controls.Add(Me._ctlLine_233)
        Me.Panel1.Controls.Add(Me._ctlLine_234)
        Me.Panel1.Controls.Add(Me._ctlLine_235)
        Me.Panel1.Controls.Add(Me._ctlLine_236)
        Me.Panel1.Controls.Add(Me._ctlLine_237)
        Me.Panel1.Controls.Add(Me._ctlLine_238)
        Me.Panel1.Controls.Add(Me._ctlLine_239)
        Me.Panel1.Controls.Add(Me._ctlLine_240)
        Me.Panel1.Controls.Add(Me._ctlLine_241)
        Me.Panel1.Controls.Add(Me._ctlLine_242)
        Me.Panel1.Controls.Add(Me._ctlLine_243)
        Me.Panel1.Controls.Add(Me._ctlLine_244)
        Me.Panel1.Controls.Add(Me._ctlLine_245)
        Me.Panel1.Controls.Add(Me._ctlLine_246)
        Me.Panel1.Controls.Add(Me._ctlLine_247)
        Me.Panel1.Controls.Add(Me._ctlLine_248)
        Me.Panel1.Controls.Add(Me._ctlLine_249)
        Me.Panel1.Controls.Add(Me._ctlLine_250)
        Me.Panel1.Controls.Add(Me._ctlLine_251)
        Me.Panel1.Controls.Add(Me._ctlLine_252)
        Me.Panel1.Controls.Add(Me._ctlLine_253)
        Me.Panel1.Controls.Add(Me._ctlLine_254)
        Me.Panel1.Controls.Add(Me._ctlLine_255)
        Me.Panel1.Controls.Add(Me._ctlLine_256)
        Me.Panel1.Controls.Add(Me._ctlLine_257)
        Me.Panel1.Controls.Add(Me._ctlLine_258)
        Me.Panel1.Controls.Add(Me._ctlLine_259)
        Me.Panel1.Controls.Add(Me._ctlLine_260)
        Me.Panel1.Controls.Add(Me._ctlLabel_52)
        Me.Panel1.Controls.Add(Me._ctlLabel_53)
        Me.Panel1.Controls.Add(Me._ctlLabel_54)
        Me.Panel1.Controls.Add(Me._ctlLabel_55)
        Me.Panel1.Controls.Add(Me._ctlLabel_56)
        Me.Panel1.Controls.Add(Me._ctlLabel_57)
        Me.Panel1.Controls.Add(Me._ctlLabel_58)
        Me.Panel1.Controls.Add(Me._ctlLabel_59)
        Me.Panel1.Controls.Add(Me._ctlLabel_60)
        Me.Panel1.Controls.Add(Me._ctlLabel_61)
        Me.Panel1.Controls.Add(Me._ctlLabel_62)
        Me.Panel1.Controls.Add(Me._ctlLabel_63)
        Me.Panel1.Controls.Add(Me._ctlLabel_64)
        Me.Panel1.Controls.Add(Me._ctlLabel_65)
        Me.Panel1.Controls.Add(Me._ctlLabel_66)
        Me.Panel1.Controls.Add(Me._ctlLabel_67)
        Me.Panel1.Controls.Add(Me._ctlLabel_68)
        Me.Panel1.Controls.Add(Me._ctlLabel_69)
        Me.Panel1.Controls.Add(Me._ctlLabel_70)
        Me.Panel1.Controls.Add(Me._ctlLabel_71)
        Me.Panel1.Controls.Add(Me._ctlLabel_72)
        Me.Panel1.Controls.Add(Me._ctlLabel_73)
        Me.Panel1.Controls.Add(Me._ctlLabel_74)
        Me.Panel1.Controls.Add(Me._ctlLabel_75)
        Me.Panel1.Controls.Add(Me._ctlLabel_76)
        Me.Panel1.Controls.Add(Me._ctlLabel_77)
        Me.Panel1.Controls.Add(Me._ctlLabel_78)
        Me.Panel1.Controls.Add(Me._ctlLabel_79)
        Me.Panel1.Controls.Add(Me._ctlLabel_80)
        Me.Panel1.Controls.Add(Me._ctlLabel_81)
        Me.Panel1.Controls.Add(Me._ctlLabel_82)
        Me.Panel1.Controls.Add(Me._ctlLabel_83)
        Me.Panel1.Controls.Add(Me._ctlLabel_84)
        Me.Panel1.Controls.Add(Me._ctlLabel_85)
        Me.Panel1.Controls.Add(Me._ctlLabel_86)
        Me.Panel1.Controls.Add(Me._ctlLabel_87)
        Me.Panel1.Controls.Add(Me._ctlLabel_88)
        Me.Panel1.Controls.Add(Me._ctlLabel_89)
        Me.Panel1.Controls.Add(Me._ctlLabel_90)
        Me.Panel1.Controls.Add(Me._ctlLabel_91)
        Me.Panel1.Controls.Add(Me._ctlLabel_92)
        Me.Panel1.Controls.Add(Me._ctlLabel_93)
        Me.Panel1.Controls.Add(Me._ctlLabel_94)
        Me.Panel1.Controls.Add(Me._ctlLabel_95)
        Me.Panel1.Controls.Add(Me._ctlLabel_96)
        Me.Panel1.Controls.Add(Me._ctlLabel_97)
        Me.Panel1.Controls.Add(Me._ctlLabel_98)
        Me.Panel1.Controls.Add(Me._ctlLabel_99)
        Me.Panel1.Controls.Add(Me._ctlLabel_100)
        Me.Panel1.Controls.Add(Me._ctlLabel_101)
        Me.Panel1.Controls.Add(Me._ctlLabel_102)
        Me.Panel1.Controls.Add(Me._ctlLabel_103)
        Me.Panel1.Controls.Add(Me._ctlLabel_104)
        Me.Panel1.Controls.Add(Me._ctlLabel_105)
        Me.Panel1.Controls.Add(Me._ctlLabel_106)
        Me.Panel1.Controls.Add(Me._ctlLabel_107)
        Me.Panel1.Controls.Add(Me._ctlLabel_108)
        Me.Panel1.Controls.Add(Me._ctlLabel_109)
        Me.Panel1.Controls.Add(Me._ctlLabel_110)
        Me.Panel1.Controls.Add(Me._ctlLabel_111)
        Me.Panel1.Controls.Add(Me._ctlLabel_112)
        Me.Panel1.Controls.Add(Me._ctlLabel_113)
        Me.Panel1.Controls.Add(Me._ctlLabel_114)
        Me.Panel1.Controls.Add(Me._ctlLabel_115)
        Me.Panel1.Controls.Add(Me._ctlLabel_116)
        Me.Panel1.Controls.Add(Me._ctlLabel_117)
        Me.Panel1.Controls.Add(Me._ctlLabel_118)
        Me.Panel1.Controls.Add(Me._ctlLabel_119)
        Me.Panel1.Controls.Add(Me._ctlLabel_120)
        Me.Panel1.Controls.Add(Me._ctlLabel_121)
        Me.Panel1.Controls.Add(Me._ctlLabel_122)
        Me.Panel1.Controls.Add(Me._ctlLabel_123)
        Me.Panel1.Controls.Add(Me._ctlLabel_124)
        Me.Panel1.Controls.Add(Me._ctlLabel_125)
        Me.Panel1.Controls.Add(Me._ctlLabel_126)
        Me.Panel1.Controls.Add(Me._ctlLabel_127)
        Me.Panel1.Controls.Add(Me._ctlLabel_128)
        Me.Panel1.Controls.Add(Me._ctlLabel_129)
        Me.Panel1.Controls.Add(Me._ctlLabel_130)
        Me.Panel1.Controls.Add(Me._ctlLabel_131)
        Me.Panel1.Controls.Add(Me._ctlLabel_132)
        Me.Panel1.Controls.Add(Me._ctlLabel_133)
        Me.Panel1.Controls.Add(Me._ctlLabel_134)
        Me.Panel1.Controls.Add(Me._ctlLabel_135)
        Me.Panel1.Controls.Add(Me._ctlLabel_136)
        Me.Panel1.Controls.Add(Me._ctlLabel_137)
        Me.Panel1.Controls.Add(Me._ctlLabel_138)
        Me.Panel1.Controls.Add(Me._ctlLabel_139)
        Me.Panel1.Controls.Add(Me._ctlLabel_140)
        Me.Panel1.Controls.Add(Me._ctlLabel_141)
        Me.Panel1.Controls.Add(Me._ctlLabel_142)
        Me.Panel1.Controls.Add(Me._ctlLabel_143)
        Me.Panel1.Controls.Add(Me._ctlLabel_144)
        Me.Panel1.Controls.Add(Me._ctlLabel_145)
        Me.Panel1.Controls.Add(Me._ctlLabel_146)
        Me.Panel1.Controls.Add(Me._ctlLabel_147)
        Me.Panel1.Controls.Add(Me._ctlLabel_148)
    End Sub
#End Region 
End Class

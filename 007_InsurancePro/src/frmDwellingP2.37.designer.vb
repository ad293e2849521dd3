Partial Class frmDwellingP2
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart19()
        Me._ctlLabel_975.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_975, CType(975, Short))
        Me._ctlLabel_975.Location = New System.Drawing.Point(626, 857)
        Me._ctlLabel_975.Name = "_ctlLabel_975"
        Me._ctlLabel_975.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_975.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_975.TabIndex = 867
        Me._ctlLabel_976.AutoSize = True
        Me._ctlLabel_976.BackColor = System.Drawing.Color.White
        Me._ctlLabel_976.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_976.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_976.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_976, CType(976, Short))
        Me._ctlLabel_976.Location = New System.Drawing.Point(645, 857)
        Me._ctlLabel_976.Name = "_ctlLabel_976"
        Me._ctlLabel_976.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_976.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_976.TabIndex = 868
        Me._ctlLabel_977.AutoSize = True
        Me._ctlLabel_977.BackColor = System.Drawing.Color.White
        Me._ctlLabel_977.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_977.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_977.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_977, CType(977, Short))
        Me._ctlLabel_977.Location = New System.Drawing.Point(691, 857)
        Me._ctlLabel_977.Name = "_ctlLabel_977"
        Me._ctlLabel_977.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_977.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_977.TabIndex = 869
        Me._ctlLabel_978.AutoSize = True
        Me._ctlLabel_978.BackColor = System.Drawing.Color.White
        Me._ctlLabel_978.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_978.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_978.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_978, CType(978, Short))
        Me._ctlLabel_978.Location = New System.Drawing.Point(7, 868)
        Me._ctlLabel_978.Name = "_ctlLabel_978"
        Me._ctlLabel_978.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_978.Size = New System.Drawing.Size(771, 13)
        Me._ctlLabel_978.TabIndex = 870
        Me._ctlLabel_978.Text = "information , or conceals for the purpose of misleading information concerning an" & _
    "y fact material thereto , commits a fraudulent insurance act , which is a crime " & _
    "and"
        Me._ctlLabel_979.AutoSize = True
        Me._ctlLabel_979.BackColor = System.Drawing.Color.White
        Me._ctlLabel_979.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_979.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_979.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_979, CType(979, Short))
        Me._ctlLabel_979.Location = New System.Drawing.Point(57, 868)
        Me._ctlLabel_979.Name = "_ctlLabel_979"
        Me._ctlLabel_979.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_979.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_979.TabIndex = 871
        Me._ctlLabel_980.AutoSize = True
        Me._ctlLabel_980.BackColor = System.Drawing.Color.White
        Me._ctlLabel_980.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_980.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_980.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_980, CType(980, Short))
        Me._ctlLabel_980.Location = New System.Drawing.Point(63, 868)
        Me._ctlLabel_980.Name = "_ctlLabel_980"
        Me._ctlLabel_980.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_980.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_980.TabIndex = 872
        Me._ctlLabel_981.AutoSize = True
        Me._ctlLabel_981.BackColor = System.Drawing.Color.White
        Me._ctlLabel_981.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_981.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_981.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_981, CType(981, Short))
        Me._ctlLabel_981.Location = New System.Drawing.Point(76, 868)
        Me._ctlLabel_981.Name = "_ctlLabel_981"
        Me._ctlLabel_981.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_981.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_981.TabIndex = 873
        Me._ctlLabel_982.AutoSize = True
        Me._ctlLabel_982.BackColor = System.Drawing.Color.White
        Me._ctlLabel_982.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_982.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_982.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_982, CType(982, Short))
        Me._ctlLabel_982.Location = New System.Drawing.Point(117, 868)
        Me._ctlLabel_982.Name = "_ctlLabel_982"
        Me._ctlLabel_982.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_982.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_982.TabIndex = 874
        Me._ctlLabel_983.AutoSize = True
        Me._ctlLabel_983.BackColor = System.Drawing.Color.White
        Me._ctlLabel_983.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_983.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_983.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_983, CType(983, Short))
        Me._ctlLabel_983.Location = New System.Drawing.Point(133, 868)
        Me._ctlLabel_983.Name = "_ctlLabel_983"
        Me._ctlLabel_983.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_983.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_983.TabIndex = 875
        Me._ctlLabel_984.AutoSize = True
        Me._ctlLabel_984.BackColor = System.Drawing.Color.White
        Me._ctlLabel_984.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_984.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_984.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_984, CType(984, Short))
        Me._ctlLabel_984.Location = New System.Drawing.Point(150, 868)
        Me._ctlLabel_984.Name = "_ctlLabel_984"
        Me._ctlLabel_984.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_984.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_984.TabIndex = 876
        Me._ctlLabel_985.AutoSize = True
        Me._ctlLabel_985.BackColor = System.Drawing.Color.White
        Me._ctlLabel_985.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_985.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_985.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_985, CType(985, Short))
        Me._ctlLabel_985.Location = New System.Drawing.Point(188, 868)
        Me._ctlLabel_985.Name = "_ctlLabel_985"
        Me._ctlLabel_985.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_985.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_985.TabIndex = 877
        Me._ctlLabel_986.AutoSize = True
        Me._ctlLabel_986.BackColor = System.Drawing.Color.White
        Me._ctlLabel_986.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_986.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_986.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_986, CType(986, Short))
        Me._ctlLabel_986.Location = New System.Drawing.Point(201, 868)
        Me._ctlLabel_986.Name = "_ctlLabel_986"
        Me._ctlLabel_986.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_986.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_986.TabIndex = 878
        Me._ctlLabel_987.AutoSize = True
        Me._ctlLabel_987.BackColor = System.Drawing.Color.White
        Me._ctlLabel_987.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_987.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_987.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_987, CType(987, Short))
        Me._ctlLabel_987.Location = New System.Drawing.Point(250, 868)
        Me._ctlLabel_987.Name = "_ctlLabel_987"
        Me._ctlLabel_987.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_987.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_987.TabIndex = 879
        Me._ctlLabel_988.AutoSize = True
        Me._ctlLabel_988.BackColor = System.Drawing.Color.White
        Me._ctlLabel_988.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_988.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_988.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_988, CType(988, Short))
        Me._ctlLabel_988.Location = New System.Drawing.Point(304, 868)
        Me._ctlLabel_988.Name = "_ctlLabel_988"
        Me._ctlLabel_988.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_988.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_988.TabIndex = 880
        Me._ctlLabel_989.AutoSize = True
        Me._ctlLabel_989.BackColor = System.Drawing.Color.White
        Me._ctlLabel_989.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_989.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_989.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_989, CType(989, Short))
        Me._ctlLabel_989.Location = New System.Drawing.Point(358, 868)
        Me._ctlLabel_989.Name = "_ctlLabel_989"
        Me._ctlLabel_989.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_989.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_989.TabIndex = 881
        Me._ctlLabel_990.AutoSize = True
        Me._ctlLabel_990.BackColor = System.Drawing.Color.White
        Me._ctlLabel_990.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_990.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_990.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_990, CType(990, Short))
        Me._ctlLabel_990.Location = New System.Drawing.Point(378, 868)
        Me._ctlLabel_990.Name = "_ctlLabel_990"
        Me._ctlLabel_990.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_990.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_990.TabIndex = 882
        Me._ctlLabel_991.AutoSize = True
        Me._ctlLabel_991.BackColor = System.Drawing.Color.White
        Me._ctlLabel_991.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_991.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_991.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_991, CType(991, Short))
        Me._ctlLabel_991.Location = New System.Drawing.Point(398, 868)
        Me._ctlLabel_991.Name = "_ctlLabel_991"
        Me._ctlLabel_991.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_991.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_991.TabIndex = 883
        Me._ctlLabel_992.AutoSize = True
        Me._ctlLabel_992.BackColor = System.Drawing.Color.White
        Me._ctlLabel_992.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_992.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_992.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_992, CType(992, Short))
        Me._ctlLabel_992.Location = New System.Drawing.Point(437, 868)
        Me._ctlLabel_992.Name = "_ctlLabel_992"
        Me._ctlLabel_992.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_992.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_992.TabIndex = 884
        Me._ctlLabel_993.AutoSize = True
        Me._ctlLabel_993.BackColor = System.Drawing.Color.White
        Me._ctlLabel_993.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_993.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_993.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_993, CType(993, Short))
        Me._ctlLabel_993.Location = New System.Drawing.Point(468, 868)
        Me._ctlLabel_993.Name = "_ctlLabel_993"
        Me._ctlLabel_993.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_993.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_993.TabIndex = 885
        Me._ctlLabel_994.AutoSize = True
        Me._ctlLabel_994.BackColor = System.Drawing.Color.White
        Me._ctlLabel_994.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_994.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_994.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_994, CType(994, Short))
        Me._ctlLabel_994.Location = New System.Drawing.Point(475, 868)
        Me._ctlLabel_994.Name = "_ctlLabel_994"
        Me._ctlLabel_994.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_994.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_994.TabIndex = 886
        Me._ctlLabel_995.AutoSize = True
        Me._ctlLabel_995.BackColor = System.Drawing.Color.White
        Me._ctlLabel_995.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_995.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_995.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_995, CType(995, Short))
        Me._ctlLabel_995.Location = New System.Drawing.Point(516, 868)
        Me._ctlLabel_995.Name = "_ctlLabel_995"
        Me._ctlLabel_995.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_995.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_995.TabIndex = 887
        Me._ctlLabel_996.AutoSize = True
        Me._ctlLabel_996.BackColor = System.Drawing.Color.White
        Me._ctlLabel_996.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_996.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_996.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_996, CType(996, Short))
        Me._ctlLabel_996.Location = New System.Drawing.Point(524, 868)
        Me._ctlLabel_996.Name = "_ctlLabel_996"
        Me._ctlLabel_996.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_996.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_996.TabIndex = 888
        Me._ctlLabel_997.AutoSize = True
        Me._ctlLabel_997.BackColor = System.Drawing.Color.White
        Me._ctlLabel_997.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_997.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_997.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_997, CType(997, Short))
        Me._ctlLabel_997.Location = New System.Drawing.Point(572, 868)
        Me._ctlLabel_997.Name = "_ctlLabel_997"
        Me._ctlLabel_997.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_997.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_997.TabIndex = 889
        Me._ctlLabel_998.AutoSize = True
        Me._ctlLabel_998.BackColor = System.Drawing.Color.White
        Me._ctlLabel_998.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_998.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_998.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_998, CType(998, Short))
        Me._ctlLabel_998.Location = New System.Drawing.Point(617, 868)
        Me._ctlLabel_998.Name = "_ctlLabel_998"
        Me._ctlLabel_998.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_998.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_998.TabIndex = 890
        Me._ctlLabel_999.AutoSize = True
        Me._ctlLabel_999.BackColor = System.Drawing.Color.White
        Me._ctlLabel_999.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_999.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_999.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_999, CType(999, Short))
        Me._ctlLabel_999.Location = New System.Drawing.Point(631, 868)
        Me._ctlLabel_999.Name = "_ctlLabel_999"
        Me._ctlLabel_999.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_999.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_999.TabIndex = 891
        Me._ctlLabel_1000.AutoSize = True
        Me._ctlLabel_1000.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1000.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1000.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1000.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1000, CType(1000, Short))
        Me._ctlLabel_1000.Location = New System.Drawing.Point(637, 868)
        Me._ctlLabel_1000.Name = "_ctlLabel_1000"
        Me._ctlLabel_1000.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1000.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1000.TabIndex = 892
        Me._ctlLabel_1001.AutoSize = True
        Me._ctlLabel_1001.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1001.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1001.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1001.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1001, CType(1001, Short))
        Me._ctlLabel_1001.Location = New System.Drawing.Point(667, 868)
        Me._ctlLabel_1001.Name = "_ctlLabel_1001"
        Me._ctlLabel_1001.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1001.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1001.TabIndex = 893
        Me._ctlLabel_1002.AutoSize = True
        Me._ctlLabel_1002.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1002.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1002.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1002.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1002, CType(1002, Short))
        Me._ctlLabel_1002.Location = New System.Drawing.Point(678, 868)
        Me._ctlLabel_1002.Name = "_ctlLabel_1002"
        Me._ctlLabel_1002.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1002.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1002.TabIndex = 894
        Me._ctlLabel_1003.AutoSize = True
        Me._ctlLabel_1003.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1003.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1003.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1003.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1003, CType(1003, Short))
        Me._ctlLabel_1003.Location = New System.Drawing.Point(686, 868)
        Me._ctlLabel_1003.Name = "_ctlLabel_1003"
        Me._ctlLabel_1003.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1003.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1003.TabIndex = 895
        Me._ctlLabel_1004.AutoSize = True
        Me._ctlLabel_1004.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1004.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1004.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1004.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1004, CType(1004, Short))
        Me._ctlLabel_1004.Location = New System.Drawing.Point(713, 868)
        Me._ctlLabel_1004.Name = "_ctlLabel_1004"
        Me._ctlLabel_1004.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1004.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1004.TabIndex = 896
        Me._ctlLabel_1005.AutoSize = True
        Me._ctlLabel_1005.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1005.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1005.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1005.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1005, CType(1005, Short))
        Me._ctlLabel_1005.Location = New System.Drawing.Point(7, 879)
        Me._ctlLabel_1005.Name = "_ctlLabel_1005"
        Me._ctlLabel_1005.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1005.Size = New System.Drawing.Size(835, 13)
        Me._ctlLabel_1005.TabIndex = 897
        Me._ctlLabel_1005.Text = "subjects the person to criminal and [ NY : substantial ] civil penalties .( Not a" & _
    "pplicable in CO , NE , OH , OK , OR , VT ; In DC , LA , ME , and VA , Insurance b" & _
    "enefits may also be"
        Me._ctlLabel_1006.AutoSize = True
        Me._ctlLabel_1006.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1006.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1006.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1006.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1006, CType(1006, Short))
        Me._ctlLabel_1006.Location = New System.Drawing.Point(46, 879)
        Me._ctlLabel_1006.Name = "_ctlLabel_1006"
        Me._ctlLabel_1006.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1006.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1006.TabIndex = 898
        Me._ctlLabel_1007.AutoSize = True
        Me._ctlLabel_1007.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1007.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1007.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1007.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1007, CType(1007, Short))
        Me._ctlLabel_1007.Location = New System.Drawing.Point(64, 879)
        Me._ctlLabel_1007.Name = "_ctlLabel_1007"
        Me._ctlLabel_1007.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1007.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1007.TabIndex = 899
        Me._ctlLabel_1008.AutoSize = True
        Me._ctlLabel_1008.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1008.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1008.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1008.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1008, CType(1008, Short))
        Me._ctlLabel_1008.Location = New System.Drawing.Point(97, 879)
        Me._ctlLabel_1008.Name = "_ctlLabel_1008"
        Me._ctlLabel_1008.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1008.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1008.TabIndex = 900
        Me._ctlLabel_1009.AutoSize = True
        Me._ctlLabel_1009.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1009.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1009.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1009.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1009, CType(1009, Short))
        Me._ctlLabel_1009.Location = New System.Drawing.Point(109, 879)
        Me._ctlLabel_1009.Name = "_ctlLabel_1009"
        Me._ctlLabel_1009.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1009.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1009.TabIndex = 901
        Me._ctlLabel_1010.AutoSize = True
        Me._ctlLabel_1010.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1010.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1010.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1010.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1010, CType(1010, Short))
        Me._ctlLabel_1010.Location = New System.Drawing.Point(146, 879)
        Me._ctlLabel_1010.Name = "_ctlLabel_1010"
        Me._ctlLabel_1010.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1010.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1010.TabIndex = 902
        Me._ctlLabel_1011.AutoSize = True
        Me._ctlLabel_1011.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1011.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1011.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1011.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1011, CType(1011, Short))
        Me._ctlLabel_1011.Location = New System.Drawing.Point(165, 879)
        Me._ctlLabel_1011.Name = "_ctlLabel_1011"
        Me._ctlLabel_1011.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1011.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1011.TabIndex = 903
        Me._ctlLabel_1012.AutoSize = True
        Me._ctlLabel_1012.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1012.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1012.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1012.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1012, CType(1012, Short))
        Me._ctlLabel_1012.Location = New System.Drawing.Point(169, 879)
        Me._ctlLabel_1012.Name = "_ctlLabel_1012"
        Me._ctlLabel_1012.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1012.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1012.TabIndex = 904
        Me._ctlLabel_1013.AutoSize = True
        Me._ctlLabel_1013.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1013.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1013.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1013.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1013, CType(1013, Short))
        Me._ctlLabel_1013.Location = New System.Drawing.Point(182, 879)
        Me._ctlLabel_1013.Name = "_ctlLabel_1013"
        Me._ctlLabel_1013.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1013.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1013.TabIndex = 905
        Me._ctlLabel_1014.AutoSize = True
        Me._ctlLabel_1014.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1014.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1014.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1014.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1014, CType(1014, Short))
        Me._ctlLabel_1014.Location = New System.Drawing.Point(189, 879)
        Me._ctlLabel_1014.Name = "_ctlLabel_1014"
        Me._ctlLabel_1014.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1014.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1014.TabIndex = 906
        Me._ctlLabel_1015.AutoSize = True
        Me._ctlLabel_1015.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1015.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1015.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1015.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1015, CType(1015, Short))
        Me._ctlLabel_1015.Location = New System.Drawing.Point(236, 879)
        Me._ctlLabel_1015.Name = "_ctlLabel_1015"
        Me._ctlLabel_1015.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1015.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1015.TabIndex = 907
        Me._ctlLabel_1016.AutoSize = True
        Me._ctlLabel_1016.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1016.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1016.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1016.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1016, CType(1016, Short))
        Me._ctlLabel_1016.Location = New System.Drawing.Point(243, 879)
        Me._ctlLabel_1016.Name = "_ctlLabel_1016"
        Me._ctlLabel_1016.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1016.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1016.TabIndex = 908
        Me._ctlLabel_1017.AutoSize = True
        Me._ctlLabel_1017.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1017.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1017.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1017.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1017, CType(1017, Short))
        Me._ctlLabel_1017.Location = New System.Drawing.Point(263, 879)
        Me._ctlLabel_1017.Name = "_ctlLabel_1017"
        Me._ctlLabel_1017.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1017.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1017.TabIndex = 909
        Me._ctlLabel_1018.AutoSize = True
        Me._ctlLabel_1018.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1018.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1018.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1018.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1018, CType(1018, Short))
        Me._ctlLabel_1018.Location = New System.Drawing.Point(302, 879)
        Me._ctlLabel_1018.Name = "_ctlLabel_1018"
        Me._ctlLabel_1018.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1018.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1018.TabIndex = 910
        Me._ctlLabel_1019.AutoSize = True
        Me._ctlLabel_1019.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1019.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1019.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1019.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1019, CType(1019, Short))
        Me._ctlLabel_1019.Location = New System.Drawing.Point(309, 879)
        Me._ctlLabel_1019.Name = "_ctlLabel_1019"
        Me._ctlLabel_1019.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1019.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1019.TabIndex = 911
        Me._ctlLabel_1020.AutoSize = True
        Me._ctlLabel_1020.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1020.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1020.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1020.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1020, CType(1020, Short))
        Me._ctlLabel_1020.Location = New System.Drawing.Point(312, 879)
        Me._ctlLabel_1020.Name = "_ctlLabel_1020"
        Me._ctlLabel_1020.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1020.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1020.TabIndex = 912
        Me._ctlLabel_1021.AutoSize = True
        Me._ctlLabel_1021.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1021.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1021.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1021.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1021, CType(1021, Short))
        Me._ctlLabel_1021.Location = New System.Drawing.Point(331, 879)
        Me._ctlLabel_1021.Name = "_ctlLabel_1021"
        Me._ctlLabel_1021.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1021.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1021.TabIndex = 913
        Me._ctlLabel_1022.AutoSize = True
        Me._ctlLabel_1022.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1022.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1022.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1022.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1022, CType(1022, Short))
        Me._ctlLabel_1022.Location = New System.Drawing.Point(378, 879)
        Me._ctlLabel_1022.Name = "_ctlLabel_1022"
        Me._ctlLabel_1022.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1022.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1022.TabIndex = 914
        Me._ctlLabel_1023.AutoSize = True
        Me._ctlLabel_1023.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1023.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1023.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1023.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1023, CType(1023, Short))
        Me._ctlLabel_1023.Location = New System.Drawing.Point(389, 879)
        Me._ctlLabel_1023.Name = "_ctlLabel_1023"
        Me._ctlLabel_1023.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1023.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1023.TabIndex = 915
        Me._ctlLabel_1024.AutoSize = True
        Me._ctlLabel_1024.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1024.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1024.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1024.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1024, CType(1024, Short))
        Me._ctlLabel_1024.Location = New System.Drawing.Point(403, 879)
        Me._ctlLabel_1024.Name = "_ctlLabel_1024"
        Me._ctlLabel_1024.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1024.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1024.TabIndex = 916
        Me._ctlLabel_1025.AutoSize = True
        Me._ctlLabel_1025.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1025.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1025.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1025.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1025, CType(1025, Short))
        Me._ctlLabel_1025.Location = New System.Drawing.Point(409, 879)
        Me._ctlLabel_1025.Name = "_ctlLabel_1025"
        Me._ctlLabel_1025.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1025.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1025.TabIndex = 917
        Me._ctlLabel_1026.AutoSize = True
        Me._ctlLabel_1026.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1026.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1026.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1026.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1026, CType(1026, Short))
        Me._ctlLabel_1026.Location = New System.Drawing.Point(422, 879)
        Me._ctlLabel_1026.Name = "_ctlLabel_1026"
        Me._ctlLabel_1026.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1026.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1026.TabIndex = 918
        Me._ctlLabel_1027.AutoSize = True
        Me._ctlLabel_1027.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1027.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1027.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1027.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1027, CType(1027, Short))
        Me._ctlLabel_1027.Location = New System.Drawing.Point(428, 879)
        Me._ctlLabel_1027.Name = "_ctlLabel_1027"
        Me._ctlLabel_1027.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1027.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1027.TabIndex = 919
        Me._ctlLabel_1028.AutoSize = True
        Me._ctlLabel_1028.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1028.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1028.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1028.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1028, CType(1028, Short))
        Me._ctlLabel_1028.Location = New System.Drawing.Point(443, 879)
        Me._ctlLabel_1028.Name = "_ctlLabel_1028"
        Me._ctlLabel_1028.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1028.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1028.TabIndex = 920
        Me._ctlLabel_1029.AutoSize = True
        Me._ctlLabel_1029.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1029.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1029.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1029.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1029, CType(1029, Short))
        Me._ctlLabel_1029.Location = New System.Drawing.Point(449, 879)
        Me._ctlLabel_1029.Name = "_ctlLabel_1029"
        Me._ctlLabel_1029.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1029.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1029.TabIndex = 921
        Me._ctlLabel_1030.AutoSize = True
        Me._ctlLabel_1030.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1030.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1030.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1030.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1030, CType(1030, Short))
        Me._ctlLabel_1030.Location = New System.Drawing.Point(463, 879)
        Me._ctlLabel_1030.Name = "_ctlLabel_1030"
        Me._ctlLabel_1030.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1030.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1030.TabIndex = 922
        Me._ctlLabel_1031.AutoSize = True
        Me._ctlLabel_1031.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1031.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1031.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1031.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1031, CType(1031, Short))
        Me._ctlLabel_1031.Location = New System.Drawing.Point(469, 879)
        Me._ctlLabel_1031.Name = "_ctlLabel_1031"
        Me._ctlLabel_1031.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1031.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1031.TabIndex = 923
        Me._ctlLabel_1032.AutoSize = True
        Me._ctlLabel_1032.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1032.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1032.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1032.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1032, CType(1032, Short))
        Me._ctlLabel_1032.Location = New System.Drawing.Point(483, 879)
        Me._ctlLabel_1032.Name = "_ctlLabel_1032"
        Me._ctlLabel_1032.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1032.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1032.TabIndex = 924
        Me._ctlLabel_1033.AutoSize = True
        Me._ctlLabel_1033.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1033.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1033.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1033.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1033, CType(1033, Short))
        Me._ctlLabel_1033.Location = New System.Drawing.Point(489, 879)
        Me._ctlLabel_1033.Name = "_ctlLabel_1033"
        Me._ctlLabel_1033.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1033.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1033.TabIndex = 925
        Me._ctlLabel_1034.AutoSize = True
        Me._ctlLabel_1034.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1034.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1034.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1034.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1034, CType(1034, Short))
        Me._ctlLabel_1034.Location = New System.Drawing.Point(502, 879)
        Me._ctlLabel_1034.Name = "_ctlLabel_1034"
        Me._ctlLabel_1034.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1034.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1034.TabIndex = 926
        Me._ctlLabel_1035.AutoSize = True
        Me._ctlLabel_1035.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1035.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1035.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1035.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1035, CType(1035, Short))
        Me._ctlLabel_1035.Location = New System.Drawing.Point(509, 879)
        Me._ctlLabel_1035.Name = "_ctlLabel_1035"
        Me._ctlLabel_1035.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1035.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1035.TabIndex = 927
        Me._ctlLabel_1036.AutoSize = True
        Me._ctlLabel_1036.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1036.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1036.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1036.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1036, CType(1036, Short))
        Me._ctlLabel_1036.Location = New System.Drawing.Point(520, 879)
        Me._ctlLabel_1036.Name = "_ctlLabel_1036"
        Me._ctlLabel_1036.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1036.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1036.TabIndex = 928
        Me._ctlLabel_1037.AutoSize = True
        Me._ctlLabel_1037.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1037.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1037.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1037.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1037, CType(1037, Short))
        Me._ctlLabel_1037.Location = New System.Drawing.Point(534, 879)
        Me._ctlLabel_1037.Name = "_ctlLabel_1037"
        Me._ctlLabel_1037.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1037.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1037.TabIndex = 929
        Me._ctlLabel_1038.AutoSize = True
        Me._ctlLabel_1038.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1038.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1038.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1038.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1038, CType(1038, Short))
        Me._ctlLabel_1038.Location = New System.Drawing.Point(540, 879)
        Me._ctlLabel_1038.Name = "_ctlLabel_1038"
        Me._ctlLabel_1038.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1038.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1038.TabIndex = 930
        Me._ctlLabel_1039.AutoSize = True
        Me._ctlLabel_1039.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1039.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1039.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1039.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1039, CType(1039, Short))
        Me._ctlLabel_1039.Location = New System.Drawing.Point(552, 879)
        Me._ctlLabel_1039.Name = "_ctlLabel_1039"
        Me._ctlLabel_1039.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1039.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1039.TabIndex = 931
        Me._ctlLabel_1040.AutoSize = True
        Me._ctlLabel_1040.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1040.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1040.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1040.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1040, CType(1040, Short))
        Me._ctlLabel_1040.Location = New System.Drawing.Point(558, 879)
        Me._ctlLabel_1040.Name = "_ctlLabel_1040"
        Me._ctlLabel_1040.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1040.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1040.TabIndex = 932
        Me._ctlLabel_1041.AutoSize = True
        Me._ctlLabel_1041.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1041.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1041.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1041.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1041, CType(1041, Short))
        Me._ctlLabel_1041.Location = New System.Drawing.Point(572, 879)
        Me._ctlLabel_1041.Name = "_ctlLabel_1041"
        Me._ctlLabel_1041.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1041.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1041.TabIndex = 933
        Me._ctlLabel_1042.AutoSize = True
        Me._ctlLabel_1042.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1042.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1042.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1042.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1042, CType(1042, Short))
        Me._ctlLabel_1042.Location = New System.Drawing.Point(579, 879)
        Me._ctlLabel_1042.Name = "_ctlLabel_1042"
        Me._ctlLabel_1042.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1042.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1042.TabIndex = 934
        Me._ctlLabel_1043.AutoSize = True
        Me._ctlLabel_1043.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1043.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1043.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1043.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1043, CType(1043, Short))
        Me._ctlLabel_1043.Location = New System.Drawing.Point(598, 879)
        Me._ctlLabel_1043.Name = "_ctlLabel_1043"
        Me._ctlLabel_1043.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1043.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1043.TabIndex = 935
        Me._ctlLabel_1044.AutoSize = True
        Me._ctlLabel_1044.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1044.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1044.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1044.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1044, CType(1044, Short))
        Me._ctlLabel_1044.Location = New System.Drawing.Point(612, 879)
        Me._ctlLabel_1044.Name = "_ctlLabel_1044"
        Me._ctlLabel_1044.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1044.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1044.TabIndex = 936
        Me._ctlLabel_1045.AutoSize = True
        Me._ctlLabel_1045.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1045.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1045.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1045.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1045, CType(1045, Short))
        Me._ctlLabel_1045.Location = New System.Drawing.Point(619, 879)
        Me._ctlLabel_1045.Name = "_ctlLabel_1045"
        Me._ctlLabel_1045.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1045.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1045.TabIndex = 937
        Me._ctlLabel_1046.AutoSize = True
        Me._ctlLabel_1046.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1046.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1046.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1046.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1046, CType(1046, Short))
        Me._ctlLabel_1046.Location = New System.Drawing.Point(664, 879)
        Me._ctlLabel_1046.Name = "_ctlLabel_1046"
        Me._ctlLabel_1046.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1046.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1046.TabIndex = 938
        Me._ctlLabel_1047.AutoSize = True
        Me._ctlLabel_1047.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1047.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1047.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1047.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1047, CType(1047, Short))
        Me._ctlLabel_1047.Location = New System.Drawing.Point(703, 879)
        Me._ctlLabel_1047.Name = "_ctlLabel_1047"
        Me._ctlLabel_1047.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1047.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1047.TabIndex = 939
        Me._ctlLabel_1048.AutoSize = True
        Me._ctlLabel_1048.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1048.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1048.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1048.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(_ctlLabel_1048, CType(1048, Short))
        Me._ctlLabel_1048.Location = New System.Drawing.Point(725, 879)
        Me._ctlLabel_1048.Name = "_ctlLabel_1048"
        Me._ctlLabel_1048.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1048.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_1048.TabIndex = 940
        Me._ctlLabel_1049.AutoSize = True
        Me._ctlLabel_1049.BackColor = System.Drawing.Color.White
        Me._ctlLabel_1049.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_1049.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_1049.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub
#End Region
End Class

Partial Class frmAccPApp1
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Me._ctlLabel_470.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_470.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_470, CType(470, Short))
        Me._ctlLabel_470.Location = New System.Drawing.Point(586, 918)
        Me._ctlLabel_470.Name = "_ctlLabel_470"
        Me._ctlLabel_470.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_470.Size = New System.Drawing.Size(68, 10)
        Me._ctlLabel_470.TabIndex = 479
        Me._ctlLabel_470.Text = "TION ACQUIRED"
        Me._ctlLabel_471.AutoSize = True
        Me._ctlLabel_471.BackColor = System.Drawing.Color.White
        Me._ctlLabel_471.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_471.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_471.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_471, CType(471, Short))
        Me._ctlLabel_471.Location = New System.Drawing.Point(608, 918)
        Me._ctlLabel_471.Name = "_ctlLabel_471"
        Me._ctlLabel_471.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_471.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_471.TabIndex = 480
        Me._ctlLabel_472.AutoSize = True
        Me._ctlLabel_472.BackColor = System.Drawing.Color.White
        Me._ctlLabel_472.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_472.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_472.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_472, CType(472, Short))
        Me._ctlLabel_472.Location = New System.Drawing.Point(485, 926)
        Me._ctlLabel_472.Name = "_ctlLabel_472"
        Me._ctlLabel_472.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_472.Size = New System.Drawing.Size(60, 10)
        Me._ctlLabel_472.TabIndex = 481
        Me._ctlLabel_472.Text = "AT INCEPTION"
        Me._ctlLabel_473.AutoSize = True
        Me._ctlLabel_473.BackColor = System.Drawing.Color.White
        Me._ctlLabel_473.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_473.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_473.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_473, CType(473, Short))
        Me._ctlLabel_473.Location = New System.Drawing.Point(498, 926)
        Me._ctlLabel_473.Name = "_ctlLabel_473"
        Me._ctlLabel_473.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_473.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_473.TabIndex = 482
        Me._ctlLabel_474.AutoSize = True
        Me._ctlLabel_474.BackColor = System.Drawing.Color.White
        Me._ctlLabel_474.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_474.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_474.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_474, CType(474, Short))
        Me._ctlLabel_474.Location = New System.Drawing.Point(583, 926)
        Me._ctlLabel_474.Name = "_ctlLabel_474"
        Me._ctlLabel_474.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_474.Size = New System.Drawing.Size(76, 10)
        Me._ctlLabel_474.TabIndex = 483
        Me._ctlLabel_474.Text = "AFTER INCEPTION"
        Me._ctlLabel_475.AutoSize = True
        Me._ctlLabel_475.BackColor = System.Drawing.Color.White
        Me._ctlLabel_475.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_475.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_475.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_475, CType(475, Short))
        Me._ctlLabel_475.Location = New System.Drawing.Point(610, 926)
        Me._ctlLabel_475.Name = "_ctlLabel_475"
        Me._ctlLabel_475.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_475.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_475.TabIndex = 484
        Me._ctlLabel_476.AutoSize = True
        Me._ctlLabel_476.BackColor = System.Drawing.Color.White
        Me._ctlLabel_476.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_476.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_476.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_476, CType(476, Short))
        Me._ctlLabel_476.Location = New System.Drawing.Point(710, 926)
        Me._ctlLabel_476.Name = "_ctlLabel_476"
        Me._ctlLabel_476.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_476.Size = New System.Drawing.Size(25, 10)
        Me._ctlLabel_476.TabIndex = 485
        Me._ctlLabel_476.Text = "LIMIT"
        Me._ctlLabel_477.AutoSize = True
        Me._ctlLabel_477.BackColor = System.Drawing.Color.White
        Me._ctlLabel_477.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_477.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_477.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_477, CType(477, Short))
        Me._ctlLabel_477.Location = New System.Drawing.Point(8, 985)
        Me._ctlLabel_477.Name = "_ctlLabel_477"
        Me._ctlLabel_477.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_477.Size = New System.Drawing.Size(124, 14)
        Me._ctlLabel_477.TabIndex = 486
        Me._ctlLabel_477.Text = "ACORD 140( 2001 / 08 )"
        Me._ctlLabel_478.AutoSize = True
        Me._ctlLabel_478.BackColor = System.Drawing.Color.White
        Me._ctlLabel_478.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_478.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_478.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_478, CType(478, Short))
        Me._ctlLabel_478.Location = New System.Drawing.Point(52, 985)
        Me._ctlLabel_478.Name = "_ctlLabel_478"
        Me._ctlLabel_478.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_478.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_478.TabIndex = 487
        Me._ctlLabel_479.AutoSize = True
        Me._ctlLabel_479.BackColor = System.Drawing.Color.White
        Me._ctlLabel_479.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_479.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_479.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_479, CType(479, Short))
        Me._ctlLabel_479.Location = New System.Drawing.Point(77, 985)
        Me._ctlLabel_479.Name = "_ctlLabel_479"
        Me._ctlLabel_479.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_479.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_479.TabIndex = 488
        Me._ctlLabel_480.AutoSize = True
        Me._ctlLabel_480.BackColor = System.Drawing.Color.White
        Me._ctlLabel_480.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_480.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_480.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_480, CType(480, Short))
        Me._ctlLabel_480.Location = New System.Drawing.Point(80, 985)
        Me._ctlLabel_480.Name = "_ctlLabel_480"
        Me._ctlLabel_480.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_480.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_480.TabIndex = 489
        Me._ctlLabel_481.AutoSize = True
        Me._ctlLabel_481.BackColor = System.Drawing.Color.White
        Me._ctlLabel_481.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_481.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_481.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_481, CType(481, Short))
        Me._ctlLabel_481.Location = New System.Drawing.Point(109, 985)
        Me._ctlLabel_481.Name = "_ctlLabel_481"
        Me._ctlLabel_481.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_481.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_481.TabIndex = 490
        Me._ctlLabel_482.AutoSize = True
        Me._ctlLabel_482.BackColor = System.Drawing.Color.White
        Me._ctlLabel_482.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_482.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_482.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_482, CType(482, Short))
        Me._ctlLabel_482.Location = New System.Drawing.Point(112, 985)
        Me._ctlLabel_482.Name = "_ctlLabel_482"
        Me._ctlLabel_482.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_482.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_482.TabIndex = 491
        Me._ctlLabel_483.AutoSize = True
        Me._ctlLabel_483.BackColor = System.Drawing.Color.White
        Me._ctlLabel_483.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_483.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_483.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_483, CType(483, Short))
        Me._ctlLabel_483.Location = New System.Drawing.Point(127, 985)
        Me._ctlLabel_483.Name = "_ctlLabel_483"
        Me._ctlLabel_483.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_483.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_483.TabIndex = 492
        Me._ctlLabel_484.AutoSize = True
        Me._ctlLabel_484.BackColor = System.Drawing.Color.White
        Me._ctlLabel_484.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_484.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_484.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_484, CType(484, Short))
        Me._ctlLabel_484.Location = New System.Drawing.Point(254, 985)
        Me._ctlLabel_484.Name = "_ctlLabel_484"
        Me._ctlLabel_484.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_484.Size = New System.Drawing.Size(243, 14)
        Me._ctlLabel_484.TabIndex = 493
        Me._ctlLabel_484.Text = "ATTACH TO APPLICANT INFORMATION SECTION"
        Me._ctlLabel_485.AutoSize = True
        Me._ctlLabel_485.BackColor = System.Drawing.Color.White
        Me._ctlLabel_485.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_485.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_485.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_485, CType(485, Short))
        Me._ctlLabel_485.Location = New System.Drawing.Point(304, 985)
        Me._ctlLabel_485.Name = "_ctlLabel_485"
        Me._ctlLabel_485.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_485.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_485.TabIndex = 494
        Me._ctlLabel_486.AutoSize = True
        Me._ctlLabel_486.BackColor = System.Drawing.Color.White
        Me._ctlLabel_486.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_486.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_486.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_486, CType(486, Short))
        Me._ctlLabel_486.Location = New System.Drawing.Point(324, 985)
        Me._ctlLabel_486.Name = "_ctlLabel_486"
        Me._ctlLabel_486.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_486.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_486.TabIndex = 495
        Me._ctlLabel_487.AutoSize = True
        Me._ctlLabel_487.BackColor = System.Drawing.Color.White
        Me._ctlLabel_487.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_487.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_487.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_487, CType(487, Short))
        Me._ctlLabel_487.Location = New System.Drawing.Point(390, 985)
        Me._ctlLabel_487.Name = "_ctlLabel_487"
        Me._ctlLabel_487.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_487.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_487.TabIndex = 496
        Me._ctlLabel_488.AutoSize = True
        Me._ctlLabel_488.BackColor = System.Drawing.Color.White
        Me._ctlLabel_488.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_488.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_488.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_488, CType(488, Short))
        Me._ctlLabel_488.Location = New System.Drawing.Point(472, 985)
        Me._ctlLabel_488.Name = "_ctlLabel_488"
        Me._ctlLabel_488.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_488.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_488.TabIndex = 497
        Me._ctlLabel_489.AutoSize = True
        Me._ctlLabel_489.BackColor = System.Drawing.Color.White
        Me._ctlLabel_489.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_489.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_489.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_489, CType(489, Short))
        Me._ctlLabel_489.Location = New System.Drawing.Point(599, 985)
        Me._ctlLabel_489.Name = "_ctlLabel_489"
        Me._ctlLabel_489.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_489.Size = New System.Drawing.Size(159, 14)
        Me._ctlLabel_489.TabIndex = 498
        Me._ctlLabel_489.Text = "© ACORD CORPORATION 1985"
        Me._ctlLabel_490.AutoSize = True
        Me._ctlLabel_490.BackColor = System.Drawing.Color.White
        Me._ctlLabel_490.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_490.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_490.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_490, CType(490, Short))
        Me._ctlLabel_490.Location = New System.Drawing.Point(608, 985)
        Me._ctlLabel_490.Name = "_ctlLabel_490"
        Me._ctlLabel_490.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_490.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_490.TabIndex = 499
        Me._ctlLabel_491.AutoSize = True
        Me._ctlLabel_491.BackColor = System.Drawing.Color.White
        Me._ctlLabel_491.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_491.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_491.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_491, CType(491, Short))
        Me._ctlLabel_491.Location = New System.Drawing.Point(652, 985)
        Me._ctlLabel_491.Name = "_ctlLabel_491"
        Me._ctlLabel_491.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_491.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_491.TabIndex = 500
        Me._ctlLabel_492.AutoSize = True
        Me._ctlLabel_492.BackColor = System.Drawing.Color.White
        Me._ctlLabel_492.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_492.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_492.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_492, CType(492, Short))
        Me._ctlLabel_492.Location = New System.Drawing.Point(737, 985)
        Me._ctlLabel_492.Name = "_ctlLabel_492"
        Me._ctlLabel_492.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_492.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_492.TabIndex = 501
        Me.MainMenu1.AllowMerge = False
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveAs, Me.mnuPrint, Me.mnuP1, Me.mnuP2, Me.mnuClose})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(785, 24)
        Me.MainMenu1.TabIndex = 1102
        Me.mnuSaveAs.Name = "mnuSaveAs"
        Me.mnuSaveAs.Size = New System.Drawing.Size(58, 20)
        Me.mnuSaveAs.Text = "Save &As"
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.Size = New System.Drawing.Size(41, 20)
        Me.mnuPrint.Text = "&Print"
        Me.mnuP1.Name = "mnuP1"
        Me.mnuP1.Size = New System.Drawing.Size(52, 20)
        Me.mnuP1.Text = "Page 1"
        Me.mnuP2.Name = "mnuP2"
        Me.mnuP2.Size = New System.Drawing.Size(52, 20)
        Me.mnuP2.Text = "Page 2"
        Me.mnuClose.Name = "mnuClose"
        Me.mnuClose.Size = New System.Drawing.Size(45, 20)
        Me.mnuClose.Text = "&Close"
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me._TextBox_149)
        Me.Panel1.Controls.Add(Me._TextBox_148)
        Me.Panel1.Controls.Add(Me._TextBox_147)
        Me.Panel1.Controls.Add(Me._TextBox_146)
        Me.Panel1.Controls.Add(Me._TextBox_145)
        Me.Panel1.Controls.Add(Me._TextBox_144)
        Me.Panel1.Controls.Add(Me._TextBox_143)
        Me.Panel1.Controls.Add(Me._TextBox_142)
        Me.Panel1.Controls.Add(Me._TextBox_141)
        Me.Panel1.Controls.Add(Me._TextBox_140)
        Me.Panel1.Controls.Add(Me._TextBox_139)
        Me.Panel1.Controls.Add(Me._TextBox_138)
        Me.Panel1.Controls.Add(Me._TextBox_137)
        Me.Panel1.Controls.Add(Me._TextBox_136)
        Me.Panel1.Controls.Add(Me._TextBox_135)
        Me.Panel1.Controls.Add(Me._TextBox_134)
        Me.Panel1.Controls.Add(Me._TextBox_133)
        Me.Panel1.Controls.Add(Me._TextBox_132)
        Me.Panel1.Controls.Add(Me._TextBox_131)
        Me.Panel1.Controls.Add(Me._TextBox_130)
        Me.Panel1.Controls.Add(Me._TextBox_129)
        Me.Panel1.Controls.Add(Me._TextBox_128)
        Me.Panel1.Controls.Add(Me._TextBox_127)
        Me.Panel1.Controls.Add(Me._TextBox_126)
        Me.Panel1.Controls.Add(Me._TextBox_125)
        Me.Panel1.Controls.Add(Me._TextBox_124)
        Me.Panel1.Controls.Add(Me._TextBox_150)
        Me.Panel1.Controls.Add(Me._TextBox_123)
        Me.Panel1.Controls.Add(Me._TextBox_122)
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
        Me.Panel1.Controls.Add(Me._TextBox_1)
        Me.Panel1.Controls.Add(Me._TextBox_2)
        Me.Panel1.Controls.Add(Me._TextBox_3)
        Me.Panel1.Controls.Add(Me._TextBox_4)
        Me.Panel1.Controls.Add(Me._TextBox_5)
        Me.Panel1.Controls.Add(Me._TextBox_6)
        Me.Panel1.Controls.Add(Me._TextBox_7)
        Me.Panel1.Controls.Add(Me._TextBox_8)
        Me.Panel1.Controls.Add(Me._Check_11)
        Me.Panel1.Controls.Add(Me._TextBox_9)
        Me.Panel1.Controls.Add(Me._TextBox_10)
        Me.Panel1.Controls.Add(Me._TextBox_11)
        Me.Panel1.Controls.Add(Me._Check_12)
        Me.Panel1.Controls.Add(Me._TextBox_12)
        Me.Panel1.Controls.Add(Me._TextBox_13)
        Me.Panel1.Controls.Add(Me._TextBox_14)
        Me.Panel1.Controls.Add(Me._TextBox_15)
        Me.Panel1.Controls.Add(Me._TextBox_16)
        Me.Panel1.Controls.Add(Me._TextBox_17)
        Me.Panel1.Controls.Add(Me._TextBox_18)
        Me.Panel1.Controls.Add(Me._TextBox_19)
        Me.Panel1.Controls.Add(Me._TextBox_20)
        Me.Panel1.Controls.Add(Me._TextBox_21)
        Me.Panel1.Controls.Add(Me._TextBox_22)
        Me.Panel1.Controls.Add(Me._TextBox_23)
        Me.Panel1.Controls.Add(Me._TextBox_24)
        Me.Panel1.Controls.Add(Me._TextBox_25)
        Me.Panel1.Controls.Add(Me._TextBox_26)
        Me.Panel1.Controls.Add(Me._TextBox_27)
        Me.Panel1.Controls.Add(Me._TextBox_28)
        Me.Panel1.Controls.Add(Me._TextBox_29)
        Me.Panel1.Controls.Add(Me._TextBox_30)
        Me.Panel1.Controls.Add(Me._TextBox_31)
        Me.Panel1.Controls.Add(Me._TextBox_32)
        Me.Panel1.Controls.Add(Me._TextBox_33)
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
        Me.Panel1.Controls.Add(Me._TextBox_45)
        Me.Panel1.Controls.Add(Me._TextBox_46)
        Me.Panel1.Controls.Add(Me._TextBox_47)
        Me.Panel1.Controls.Add(Me._TextBox_48)
        Me.Panel1.Controls.Add(Me._TextBox_49)
        Me.Panel1.Controls.Add(Me._TextBox_50)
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
        Me.Panel1.Controls.Add(Me._TextBox_51)
        Me.Panel1.Controls.Add(Me._Check_24)
        Me.Panel1.Controls.Add(Me._TextBox_52)
        Me.Panel1.Controls.Add(Me._Check_25)
        Me.Panel1.Controls.Add(Me._Check_26)
        Me.Panel1.Controls.Add(Me._Check_27)
        Me.Panel1.Controls.Add(Me._TextBox_53)
        Me.Panel1.Controls.Add(Me._Check_28)
        Me.Panel1.Controls.Add(Me._Check_29)
        Me.Panel1.Controls.Add(Me._Check_30)
        Me.Panel1.Controls.Add(Me._Check_31)
        Me.Panel1.Controls.Add(Me._TextBox_54)
        Me.Panel1.Controls.Add(Me._TextBox_55)
        Me.Panel1.Controls.Add(Me._Check_32)
        Me.Panel1.Controls.Add(Me._Check_33)
        Me.Panel1.Controls.Add(Me._TextBox_56)
        Me.Panel1.Controls.Add(Me._Check_34)
        Me.Panel1.Controls.Add(Me._Check_35)
        Me.Panel1.Controls.Add(Me._Check_36)
        Me.Panel1.Controls.Add(Me._Check_37)
        Me.Panel1.Controls.Add(Me._TextBox_57)
        Me.Panel1.Controls.Add(Me._Check_38)
        Me.Panel1.Controls.Add(Me._Check_39)
        Me.Panel1.Controls.Add(Me._TextBox_58)
        Me.Panel1.Controls.Add(Me._TextBox_59)
        Me.Panel1.Controls.Add(Me._TextBox_60)
        Me.Panel1.Controls.Add(Me._TextBox_61)
        Me.Panel1.Controls.Add(Me._TextBox_62)
        Me.Panel1.Controls.Add(Me._TextBox_63)
        Me.Panel1.Controls.Add(Me._TextBox_64)
        Me.Panel1.Controls.Add(Me._TextBox_65)
        Me.Panel1.Controls.Add(Me._TextBox_66)
        Me.Panel1.Controls.Add(Me._TextBox_67)
        Me.Panel1.Controls.Add(Me._TextBox_68)
        Me.Panel1.Controls.Add(Me._TextBox_69)
        Me.Panel1.Controls.Add(Me._TextBox_70)
        Me.Panel1.Controls.Add(Me._Check_40)
        Me.Panel1.Controls.Add(Me._TextBox_71)
        Me.Panel1.Controls.Add(Me._TextBox_72)
        Me.Panel1.Controls.Add(Me._TextBox_73)
        Me.Panel1.Controls.Add(Me._TextBox_74)
        Me.Panel1.Controls.Add(Me._TextBox_75)
        Me.Panel1.Controls.Add(Me._TextBox_76)
        Me.Panel1.Controls.Add(Me._TextBox_77)
        Me.Panel1.Controls.Add(Me._TextBox_78)
        Me.Panel1.Controls.Add(Me._Check_41)
        Me.Panel1.Controls.Add(Me._TextBox_79)
        Me.Panel1.Controls.Add(Me._Check_42)
        Me.Panel1.Controls.Add(Me._TextBox_80)
        Me.Panel1.Controls.Add(Me._TextBox_81)
        Me.Panel1.Controls.Add(Me._TextBox_82)
        Me.Panel1.Controls.Add(Me._Check_43)
        Me.Panel1.Controls.Add(Me._TextBox_83)
        Me.Panel1.Controls.Add(Me._Check_44)
        Me.Panel1.Controls.Add(Me._TextBox_84)
        Me.Panel1.Controls.Add(Me._Check_45)
        Me.Panel1.Controls.Add(Me._TextBox_85)
        Me.Panel1.Controls.Add(Me._Check_46)
        Me.Panel1.Controls.Add(Me._Check_47)
        Me.Panel1.Controls.Add(Me._Check_48)
        Me.Panel1.Controls.Add(Me._TextBox_86)
        Me.Panel1.Controls.Add(Me._Check_49)
        Me.Panel1.Controls.Add(Me._Check_50)
        Me.Panel1.Controls.Add(Me._Check_51)
        Me.Panel1.Controls.Add(Me._Check_52)
        Me.Panel1.Controls.Add(Me._Check_53)
        Me.Panel1.Controls.Add(Me._TextBox_87)
        Me.Panel1.Controls.Add(Me._TextBox_88)
        Me.Panel1.Controls.Add(Me._TextBox_89)
        Me.Panel1.Controls.Add(Me._Check_54)
        Me.Panel1.Controls.Add(Me._Check_55)
        Me.Panel1.Controls.Add(Me._TextBox_90)
        Me.Panel1.Controls.Add(Me._TextBox_91)
        Me.Panel1.Controls.Add(Me._TextBox_92)
        Me.Panel1.Controls.Add(Me._TextBox_93)
        Me.Panel1.Controls.Add(Me._Check_56)
        Me.Panel1.Controls.Add(Me._Check_57)
        Me.Panel1.Controls.Add(Me._TextBox_94)
        Me.Panel1.Controls.Add(Me._TextBox_95)
        Me.Panel1.Controls.Add(Me._Check_58)
        Me.Panel1.Controls.Add(Me._TextBox_96)
        Me.Panel1.Controls.Add(Me._TextBox_97)
        Me.Panel1.Controls.Add(Me._TextBox_98)
        Me.Panel1.Controls.Add(Me._Check_59)
        Me.Panel1.Controls.Add(Me._TextBox_99)
        Me.Panel1.Controls.Add(Me._TextBox_100)
        Me.Panel1.Controls.Add(Me._Check_60)
        Me.Panel1.Controls.Add(Me._Check_61)
        Me.Panel1.Controls.Add(Me._TextBox_101)
        Me.Panel1.Controls.Add(Me._TextBox_102)
        Me.Panel1.Controls.Add(Me._Check_62)
        Me.Panel1.Controls.Add(Me._Check_63)
        Me.Panel1.Controls.Add(Me._Check_64)
        Me.Panel1.Controls.Add(Me._Check_65)
        Me.Panel1.Controls.Add(Me._TextBox_103)
        Me.Panel1.Controls.Add(Me._TextBox_104)
        Me.Panel1.Controls.Add(Me._Check_66)
        Me.Panel1.Controls.Add(Me._Check_67)
        Me.Panel1.Controls.Add(Me._TextBox_105)
        Me.Panel1.Controls.Add(Me._TextBox_106)
        Me.Panel1.Controls.Add(Me._TextBox_107)
        Me.Panel1.Controls.Add(Me._TextBox_108)
        Me.Panel1.Controls.Add(Me._TextBox_109)
        Me.Panel1.Controls.Add(Me._TextBox_110)
        Me.Panel1.Controls.Add(Me._TextBox_111)
        Me.Panel1.Controls.Add(Me._TextBox_112)
        Me.Panel1.Controls.Add(Me._TextBox_113)
        Me.Panel1.Controls.Add(Me._TextBox_114)
        Me.Panel1.Controls.Add(Me._TextBox_115)
        Me.Panel1.Controls.Add(Me._TextBox_116)
        Me.Panel1.Controls.Add(Me._TextBox_117)
        Me.Panel1.Controls.Add(Me._TextBox_118)
        Me.Panel1.Controls.Add(Me._TextBox_119)
        Me.Panel1.Controls.Add(Me._TextBox_120)
        Me.Panel1.Controls.Add(Me._TextBox_121)
        Me.Panel1.Controls.Add(Me._Check_68)
        Me.Panel1.Controls.Add(Me._Check_69)
        Me.Panel1.Controls.Add(Me._Check_70)
        Me.Panel1.Controls.Add(Me._Check_71)
        Me.Panel1.Controls.Add(Me._Check_72)
        Me.Panel1.Controls.Add(Me._Check_73)
        Me.Panel1.Controls.Add(Me._Check_74)
        Me.Panel1.Controls.Add(Me._Check_75)
        Me.Panel1.Controls.Add(Me._Label_115)
        Me.Panel1.Controls.Add(Me._Label_81)
        Me.Panel1.Controls.Add(Me._Label_21)
        Me.Panel1.Controls.Add(Me._Label_22)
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
        Me.Panel1.Controls.Add(Me._ctlLine_187)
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
    End Sub
#End Region
End Class

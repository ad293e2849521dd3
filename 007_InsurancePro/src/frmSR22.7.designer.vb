Partial Friend Class frmSR22
    Inherits frmLegacyACORDForm

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        _ctlLine_63.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_63, CType(63, Short))
        Me._ctlLine_63.Location = New System.Drawing.Point(581, 550)
        Me._ctlLine_63.Name = "_ctlLine_63"
        Me._ctlLine_63.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_63.TabIndex = 279
        _ctlLine_62.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_62, CType(62, Short))
        Me._ctlLine_62.Location = New System.Drawing.Point(581, 502)
        Me._ctlLine_62.Name = "_ctlLine_62"
        Me._ctlLine_62.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_62.TabIndex = 280
        _ctlLine_61.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_61, CType(61, Short))
        Me._ctlLine_61.Location = New System.Drawing.Point(581, 454)
        Me._ctlLine_61.Name = "_ctlLine_61"
        Me._ctlLine_61.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_61.TabIndex = 281
        _ctlLine_60.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_60, CType(60, Short))
        Me._ctlLine_60.Location = New System.Drawing.Point(5, 790)
        Me._ctlLine_60.Name = "_ctlLine_60"
        Me._ctlLine_60.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_60.TabIndex = 282
        _ctlLine_59.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_59, CType(59, Short))
        Me._ctlLine_59.Location = New System.Drawing.Point(5, 742)
        Me._ctlLine_59.Name = "_ctlLine_59"
        Me._ctlLine_59.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_59.TabIndex = 283
        _ctlLine_58.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_58, CType(58, Short))
        Me._ctlLine_58.Location = New System.Drawing.Point(5, 694)
        Me._ctlLine_58.Name = "_ctlLine_58"
        Me._ctlLine_58.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_58.TabIndex = 284
        _ctlLine_57.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_57, CType(57, Short))
        Me._ctlLine_57.Location = New System.Drawing.Point(5, 646)
        Me._ctlLine_57.Name = "_ctlLine_57"
        Me._ctlLine_57.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_57.TabIndex = 285
        _ctlLine_56.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_56, CType(56, Short))
        Me._ctlLine_56.Location = New System.Drawing.Point(5, 598)
        Me._ctlLine_56.Name = "_ctlLine_56"
        Me._ctlLine_56.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_56.TabIndex = 286
        _ctlLine_55.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_55, CType(55, Short))
        Me._ctlLine_55.Location = New System.Drawing.Point(5, 550)
        Me._ctlLine_55.Name = "_ctlLine_55"
        Me._ctlLine_55.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_55.TabIndex = 287
        _ctlLine_54.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_54, CType(54, Short))
        Me._ctlLine_54.Location = New System.Drawing.Point(5, 502)
        Me._ctlLine_54.Name = "_ctlLine_54"
        Me._ctlLine_54.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_54.TabIndex = 288
        _ctlLine_53.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_53, CType(53, Short))
        Me._ctlLine_53.Location = New System.Drawing.Point(5, 454)
        Me._ctlLine_53.Name = "_ctlLine_53"
        Me._ctlLine_53.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_53.TabIndex = 289
        _ctlLine_0.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_0, CType(0, Short))
        Me._ctlLine_0.Location = New System.Drawing.Point(5, 454)
        Me._ctlLine_0.Name = "_ctlLine_0"
        Me._ctlLine_0.Size = New System.Drawing.Size(576, 1)
        Me._ctlLine_0.TabIndex = 290
        _ctlLabel_1.AutoSize = True
        _ctlLabel_1.BackColor = System.Drawing.Color.White
        _ctlLabel_1.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_1, CType(1, Short))
        Me._ctlLabel_1.Location = New System.Drawing.Point(-19, -4)
        Me._ctlLabel_1.Name = "_ctlLabel_1"
        _ctlLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_1.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_1.TabIndex = 0
        _ctlLabel_2.AutoSize = True
        _ctlLabel_2.BackColor = System.Drawing.Color.White
        _ctlLabel_2.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_2, CType(2, Short))
        Me._ctlLabel_2.Location = New System.Drawing.Point(-19, -4)
        Me._ctlLabel_2.Name = "_ctlLabel_2"
        _ctlLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_2.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_2.TabIndex = 1
        _ctlLabel_3.AutoSize = True
        _ctlLabel_3.BackColor = System.Drawing.Color.White
        _ctlLabel_3.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_3.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_3, CType(3, Short))
        Me._ctlLabel_3.Location = New System.Drawing.Point(-19, -4)
        Me._ctlLabel_3.Name = "_ctlLabel_3"
        _ctlLabel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_3.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_3.TabIndex = 2
        _ctlLabel_4.AutoSize = True
        _ctlLabel_4.BackColor = System.Drawing.Color.White
        _ctlLabel_4.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_4.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_4, CType(4, Short))
        Me._ctlLabel_4.Location = New System.Drawing.Point(-19, -4)
        Me._ctlLabel_4.Name = "_ctlLabel_4"
        _ctlLabel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_4.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_4.TabIndex = 3
        _ctlLabel_5.AutoSize = True
        _ctlLabel_5.BackColor = System.Drawing.Color.White
        _ctlLabel_5.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_5.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_5, CType(5, Short))
        Me._ctlLabel_5.Location = New System.Drawing.Point(-19, -4)
        Me._ctlLabel_5.Name = "_ctlLabel_5"
        _ctlLabel_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_5.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_5.TabIndex = 4
        _ctlLabel_6.AutoSize = True
        _ctlLabel_6.BackColor = System.Drawing.Color.White
        _ctlLabel_6.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_6.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_6, CType(6, Short))
        Me._ctlLabel_6.Location = New System.Drawing.Point(-19, -4)
        Me._ctlLabel_6.Name = "_ctlLabel_6"
        _ctlLabel_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_6.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_6.TabIndex = 5
        _ctlLabel_7.AutoSize = True
        _ctlLabel_7.BackColor = System.Drawing.Color.White
        _ctlLabel_7.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_7.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_7, CType(7, Short))
        Me._ctlLabel_7.Location = New System.Drawing.Point(-19, -4)
        Me._ctlLabel_7.Name = "_ctlLabel_7"
        _ctlLabel_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_7.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_7.TabIndex = 6
        _ctlLabel_8.AutoSize = True
        _ctlLabel_8.BackColor = System.Drawing.Color.White
        _ctlLabel_8.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_8.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_8, CType(8, Short))
        Me._ctlLabel_8.Location = New System.Drawing.Point(-19, -4)
        Me._ctlLabel_8.Name = "_ctlLabel_8"
        _ctlLabel_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_8.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_8.TabIndex = 7
        _ctlLabel_9.AutoSize = True
        _ctlLabel_9.BackColor = System.Drawing.Color.White
        _ctlLabel_9.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_9.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_9, CType(9, Short))
        Me._ctlLabel_9.Location = New System.Drawing.Point(-19, -4)
        Me._ctlLabel_9.Name = "_ctlLabel_9"
        _ctlLabel_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_9.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_9.TabIndex = 8
        _ctlLabel_10.AutoSize = True
        _ctlLabel_10.BackColor = System.Drawing.Color.White
        _ctlLabel_10.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_10.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_10, CType(10, Short))
        Me._ctlLabel_10.Location = New System.Drawing.Point(-19, -4)
        Me._ctlLabel_10.Name = "_ctlLabel_10"
        _ctlLabel_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_10.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_10.TabIndex = 9
        _ctlLabel_11.AutoSize = True
        _ctlLabel_11.BackColor = System.Drawing.Color.White
        _ctlLabel_11.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_11.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_11, CType(11, Short))
        Me._ctlLabel_11.Location = New System.Drawing.Point(-19, -4)
        Me._ctlLabel_11.Name = "_ctlLabel_11"
        _ctlLabel_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_11.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_11.TabIndex = 10
        _ctlLabel_12.AutoSize = True
        _ctlLabel_12.BackColor = System.Drawing.Color.White
        _ctlLabel_12.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_12.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_12, CType(12, Short))
        Me._ctlLabel_12.Location = New System.Drawing.Point(-19, -4)
        Me._ctlLabel_12.Name = "_ctlLabel_12"
        _ctlLabel_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_12.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_12.TabIndex = 11
        _ctlLabel_13.AutoSize = True
        _ctlLabel_13.BackColor = System.Drawing.Color.White
        _ctlLabel_13.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_13.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_13, CType(13, Short))
        Me._ctlLabel_13.Location = New System.Drawing.Point(-19, -4)
        Me._ctlLabel_13.Name = "_ctlLabel_13"
        _ctlLabel_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_13.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_13.TabIndex = 12
        _ctlLabel_14.AutoSize = True
        _ctlLabel_14.BackColor = System.Drawing.Color.White
        _ctlLabel_14.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_14.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_14, CType(14, Short))
        Me._ctlLabel_14.Location = New System.Drawing.Point(-19, -4)
        Me._ctlLabel_14.Name = "_ctlLabel_14"
        _ctlLabel_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_14.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_14.TabIndex = 13
        _ctlLabel_15.AutoSize = True
        _ctlLabel_15.BackColor = System.Drawing.Color.White
        _ctlLabel_15.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_15.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_15, CType(15, Short))
        Me._ctlLabel_15.Location = New System.Drawing.Point(-19, -4)
        Me._ctlLabel_15.Name = "_ctlLabel_15"
        _ctlLabel_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_15.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_15.TabIndex = 14
        _ctlLabel_16.AutoSize = True
        _ctlLabel_16.BackColor = System.Drawing.Color.White
        _ctlLabel_16.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_16.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_16, CType(16, Short))
        Me._ctlLabel_16.Location = New System.Drawing.Point(-19, -4)
        Me._ctlLabel_16.Name = "_ctlLabel_16"
        _ctlLabel_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_16.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_16.TabIndex = 15
        _ctlLabel_17.AutoSize = True
        _ctlLabel_17.BackColor = System.Drawing.Color.White
        _ctlLabel_17.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_17.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_17, CType(17, Short))
        Me._ctlLabel_17.Location = New System.Drawing.Point(-19, -4)
        Me._ctlLabel_17.Name = "_ctlLabel_17"
        _ctlLabel_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_17.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_17.TabIndex = 16
        _ctlLabel_18.AutoSize = True
        _ctlLabel_18.BackColor = System.Drawing.Color.White
        _ctlLabel_18.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_18.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_18, CType(18, Short))
        Me._ctlLabel_18.Location = New System.Drawing.Point(-19, -4)
        Me._ctlLabel_18.Name = "_ctlLabel_18"
        _ctlLabel_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_18.Size = New System.Drawing.Size(0, 14)
        Me._ctlLabel_18.TabIndex = 17
        _ctlLine_1.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_1, CType(1, Short))
        Me._ctlLine_1.Location = New System.Drawing.Point(5, 28)
        Me._ctlLine_1.Name = "_ctlLine_1"
        Me._ctlLine_1.Size = New System.Drawing.Size(576, 1)
        Me._ctlLine_1.TabIndex = 291
        _ctlLine_2.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_2, CType(2, Short))
        Me._ctlLine_2.Location = New System.Drawing.Point(5, 28)
        Me._ctlLine_2.Name = "_ctlLine_2"
        Me._ctlLine_2.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_2.TabIndex = 292
        _ctlLine_3.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_3, CType(3, Short))
        Me._ctlLine_3.Location = New System.Drawing.Point(5, 76)
        Me._ctlLine_3.Name = "_ctlLine_3"
        Me._ctlLine_3.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_3.TabIndex = 293
        _ctlLine_4.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_4, CType(4, Short))
        Me._ctlLine_4.Location = New System.Drawing.Point(5, 124)
        Me._ctlLine_4.Name = "_ctlLine_4"
        Me._ctlLine_4.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_4.TabIndex = 294
        _ctlLine_5.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_5, CType(5, Short))
        Me._ctlLine_5.Location = New System.Drawing.Point(5, 172)
        Me._ctlLine_5.Name = "_ctlLine_5"
        Me._ctlLine_5.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_5.TabIndex = 295
        _ctlLine_6.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_6, CType(6, Short))
        Me._ctlLine_6.Location = New System.Drawing.Point(5, 220)
        Me._ctlLine_6.Name = "_ctlLine_6"
        Me._ctlLine_6.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_6.TabIndex = 296
        _ctlLine_7.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_7, CType(7, Short))
        Me._ctlLine_7.Location = New System.Drawing.Point(5, 268)
        Me._ctlLine_7.Name = "_ctlLine_7"
        Me._ctlLine_7.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_7.TabIndex = 297
        _ctlLine_8.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_8, CType(8, Short))
        Me._ctlLine_8.Location = New System.Drawing.Point(5, 316)
        Me._ctlLine_8.Name = "_ctlLine_8"
        Me._ctlLine_8.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_8.TabIndex = 298
        _ctlLine_9.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_9, CType(9, Short))
        Me._ctlLine_9.Location = New System.Drawing.Point(5, 364)
        Me._ctlLine_9.Name = "_ctlLine_9"
        Me._ctlLine_9.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_9.TabIndex = 299
        _ctlLine_10.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_10, CType(10, Short))
        Me._ctlLine_10.Location = New System.Drawing.Point(581, 28)
        Me._ctlLine_10.Name = "_ctlLine_10"
        Me._ctlLine_10.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_10.TabIndex = 300
        _ctlLine_11.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_11, CType(11, Short))
        Me._ctlLine_11.Location = New System.Drawing.Point(581, 76)
        Me._ctlLine_11.Name = "_ctlLine_11"
        Me._ctlLine_11.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_11.TabIndex = 301
        _ctlLine_12.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_12, CType(12, Short))
        Me._ctlLine_12.Location = New System.Drawing.Point(581, 124)
        Me._ctlLine_12.Name = "_ctlLine_12"
        Me._ctlLine_12.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_12.TabIndex = 302
        _ctlLine_13.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_13, CType(13, Short))
        Me._ctlLine_13.Location = New System.Drawing.Point(581, 172)
        Me._ctlLine_13.Name = "_ctlLine_13"
        Me._ctlLine_13.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_13.TabIndex = 303
        _ctlLine_14.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_14, CType(14, Short))
        Me._ctlLine_14.Location = New System.Drawing.Point(581, 220)
        Me._ctlLine_14.Name = "_ctlLine_14"
        Me._ctlLine_14.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_14.TabIndex = 304
        _ctlLine_15.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_15, CType(15, Short))
        Me._ctlLine_15.Location = New System.Drawing.Point(581, 268)
        Me._ctlLine_15.Name = "_ctlLine_15"
        Me._ctlLine_15.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_15.TabIndex = 305
        _ctlLine_16.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_16, CType(16, Short))
        Me._ctlLine_16.Location = New System.Drawing.Point(581, 316)
        Me._ctlLine_16.Name = "_ctlLine_16"
        Me._ctlLine_16.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_16.TabIndex = 306
        _ctlLine_17.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_17, CType(17, Short))
        Me._ctlLine_17.Location = New System.Drawing.Point(581, 364)
        Me._ctlLine_17.Name = "_ctlLine_17"
        Me._ctlLine_17.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_17.TabIndex = 307
        _ctlLine_18.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_18, CType(18, Short))
        Me._ctlLine_18.Location = New System.Drawing.Point(5, 396)
        Me._ctlLine_18.Name = "_ctlLine_18"
        Me._ctlLine_18.Size = New System.Drawing.Size(576, 1)
        Me._ctlLine_18.TabIndex = 308
        _ctlLine_19.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_19, CType(19, Short))
        Me._ctlLine_19.Location = New System.Drawing.Point(139, 76)
        Me._ctlLine_19.Name = "_ctlLine_19"
        Me._ctlLine_19.Size = New System.Drawing.Size(423, 1)
        Me._ctlLine_19.TabIndex = 309
        _ctlLine_20.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_20, CType(20, Short))
        Me._ctlLine_20.Location = New System.Drawing.Point(24, 108)
        Me._ctlLine_20.Name = "_ctlLine_20"
        Me._ctlLine_20.Size = New System.Drawing.Size(538, 1)
        Me._ctlLine_20.TabIndex = 310
        _ctlLine_21.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_21, CType(21, Short))
        Me._ctlLine_21.Location = New System.Drawing.Point(24, 108)
        Me._ctlLine_21.Name = "_ctlLine_21"
        Me._ctlLine_21.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_21.TabIndex = 311
        _ctlLine_22.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_22, CType(22, Short))
        Me._ctlLine_22.Location = New System.Drawing.Point(562, 108)
        Me._ctlLine_22.Name = "_ctlLine_22"
        Me._ctlLine_22.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_22.TabIndex = 312
        _ctlLine_23.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_23, CType(23, Short))
        Me._ctlLine_23.Location = New System.Drawing.Point(24, 140)
        Me._ctlLine_23.Name = "_ctlLine_23"
        Me._ctlLine_23.Size = New System.Drawing.Size(538, 1)
        Me._ctlLine_23.TabIndex = 313
        _ctlLine_24.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_24, CType(24, Short))
        Me._ctlLine_24.Location = New System.Drawing.Point(111, 108)
        Me._ctlLine_24.Name = "_ctlLine_24"
        Me._ctlLine_24.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_24.TabIndex = 314
        _ctlLine_25.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_25, CType(25, Short))
        Me._ctlLine_25.Location = New System.Drawing.Point(139, 108)
        Me._ctlLine_25.Name = "_ctlLine_25"
        Me._ctlLine_25.Size = New System.Drawing.Size(423, 1)
        Me._ctlLine_25.TabIndex = 315
        _ctlLine_26.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_26, CType(26, Short))
        Me._ctlLine_26.Location = New System.Drawing.Point(331, 108)
        Me._ctlLine_26.Name = "_ctlLine_26"
        Me._ctlLine_26.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_26.TabIndex = 316
        _ctlLine_27.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_27, CType(27, Short))
        Me._ctlLine_27.Location = New System.Drawing.Point(427, 108)
        Me._ctlLine_27.Name = "_ctlLine_27"
        Me._ctlLine_27.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_27.TabIndex = 317
        _ctlLine_28.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_28, CType(28, Short))
        Me._ctlLine_28.Location = New System.Drawing.Point(24, 124)
        Me._ctlLine_28.Name = "_ctlLine_28"
        Me._ctlLine_28.Size = New System.Drawing.Size(538, 1)
        Me._ctlLine_28.TabIndex = 318
        _ctlLine_29.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_29, CType(29, Short))
        Me._ctlLine_29.Location = New System.Drawing.Point(101, 154)
        Me._ctlLine_29.Name = "_ctlLine_29"
        Me._ctlLine_29.Size = New System.Drawing.Size(231, 1)
        Me._ctlLine_29.TabIndex = 319
        _ctlLine_30.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_30, CType(30, Short))
        Me._ctlLine_30.Location = New System.Drawing.Point(408, 154)
        Me._ctlLine_30.Name = "_ctlLine_30"
        Me._ctlLine_30.Size = New System.Drawing.Size(154, 1)
        Me._ctlLine_30.TabIndex = 320
        _ctlLine_31.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_31, CType(31, Short))
        Me._ctlLine_31.Location = New System.Drawing.Point(187, 170)
        Me._ctlLine_31.Name = "_ctlLine_31"
        Me._ctlLine_31.Size = New System.Drawing.Size(96, 1)
        Me._ctlLine_31.TabIndex = 321
        _ctlLine_32.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_32, CType(32, Short))
        Me._ctlLine_32.Location = New System.Drawing.Point(29, 188)
        Me._ctlLine_32.Name = "_ctlLine_32"
        Me._ctlLine_32.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_32.TabIndex = 322
        _ctlLine_33.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_33, CType(33, Short))
        Me._ctlLine_33.Location = New System.Drawing.Point(29, 188)
        Me._ctlLine_33.Name = "_ctlLine_33"
        Me._ctlLine_33.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_33.TabIndex = 323
        _ctlLine_34.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_34, CType(34, Short))
        Me._ctlLine_34.Location = New System.Drawing.Point(48, 188)
        Me._ctlLine_34.Name = "_ctlLine_34"
        Me._ctlLine_34.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_34.TabIndex = 324
        _ctlLine_35.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_35, CType(35, Short))
        Me._ctlLine_35.Location = New System.Drawing.Point(29, 204)
        Me._ctlLine_35.Name = "_ctlLine_35"
        Me._ctlLine_35.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_35.TabIndex = 325
        _ctlLine_36.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_36, CType(36, Short))
        Me._ctlLine_36.Location = New System.Drawing.Point(53, 220)
        Me._ctlLine_36.Name = "_ctlLine_36"
        Me._ctlLine_36.Size = New System.Drawing.Size(509, 1)
        Me._ctlLine_36.TabIndex = 326
        _ctlLine_37.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_37, CType(37, Short))
        Me._ctlLine_37.Location = New System.Drawing.Point(53, 220)
        Me._ctlLine_37.Name = "_ctlLine_37"
        Me._ctlLine_37.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_37.TabIndex = 327
        _ctlLine_38.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_38, CType(38, Short))
        Me._ctlLine_38.Location = New System.Drawing.Point(562, 220)
        Me._ctlLine_38.Name = "_ctlLine_38"
        Me._ctlLine_38.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_38.TabIndex = 328
        _ctlLine_39.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_39, CType(39, Short))
        Me._ctlLine_39.Location = New System.Drawing.Point(53, 268)
        Me._ctlLine_39.Name = "_ctlLine_39"
        Me._ctlLine_39.Size = New System.Drawing.Size(509, 1)
        Me._ctlLine_39.TabIndex = 329
        _ctlLine_40.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_40, CType(40, Short))
        Me._ctlLine_40.Location = New System.Drawing.Point(130, 220)
        Me._ctlLine_40.Name = "_ctlLine_40"
        Me._ctlLine_40.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_40.TabIndex = 330
        _ctlLine_41.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_41, CType(41, Short))
        Me._ctlLine_41.Location = New System.Drawing.Point(351, 220)
        Me._ctlLine_41.Name = "_ctlLine_41"
        Me._ctlLine_41.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_41.TabIndex = 331
        _ctlLine_42.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_42, CType(42, Short))
        Me._ctlLine_42.Location = New System.Drawing.Point(562, 220)
        Me._ctlLine_42.Name = "_ctlLine_42"
        Me._ctlLine_42.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_42.TabIndex = 332
        _ctlLine_43.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_43, CType(43, Short))
        Me._ctlLine_43.Location = New System.Drawing.Point(53, 236)
        Me._ctlLine_43.Name = "_ctlLine_43"
        Me._ctlLine_43.Size = New System.Drawing.Size(509, 1)
        Me._ctlLine_43.TabIndex = 333
        _ctlLine_44.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_44, CType(44, Short))
        Me._ctlLine_44.Location = New System.Drawing.Point(53, 252)
        Me._ctlLine_44.Name = "_ctlLine_44"
        Me._ctlLine_44.Size = New System.Drawing.Size(509, 1)
        Me._ctlLine_44.TabIndex = 334
        _ctlLine_45.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_45, CType(45, Short))
        Me._ctlLine_45.Location = New System.Drawing.Point(29, 268)
        Me._ctlLine_45.Name = "_ctlLine_45"
        Me._ctlLine_45.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_45.TabIndex = 335
        _ctlLine_46.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_46, CType(46, Short))
        Me._ctlLine_46.Location = New System.Drawing.Point(29, 268)
        Me._ctlLine_46.Name = "_ctlLine_46"
        Me._ctlLine_46.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_46.TabIndex = 336
        _ctlLine_47.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_47, CType(47, Short))
        Me._ctlLine_47.Location = New System.Drawing.Point(48, 268)
        Me._ctlLine_47.Name = "_ctlLine_47"
        Me._ctlLine_47.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_47.TabIndex = 337
        _ctlLine_48.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_48, CType(48, Short))
        Me._ctlLine_48.Location = New System.Drawing.Point(29, 284)
        Me._ctlLine_48.Name = "_ctlLine_48"
        Me._ctlLine_48.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_48.TabIndex = 338
        _ctlLine_49.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_49, CType(49, Short))
        Me._ctlLine_49.Location = New System.Drawing.Point(24, 300)
        Me._ctlLine_49.Name = "_ctlLine_49"
        Me._ctlLine_49.Size = New System.Drawing.Size(192, 1)
        Me._ctlLine_49.TabIndex = 339
        _ctlLine_50.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_50, CType(50, Short))
        Me._ctlLine_50.Location = New System.Drawing.Point(264, 362)
        Me._ctlLine_50.Name = "_ctlLine_50"
        Me._ctlLine_50.Size = New System.Drawing.Size(298, 1)
        Me._ctlLine_50.TabIndex = 340
        _ctlLine_51.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_51, CType(51, Short))
        Me._ctlLine_51.Location = New System.Drawing.Point(53, 378)
        Me._ctlLine_51.Name = "_ctlLine_51"
        Me._ctlLine_51.Size = New System.Drawing.Size(135, 1)
        Me._ctlLine_51.TabIndex = 341
        _ctlLine_52.BackColor = System.Drawing.SystemColors.WindowText
        ctlLine.SetIndex(_ctlLine_52, CType(52, Short))
        Me._ctlLine_52.Location = New System.Drawing.Point(216, 378)
        Me._ctlLine_52.Name = "_ctlLine_52"
        Me._ctlLine_52.Size = New System.Drawing.Size(346, 1)
        Me._ctlLine_52.TabIndex = 342
        _ctlLabel_19.AutoSize = True
        _ctlLabel_19.BackColor = System.Drawing.Color.White
        _ctlLabel_19.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_19.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_19.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_19, CType(19, Short))
        Me._ctlLabel_19.Location = New System.Drawing.Point(24, 30)
        Me._ctlLabel_19.Name = "_ctlLabel_19"
        _ctlLabel_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_19.Size = New System.Drawing.Size(42, 13)
        Me._ctlLabel_19.TabIndex = 18
        Me._ctlLabel_19.Text = "SR - 22"
        _ctlLabel_20.AutoSize = True
        _ctlLabel_20.BackColor = System.Drawing.Color.White
        _ctlLabel_20.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_20.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_20.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_20, CType(20, Short))
        Me._ctlLabel_20.Location = New System.Drawing.Point(36, 30)
        Me._ctlLabel_20.Name = "_ctlLabel_20"
        _ctlLabel_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_20.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_20.TabIndex = 19
        _ctlLabel_21.AutoSize = True
        _ctlLabel_21.BackColor = System.Drawing.Color.White
        _ctlLabel_21.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_21.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_21.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_21, CType(21, Short))
        Me._ctlLabel_21.Location = New System.Drawing.Point(40, 30)
        Me._ctlLabel_21.Name = "_ctlLabel_21"
        _ctlLabel_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_21.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_21.TabIndex = 20
        _ctlLabel_22.AutoSize = True
        _ctlLabel_22.BackColor = System.Drawing.Color.White
        _ctlLabel_22.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_22.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_22.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_22, CType(22, Short))
        Me._ctlLabel_22.Location = New System.Drawing.Point(174, 33)
        Me._ctlLabel_22.Name = "_ctlLabel_22"
        _ctlLabel_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_22.Size = New System.Drawing.Size(215, 18)
        Me._ctlLabel_22.TabIndex = 21
        Me._ctlLabel_22.Text = "FINANCIAL RESPONSIBILITY"
        _ctlLabel_23.AutoSize = True
        _ctlLabel_23.BackColor = System.Drawing.Color.White
        _ctlLabel_23.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_23.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_23.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_23, CType(23, Short))
        Me._ctlLabel_23.Location = New System.Drawing.Point(256, 33)
        Me._ctlLabel_23.Name = "_ctlLabel_23"
        _ctlLabel_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_23.Size = New System.Drawing.Size(0, 18)
        Me._ctlLabel_23.TabIndex = 22
        _ctlLabel_24.AutoSize = True
        _ctlLabel_24.BackColor = System.Drawing.Color.White
        _ctlLabel_24.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_24.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_24.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_24, CType(24, Short))
        Me._ctlLabel_24.Location = New System.Drawing.Point(391, 34)
        Me._ctlLabel_24.Name = "_ctlLabel_24"
        _ctlLabel_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_24.Size = New System.Drawing.Size(53, 18)
        Me._ctlLabel_24.TabIndex = 23
        Me._ctlLabel_24.Text = "FORM"
        _ctlLabel_25.AutoSize = True
        _ctlLabel_25.BackColor = System.Drawing.Color.White
        _ctlLabel_25.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_25.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_25, CType(25, Short))
        Me._ctlLabel_25.Location = New System.Drawing.Point(29, 62)
        Me._ctlLabel_25.Name = "_ctlLabel_25"
        _ctlLabel_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_25.Size = New System.Drawing.Size(86, 15)
        Me._ctlLabel_25.TabIndex = 24
        Me._ctlLabel_25.Text = "Name Insured"
        _ctlLabel_27.AutoSize = True
        _ctlLabel_27.BackColor = System.Drawing.Color.White
        _ctlLabel_27.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_27.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_27.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_27, CType(27, Short))
        Me._ctlLabel_27.Location = New System.Drawing.Point(178, 75)
        Me._ctlLabel_27.Name = "_ctlLabel_27"
        _ctlLabel_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_27.Size = New System.Drawing.Size(26, 13)
        Me._ctlLabel_27.TabIndex = 25
        Me._ctlLabel_27.Text = "Last"
        _ctlLabel_28.AutoSize = True
        _ctlLabel_28.BackColor = System.Drawing.Color.White
        _ctlLabel_28.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_28.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_28.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_28, CType(28, Short))
        Me._ctlLabel_28.Location = New System.Drawing.Point(351, 75)
        Me._ctlLabel_28.Name = "_ctlLabel_28"
        _ctlLabel_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_28.Size = New System.Drawing.Size(26, 13)
        Me._ctlLabel_28.TabIndex = 26
        Me._ctlLabel_28.Text = "First"
        _ctlLabel_29.AutoSize = True
        _ctlLabel_29.BackColor = System.Drawing.Color.White
        _ctlLabel_29.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_29.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_29.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_29, CType(29, Short))
        Me._ctlLabel_29.Location = New System.Drawing.Point(495, 75)
        Me._ctlLabel_29.Name = "_ctlLabel_29"
        _ctlLabel_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_29.Size = New System.Drawing.Size(40, 13)
        Me._ctlLabel_29.TabIndex = 27
        Me._ctlLabel_29.Text = "Middle"
        _ctlLabel_30.AutoSize = True
        _ctlLabel_30.BackColor = System.Drawing.Color.White
        _ctlLabel_30.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_30.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_30, CType(30, Short))
        Me._ctlLabel_30.Location = New System.Drawing.Point(82, 91)
        Me._ctlLabel_30.Name = "_ctlLabel_30"
        _ctlLabel_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_30.Size = New System.Drawing.Size(53, 15)
        Me._ctlLabel_30.TabIndex = 28
        Me._ctlLabel_30.Text = "Address"
        _ctlLabel_31.AutoSize = True
        _ctlLabel_31.BackColor = System.Drawing.Color.White
        _ctlLabel_31.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_31.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_31.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_31, CType(31, Short))
        Me._ctlLabel_31.Location = New System.Drawing.Point(37, 110)
        Me._ctlLabel_31.Name = "_ctlLabel_31"
        _ctlLabel_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_31.Size = New System.Drawing.Size(70, 13)
        Me._ctlLabel_31.TabIndex = 29
        Me._ctlLabel_31.Text = "Case Number"
        _ctlLabel_32.AutoSize = True
        _ctlLabel_32.BackColor = System.Drawing.Color.White
        _ctlLabel_32.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_32.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_32.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_32, CType(32, Short))
        Me._ctlLabel_32.Location = New System.Drawing.Point(62, 110)
        Me._ctlLabel_32.Name = "_ctlLabel_32"
        _ctlLabel_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_32.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_32.TabIndex = 30
        _ctlLabel_33.AutoSize = True
        _ctlLabel_33.BackColor = System.Drawing.Color.White
        _ctlLabel_33.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_33.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_33.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_33, CType(33, Short))
        Me._ctlLabel_33.Location = New System.Drawing.Point(166, 110)
        Me._ctlLabel_33.Name = "_ctlLabel_33"
        _ctlLabel_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_33.Size = New System.Drawing.Size(125, 13)
        Me._ctlLabel_33.TabIndex = 31
        Me._ctlLabel_33.Text = "Driver ' s License Number"
        _ctlLabel_34.AutoSize = True
        _ctlLabel_34.BackColor = System.Drawing.Color.White
        _ctlLabel_34.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_34.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_34.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_34, CType(34, Short))
        Me._ctlLabel_34.Location = New System.Drawing.Point(193, 110)
        Me._ctlLabel_34.Name = "_ctlLabel_34"
        _ctlLabel_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_34.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_34.TabIndex = 32
        _ctlLabel_35.AutoSize = True
        _ctlLabel_35.BackColor = System.Drawing.Color.White
        _ctlLabel_35.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_35.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_35.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_35, CType(35, Short))
        Me._ctlLabel_35.Location = New System.Drawing.Point(196, 110)
        Me._ctlLabel_35.Name = "_ctlLabel_35"
        _ctlLabel_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_35.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_35.TabIndex = 33
        _ctlLabel_36.AutoSize = True
        _ctlLabel_36.BackColor = System.Drawing.Color.White
        _ctlLabel_36.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_36.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_36.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_36, CType(36, Short))
        Me._ctlLabel_36.Location = New System.Drawing.Point(204, 110)
        Me._ctlLabel_36.Name = "_ctlLabel_36"
        _ctlLabel_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_36.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_36.TabIndex = 34
        _ctlLabel_37.AutoSize = True
        _ctlLabel_37.BackColor = System.Drawing.Color.White
        _ctlLabel_37.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_37.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_37.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_37, CType(37, Short))
        Me._ctlLabel_37.Location = New System.Drawing.Point(241, 110)
        Me._ctlLabel_37.Name = "_ctlLabel_37"
        _ctlLabel_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_37.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_37.TabIndex = 35
        _ctlLabel_38.AutoSize = True
        _ctlLabel_38.BackColor = System.Drawing.Color.White
        _ctlLabel_38.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_38.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_38.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_38, CType(38, Short))
        Me._ctlLabel_38.Location = New System.Drawing.Point(357, 110)
        Me._ctlLabel_38.Name = "_ctlLabel_38"
        _ctlLabel_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_38.Size = New System.Drawing.Size(54, 13)
        Me._ctlLabel_38.TabIndex = 36
        Me._ctlLabel_38.Text = "Birth Date"
        _ctlLabel_39.AutoSize = True
        _ctlLabel_39.BackColor = System.Drawing.Color.White
        _ctlLabel_39.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_39.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_39.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_39, CType(39, Short))
        Me._ctlLabel_39.Location = New System.Drawing.Point(381, 110)
        Me._ctlLabel_39.Name = "_ctlLabel_39"
        _ctlLabel_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_39.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_39.TabIndex = 37
        _ctlLabel_40.AutoSize = True
        _ctlLabel_40.BackColor = System.Drawing.Color.White
        _ctlLabel_40.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_40.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_40.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_40, CType(40, Short))
        Me._ctlLabel_40.Location = New System.Drawing.Point(443, 110)
        Me._ctlLabel_40.Name = "_ctlLabel_40"
        _ctlLabel_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_40.Size = New System.Drawing.Size(118, 13)
        Me._ctlLabel_40.TabIndex = 38
        Me._ctlLabel_40.Text = "Social Security Number"
        _ctlLabel_41.AutoSize = True
        _ctlLabel_41.BackColor = System.Drawing.Color.White
        _ctlLabel_41.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_41.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_41.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_41, CType(41, Short))
        Me._ctlLabel_41.Location = New System.Drawing.Point(472, 110)
        Me._ctlLabel_41.Name = "_ctlLabel_41"
        _ctlLabel_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_41.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_41.TabIndex = 39
        _ctlLabel_42.AutoSize = True
        _ctlLabel_42.BackColor = System.Drawing.Color.White
        _ctlLabel_42.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_42.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_42.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_42, CType(42, Short))
        Me._ctlLabel_42.Location = New System.Drawing.Point(512, 110)
        Me._ctlLabel_42.Name = "_ctlLabel_42"
        _ctlLabel_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_42.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_42.TabIndex = 40
        _ctlLabel_43.AutoSize = True
        _ctlLabel_43.BackColor = System.Drawing.Color.White
        _ctlLabel_43.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_43.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_43.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_43, CType(43, Short))
        Me._ctlLabel_43.Location = New System.Drawing.Point(24, 142)
        Me._ctlLabel_43.Name = "_ctlLabel_43"
        _ctlLabel_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_43.Size = New System.Drawing.Size(82, 13)
        Me._ctlLabel_43.TabIndex = 41
        Me._ctlLabel_43.Text = "Current Policy #"
        _ctlLabel_44.AutoSize = True
        _ctlLabel_44.BackColor = System.Drawing.Color.White
        _ctlLabel_44.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_44.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_44.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_44, CType(44, Short))
        Me._ctlLabel_44.Location = New System.Drawing.Point(61, 142)
        Me._ctlLabel_44.Name = "_ctlLabel_44"
        _ctlLabel_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_44.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_44.TabIndex = 42
        _ctlLabel_45.AutoSize = True
        _ctlLabel_45.BackColor = System.Drawing.Color.White
        _ctlLabel_45.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_45.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_45.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_45, CType(45, Short))
        Me._ctlLabel_45.Location = New System.Drawing.Point(90, 142)
        Me._ctlLabel_45.Name = "_ctlLabel_45"
        _ctlLabel_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_45.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_45.TabIndex = 43
        _ctlLabel_46.AutoSize = True
        _ctlLabel_46.BackColor = System.Drawing.Color.White
        _ctlLabel_46.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_46.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_46.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_46, CType(46, Short))
        Me._ctlLabel_46.Location = New System.Drawing.Point(341, 142)
        Me._ctlLabel_46.Name = "_ctlLabel_46"
        _ctlLabel_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_46.Size = New System.Drawing.Size(72, 13)
        Me._ctlLabel_46.TabIndex = 44
        Me._ctlLabel_46.Text = "Effective from"
        _ctlLabel_47.AutoSize = True
        _ctlLabel_47.BackColor = System.Drawing.Color.White
        _ctlLabel_47.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_47.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_47.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_47, CType(47, Short))
        Me._ctlLabel_47.Location = New System.Drawing.Point(383, 142)
        Me._ctlLabel_47.Name = "_ctlLabel_47"
        _ctlLabel_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_47.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_47.TabIndex = 45
        _ctlLabel_48.AutoSize = True
        _ctlLabel_48.BackColor = System.Drawing.Color.White
        _ctlLabel_48.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_48.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_48.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_48, CType(48, Short))
        Me._ctlLabel_48.Location = New System.Drawing.Point(24, 158)
        Me._ctlLabel_48.Name = "_ctlLabel_48"
        _ctlLabel_48.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub
#End Region
End Class

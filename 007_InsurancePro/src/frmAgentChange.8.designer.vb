Partial Class frmAgentChange
    Inherits InsurancePro.frmLegacyACORDForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me._ctlLabel_12.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_12, CType(12, Short))
        Me._ctlLabel_12.Location = New System.Drawing.Point(-24, -26)
        Me._ctlLabel_12.Name = "_ctlLabel_12"
        Me._ctlLabel_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_12.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_12.TabIndex = 11
        '
        '_ctlLine_1
        '
        Me._ctlLine_1.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_1, CType(1, Short))
        Me._ctlLine_1.Location = New System.Drawing.Point(656, 9)
        Me._ctlLine_1.Name = "_ctlLine_1"
        Me._ctlLine_1.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_1.TabIndex = 247
        '
        '_ctlLine_2
        '
        Me._ctlLine_2.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_2, CType(2, Short))
        Me._ctlLine_2.Location = New System.Drawing.Point(3, 9)
        Me._ctlLine_2.Name = "_ctlLine_2"
        Me._ctlLine_2.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_2.TabIndex = 248
        Me._ctlLine_2.Visible = False
        '
        '_ctlLine_3
        '
        Me._ctlLine_3.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_3, CType(3, Short))
        Me._ctlLine_3.Location = New System.Drawing.Point(771, 9)
        Me._ctlLine_3.Name = "_ctlLine_3"
        Me._ctlLine_3.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_3.TabIndex = 249
        '
        '_ctlLine_5
        '
        Me._ctlLine_5.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_5, CType(5, Short))
        Me._ctlLine_5.Location = New System.Drawing.Point(656, 9)
        Me._ctlLine_5.Name = "_ctlLine_5"
        Me._ctlLine_5.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_5.TabIndex = 250
        '
        '_ctlLine_6
        '
        Me._ctlLine_6.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_6, CType(6, Short))
        Me._ctlLine_6.Location = New System.Drawing.Point(656, 9)
        Me._ctlLine_6.Name = "_ctlLine_6"
        Me._ctlLine_6.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_6.TabIndex = 251
        '
        '_ctlLine_8
        '
        Me._ctlLine_8.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_8, CType(8, Short))
        Me._ctlLine_8.Location = New System.Drawing.Point(656, 41)
        Me._ctlLine_8.Name = "_ctlLine_8"
        Me._ctlLine_8.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_8.TabIndex = 252
        '
        '_ctlLine_9
        '
        Me._ctlLine_9.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_9, CType(9, Short))
        Me._ctlLine_9.Location = New System.Drawing.Point(19, 33)
        Me._ctlLine_9.Name = "_ctlLine_9"
        Me._ctlLine_9.Size = New System.Drawing.Size(73, 1)
        Me._ctlLine_9.TabIndex = 253
        Me._ctlLine_9.Visible = False
        '
        '_ctlLine_10
        '
        Me._ctlLine_10.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_10, CType(10, Short))
        Me._ctlLine_10.Location = New System.Drawing.Point(3, 41)
        Me._ctlLine_10.Name = "_ctlLine_10"
        Me._ctlLine_10.Size = New System.Drawing.Size(303, 1)
        Me._ctlLine_10.TabIndex = 254
        '
        '_ctlLine_11
        '
        Me._ctlLine_11.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_11, CType(11, Short))
        Me._ctlLine_11.Location = New System.Drawing.Point(3, 41)
        Me._ctlLine_11.Name = "_ctlLine_11"
        Me._ctlLine_11.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_11.TabIndex = 255
        '
        '_ctlLine_12
        '
        Me._ctlLine_12.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_12, CType(12, Short))
        Me._ctlLine_12.Location = New System.Drawing.Point(3, 89)
        Me._ctlLine_12.Name = "_ctlLine_12"
        Me._ctlLine_12.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_12.TabIndex = 256
        '
        '_ctlLine_13
        '
        Me._ctlLine_13.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_13, CType(13, Short))
        Me._ctlLine_13.Location = New System.Drawing.Point(3, 137)
        Me._ctlLine_13.Name = "_ctlLine_13"
        Me._ctlLine_13.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_13.TabIndex = 257
        '
        '_ctlLine_14
        '
        Me._ctlLine_14.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_14, CType(14, Short))
        Me._ctlLine_14.Location = New System.Drawing.Point(305, 41)
        Me._ctlLine_14.Name = "_ctlLine_14"
        Me._ctlLine_14.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_14.TabIndex = 258
        '
        '_ctlLine_15
        '
        Me._ctlLine_15.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_15, CType(15, Short))
        Me._ctlLine_15.Location = New System.Drawing.Point(305, 89)
        Me._ctlLine_15.Name = "_ctlLine_15"
        Me._ctlLine_15.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_15.TabIndex = 259
        '
        '_ctlLine_16
        '
        Me._ctlLine_16.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_16, CType(16, Short))
        Me._ctlLine_16.Location = New System.Drawing.Point(305, 137)
        Me._ctlLine_16.Name = "_ctlLine_16"
        Me._ctlLine_16.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_16.TabIndex = 260
        '
        '_ctlLine_17
        '
        Me._ctlLine_17.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_17, CType(17, Short))
        Me._ctlLine_17.Location = New System.Drawing.Point(3, 153)
        Me._ctlLine_17.Name = "_ctlLine_17"
        Me._ctlLine_17.Size = New System.Drawing.Size(303, 1)
        Me._ctlLine_17.TabIndex = 261
        '
        '_ctlLine_18
        '
        Me._ctlLine_18.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_18, CType(18, Short))
        Me._ctlLine_18.Location = New System.Drawing.Point(305, 41)
        Me._ctlLine_18.Name = "_ctlLine_18"
        Me._ctlLine_18.Size = New System.Drawing.Size(466, 1)
        Me._ctlLine_18.TabIndex = 262
        '
        '_ctlLine_19
        '
        Me._ctlLine_19.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_19, CType(19, Short))
        Me._ctlLine_19.Location = New System.Drawing.Point(305, 41)
        Me._ctlLine_19.Name = "_ctlLine_19"
        Me._ctlLine_19.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_19.TabIndex = 263
        '
        '_ctlLine_20
        '
        Me._ctlLine_20.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_20, CType(20, Short))
        Me._ctlLine_20.Location = New System.Drawing.Point(305, 89)
        Me._ctlLine_20.Name = "_ctlLine_20"
        Me._ctlLine_20.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_20.TabIndex = 264
        '
        '_ctlLine_21
        '
        Me._ctlLine_21.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_21, CType(21, Short))
        Me._ctlLine_21.Location = New System.Drawing.Point(305, 137)
        Me._ctlLine_21.Name = "_ctlLine_21"
        Me._ctlLine_21.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_21.TabIndex = 265
        '
        '_ctlLine_22
        '
        Me._ctlLine_22.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_22, CType(22, Short))
        Me._ctlLine_22.Location = New System.Drawing.Point(771, 41)
        Me._ctlLine_22.Name = "_ctlLine_22"
        Me._ctlLine_22.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_22.TabIndex = 266
        '
        '_ctlLine_23
        '
        Me._ctlLine_23.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_23, CType(23, Short))
        Me._ctlLine_23.Location = New System.Drawing.Point(771, 89)
        Me._ctlLine_23.Name = "_ctlLine_23"
        Me._ctlLine_23.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_23.TabIndex = 267
        '
        '_ctlLine_24
        '
        Me._ctlLine_24.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_24, CType(24, Short))
        Me._ctlLine_24.Location = New System.Drawing.Point(771, 137)
        Me._ctlLine_24.Name = "_ctlLine_24"
        Me._ctlLine_24.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_24.TabIndex = 268
        '
        '_ctlLine_25
        '
        Me._ctlLine_25.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_25, CType(25, Short))
        Me._ctlLine_25.Location = New System.Drawing.Point(305, 153)
        Me._ctlLine_25.Name = "_ctlLine_25"
        Me._ctlLine_25.Size = New System.Drawing.Size(466, 1)
        Me._ctlLine_25.TabIndex = 269
        '
        '_ctlLine_27
        '
        Me._ctlLine_27.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_27, CType(27, Short))
        Me._ctlLine_27.Location = New System.Drawing.Point(3, 121)
        Me._ctlLine_27.Name = "_ctlLine_27"
        Me._ctlLine_27.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_27.TabIndex = 270
        '
        '_ctlLine_28
        '
        Me._ctlLine_28.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_28, CType(28, Short))
        Me._ctlLine_28.Location = New System.Drawing.Point(152, 121)
        Me._ctlLine_28.Name = "_ctlLine_28"
        Me._ctlLine_28.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_28.TabIndex = 271
        '
        '_ctlLine_29
        '
        Me._ctlLine_29.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_29, CType(29, Short))
        Me._ctlLine_29.Location = New System.Drawing.Point(3, 137)
        Me._ctlLine_29.Name = "_ctlLine_29"
        Me._ctlLine_29.Size = New System.Drawing.Size(149, 1)
        Me._ctlLine_29.TabIndex = 272
        '
        '_ctlLine_30
        '
        Me._ctlLine_30.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_30, CType(30, Short))
        Me._ctlLine_30.Location = New System.Drawing.Point(3, 137)
        Me._ctlLine_30.Name = "_ctlLine_30"
        Me._ctlLine_30.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_30.TabIndex = 273
        '
        '_ctlLine_31
        '
        Me._ctlLine_31.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_31, CType(31, Short))
        Me._ctlLine_31.Location = New System.Drawing.Point(152, 137)
        Me._ctlLine_31.Name = "_ctlLine_31"
        Me._ctlLine_31.Size = New System.Drawing.Size(154, 1)
        Me._ctlLine_31.TabIndex = 274
        '
        '_ctlLine_32
        '
        Me._ctlLine_32.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_32, CType(32, Short))
        Me._ctlLine_32.Location = New System.Drawing.Point(3, 153)
        Me._ctlLine_32.Name = "_ctlLine_32"
        Me._ctlLine_32.Size = New System.Drawing.Size(303, 1)
        Me._ctlLine_32.TabIndex = 275
        '
        '_ctlLine_33
        '
        Me._ctlLine_33.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_33, CType(33, Short))
        Me._ctlLine_33.Location = New System.Drawing.Point(3, 153)
        Me._ctlLine_33.Name = "_ctlLine_33"
        Me._ctlLine_33.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_33.TabIndex = 276
        '
        '_ctlLine_34
        '
        Me._ctlLine_34.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_34, CType(34, Short))
        Me._ctlLine_34.Location = New System.Drawing.Point(3, 153)
        Me._ctlLine_34.Name = "_ctlLine_34"
        Me._ctlLine_34.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_34.TabIndex = 277
        '
        '_ctlLine_35
        '
        Me._ctlLine_35.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_35, CType(35, Short))
        Me._ctlLine_35.Location = New System.Drawing.Point(3, 201)
        Me._ctlLine_35.Name = "_ctlLine_35"
        Me._ctlLine_35.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_35.TabIndex = 278
        '
        '_ctlLine_36
        '
        Me._ctlLine_36.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_36, CType(36, Short))
        Me._ctlLine_36.Location = New System.Drawing.Point(3, 249)
        Me._ctlLine_36.Name = "_ctlLine_36"
        Me._ctlLine_36.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_36.TabIndex = 279
        '
        '_ctlLine_37
        '
        Me._ctlLine_37.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_37, CType(37, Short))
        Me._ctlLine_37.Location = New System.Drawing.Point(3, 297)
        Me._ctlLine_37.Name = "_ctlLine_37"
        Me._ctlLine_37.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_37.TabIndex = 280
        '
        '_ctlLine_38
        '
        Me._ctlLine_38.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_38, CType(38, Short))
        Me._ctlLine_38.Location = New System.Drawing.Point(3, 345)
        Me._ctlLine_38.Name = "_ctlLine_38"
        Me._ctlLine_38.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_38.TabIndex = 281
        '
        '_ctlLine_39
        '
        Me._ctlLine_39.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_39, CType(39, Short))
        Me._ctlLine_39.Location = New System.Drawing.Point(3, 393)
        Me._ctlLine_39.Name = "_ctlLine_39"
        Me._ctlLine_39.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_39.TabIndex = 282
        '
        '_ctlLine_40
        '
        Me._ctlLine_40.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_40, CType(40, Short))
        Me._ctlLine_40.Location = New System.Drawing.Point(3, 441)
        Me._ctlLine_40.Name = "_ctlLine_40"
        Me._ctlLine_40.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_40.TabIndex = 283
        '
        '_ctlLine_41
        '
        Me._ctlLine_41.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_41, CType(41, Short))
        Me._ctlLine_41.Location = New System.Drawing.Point(3, 489)
        Me._ctlLine_41.Name = "_ctlLine_41"
        Me._ctlLine_41.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_41.TabIndex = 284
        '
        '_ctlLine_42
        '
        Me._ctlLine_42.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_42, CType(42, Short))
        Me._ctlLine_42.Location = New System.Drawing.Point(3, 537)
        Me._ctlLine_42.Name = "_ctlLine_42"
        Me._ctlLine_42.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_42.TabIndex = 285
        '
        '_ctlLine_43
        '
        Me._ctlLine_43.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_43, CType(43, Short))
        Me._ctlLine_43.Location = New System.Drawing.Point(3, 585)
        Me._ctlLine_43.Name = "_ctlLine_43"
        Me._ctlLine_43.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_43.TabIndex = 286
        '
        '_ctlLine_44
        '
        Me._ctlLine_44.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_44, CType(44, Short))
        Me._ctlLine_44.Location = New System.Drawing.Point(3, 633)
        Me._ctlLine_44.Name = "_ctlLine_44"
        Me._ctlLine_44.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_44.TabIndex = 287
        '
        '_ctlLine_45
        '
        Me._ctlLine_45.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_45, CType(45, Short))
        Me._ctlLine_45.Location = New System.Drawing.Point(3, 681)
        Me._ctlLine_45.Name = "_ctlLine_45"
        Me._ctlLine_45.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_45.TabIndex = 288
        '
        '_ctlLine_46
        '
        Me._ctlLine_46.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_46, CType(46, Short))
        Me._ctlLine_46.Location = New System.Drawing.Point(3, 729)
        Me._ctlLine_46.Name = "_ctlLine_46"
        Me._ctlLine_46.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_46.TabIndex = 289
        '
        '_ctlLine_47
        '
        Me._ctlLine_47.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_47, CType(47, Short))
        Me._ctlLine_47.Location = New System.Drawing.Point(3, 777)
        Me._ctlLine_47.Name = "_ctlLine_47"
        Me._ctlLine_47.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_47.TabIndex = 290
        '
        '_ctlLine_48
        '
        Me._ctlLine_48.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_48, CType(48, Short))
        Me._ctlLine_48.Location = New System.Drawing.Point(3, 825)
        Me._ctlLine_48.Name = "_ctlLine_48"
        Me._ctlLine_48.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_48.TabIndex = 291
        '
        '_ctlLine_49
        '
        Me._ctlLine_49.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_49, CType(49, Short))
        Me._ctlLine_49.Location = New System.Drawing.Point(3, 873)
        Me._ctlLine_49.Name = "_ctlLine_49"
        Me._ctlLine_49.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_49.TabIndex = 292
        '
        '_ctlLine_50
        '
        Me._ctlLine_50.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_50, CType(50, Short))
        Me._ctlLine_50.Location = New System.Drawing.Point(3, 921)
        Me._ctlLine_50.Name = "_ctlLine_50"
        Me._ctlLine_50.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_50.TabIndex = 293
        '
        '_ctlLine_51
        '
        Me._ctlLine_51.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_51, CType(51, Short))
        Me._ctlLine_51.Location = New System.Drawing.Point(3, 969)
        Me._ctlLine_51.Name = "_ctlLine_51"
        Me._ctlLine_51.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_51.TabIndex = 294
        '
        '_ctlLine_52
        '
        Me._ctlLine_52.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_52, CType(52, Short))
        Me._ctlLine_52.Location = New System.Drawing.Point(771, 153)
        Me._ctlLine_52.Name = "_ctlLine_52"
        Me._ctlLine_52.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_52.TabIndex = 295
        '
        '_ctlLine_53
        '
        Me._ctlLine_53.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_53, CType(53, Short))
        Me._ctlLine_53.Location = New System.Drawing.Point(771, 201)
        Me._ctlLine_53.Name = "_ctlLine_53"
        Me._ctlLine_53.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_53.TabIndex = 296
        '
        '_ctlLine_54
        '
        Me._ctlLine_54.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_54, CType(54, Short))
        Me._ctlLine_54.Location = New System.Drawing.Point(771, 249)
        Me._ctlLine_54.Name = "_ctlLine_54"
        Me._ctlLine_54.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_54.TabIndex = 297
        '
        '_ctlLine_55
        '
        Me._ctlLine_55.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_55, CType(55, Short))
        Me._ctlLine_55.Location = New System.Drawing.Point(771, 297)
        Me._ctlLine_55.Name = "_ctlLine_55"
        Me._ctlLine_55.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_55.TabIndex = 298
        '
        '_ctlLine_56
        '
        Me._ctlLine_56.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_56, CType(56, Short))
        Me._ctlLine_56.Location = New System.Drawing.Point(771, 345)
        Me._ctlLine_56.Name = "_ctlLine_56"
        Me._ctlLine_56.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_56.TabIndex = 299
        '
        '_ctlLine_57
        '
        Me._ctlLine_57.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_57, CType(57, Short))
        Me._ctlLine_57.Location = New System.Drawing.Point(771, 393)
        Me._ctlLine_57.Name = "_ctlLine_57"
        Me._ctlLine_57.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_57.TabIndex = 300
        '
        '_ctlLine_58
        '
        Me._ctlLine_58.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_58, CType(58, Short))
        Me._ctlLine_58.Location = New System.Drawing.Point(771, 441)
        Me._ctlLine_58.Name = "_ctlLine_58"
        Me._ctlLine_58.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_58.TabIndex = 301
        '
        '_ctlLine_59
        '
        Me._ctlLine_59.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_59, CType(59, Short))
        Me._ctlLine_59.Location = New System.Drawing.Point(771, 489)
        Me._ctlLine_59.Name = "_ctlLine_59"
        Me._ctlLine_59.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_59.TabIndex = 302
        '
        '_ctlLine_60
        '
        Me._ctlLine_60.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_60, CType(60, Short))
        Me._ctlLine_60.Location = New System.Drawing.Point(771, 537)
        Me._ctlLine_60.Name = "_ctlLine_60"
        Me._ctlLine_60.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_60.TabIndex = 303
        '
        '_ctlLine_61
        '
        Me._ctlLine_61.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_61, CType(61, Short))
        Me._ctlLine_61.Location = New System.Drawing.Point(771, 585)
        Me._ctlLine_61.Name = "_ctlLine_61"
        Me._ctlLine_61.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_61.TabIndex = 304
        '
        '_ctlLine_62
        '
        Me._ctlLine_62.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_62, CType(62, Short))
        Me._ctlLine_62.Location = New System.Drawing.Point(771, 633)
        Me._ctlLine_62.Name = "_ctlLine_62"
        Me._ctlLine_62.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_62.TabIndex = 305
        '
        '_ctlLine_63
        '
        Me._ctlLine_63.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_63, CType(63, Short))
        Me._ctlLine_63.Location = New System.Drawing.Point(771, 681)
        Me._ctlLine_63.Name = "_ctlLine_63"
        Me._ctlLine_63.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_63.TabIndex = 306
        '
        '_ctlLine_64
        '
        Me._ctlLine_64.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_64, CType(64, Short))
        Me._ctlLine_64.Location = New System.Drawing.Point(771, 729)
        Me._ctlLine_64.Name = "_ctlLine_64"
        Me._ctlLine_64.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_64.TabIndex = 307
        '
        '_ctlLine_65
        '
        Me._ctlLine_65.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_65, CType(65, Short))
        Me._ctlLine_65.Location = New System.Drawing.Point(771, 777)
        Me._ctlLine_65.Name = "_ctlLine_65"
        Me._ctlLine_65.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_65.TabIndex = 308
        '
        '_ctlLine_66
        '
        Me._ctlLine_66.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_66, CType(66, Short))
        Me._ctlLine_66.Location = New System.Drawing.Point(771, 825)
        Me._ctlLine_66.Name = "_ctlLine_66"
        Me._ctlLine_66.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_66.TabIndex = 309
        '
        '_ctlLine_67
        '
        Me._ctlLine_67.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_67, CType(67, Short))
        Me._ctlLine_67.Location = New System.Drawing.Point(771, 873)
        Me._ctlLine_67.Name = "_ctlLine_67"
        Me._ctlLine_67.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_67.TabIndex = 310
        '
        '_ctlLine_68
        '
        Me._ctlLine_68.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_68, CType(68, Short))
        Me._ctlLine_68.Location = New System.Drawing.Point(771, 921)
        Me._ctlLine_68.Name = "_ctlLine_68"
        Me._ctlLine_68.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_68.TabIndex = 311
        '
        '_ctlLine_69
        '
        Me._ctlLine_69.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_69, CType(69, Short))
        Me._ctlLine_69.Location = New System.Drawing.Point(771, 969)
        Me._ctlLine_69.Name = "_ctlLine_69"
        Me._ctlLine_69.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_69.TabIndex = 312
        '
        '_ctlLine_70
        '
        Me._ctlLine_70.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_70, CType(70, Short))
        Me._ctlLine_70.Location = New System.Drawing.Point(3, 985)
        Me._ctlLine_70.Name = "_ctlLine_70"
        Me._ctlLine_70.Size = New System.Drawing.Size(768, 1)
        Me._ctlLine_70.TabIndex = 313
        '
        '_ctlLine_71
        '
        Me._ctlLine_71.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_71, CType(71, Short))
        Me._ctlLine_71.Location = New System.Drawing.Point(61, 185)
        Me._ctlLine_71.Name = "_ctlLine_71"
        Me._ctlLine_71.Size = New System.Drawing.Size(653, 1)
        Me._ctlLine_71.TabIndex = 314
        '
        '_ctlLine_72
        '
        Me._ctlLine_72.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_72, CType(72, Short))
        Me._ctlLine_72.Location = New System.Drawing.Point(61, 185)
        Me._ctlLine_72.Name = "_ctlLine_72"
        Me._ctlLine_72.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_72.TabIndex = 315
        '
        '_ctlLine_73
        '
        Me._ctlLine_73.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_73, CType(73, Short))
        Me._ctlLine_73.Location = New System.Drawing.Point(61, 233)
        Me._ctlLine_73.Name = "_ctlLine_73"
        Me._ctlLine_73.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_73.TabIndex = 316
        '
        '_ctlLine_74
        '
        Me._ctlLine_74.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_74, CType(74, Short))
        Me._ctlLine_74.Location = New System.Drawing.Point(61, 281)
        Me._ctlLine_74.Name = "_ctlLine_74"
        Me._ctlLine_74.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_74.TabIndex = 317
        '
        '_ctlLine_75
        '
        Me._ctlLine_75.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_75, CType(75, Short))
        Me._ctlLine_75.Location = New System.Drawing.Point(61, 329)
        Me._ctlLine_75.Name = "_ctlLine_75"
        Me._ctlLine_75.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_75.TabIndex = 318
        '
        '_ctlLine_76
        '
        Me._ctlLine_76.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_76, CType(76, Short))
        Me._ctlLine_76.Location = New System.Drawing.Point(61, 377)
        Me._ctlLine_76.Name = "_ctlLine_76"
        Me._ctlLine_76.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_76.TabIndex = 319
        '
        '_ctlLine_77
        '
        Me._ctlLine_77.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_77, CType(77, Short))
        Me._ctlLine_77.Location = New System.Drawing.Point(61, 425)
        Me._ctlLine_77.Name = "_ctlLine_77"
        Me._ctlLine_77.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_77.TabIndex = 320
        '
        '_ctlLine_78
        '
        Me._ctlLine_78.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_78, CType(78, Short))
        Me._ctlLine_78.Location = New System.Drawing.Point(713, 185)
        Me._ctlLine_78.Name = "_ctlLine_78"
        Me._ctlLine_78.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_78.TabIndex = 321
        '
        '_ctlLine_79
        '
        Me._ctlLine_79.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_79, CType(79, Short))
        Me._ctlLine_79.Location = New System.Drawing.Point(713, 233)
        Me._ctlLine_79.Name = "_ctlLine_79"
        Me._ctlLine_79.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_79.TabIndex = 322
        '
        '_ctlLine_80
        '
        Me._ctlLine_80.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_80, CType(80, Short))
        Me._ctlLine_80.Location = New System.Drawing.Point(713, 281)
        Me._ctlLine_80.Name = "_ctlLine_80"
        Me._ctlLine_80.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_80.TabIndex = 323
        '
        '_ctlLine_81
        '
        Me._ctlLine_81.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_81, CType(81, Short))
        Me._ctlLine_81.Location = New System.Drawing.Point(713, 329)
        Me._ctlLine_81.Name = "_ctlLine_81"
        Me._ctlLine_81.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_81.TabIndex = 324
        '
        '_ctlLine_82
        '
        Me._ctlLine_82.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_82, CType(82, Short))
        Me._ctlLine_82.Location = New System.Drawing.Point(713, 377)
        Me._ctlLine_82.Name = "_ctlLine_82"
        Me._ctlLine_82.Size = New System.Drawing.Size(1, 48)
        Me._ctlLine_82.TabIndex = 325
        '
        '_ctlLine_83
        '
        Me._ctlLine_83.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_83, CType(83, Short))
        Me._ctlLine_83.Location = New System.Drawing.Point(713, 425)
        Me._ctlLine_83.Name = "_ctlLine_83"
        Me._ctlLine_83.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_83.TabIndex = 326
        '
        '_ctlLine_84
        '
        Me._ctlLine_84.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_84, CType(84, Short))
        Me._ctlLine_84.Location = New System.Drawing.Point(61, 441)
        Me._ctlLine_84.Name = "_ctlLine_84"
        Me._ctlLine_84.Size = New System.Drawing.Size(653, 1)
        Me._ctlLine_84.TabIndex = 327
        '
        '_ctlLine_85
        '
        Me._ctlLine_85.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_85, CType(85, Short))
        Me._ctlLine_85.Location = New System.Drawing.Point(272, 185)
        Me._ctlLine_85.Name = "_ctlLine_85"
        Me._ctlLine_85.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_85.TabIndex = 328
        '
        '_ctlLine_86
        '
        Me._ctlLine_86.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_86, CType(86, Short))
        Me._ctlLine_86.Location = New System.Drawing.Point(387, 185)
        Me._ctlLine_86.Name = "_ctlLine_86"
        Me._ctlLine_86.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_86.TabIndex = 329
        '
        '_ctlLine_87
        '
        Me._ctlLine_87.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_87, CType(87, Short))
        Me._ctlLine_87.Location = New System.Drawing.Point(502, 185)
        Me._ctlLine_87.Name = "_ctlLine_87"
        Me._ctlLine_87.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_87.TabIndex = 330
        '
        '_ctlLine_88
        '
        Me._ctlLine_88.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_88, CType(88, Short))
        Me._ctlLine_88.Location = New System.Drawing.Point(61, 217)
        Me._ctlLine_88.Name = "_ctlLine_88"
        Me._ctlLine_88.Size = New System.Drawing.Size(653, 1)
        Me._ctlLine_88.TabIndex = 331
        '
        '_ctlLine_89
        '
        Me._ctlLine_89.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_89, CType(89, Short))
        Me._ctlLine_89.Location = New System.Drawing.Point(272, 217)
        Me._ctlLine_89.Name = "_ctlLine_89"
        Me._ctlLine_89.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_89.TabIndex = 332
        '
        '_ctlLine_90
        '
        Me._ctlLine_90.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_90, CType(90, Short))
        Me._ctlLine_90.Location = New System.Drawing.Point(387, 217)
        Me._ctlLine_90.Name = "_ctlLine_90"
        Me._ctlLine_90.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_90.TabIndex = 333
        '
        '_ctlLine_91
        '
        Me._ctlLine_91.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_91, CType(91, Short))
        Me._ctlLine_91.Location = New System.Drawing.Point(502, 217)
        Me._ctlLine_91.Name = "_ctlLine_91"
        Me._ctlLine_91.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_91.TabIndex = 334
        '
        '_ctlLine_92
        '
        Me._ctlLine_92.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_92, CType(92, Short))
        Me._ctlLine_92.Location = New System.Drawing.Point(61, 249)
        Me._ctlLine_92.Name = "_ctlLine_92"
        Me._ctlLine_92.Size = New System.Drawing.Size(653, 1)
        Me._ctlLine_92.TabIndex = 335
        '
        '_ctlLine_93
        '
        Me._ctlLine_93.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_93, CType(93, Short))
        Me._ctlLine_93.Location = New System.Drawing.Point(272, 249)
        Me._ctlLine_93.Name = "_ctlLine_93"
        Me._ctlLine_93.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_93.TabIndex = 336
        '
        '_ctlLine_94
        '
        Me._ctlLine_94.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_94, CType(94, Short))
        Me._ctlLine_94.Location = New System.Drawing.Point(387, 249)
        Me._ctlLine_94.Name = "_ctlLine_94"
        Me._ctlLine_94.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_94.TabIndex = 337
        '
        '_ctlLine_95
        '
        Me._ctlLine_95.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_95, CType(95, Short))
        Me._ctlLine_95.Location = New System.Drawing.Point(502, 249)
        Me._ctlLine_95.Name = "_ctlLine_95"
        Me._ctlLine_95.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_95.TabIndex = 338
        '
        '_ctlLine_96
        '
        Me._ctlLine_96.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_96, CType(96, Short))
        Me._ctlLine_96.Location = New System.Drawing.Point(61, 281)
        Me._ctlLine_96.Name = "_ctlLine_96"
        Me._ctlLine_96.Size = New System.Drawing.Size(653, 1)
        Me._ctlLine_96.TabIndex = 339
        '
        '_ctlLine_97
        '
        Me._ctlLine_97.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_97, CType(97, Short))
        Me._ctlLine_97.Location = New System.Drawing.Point(272, 281)
        Me._ctlLine_97.Name = "_ctlLine_97"
        Me._ctlLine_97.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_97.TabIndex = 340
        '
        '_ctlLine_98
        '
        Me._ctlLine_98.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_98, CType(98, Short))
        Me._ctlLine_98.Location = New System.Drawing.Point(387, 281)
        Me._ctlLine_98.Name = "_ctlLine_98"
        Me._ctlLine_98.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_98.TabIndex = 341
        '
        '_ctlLine_99
        '
        Me._ctlLine_99.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_99, CType(99, Short))
        Me._ctlLine_99.Location = New System.Drawing.Point(502, 281)
        Me._ctlLine_99.Name = "_ctlLine_99"
        Me._ctlLine_99.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_99.TabIndex = 342
        '
        '_ctlLine_100
        '
        Me._ctlLine_100.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_100, CType(100, Short))
        Me._ctlLine_100.Location = New System.Drawing.Point(61, 313)
        Me._ctlLine_100.Name = "_ctlLine_100"
        Me._ctlLine_100.Size = New System.Drawing.Size(653, 1)
        Me._ctlLine_100.TabIndex = 343
        '
        '_ctlLine_101
        '
        Me._ctlLine_101.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_101, CType(101, Short))
        Me._ctlLine_101.Location = New System.Drawing.Point(272, 313)
        Me._ctlLine_101.Name = "_ctlLine_101"
        Me._ctlLine_101.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_101.TabIndex = 344
        '
        '_ctlLine_102
        '
        Me._ctlLine_102.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_102, CType(102, Short))
        Me._ctlLine_102.Location = New System.Drawing.Point(387, 313)
        Me._ctlLine_102.Name = "_ctlLine_102"
        Me._ctlLine_102.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_102.TabIndex = 345
        '
        '_ctlLine_103
        '
        Me._ctlLine_103.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_103, CType(103, Short))
        Me._ctlLine_103.Location = New System.Drawing.Point(502, 313)
        Me._ctlLine_103.Name = "_ctlLine_103"
        Me._ctlLine_103.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_103.TabIndex = 346
        '
        '_ctlLine_104
        '
        Me._ctlLine_104.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_104, CType(104, Short))
        Me._ctlLine_104.Location = New System.Drawing.Point(61, 345)
        Me._ctlLine_104.Name = "_ctlLine_104"
        Me._ctlLine_104.Size = New System.Drawing.Size(653, 1)
        Me._ctlLine_104.TabIndex = 347
        '
        '_ctlLine_105
        '
        Me._ctlLine_105.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_105, CType(105, Short))
        Me._ctlLine_105.Location = New System.Drawing.Point(272, 345)
        Me._ctlLine_105.Name = "_ctlLine_105"
        Me._ctlLine_105.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_105.TabIndex = 348
        '
        '_ctlLine_106
        '
        Me._ctlLine_106.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_106, CType(106, Short))
        Me._ctlLine_106.Location = New System.Drawing.Point(387, 345)
        Me._ctlLine_106.Name = "_ctlLine_106"
        Me._ctlLine_106.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_106.TabIndex = 349
        '
        '_ctlLine_107
        '
        Me._ctlLine_107.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_107, CType(107, Short))
        Me._ctlLine_107.Location = New System.Drawing.Point(502, 345)
        Me._ctlLine_107.Name = "_ctlLine_107"
        Me._ctlLine_107.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_107.TabIndex = 350
        '
        '_ctlLine_108
        '
        Me._ctlLine_108.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_108, CType(108, Short))
        Me._ctlLine_108.Location = New System.Drawing.Point(61, 377)
        Me._ctlLine_108.Name = "_ctlLine_108"
        Me._ctlLine_108.Size = New System.Drawing.Size(653, 1)
        Me._ctlLine_108.TabIndex = 351
        '
        '_ctlLine_109
        '
        Me._ctlLine_109.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_109, CType(109, Short))
        Me._ctlLine_109.Location = New System.Drawing.Point(272, 377)
        Me._ctlLine_109.Name = "_ctlLine_109"
        Me._ctlLine_109.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_109.TabIndex = 352
        '
        '_ctlLine_110
        '
        Me._ctlLine_110.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_110, CType(110, Short))
        Me._ctlLine_110.Location = New System.Drawing.Point(387, 377)
        Me._ctlLine_110.Name = "_ctlLine_110"
        Me._ctlLine_110.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_110.TabIndex = 353
        '
        '_ctlLine_111
        '
        Me._ctlLine_111.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_111, CType(111, Short))
        Me._ctlLine_111.Location = New System.Drawing.Point(502, 377)
        Me._ctlLine_111.Name = "_ctlLine_111"
        Me._ctlLine_111.Size = New System.Drawing.Size(1, 33)
        Me._ctlLine_111.TabIndex = 354
        '
        '_ctlLine_112
        '
        Me._ctlLine_112.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_112, CType(112, Short))
        Me._ctlLine_112.Location = New System.Drawing.Point(61, 409)
        Me._ctlLine_112.Name = "_ctlLine_112"
        Me._ctlLine_112.Size = New System.Drawing.Size(653, 1)
        Me._ctlLine_112.TabIndex = 355
        '
        '_ctlLine_113
        '
        Me._ctlLine_113.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_113, CType(113, Short))
        Me._ctlLine_113.Location = New System.Drawing.Point(272, 409)
        Me._ctlLine_113.Name = "_ctlLine_113"
        Me._ctlLine_113.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_113.TabIndex = 356
        '
        '_ctlLine_114
        '
        Me._ctlLine_114.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_114, CType(114, Short))
        Me._ctlLine_114.Location = New System.Drawing.Point(387, 409)
        Me._ctlLine_114.Name = "_ctlLine_114"
        Me._ctlLine_114.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_114.TabIndex = 357
        '
        '_ctlLine_115
        '
        Me._ctlLine_115.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_115, CType(115, Short))
        Me._ctlLine_115.Location = New System.Drawing.Point(502, 409)
        Me._ctlLine_115.Name = "_ctlLine_115"
        Me._ctlLine_115.Size = New System.Drawing.Size(1, 32)
        Me._ctlLine_115.TabIndex = 358
        '
        '_ctlLine_116
        '
        Me._ctlLine_116.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_116, CType(116, Short))
        Me._ctlLine_116.Location = New System.Drawing.Point(61, 441)
        Me._ctlLine_116.Name = "_ctlLine_116"
        Me._ctlLine_116.Size = New System.Drawing.Size(653, 1)
        Me._ctlLine_116.TabIndex = 359
        '
        '_ctlLine_117
        '
        Me._ctlLine_117.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_117, CType(117, Short))
        Me._ctlLine_117.Location = New System.Drawing.Point(418, 486)
        Me._ctlLine_117.Name = "_ctlLine_117"
        Me._ctlLine_117.Size = New System.Drawing.Size(288, 1)
        Me._ctlLine_117.TabIndex = 360
        '
        '_ctlLine_118
        '
        Me._ctlLine_118.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_118, CType(118, Short))
        Me._ctlLine_118.Location = New System.Drawing.Point(92, 518)
        Me._ctlLine_118.Name = "_ctlLine_118"
        Me._ctlLine_118.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_118.TabIndex = 361
        '
        '_ctlLine_119
        '
        Me._ctlLine_119.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_119, CType(119, Short))
        Me._ctlLine_119.Location = New System.Drawing.Point(527, 518)
        Me._ctlLine_119.Name = "_ctlLine_119"
        Me._ctlLine_119.Size = New System.Drawing.Size(135, 1)
        Me._ctlLine_119.TabIndex = 362
        '
        '_ctlLine_120
        '
        Me._ctlLine_120.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_120, CType(120, Short))
        Me._ctlLine_120.Location = New System.Drawing.Point(92, 708)
        Me._ctlLine_120.Name = "_ctlLine_120"
        Me._ctlLine_120.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_120.TabIndex = 363
        Me._ctlLine_120.Visible = False
        '
        '_ctlLine_121
        '
        Me._ctlLine_121.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_121, CType(121, Short))
        Me._ctlLine_121.Location = New System.Drawing.Point(92, 708)
        Me._ctlLine_121.Name = "_ctlLine_121"
        Me._ctlLine_121.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_121.TabIndex = 364
        Me._ctlLine_121.Visible = False
        '
        '_ctlLine_122
        '
        Me._ctlLine_122.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_122, CType(122, Short))
        Me._ctlLine_122.Location = New System.Drawing.Point(111, 708)
        Me._ctlLine_122.Name = "_ctlLine_122"
        Me._ctlLine_122.Size = New System.Drawing.Size(1, 17)
        Me._ctlLine_122.TabIndex = 365
        Me._ctlLine_122.Visible = False
        '
        '_ctlLine_123
        '
        Me._ctlLine_123.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_123, CType(123, Short))
        Me._ctlLine_123.Location = New System.Drawing.Point(92, 724)
        Me._ctlLine_123.Name = "_ctlLine_123"
        Me._ctlLine_123.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_123.TabIndex = 366
        Me._ctlLine_123.Visible = False
        '
        '_ctlLine_124
        '
        Me._ctlLine_124.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_124, CType(124, Short))
        Me._ctlLine_124.Location = New System.Drawing.Point(284, 725)
        Me._ctlLine_124.Name = "_ctlLine_124"
        Me._ctlLine_124.Size = New System.Drawing.Size(58, 1)
        Me._ctlLine_124.TabIndex = 367
        Me._ctlLine_124.Visible = False
        '
        '_ctlLine_125
        '
        Me._ctlLine_125.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_125, CType(125, Short))
        Me._ctlLine_125.Location = New System.Drawing.Point(92, 740)
        Me._ctlLine_125.Name = "_ctlLine_125"
        Me._ctlLine_125.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_125.TabIndex = 368
        Me._ctlLine_125.Visible = False
        '
        '_ctlLine_126
        '
        Me._ctlLine_126.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_126, CType(126, Short))
        Me._ctlLine_126.Location = New System.Drawing.Point(92, 740)
        Me._ctlLine_126.Name = "_ctlLine_126"
        Me._ctlLine_126.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_126.TabIndex = 369
        Me._ctlLine_126.Visible = False
        '
        '_ctlLine_127
        '
        Me._ctlLine_127.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_127, CType(127, Short))
        Me._ctlLine_127.Location = New System.Drawing.Point(111, 740)
        Me._ctlLine_127.Name = "_ctlLine_127"
        Me._ctlLine_127.Size = New System.Drawing.Size(1, 16)
        Me._ctlLine_127.TabIndex = 370
        Me._ctlLine_127.Visible = False
        '
        '_ctlLine_128
        '
        Me._ctlLine_128.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_128, CType(128, Short))
        Me._ctlLine_128.Location = New System.Drawing.Point(92, 756)
        Me._ctlLine_128.Name = "_ctlLine_128"
        Me._ctlLine_128.Size = New System.Drawing.Size(20, 1)
        Me._ctlLine_128.TabIndex = 371
        Me._ctlLine_128.Visible = False
        '
        '_ctlLine_129
        '
        Me._ctlLine_129.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_129, CType(129, Short))
        Me._ctlLine_129.Location = New System.Drawing.Point(128, 839)
        Me._ctlLine_129.Name = "_ctlLine_129"
        Me._ctlLine_129.Size = New System.Drawing.Size(384, 1)
        Me._ctlLine_129.TabIndex = 372
        '
        '_ctlLine_130
        '
        Me._ctlLine_130.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_130, CType(130, Short))
        Me._ctlLine_130.Location = New System.Drawing.Point(531, 839)
        Me._ctlLine_130.Name = "_ctlLine_130"
        Me._ctlLine_130.Size = New System.Drawing.Size(116, 1)
        Me._ctlLine_130.TabIndex = 373
        '
        '_ctlLine_131
        '
        Me._ctlLine_131.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_131, CType(131, Short))
        Me._ctlLine_131.Location = New System.Drawing.Point(128, 887)
        Me._ctlLine_131.Name = "_ctlLine_131"
        Me._ctlLine_131.Size = New System.Drawing.Size(519, 1)
        Me._ctlLine_131.TabIndex = 374
        '
        '_ctlLine_132
        '
        Me._ctlLine_132.BackColor = System.Drawing.SystemColors.WindowText
        Me.ctlLine.SetIndex(Me._ctlLine_132, CType(132, Short))
        Me._ctlLine_132.Location = New System.Drawing.Point(128, 935)
        Me._ctlLine_132.Name = "_ctlLine_132"
        Me._ctlLine_132.Size = New System.Drawing.Size(519, 1)
        Me._ctlLine_132.TabIndex = 375
        '
        '_ctlLabel_13
        '
        Me._ctlLabel_13.AutoSize = True
        Me._ctlLabel_13.BackColor = System.Drawing.Color.White
        Me._ctlLabel_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_13.Font = New System.Drawing.Font("Arial", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_13, CType(13, Short))
        Me._ctlLabel_13.Location = New System.Drawing.Point(19, 7)
        Me._ctlLabel_13.Name = "_ctlLabel_13"
        Me._ctlLabel_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_13.Size = New System.Drawing.Size(86, 24)
        Me._ctlLabel_13.TabIndex = 12
        Me._ctlLabel_13.Text = "ACORD"
        Me._ctlLabel_13.Visible = False
        '
        '_ctlLabel_14
        '
        Me._ctlLabel_14.AutoSize = True
        Me._ctlLabel_14.BackColor = System.Drawing.Color.White
        Me._ctlLabel_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_14.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_14, CType(14, Short))
        Me._ctlLabel_14.Location = New System.Drawing.Point(192, 10)
        Me._ctlLabel_14.Name = "_ctlLabel_14"
        Me._ctlLabel_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_14.Size = New System.Drawing.Size(391, 23)
        Me._ctlLabel_14.TabIndex = 13
        Me._ctlLabel_14.Text = "AGENT / BROKER OF RECORD CHANGE"
        '
        '_ctlLabel_15
        '
        Me._ctlLabel_15.AutoSize = True
        Me._ctlLabel_15.BackColor = System.Drawing.Color.White
        Me._ctlLabel_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_15.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_15, CType(15, Short))
        Me._ctlLabel_15.Location = New System.Drawing.Point(265, 10)
        Me._ctlLabel_15.Name = "_ctlLabel_15"
        Me._ctlLabel_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_15.Size = New System.Drawing.Size(0, 23)
        Me._ctlLabel_15.TabIndex = 14
        '
        '_ctlLabel_16
        '
        Me._ctlLabel_16.AutoSize = True
        Me._ctlLabel_16.BackColor = System.Drawing.Color.White
        Me._ctlLabel_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_16.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_16, CType(16, Short))
        Me._ctlLabel_16.Location = New System.Drawing.Point(276, 10)
        Me._ctlLabel_16.Name = "_ctlLabel_16"
        Me._ctlLabel_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_16.Size = New System.Drawing.Size(0, 23)
        Me._ctlLabel_16.TabIndex = 15
        '
        '_ctlLabel_17
        '
        Me._ctlLabel_17.AutoSize = True
        Me._ctlLabel_17.BackColor = System.Drawing.Color.White
        Me._ctlLabel_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_17.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_17, CType(17, Short))
        Me._ctlLabel_17.Location = New System.Drawing.Point(371, 10)
        Me._ctlLabel_17.Name = "_ctlLabel_17"
        Me._ctlLabel_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_17.Size = New System.Drawing.Size(0, 23)
        Me._ctlLabel_17.TabIndex = 16
        '
        '_ctlLabel_18
        '
        Me._ctlLabel_18.AutoSize = True
        Me._ctlLabel_18.BackColor = System.Drawing.Color.White
        Me._ctlLabel_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_18.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_18, CType(18, Short))
        Me._ctlLabel_18.Location = New System.Drawing.Point(407, 10)
        Me._ctlLabel_18.Name = "_ctlLabel_18"
        Me._ctlLabel_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_18.Size = New System.Drawing.Size(0, 23)
        Me._ctlLabel_18.TabIndex = 17
        '
        '_ctlLabel_19
        '
        Me._ctlLabel_19.AutoSize = True
        Me._ctlLabel_19.BackColor = System.Drawing.Color.White
        Me._ctlLabel_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_19.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_19, CType(19, Short))
        Me._ctlLabel_19.Location = New System.Drawing.Point(511, 10)
        Me._ctlLabel_19.Name = "_ctlLabel_19"
        Me._ctlLabel_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_19.Size = New System.Drawing.Size(0, 23)
        Me._ctlLabel_19.TabIndex = 18
        '
        '_ctlLabel_20
        '
        Me._ctlLabel_20.AutoSize = True
        Me._ctlLabel_20.BackColor = System.Drawing.Color.White
        Me._ctlLabel_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_20.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_20, CType(20, Short))
        Me._ctlLabel_20.Location = New System.Drawing.Point(672, 12)
        Me._ctlLabel_20.Name = "_ctlLabel_20"
        Me._ctlLabel_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_20.Size = New System.Drawing.Size(84, 10)
        Me._ctlLabel_20.TabIndex = 19
        Me._ctlLabel_20.Text = "DATE (MM/DD/YYYY)"
        '
        '_ctlLabel_21
        '
        Me._ctlLabel_21.AutoSize = True
        Me._ctlLabel_21.BackColor = System.Drawing.Color.White
        Me._ctlLabel_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_21.Font = New System.Drawing.Font("Arial", 4.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_21, CType(21, Short))
        Me._ctlLabel_21.Location = New System.Drawing.Point(94, 28)
        Me._ctlLabel_21.Name = "_ctlLabel_21"
        Me._ctlLabel_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_21.Size = New System.Drawing.Size(12, 6)
        Me._ctlLabel_21.TabIndex = 20
        Me._ctlLabel_21.Text = "TM"
        Me._ctlLabel_21.Visible = False
        '
        '_ctlLabel_22
        '
        Me._ctlLabel_22.AutoSize = True
        Me._ctlLabel_22.BackColor = System.Drawing.Color.White
        Me._ctlLabel_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_22.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_22, CType(22, Short))
        Me._ctlLabel_22.Location = New System.Drawing.Point(8, 42)
        Me._ctlLabel_22.Name = "_ctlLabel_22"
        Me._ctlLabel_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_22.Size = New System.Drawing.Size(38, 10)
        Me._ctlLabel_22.TabIndex = 21
        Me._ctlLabel_22.Text = "AGENCY"
        '
        '_ctlLabel_23
        '
        Me._ctlLabel_23.AutoSize = True
        Me._ctlLabel_23.BackColor = System.Drawing.Color.White
        Me._ctlLabel_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_23.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_23, CType(23, Short))
        Me._ctlLabel_23.Location = New System.Drawing.Point(307, 42)
        Me._ctlLabel_23.Name = "_ctlLabel_23"
        Me._ctlLabel_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_23.Size = New System.Drawing.Size(121, 10)
        Me._ctlLabel_23.TabIndex = 22
        Me._ctlLabel_23.Text = "INSURANCE  COMPANY NAME"
        '
        '_ctlLabel_24
        '
        Me._ctlLabel_24.AutoSize = True
        Me._ctlLabel_24.BackColor = System.Drawing.Color.White
        Me._ctlLabel_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_24.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_24, CType(24, Short))
        Me._ctlLabel_24.Location = New System.Drawing.Point(358, 42)
        Me._ctlLabel_24.Name = "_ctlLabel_24"
        Me._ctlLabel_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_24.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_24.TabIndex = 23
        '
        '_ctlLabel_25
        '
        Me._ctlLabel_25.AutoSize = True
        Me._ctlLabel_25.BackColor = System.Drawing.Color.White
        Me._ctlLabel_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_25.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_25, CType(25, Short))
        Me._ctlLabel_25.Location = New System.Drawing.Point(401, 42)
        Me._ctlLabel_25.Name = "_ctlLabel_25"
        Me._ctlLabel_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_25.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_25.TabIndex = 24
        '
        '_ctlLabel_26
        '
        Me._ctlLabel_26.AutoSize = True
        Me._ctlLabel_26.BackColor = System.Drawing.Color.White
        Me._ctlLabel_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_26.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_26, CType(26, Short))
        Me._ctlLabel_26.Location = New System.Drawing.Point(8, 125)
        Me._ctlLabel_26.Name = "_ctlLabel_26"
        Me._ctlLabel_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_26.Size = New System.Drawing.Size(32, 10)
        Me._ctlLabel_26.TabIndex = 25
        Me._ctlLabel_26.Text = "CODE :"
        '
        '_ctlLabel_27
        '
        Me._ctlLabel_27.AutoSize = True
        Me._ctlLabel_27.BackColor = System.Drawing.Color.White
        Me._ctlLabel_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_27.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_27, CType(27, Short))
        Me._ctlLabel_27.Location = New System.Drawing.Point(30, 125)
        Me._ctlLabel_27.Name = "_ctlLabel_27"
        Me._ctlLabel_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_27.Size = New System.Drawing.Size(0, 10)
        Me._ctlLabel_27.TabIndex = 26
        '
        '_ctlLabel_28
        '
        Me._ctlLabel_28.AutoSize = True
        Me._ctlLabel_28.BackColor = System.Drawing.Color.White
        Me._ctlLabel_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_28.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_28, CType(28, Short))
        Me._ctlLabel_28.Location = New System.Drawing.Point(157, 125)
        Me._ctlLabel_28.Name = "_ctlLabel_28"
        Me._ctlLabel_28.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub

End Class

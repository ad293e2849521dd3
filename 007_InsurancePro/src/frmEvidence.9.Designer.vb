Partial Class frmEvidence
	Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		Me.Check.SetIndex(_Check_11, CType(11, Short))
		Me._Check_11.Location = New System.Drawing.Point(-17, -15)
		Me._Check_11.Name = "_Check_11"
		Me._Check_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_11.Size = New System.Drawing.Size(13, 13)
		Me._Check_11.TabIndex = 306
		Me._Check_11.UseVisualStyleBackColor = False
		Me._Check_12.BackColor = System.Drawing.Color.White
		Me._Check_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Check_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._Check_12.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Check_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check.SetIndex(_Check_12, CType(12, Short))
		Me._Check_12.Location = New System.Drawing.Point(-17, -15)
		Me._Check_12.Name = "_Check_12"
		Me._Check_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Check_12.Size = New System.Drawing.Size(13, 13)
		Me._Check_12.TabIndex = 307
		Me._Check_12.UseVisualStyleBackColor = False
		Me.shpBorder.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.shpBorder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.shpBorder.Location = New System.Drawing.Point(1, 8)
		Me.shpBorder.Name = "shpBorder"
		Me.shpBorder.Size = New System.Drawing.Size(19, 19)
		Me.shpBorder.TabIndex = 320
		Me.shpBorder.Visible = False
		Me._ctlLine_152.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_152, CType(152, Short))
		Me._ctlLine_152.Location = New System.Drawing.Point(179, 145)
		Me._ctlLine_152.Name = "_ctlLine_152"
		Me._ctlLine_152.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_152.TabIndex = 321
		Me._ctlLine_36.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_36, CType(36, Short))
		Me._ctlLine_36.Location = New System.Drawing.Point(7, 161)
		Me._ctlLine_36.Name = "_ctlLine_36"
		Me._ctlLine_36.Size = New System.Drawing.Size(384, 1)
		Me._ctlLine_36.TabIndex = 322
		Me._ctlLabel_216.AutoSize = True
		Me._ctlLabel_216.BackColor = System.Drawing.Color.White
		Me._ctlLabel_216.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_216.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_216.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_216, CType(216, Short))
		Me._ctlLabel_216.Location = New System.Drawing.Point(181, 145)
		Me._ctlLabel_216.Name = "_ctlLabel_216"
		Me._ctlLabel_216.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_216.Size = New System.Drawing.Size(33, 10)
		Me._ctlLabel_216.TabIndex = 320
		Me._ctlLabel_216.Text = "E-MAIL "
		Me._ctlLabel_215.AutoSize = True
		Me._ctlLabel_215.BackColor = System.Drawing.Color.White
		Me._ctlLabel_215.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_215.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_215.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_215, CType(215, Short))
		Me._ctlLabel_215.Location = New System.Drawing.Point(181, 153)
		Me._ctlLabel_215.Name = "_ctlLabel_215"
		Me._ctlLabel_215.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_215.Size = New System.Drawing.Size(45, 10)
		Me._ctlLabel_215.TabIndex = 319
		Me._ctlLabel_215.Text = "ADDRESS:"
		Me._ctlLine_151.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_151, CType(151, Short))
		Me._ctlLine_151.Location = New System.Drawing.Point(8, 144)
		Me._ctlLine_151.Name = "_ctlLine_151"
		Me._ctlLine_151.Size = New System.Drawing.Size(384, 1)
		Me._ctlLine_151.TabIndex = 323
		Me._ctlLabel_214.AutoSize = True
		Me._ctlLabel_214.BackColor = System.Drawing.Color.White
		Me._ctlLabel_214.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_214.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_214.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_214, CType(214, Short))
		Me._ctlLabel_214.Location = New System.Drawing.Point(10, 151)
		Me._ctlLabel_214.Name = "_ctlLabel_214"
		Me._ctlLabel_214.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_214.Size = New System.Drawing.Size(40, 10)
		Me._ctlLabel_214.TabIndex = 317
		Me._ctlLabel_214.Text = "(A/C. No):"
		Me._ctlLabel_213.AutoSize = True
		Me._ctlLabel_213.BackColor = System.Drawing.Color.White
		Me._ctlLabel_213.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_213.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_213.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_213, CType(213, Short))
		Me._ctlLabel_213.Location = New System.Drawing.Point(10, 144)
		Me._ctlLabel_213.Name = "_ctlLabel_213"
		Me._ctlLabel_213.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_213.Size = New System.Drawing.Size(20, 10)
		Me._ctlLabel_213.TabIndex = 316
		Me._ctlLabel_213.Text = "FAX"
		Me._ctlLabel_212.AutoSize = True
		Me._ctlLabel_212.BackColor = System.Drawing.Color.White
		Me._ctlLabel_212.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_212.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_212.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_212, CType(212, Short))
		Me._ctlLabel_212.Location = New System.Drawing.Point(13, 442)
		Me._ctlLabel_212.Name = "_ctlLabel_212"
		Me._ctlLabel_212.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_212.Size = New System.Drawing.Size(659, 12)
		Me._ctlLabel_212.TabIndex = 315
		Me._ctlLabel_212.Text = "SUBJECT TO ALL THE TERMS, EXCLUSIONS AND CONDITIONS OF SUCH POLICIES. LIMITS SHO" & "WN MAY HAVE BEEN REDUCED BY PAID CLAIMS."
		Me._ctlLabel_211.AutoSize = True
		Me._ctlLabel_211.BackColor = System.Drawing.Color.White
		Me._ctlLabel_211.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_211.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_211.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_211, CType(211, Short))
		Me._ctlLabel_211.Location = New System.Drawing.Point(14, 429)
		Me._ctlLabel_211.Name = "_ctlLabel_211"
		Me._ctlLabel_211.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_211.Size = New System.Drawing.Size(668, 12)
		Me._ctlLabel_211.TabIndex = 314
		Me._ctlLabel_211.Text = "EVIDENCE OF PROPERTY INSURANCE MAY BE ISSUED OR MAY PERTAIN, THE INSURANCE AFFOR" & "DED BY THE POLICIES DESCRIBED HEREIN IS"
		Me._ctlLabel_210.AutoSize = True
		Me._ctlLabel_210.BackColor = System.Drawing.Color.White
		Me._ctlLabel_210.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_210.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_210.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_210, CType(210, Short))
		Me._ctlLabel_210.Location = New System.Drawing.Point(13, 416)
		Me._ctlLabel_210.Name = "_ctlLabel_210"
		Me._ctlLabel_210.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_210.Size = New System.Drawing.Size(641, 12)
		Me._ctlLabel_210.TabIndex = 313
		Me._ctlLabel_210.Text = "NOTWITHSTANDING ANY REQUIREMENT, TERM OR CONDITION OF ANY CONTRACT OR OTHER DOCU" & "MENT WITH RESPECT TO WHICH THIS"
		Me._ctlLabel_209.AutoSize = True
		Me._ctlLabel_209.BackColor = System.Drawing.Color.White
		Me._ctlLabel_209.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_209.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_209.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_209, CType(209, Short))
		Me._ctlLabel_209.Location = New System.Drawing.Point(13, 403)
		Me._ctlLabel_209.Name = "_ctlLabel_209"
		Me._ctlLabel_209.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_209.Size = New System.Drawing.Size(637, 12)
		Me._ctlLabel_209.TabIndex = 312
		Me._ctlLabel_209.Text = "THE POLICIES OF INSURANCE LISTED BELOW HAVE BEEN ISSUED TO THE INSURED NAMED ABOV" & "E FOR THE POLICY PERIOD INDICATED."
		Me._ctlLabel_208.AutoSize = True
		Me._ctlLabel_208.BackColor = System.Drawing.Color.White
		Me._ctlLabel_208.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_208.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_208.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_208, CType(208, Short))
		Me._ctlLabel_208.Location = New System.Drawing.Point(9, 843)
		Me._ctlLabel_208.Name = "_ctlLabel_208"
		Me._ctlLabel_208.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_208.Size = New System.Drawing.Size(396, 12)
		Me._ctlLabel_208.TabIndex = 311
		Me._ctlLabel_208.Text = "OR LIABILITY OF ANY KIND UPON THE INSURER, ITS AGENTS OR REPRESENTATIVES."
		Me._ctlLabel_0.AutoSize = True
		Me._ctlLabel_0.BackColor = System.Drawing.Color.White
		Me._ctlLabel_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_0.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_0, CType(0, Short))
		Me._ctlLabel_0.Location = New System.Drawing.Point(10, 827)
		Me._ctlLabel_0.Name = "_ctlLabel_0"
		Me._ctlLabel_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_0.Size = New System.Drawing.Size(699, 12)
		Me._ctlLabel_0.TabIndex = 310
		Me._ctlLabel_0.Text = "MAIL _____ DAYS WRITTEN NOTICE TO THE ADDITIONAL INTEREST NAMED BELOW, BUT FAILUR" & "E TO MAIL SUCH NOTICE SHALL IMPOSE NO OBLIGATION"
		Me._ctlLine_150.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_150, CType(150, Short))
		Me._ctlLine_150.Location = New System.Drawing.Point(7, 456)
		Me._ctlLine_150.Name = "_ctlLine_150"
		Me._ctlLine_150.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_150.TabIndex = 324
		Me._ctlLine_149.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_149, CType(149, Short))
		Me._ctlLine_149.Location = New System.Drawing.Point(775, 389)
		Me._ctlLine_149.Name = "_ctlLine_149"
		Me._ctlLine_149.Size = New System.Drawing.Size(1, 67)
		Me._ctlLine_149.TabIndex = 325
		Me._ctlLine_0.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_0, CType(0, Short))
		Me._ctlLine_0.Location = New System.Drawing.Point(7, 392)
		Me._ctlLine_0.Name = "_ctlLine_0"
		Me._ctlLine_0.Size = New System.Drawing.Size(1, 64)
		Me._ctlLine_0.TabIndex = 326
		Me._ctlLabel_1.AutoSize = True
		Me._ctlLabel_1.BackColor = System.Drawing.Color.White
		Me._ctlLabel_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_1.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_1, CType(1, Short))
		Me._ctlLabel_1.Location = New System.Drawing.Point(-13, 4)
		Me._ctlLabel_1.Name = "_ctlLabel_1"
		Me._ctlLabel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_1.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_1.TabIndex = 0
		Me._ctlLabel_2.AutoSize = True
		Me._ctlLabel_2.BackColor = System.Drawing.Color.White
		Me._ctlLabel_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_2.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_2, CType(2, Short))
		Me._ctlLabel_2.Location = New System.Drawing.Point(-13, 4)
		Me._ctlLabel_2.Name = "_ctlLabel_2"
		Me._ctlLabel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_2.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_2.TabIndex = 1
		Me._ctlLabel_3.AutoSize = True
		Me._ctlLabel_3.BackColor = System.Drawing.Color.White
		Me._ctlLabel_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._ctlLabel_3.Font = New System.Drawing.Font("Arial", 6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ctlLabel_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ctlLabel.SetIndex(_ctlLabel_3, CType(3, Short))
		Me._ctlLabel_3.Location = New System.Drawing.Point(-13, 4)
		Me._ctlLabel_3.Name = "_ctlLabel_3"
		Me._ctlLabel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ctlLabel_3.Size = New System.Drawing.Size(0, 10)
		Me._ctlLabel_3.TabIndex = 2
		Me._ctlLine_1.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_1, CType(1, Short))
		Me._ctlLine_1.Location = New System.Drawing.Point(660, 17)
		Me._ctlLine_1.Name = "_ctlLine_1"
		Me._ctlLine_1.Size = New System.Drawing.Size(115, 1)
		Me._ctlLine_1.TabIndex = 327
		Me._ctlLine_2.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_2, CType(2, Short))
		Me._ctlLine_2.Location = New System.Drawing.Point(7, 49)
		Me._ctlLine_2.Name = "_ctlLine_2"
		Me._ctlLine_2.Size = New System.Drawing.Size(1, 26)
		Me._ctlLine_2.TabIndex = 328
		Me._ctlLine_3.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_3, CType(3, Short))
		Me._ctlLine_3.Location = New System.Drawing.Point(775, 17)
		Me._ctlLine_3.Name = "_ctlLine_3"
		Me._ctlLine_3.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_3.TabIndex = 329
		Me._ctlLine_4.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_4, CType(4, Short))
		Me._ctlLine_4.Location = New System.Drawing.Point(7, 49)
		Me._ctlLine_4.Name = "_ctlLine_4"
		Me._ctlLine_4.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_4.TabIndex = 330
		Me._ctlLine_5.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_5, CType(5, Short))
		Me._ctlLine_5.Location = New System.Drawing.Point(660, 17)
		Me._ctlLine_5.Name = "_ctlLine_5"
		Me._ctlLine_5.Size = New System.Drawing.Size(116, 1)
		Me._ctlLine_5.TabIndex = 331
		Me._ctlLine_6.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_6, CType(6, Short))
		Me._ctlLine_6.Location = New System.Drawing.Point(660, 17)
		Me._ctlLine_6.Name = "_ctlLine_6"
		Me._ctlLine_6.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_6.TabIndex = 332
		Me._ctlLine_7.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_7, CType(7, Short))
		Me._ctlLine_7.Location = New System.Drawing.Point(775, 17)
		Me._ctlLine_7.Name = "_ctlLine_7"
		Me._ctlLine_7.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_7.TabIndex = 333
		Me._ctlLine_8.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_8, CType(8, Short))
		Me._ctlLine_8.Location = New System.Drawing.Point(660, 49)
		Me._ctlLine_8.Name = "_ctlLine_8"
		Me._ctlLine_8.Size = New System.Drawing.Size(116, 1)
		Me._ctlLine_8.TabIndex = 334
		Me._ctlLine_9.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_9, CType(9, Short))
		Me._ctlLine_9.Location = New System.Drawing.Point(23, 41)
		Me._ctlLine_9.Name = "_ctlLine_9"
		Me._ctlLine_9.Size = New System.Drawing.Size(73, 1)
		Me._ctlLine_9.TabIndex = 335
		Me._ctlLine_9.Visible = False
		Me._ctlLine_10.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_10, CType(10, Short))
		Me._ctlLine_10.Location = New System.Drawing.Point(7, 49)
		Me._ctlLine_10.Name = "_ctlLine_10"
		Me._ctlLine_10.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_10.TabIndex = 336
		Me._ctlLine_11.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_11, CType(11, Short))
		Me._ctlLine_11.Location = New System.Drawing.Point(7, 49)
		Me._ctlLine_11.Name = "_ctlLine_11"
		Me._ctlLine_11.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_11.TabIndex = 337
		Me._ctlLine_12.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_12, CType(12, Short))
		Me._ctlLine_12.Location = New System.Drawing.Point(7, 97)
		Me._ctlLine_12.Name = "_ctlLine_12"
		Me._ctlLine_12.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_12.TabIndex = 338
		Me._ctlLine_13.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_13, CType(13, Short))
		Me._ctlLine_13.Location = New System.Drawing.Point(7, 145)
		Me._ctlLine_13.Name = "_ctlLine_13"
		Me._ctlLine_13.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_13.TabIndex = 339
		Me._ctlLine_14.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_14, CType(14, Short))
		Me._ctlLine_14.Location = New System.Drawing.Point(7, 193)
		Me._ctlLine_14.Name = "_ctlLine_14"
		Me._ctlLine_14.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_14.TabIndex = 340
		Me._ctlLine_15.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_15, CType(15, Short))
		Me._ctlLine_15.Location = New System.Drawing.Point(7, 241)
		Me._ctlLine_15.Name = "_ctlLine_15"
		Me._ctlLine_15.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_15.TabIndex = 341
		Me._ctlLine_16.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_16, CType(16, Short))
		Me._ctlLine_16.Location = New System.Drawing.Point(775, 49)
		Me._ctlLine_16.Name = "_ctlLine_16"
		Me._ctlLine_16.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_16.TabIndex = 342
		Me._ctlLine_17.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_17, CType(17, Short))
		Me._ctlLine_17.Location = New System.Drawing.Point(775, 97)
		Me._ctlLine_17.Name = "_ctlLine_17"
		Me._ctlLine_17.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_17.TabIndex = 343
		Me._ctlLine_18.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_18, CType(18, Short))
		Me._ctlLine_18.Location = New System.Drawing.Point(775, 145)
		Me._ctlLine_18.Name = "_ctlLine_18"
		Me._ctlLine_18.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_18.TabIndex = 344
		Me._ctlLine_19.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_19, CType(19, Short))
		Me._ctlLine_19.Location = New System.Drawing.Point(775, 193)
		Me._ctlLine_19.Name = "_ctlLine_19"
		Me._ctlLine_19.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_19.TabIndex = 345
		Me._ctlLine_20.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_20, CType(20, Short))
		Me._ctlLine_20.Location = New System.Drawing.Point(775, 241)
		Me._ctlLine_20.Name = "_ctlLine_20"
		Me._ctlLine_20.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_20.TabIndex = 346
		Me._ctlLine_21.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_21, CType(21, Short))
		Me._ctlLine_21.Location = New System.Drawing.Point(7, 289)
		Me._ctlLine_21.Name = "_ctlLine_21"
		Me._ctlLine_21.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_21.TabIndex = 347
		Me._ctlLine_22.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_22, CType(22, Short))
		Me._ctlLine_22.Location = New System.Drawing.Point(7, 81)
		Me._ctlLine_22.Name = "_ctlLine_22"
		Me._ctlLine_22.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_22.TabIndex = 348
		Me._ctlLine_23.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_23, CType(23, Short))
		Me._ctlLine_23.Location = New System.Drawing.Point(7, 81)
		Me._ctlLine_23.Name = "_ctlLine_23"
		Me._ctlLine_23.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_23.TabIndex = 349
		Me._ctlLine_24.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_24, CType(24, Short))
		Me._ctlLine_24.Location = New System.Drawing.Point(7, 129)
		Me._ctlLine_24.Name = "_ctlLine_24"
		Me._ctlLine_24.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_24.TabIndex = 350
		Me._ctlLine_25.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_25, CType(25, Short))
		Me._ctlLine_25.Location = New System.Drawing.Point(151, 81)
		Me._ctlLine_25.Name = "_ctlLine_25"
		Me._ctlLine_25.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_25.TabIndex = 351
		Me._ctlLine_26.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_26, CType(26, Short))
		Me._ctlLine_26.Location = New System.Drawing.Point(391, 81)
		Me._ctlLine_26.Name = "_ctlLine_26"
		Me._ctlLine_26.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_26.TabIndex = 352
		Me._ctlLine_27.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_27, CType(27, Short))
		Me._ctlLine_27.Location = New System.Drawing.Point(391, 129)
		Me._ctlLine_27.Name = "_ctlLine_27"
		Me._ctlLine_27.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_27.TabIndex = 353
		Me._ctlLine_28.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_28, CType(28, Short))
		Me._ctlLine_28.Location = New System.Drawing.Point(391, 177)
		Me._ctlLine_28.Name = "_ctlLine_28"
		Me._ctlLine_28.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_28.TabIndex = 354
		Me._ctlLine_29.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_29, CType(29, Short))
		Me._ctlLine_29.Location = New System.Drawing.Point(391, 81)
		Me._ctlLine_29.Name = "_ctlLine_29"
		Me._ctlLine_29.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_29.TabIndex = 355
		Me._ctlLine_30.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_30, CType(30, Short))
		Me._ctlLine_30.Location = New System.Drawing.Point(391, 129)
		Me._ctlLine_30.Name = "_ctlLine_30"
		Me._ctlLine_30.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_30.TabIndex = 356
		Me._ctlLine_31.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_31, CType(31, Short))
		Me._ctlLine_31.Location = New System.Drawing.Point(391, 177)
		Me._ctlLine_31.Name = "_ctlLine_31"
		Me._ctlLine_31.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_31.TabIndex = 357
		Me._ctlLine_32.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_32, CType(32, Short))
		Me._ctlLine_32.Location = New System.Drawing.Point(391, 225)
		Me._ctlLine_32.Name = "_ctlLine_32"
		Me._ctlLine_32.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_32.TabIndex = 358
		Me._ctlLine_33.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_33, CType(33, Short))
		Me._ctlLine_33.Location = New System.Drawing.Point(391, 273)
		Me._ctlLine_33.Name = "_ctlLine_33"
		Me._ctlLine_33.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_33.TabIndex = 359
		Me._ctlLine_34.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_34, CType(34, Short))
		Me._ctlLine_34.Location = New System.Drawing.Point(151, 97)
		Me._ctlLine_34.Name = "_ctlLine_34"
		Me._ctlLine_34.Size = New System.Drawing.Size(240, 1)
		Me._ctlLine_34.TabIndex = 360
		Me._ctlLine_35.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_35, CType(35, Short))
		Me._ctlLine_35.Location = New System.Drawing.Point(7, 161)
		Me._ctlLine_35.Name = "_ctlLine_35"
		Me._ctlLine_35.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_35.TabIndex = 361
		Me._ctlLine_37.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_37, CType(37, Short))
		Me._ctlLine_37.Location = New System.Drawing.Point(199, 161)
		Me._ctlLine_37.Name = "_ctlLine_37"
		Me._ctlLine_37.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_37.TabIndex = 362
		Me._ctlLine_38.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_38, CType(38, Short))
		Me._ctlLine_38.Location = New System.Drawing.Point(7, 177)
		Me._ctlLine_38.Name = "_ctlLine_38"
		Me._ctlLine_38.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_38.TabIndex = 363
		Me._ctlLine_39.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_39, CType(39, Short))
		Me._ctlLine_39.Location = New System.Drawing.Point(7, 177)
		Me._ctlLine_39.Name = "_ctlLine_39"
		Me._ctlLine_39.Size = New System.Drawing.Size(192, 1)
		Me._ctlLine_39.TabIndex = 364
		Me._ctlLine_40.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_40, CType(40, Short))
		Me._ctlLine_40.Location = New System.Drawing.Point(199, 177)
		Me._ctlLine_40.Name = "_ctlLine_40"
		Me._ctlLine_40.Size = New System.Drawing.Size(192, 1)
		Me._ctlLine_40.TabIndex = 365
		Me._ctlLine_41.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_41, CType(41, Short))
		Me._ctlLine_41.Location = New System.Drawing.Point(7, 193)
		Me._ctlLine_41.Name = "_ctlLine_41"
		Me._ctlLine_41.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_41.TabIndex = 366
		Me._ctlLine_42.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_42, CType(42, Short))
		Me._ctlLine_42.Location = New System.Drawing.Point(7, 241)
		Me._ctlLine_42.Name = "_ctlLine_42"
		Me._ctlLine_42.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_42.TabIndex = 367
		Me._ctlLine_43.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_43, CType(43, Short))
		Me._ctlLine_43.Location = New System.Drawing.Point(7, 193)
		Me._ctlLine_43.Name = "_ctlLine_43"
		Me._ctlLine_43.Size = New System.Drawing.Size(384, 1)
		Me._ctlLine_43.TabIndex = 368
		Me._ctlLine_44.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_44, CType(44, Short))
		Me._ctlLine_44.Location = New System.Drawing.Point(391, 193)
		Me._ctlLine_44.Name = "_ctlLine_44"
		Me._ctlLine_44.Size = New System.Drawing.Size(385, 1)
		Me._ctlLine_44.TabIndex = 369
		Me._ctlLine_45.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_45, CType(45, Short))
		Me._ctlLine_45.Location = New System.Drawing.Point(391, 193)
		Me._ctlLine_45.Name = "_ctlLine_45"
		Me._ctlLine_45.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_45.TabIndex = 370
		Me._ctlLine_46.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_46, CType(46, Short))
		Me._ctlLine_46.Location = New System.Drawing.Point(525, 193)
		Me._ctlLine_46.Name = "_ctlLine_46"
		Me._ctlLine_46.Size = New System.Drawing.Size(1, 32)
		Me._ctlLine_46.TabIndex = 371
		Me._ctlLine_47.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_47, CType(47, Short))
		Me._ctlLine_47.Location = New System.Drawing.Point(391, 225)
		Me._ctlLine_47.Name = "_ctlLine_47"
		Me._ctlLine_47.Size = New System.Drawing.Size(135, 1)
		Me._ctlLine_47.TabIndex = 372
		Me._ctlLine_48.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_48, CType(48, Short))
		Me._ctlLine_48.Location = New System.Drawing.Point(391, 225)
		Me._ctlLine_48.Name = "_ctlLine_48"
		Me._ctlLine_48.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_48.TabIndex = 373
		Me._ctlLine_49.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_49, CType(49, Short))
		Me._ctlLine_49.Location = New System.Drawing.Point(506, 225)
		Me._ctlLine_49.Name = "_ctlLine_49"
		Me._ctlLine_49.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_49.TabIndex = 374
		Me._ctlLine_50.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_50, CType(50, Short))
		Me._ctlLine_50.Location = New System.Drawing.Point(525, 225)
		Me._ctlLine_50.Name = "_ctlLine_50"
		Me._ctlLine_50.Size = New System.Drawing.Size(250, 1)
		Me._ctlLine_50.TabIndex = 375
		Me._ctlLine_51.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_51, CType(51, Short))
		Me._ctlLine_51.Location = New System.Drawing.Point(621, 225)
		Me._ctlLine_51.Name = "_ctlLine_51"
		Me._ctlLine_51.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_51.TabIndex = 376
		Me._ctlLine_52.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_52, CType(52, Short))
		Me._ctlLine_52.Location = New System.Drawing.Point(626, 241)
		Me._ctlLine_52.Name = "_ctlLine_52"
		Me._ctlLine_52.Size = New System.Drawing.Size(20, 1)
		Me._ctlLine_52.TabIndex = 377
		Me._ctlLine_53.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_53, CType(53, Short))
		Me._ctlLine_53.Location = New System.Drawing.Point(626, 241)
		Me._ctlLine_53.Name = "_ctlLine_53"
		Me._ctlLine_53.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_53.TabIndex = 378
		Me._ctlLine_54.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_54, CType(54, Short))
		Me._ctlLine_54.Location = New System.Drawing.Point(645, 241)
		Me._ctlLine_54.Name = "_ctlLine_54"
		Me._ctlLine_54.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_54.TabIndex = 379
		Me._ctlLine_55.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_55, CType(55, Short))
		Me._ctlLine_55.Location = New System.Drawing.Point(391, 257)
		Me._ctlLine_55.Name = "_ctlLine_55"
		Me._ctlLine_55.Size = New System.Drawing.Size(116, 1)
		Me._ctlLine_55.TabIndex = 380
		Me._ctlLine_56.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_56, CType(56, Short))
		Me._ctlLine_56.Location = New System.Drawing.Point(506, 257)
		Me._ctlLine_56.Name = "_ctlLine_56"
		Me._ctlLine_56.Size = New System.Drawing.Size(116, 1)
		Me._ctlLine_56.TabIndex = 381
		Me._ctlLine_57.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_57, CType(57, Short))
		Me._ctlLine_57.Location = New System.Drawing.Point(621, 257)
		Me._ctlLine_57.Name = "_ctlLine_57"
		Me._ctlLine_57.Size = New System.Drawing.Size(154, 1)
		Me._ctlLine_57.TabIndex = 382
		Me._ctlLine_58.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_58, CType(58, Short))
		Me._ctlLine_58.Location = New System.Drawing.Point(74, 281)
		Me._ctlLine_58.Name = "_ctlLine_58"
		Me._ctlLine_58.Size = New System.Drawing.Size(1, 8)
		Me._ctlLine_58.TabIndex = 383
		Me._ctlLine_59.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_59, CType(59, Short))
		Me._ctlLine_59.Location = New System.Drawing.Point(7, 289)
		Me._ctlLine_59.Name = "_ctlLine_59"
		Me._ctlLine_59.Size = New System.Drawing.Size(384, 1)
		Me._ctlLine_59.TabIndex = 384
		Me._ctlLine_60.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_60, CType(60, Short))
		Me._ctlLine_60.Location = New System.Drawing.Point(391, 289)
		Me._ctlLine_60.Name = "_ctlLine_60"
		Me._ctlLine_60.Size = New System.Drawing.Size(385, 1)
		Me._ctlLine_60.TabIndex = 385
		Me._ctlLine_61.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_61, CType(61, Short))
		Me._ctlLine_61.Location = New System.Drawing.Point(391, 289)
		Me._ctlLine_61.Name = "_ctlLine_61"
		Me._ctlLine_61.Size = New System.Drawing.Size(385, 1)
		Me._ctlLine_61.TabIndex = 386
		Me._ctlLine_62.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_62, CType(62, Short))
		Me._ctlLine_62.Location = New System.Drawing.Point(7, 305)
		Me._ctlLine_62.Name = "_ctlLine_62"
		Me._ctlLine_62.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_62.TabIndex = 387
		Me._ctlLine_63.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_63, CType(63, Short))
		Me._ctlLine_63.Location = New System.Drawing.Point(7, 305)
		Me._ctlLine_63.Name = "_ctlLine_63"
		Me._ctlLine_63.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_63.TabIndex = 388
		Me._ctlLine_64.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_64, CType(64, Short))
		Me._ctlLine_64.Location = New System.Drawing.Point(7, 353)
		Me._ctlLine_64.Name = "_ctlLine_64"
		Me._ctlLine_64.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_64.TabIndex = 389
		Me._ctlLine_65.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_65, CType(65, Short))
		Me._ctlLine_65.Location = New System.Drawing.Point(775, 305)
		Me._ctlLine_65.Name = "_ctlLine_65"
		Me._ctlLine_65.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_65.TabIndex = 390
		Me._ctlLine_66.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_66, CType(66, Short))
		Me._ctlLine_66.Location = New System.Drawing.Point(775, 353)
		Me._ctlLine_66.Name = "_ctlLine_66"
		Me._ctlLine_66.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_66.TabIndex = 391
		Me._ctlLine_67.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_67, CType(67, Short))
		Me._ctlLine_67.Location = New System.Drawing.Point(7, 401)
		Me._ctlLine_67.Name = "_ctlLine_67"
		Me._ctlLine_67.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_67.TabIndex = 392
		Me._ctlLine_68.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_68, CType(68, Short))
		Me._ctlLine_68.Location = New System.Drawing.Point(7, 474)
		Me._ctlLine_68.Name = "_ctlLine_68"
		Me._ctlLine_68.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_68.TabIndex = 393
		Me._ctlLine_69.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_69, CType(69, Short))
		Me._ctlLine_69.Location = New System.Drawing.Point(7, 474)
		Me._ctlLine_69.Name = "_ctlLine_69"
		Me._ctlLine_69.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_69.TabIndex = 394
		Me._ctlLine_70.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_70, CType(70, Short))
		Me._ctlLine_70.Location = New System.Drawing.Point(7, 522)
		Me._ctlLine_70.Name = "_ctlLine_70"
		Me._ctlLine_70.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_70.TabIndex = 395
		Me._ctlLine_71.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_71, CType(71, Short))
		Me._ctlLine_71.Location = New System.Drawing.Point(7, 513)
		Me._ctlLine_71.Name = "_ctlLine_71"
		Me._ctlLine_71.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_71.TabIndex = 396
		Me._ctlLine_72.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_72, CType(72, Short))
		Me._ctlLine_72.Location = New System.Drawing.Point(7, 561)
		Me._ctlLine_72.Name = "_ctlLine_72"
		Me._ctlLine_72.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_72.TabIndex = 397
		Me._ctlLine_73.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_73, CType(73, Short))
		Me._ctlLine_73.Location = New System.Drawing.Point(7, 609)
		Me._ctlLine_73.Name = "_ctlLine_73"
		Me._ctlLine_73.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_73.TabIndex = 398
		Me._ctlLine_74.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_74, CType(74, Short))
		Me._ctlLine_74.Location = New System.Drawing.Point(775, 474)
		Me._ctlLine_74.Name = "_ctlLine_74"
		Me._ctlLine_74.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_74.TabIndex = 399
		Me._ctlLine_75.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_75, CType(75, Short))
		Me._ctlLine_75.Location = New System.Drawing.Point(775, 522)
		Me._ctlLine_75.Name = "_ctlLine_75"
		Me._ctlLine_75.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_75.TabIndex = 400
		Me._ctlLine_76.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_76, CType(76, Short))
		Me._ctlLine_76.Location = New System.Drawing.Point(775, 513)
		Me._ctlLine_76.Name = "_ctlLine_76"
		Me._ctlLine_76.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_76.TabIndex = 401
		Me._ctlLine_77.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_77, CType(77, Short))
		Me._ctlLine_77.Location = New System.Drawing.Point(775, 561)
		Me._ctlLine_77.Name = "_ctlLine_77"
		Me._ctlLine_77.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_77.TabIndex = 402
		Me._ctlLine_78.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_78, CType(78, Short))
		Me._ctlLine_78.Location = New System.Drawing.Point(775, 609)
		Me._ctlLine_78.Name = "_ctlLine_78"
		Me._ctlLine_78.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_78.TabIndex = 403
		Me._ctlLine_79.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_79, CType(79, Short))
		Me._ctlLine_79.Location = New System.Drawing.Point(7, 641)
		Me._ctlLine_79.Name = "_ctlLine_79"
		Me._ctlLine_79.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_79.TabIndex = 404
		Me._ctlLine_80.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_80, CType(80, Short))
		Me._ctlLine_80.Location = New System.Drawing.Point(573, 474)
		Me._ctlLine_80.Name = "_ctlLine_80"
		Me._ctlLine_80.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_80.TabIndex = 405
		Me._ctlLine_81.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_81, CType(81, Short))
		Me._ctlLine_81.Location = New System.Drawing.Point(689, 474)
		Me._ctlLine_81.Name = "_ctlLine_81"
		Me._ctlLine_81.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_81.TabIndex = 406
		Me._ctlLine_82.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_82, CType(82, Short))
		Me._ctlLine_82.Location = New System.Drawing.Point(7, 490)
		Me._ctlLine_82.Name = "_ctlLine_82"
		Me._ctlLine_82.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_82.TabIndex = 407
		Me._ctlLine_83.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_83, CType(83, Short))
		Me._ctlLine_83.Location = New System.Drawing.Point(573, 490)
		Me._ctlLine_83.Name = "_ctlLine_83"
		Me._ctlLine_83.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_83.TabIndex = 408
		Me._ctlLine_84.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_84, CType(84, Short))
		Me._ctlLine_84.Location = New System.Drawing.Point(689, 490)
		Me._ctlLine_84.Name = "_ctlLine_84"
		Me._ctlLine_84.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_84.TabIndex = 409
		Me._ctlLine_85.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_85, CType(85, Short))
		Me._ctlLine_85.Location = New System.Drawing.Point(573, 507)
		Me._ctlLine_85.Name = "_ctlLine_85"
		Me._ctlLine_85.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_85.TabIndex = 410
		Me._ctlLine_86.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_86, CType(86, Short))
		Me._ctlLine_86.Location = New System.Drawing.Point(689, 507)
		Me._ctlLine_86.Name = "_ctlLine_86"
		Me._ctlLine_86.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_86.TabIndex = 411
		Me._ctlLine_87.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_87, CType(87, Short))
		Me._ctlLine_87.Location = New System.Drawing.Point(573, 522)
		Me._ctlLine_87.Name = "_ctlLine_87"
		Me._ctlLine_87.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_87.TabIndex = 412
		Me._ctlLine_88.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_88, CType(88, Short))
		Me._ctlLine_88.Location = New System.Drawing.Point(689, 522)
		Me._ctlLine_88.Name = "_ctlLine_88"
		Me._ctlLine_88.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_88.TabIndex = 413
		Me._ctlLine_89.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_89, CType(89, Short))
		Me._ctlLine_89.Location = New System.Drawing.Point(573, 481)
		Me._ctlLine_89.Name = "_ctlLine_89"
		Me._ctlLine_89.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_89.TabIndex = 414
		Me._ctlLine_90.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_90, CType(90, Short))
		Me._ctlLine_90.Location = New System.Drawing.Point(689, 481)
		Me._ctlLine_90.Name = "_ctlLine_90"
		Me._ctlLine_90.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_90.TabIndex = 415
		Me._ctlLine_91.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_91, CType(91, Short))
		Me._ctlLine_91.Location = New System.Drawing.Point(573, 497)
		Me._ctlLine_91.Name = "_ctlLine_91"
		Me._ctlLine_91.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_91.TabIndex = 416
		Me._ctlLine_92.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_92, CType(92, Short))
		Me._ctlLine_92.Location = New System.Drawing.Point(689, 497)
		Me._ctlLine_92.Name = "_ctlLine_92"
		Me._ctlLine_92.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_92.TabIndex = 417
		Me._ctlLine_93.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_93, CType(93, Short))
		Me._ctlLine_93.Location = New System.Drawing.Point(573, 513)
		Me._ctlLine_93.Name = "_ctlLine_93"
		Me._ctlLine_93.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_93.TabIndex = 418
		Me._ctlLine_94.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_94, CType(94, Short))
		Me._ctlLine_94.Location = New System.Drawing.Point(689, 513)
		Me._ctlLine_94.Name = "_ctlLine_94"
		Me._ctlLine_94.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_94.TabIndex = 419
		Me._ctlLine_95.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_95, CType(95, Short))
		Me._ctlLine_95.Location = New System.Drawing.Point(573, 529)
		Me._ctlLine_95.Name = "_ctlLine_95"
		Me._ctlLine_95.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_95.TabIndex = 420
		Me._ctlLine_96.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_96, CType(96, Short))
		Me._ctlLine_96.Location = New System.Drawing.Point(689, 529)
		Me._ctlLine_96.Name = "_ctlLine_96"
		Me._ctlLine_96.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_96.TabIndex = 421
		Me._ctlLine_97.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_97, CType(97, Short))
		Me._ctlLine_97.Location = New System.Drawing.Point(573, 545)
		Me._ctlLine_97.Name = "_ctlLine_97"
		Me._ctlLine_97.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_97.TabIndex = 422
		Me._ctlLine_98.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_98, CType(98, Short))
		Me._ctlLine_98.Location = New System.Drawing.Point(689, 545)
		Me._ctlLine_98.Name = "_ctlLine_98"
		Me._ctlLine_98.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_98.TabIndex = 423
		Me._ctlLine_99.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_99, CType(99, Short))
		Me._ctlLine_99.Location = New System.Drawing.Point(573, 561)
		Me._ctlLine_99.Name = "_ctlLine_99"
		Me._ctlLine_99.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_99.TabIndex = 424
		Me._ctlLine_100.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_100, CType(100, Short))
		Me._ctlLine_100.Location = New System.Drawing.Point(689, 561)
		Me._ctlLine_100.Name = "_ctlLine_100"
		Me._ctlLine_100.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_100.TabIndex = 425
		Me._ctlLine_101.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_101, CType(101, Short))
		Me._ctlLine_101.Location = New System.Drawing.Point(573, 577)
		Me._ctlLine_101.Name = "_ctlLine_101"
		Me._ctlLine_101.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_101.TabIndex = 426
		Me._ctlLine_102.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_102, CType(102, Short))
		Me._ctlLine_102.Location = New System.Drawing.Point(689, 577)
		Me._ctlLine_102.Name = "_ctlLine_102"
		Me._ctlLine_102.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_102.TabIndex = 427
		Me._ctlLine_103.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_103, CType(103, Short))
		Me._ctlLine_103.Location = New System.Drawing.Point(573, 593)
		Me._ctlLine_103.Name = "_ctlLine_103"
		Me._ctlLine_103.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_103.TabIndex = 428
		Me._ctlLine_104.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_104, CType(104, Short))
		Me._ctlLine_104.Location = New System.Drawing.Point(689, 593)
		Me._ctlLine_104.Name = "_ctlLine_104"
		Me._ctlLine_104.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_104.TabIndex = 429
		Me._ctlLine_105.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_105, CType(105, Short))
		Me._ctlLine_105.Location = New System.Drawing.Point(573, 609)
		Me._ctlLine_105.Name = "_ctlLine_105"
		Me._ctlLine_105.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_105.TabIndex = 430
		Me._ctlLine_106.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_106, CType(106, Short))
		Me._ctlLine_106.Location = New System.Drawing.Point(689, 609)
		Me._ctlLine_106.Name = "_ctlLine_106"
		Me._ctlLine_106.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_106.TabIndex = 431
		Me._ctlLine_107.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_107, CType(107, Short))
		Me._ctlLine_107.Location = New System.Drawing.Point(573, 625)
		Me._ctlLine_107.Name = "_ctlLine_107"
		Me._ctlLine_107.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_107.TabIndex = 432
		Me._ctlLine_108.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_108, CType(108, Short))
		Me._ctlLine_108.Location = New System.Drawing.Point(689, 625)
		Me._ctlLine_108.Name = "_ctlLine_108"
		Me._ctlLine_108.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_108.TabIndex = 433
		Me._ctlLine_109.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_109, CType(109, Short))
		Me._ctlLine_109.Location = New System.Drawing.Point(7, 657)
		Me._ctlLine_109.Name = "_ctlLine_109"
		Me._ctlLine_109.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_109.TabIndex = 434
		Me._ctlLine_110.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_110, CType(110, Short))
		Me._ctlLine_110.Location = New System.Drawing.Point(7, 657)
		Me._ctlLine_110.Name = "_ctlLine_110"
		Me._ctlLine_110.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_110.TabIndex = 435
		Me._ctlLine_111.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_111, CType(111, Short))
		Me._ctlLine_111.Location = New System.Drawing.Point(7, 705)
		Me._ctlLine_111.Name = "_ctlLine_111"
		Me._ctlLine_111.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_111.TabIndex = 436
		Me._ctlLine_112.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_112, CType(112, Short))
		Me._ctlLine_112.Location = New System.Drawing.Point(7, 753)
		Me._ctlLine_112.Name = "_ctlLine_112"
		Me._ctlLine_112.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_112.TabIndex = 437
		Me._ctlLine_113.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_113, CType(113, Short))
		Me._ctlLine_113.Location = New System.Drawing.Point(775, 657)
		Me._ctlLine_113.Name = "_ctlLine_113"
		Me._ctlLine_113.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_113.TabIndex = 438
		Me._ctlLine_114.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_114, CType(114, Short))
		Me._ctlLine_114.Location = New System.Drawing.Point(775, 705)
		Me._ctlLine_114.Name = "_ctlLine_114"
		Me._ctlLine_114.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_114.TabIndex = 439
		Me._ctlLine_115.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_115, CType(115, Short))
		Me._ctlLine_115.Location = New System.Drawing.Point(775, 753)
		Me._ctlLine_115.Name = "_ctlLine_115"
		Me._ctlLine_115.Size = New System.Drawing.Size(1, 33)
		Me._ctlLine_115.TabIndex = 440
		Me._ctlLine_116.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_116, CType(116, Short))
		Me._ctlLine_116.Location = New System.Drawing.Point(7, 785)
		Me._ctlLine_116.Name = "_ctlLine_116"
		Me._ctlLine_116.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_116.TabIndex = 441
		Me._ctlLine_117.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_117, CType(117, Short))
		Me._ctlLine_117.Location = New System.Drawing.Point(7, 801)
		Me._ctlLine_117.Name = "_ctlLine_117"
		Me._ctlLine_117.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_117.TabIndex = 442
		Me._ctlLine_118.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_118, CType(118, Short))
		Me._ctlLine_118.Location = New System.Drawing.Point(7, 801)
		Me._ctlLine_118.Name = "_ctlLine_118"
		Me._ctlLine_118.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_118.TabIndex = 443
		Me._ctlLine_119.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_119, CType(119, Short))
		Me._ctlLine_119.Location = New System.Drawing.Point(7, 849)
		Me._ctlLine_119.Name = "_ctlLine_119"
		Me._ctlLine_119.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_119.TabIndex = 444
		Me._ctlLine_120.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_120, CType(120, Short))
		Me._ctlLine_120.Location = New System.Drawing.Point(775, 801)
		Me._ctlLine_120.Name = "_ctlLine_120"
		Me._ctlLine_120.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_120.TabIndex = 445
		Me._ctlLine_121.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_121, CType(121, Short))
		Me._ctlLine_121.Location = New System.Drawing.Point(775, 849)
		Me._ctlLine_121.Name = "_ctlLine_121"
		Me._ctlLine_121.Size = New System.Drawing.Size(1, 17)
		Me._ctlLine_121.TabIndex = 446
		Me._ctlLine_122.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_122, CType(122, Short))
		Me._ctlLine_122.Location = New System.Drawing.Point(7, 865)
		Me._ctlLine_122.Name = "_ctlLine_122"
		Me._ctlLine_122.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_122.TabIndex = 447
		Me._ctlLine_123.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_123, CType(123, Short))
		Me._ctlLine_123.Location = New System.Drawing.Point(7, 881)
		Me._ctlLine_123.Name = "_ctlLine_123"
		Me._ctlLine_123.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_123.TabIndex = 448
		Me._ctlLine_124.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_124, CType(124, Short))
		Me._ctlLine_124.Location = New System.Drawing.Point(7, 929)
		Me._ctlLine_124.Name = "_ctlLine_124"
		Me._ctlLine_124.Size = New System.Drawing.Size(1, 48)
		Me._ctlLine_124.TabIndex = 449
		Me._ctlLine_125.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_125, CType(125, Short))
		Me._ctlLine_125.Location = New System.Drawing.Point(7, 977)
		Me._ctlLine_125.Name = "_ctlLine_125"
		Me._ctlLine_125.Size = New System.Drawing.Size(1, 16)
		Me._ctlLine_125.TabIndex = 450
		Me._ctlLine_126.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_126, CType(126, Short))
		Me._ctlLine_126.Location = New System.Drawing.Point(7, 881)
		Me._ctlLine_126.Name = "_ctlLine_126"
		Me._ctlLine_126.Size = New System.Drawing.Size(768, 1)
		Me._ctlLine_126.TabIndex = 451
		Me._ctlLine_127.BackColor = System.Drawing.SystemColors.WindowText
		Me.ctlLine.SetIndex(_ctlLine_127, CType(127, Short))
		Me._ctlLine_127.Location = New System.Drawing.Point(7, 881)
		Me._ctlLine_127.Name = "_ctlLine_127"
		Me._ctlLine_127.Size = New System.Drawing.Size(1, 48)
	End Sub
#End Region 
End Class

Partial Class frmAutoP2
    Inherits frmLegacyACORDForm
#Region "Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        _ctlLabel_778.BackColor = System.Drawing.Color.White
        _ctlLabel_778.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_778.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_778.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_778, CType(778, Short))
        _ctlLabel_778.Location = New System.Drawing.Point(42, 741)
        _ctlLabel_778.Name = "_ctlLabel_778"
        _ctlLabel_778.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_778.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_778.TabIndex = 777
        _ctlLabel_779.AutoSize = True
        _ctlLabel_779.BackColor = System.Drawing.Color.White
        _ctlLabel_779.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_779.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_779.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_779, CType(779, Short))
        _ctlLabel_779.Location = New System.Drawing.Point(111, 741)
        _ctlLabel_779.Name = "_ctlLabel_779"
        _ctlLabel_779.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_779.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_779.TabIndex = 778
        _ctlLabel_780.AutoSize = True
        _ctlLabel_780.BackColor = System.Drawing.Color.White
        _ctlLabel_780.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_780.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_780.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_780, CType(780, Short))
        _ctlLabel_780.Location = New System.Drawing.Point(133, 741)
        _ctlLabel_780.Name = "_ctlLabel_780"
        _ctlLabel_780.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_780.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_780.TabIndex = 779
        _ctlLabel_781.AutoSize = True
        _ctlLabel_781.BackColor = System.Drawing.Color.White
        _ctlLabel_781.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_781.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_781.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_781, CType(781, Short))
        _ctlLabel_781.Location = New System.Drawing.Point(167, 741)
        _ctlLabel_781.Name = "_ctlLabel_781"
        _ctlLabel_781.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_781.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_781.TabIndex = 780
        _ctlLabel_782.AutoSize = True
        _ctlLabel_782.BackColor = System.Drawing.Color.White
        _ctlLabel_782.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_782.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_782.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_782, CType(782, Short))
        _ctlLabel_782.Location = New System.Drawing.Point(189, 741)
        _ctlLabel_782.Name = "_ctlLabel_782"
        _ctlLabel_782.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_782.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_782.TabIndex = 781
        _ctlLabel_783.AutoSize = True
        _ctlLabel_783.BackColor = System.Drawing.Color.White
        _ctlLabel_783.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_783.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_783.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_783, CType(783, Short))
        _ctlLabel_783.Location = New System.Drawing.Point(214, 741)
        _ctlLabel_783.Name = "_ctlLabel_783"
        _ctlLabel_783.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_783.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_783.TabIndex = 782
        _ctlLabel_784.AutoSize = True
        _ctlLabel_784.BackColor = System.Drawing.Color.White
        _ctlLabel_784.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_784.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_784.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_784, CType(784, Short))
        _ctlLabel_784.Location = New System.Drawing.Point(269, 741)
        _ctlLabel_784.Name = "_ctlLabel_784"
        _ctlLabel_784.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_784.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_784.TabIndex = 783
        _ctlLabel_785.AutoSize = True
        _ctlLabel_785.BackColor = System.Drawing.Color.White
        _ctlLabel_785.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_785.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_785.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_785, CType(785, Short))
        _ctlLabel_785.Location = New System.Drawing.Point(291, 741)
        _ctlLabel_785.Name = "_ctlLabel_785"
        _ctlLabel_785.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_785.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_785.TabIndex = 784
        _ctlLabel_786.AutoSize = True
        _ctlLabel_786.BackColor = System.Drawing.Color.White
        _ctlLabel_786.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_786.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_786.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_786, CType(786, Short))
        _ctlLabel_786.Location = New System.Drawing.Point(329, 741)
        _ctlLabel_786.Name = "_ctlLabel_786"
        _ctlLabel_786.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_786.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_786.TabIndex = 785
        _ctlLabel_787.AutoSize = True
        _ctlLabel_787.BackColor = System.Drawing.Color.White
        _ctlLabel_787.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_787.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_787.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_787, CType(787, Short))
        _ctlLabel_787.Location = New System.Drawing.Point(360, 741)
        _ctlLabel_787.Name = "_ctlLabel_787"
        _ctlLabel_787.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_787.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_787.TabIndex = 786
        _ctlLabel_788.AutoSize = True
        _ctlLabel_788.BackColor = System.Drawing.Color.White
        _ctlLabel_788.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_788.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_788.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_788, CType(788, Short))
        _ctlLabel_788.Location = New System.Drawing.Point(401, 741)
        _ctlLabel_788.Name = "_ctlLabel_788"
        _ctlLabel_788.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_788.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_788.TabIndex = 787
        _ctlLabel_789.AutoSize = True
        _ctlLabel_789.BackColor = System.Drawing.Color.White
        _ctlLabel_789.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_789.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_789.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_789, CType(789, Short))
        _ctlLabel_789.Location = New System.Drawing.Point(407, 741)
        _ctlLabel_789.Name = "_ctlLabel_789"
        _ctlLabel_789.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_789.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_789.TabIndex = 788
        _ctlLabel_790.AutoSize = True
        _ctlLabel_790.BackColor = System.Drawing.Color.White
        _ctlLabel_790.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_790.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_790.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_790, CType(790, Short))
        _ctlLabel_790.Location = New System.Drawing.Point(432, 741)
        _ctlLabel_790.Name = "_ctlLabel_790"
        _ctlLabel_790.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_790.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_790.TabIndex = 789
        _ctlLabel_791.AutoSize = True
        _ctlLabel_791.BackColor = System.Drawing.Color.White
        _ctlLabel_791.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_791.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_791.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_791, CType(791, Short))
        _ctlLabel_791.Location = New System.Drawing.Point(461, 741)
        _ctlLabel_791.Name = "_ctlLabel_791"
        _ctlLabel_791.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_791.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_791.TabIndex = 790
        _ctlLabel_792.AutoSize = True
        _ctlLabel_792.BackColor = System.Drawing.Color.White
        _ctlLabel_792.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_792.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_792.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_792, CType(792, Short))
        _ctlLabel_792.Location = New System.Drawing.Point(490, 741)
        _ctlLabel_792.Name = "_ctlLabel_792"
        _ctlLabel_792.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_792.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_792.TabIndex = 791
        _ctlLabel_793.AutoSize = True
        _ctlLabel_793.BackColor = System.Drawing.Color.White
        _ctlLabel_793.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_793.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_793.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_793, CType(793, Short))
        _ctlLabel_793.Location = New System.Drawing.Point(511, 741)
        _ctlLabel_793.Name = "_ctlLabel_793"
        _ctlLabel_793.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_793.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_793.TabIndex = 792
        _ctlLabel_794.AutoSize = True
        _ctlLabel_794.BackColor = System.Drawing.Color.White
        _ctlLabel_794.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_794.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_794.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_794, CType(794, Short))
        _ctlLabel_794.Location = New System.Drawing.Point(576, 741)
        _ctlLabel_794.Name = "_ctlLabel_794"
        _ctlLabel_794.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_794.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_794.TabIndex = 793
        _ctlLabel_795.AutoSize = True
        _ctlLabel_795.BackColor = System.Drawing.Color.White
        _ctlLabel_795.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_795.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_795.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_795, CType(795, Short))
        _ctlLabel_795.Location = New System.Drawing.Point(593, 741)
        _ctlLabel_795.Name = "_ctlLabel_795"
        _ctlLabel_795.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_795.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_795.TabIndex = 794
        _ctlLabel_796.AutoSize = True
        _ctlLabel_796.BackColor = System.Drawing.Color.White
        _ctlLabel_796.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_796.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_796.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_796, CType(796, Short))
        _ctlLabel_796.Location = New System.Drawing.Point(610, 741)
        _ctlLabel_796.Name = "_ctlLabel_796"
        _ctlLabel_796.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_796.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_796.TabIndex = 795
        _ctlLabel_797.AutoSize = True
        _ctlLabel_797.BackColor = System.Drawing.Color.White
        _ctlLabel_797.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_797.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_797.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_797, CType(797, Short))
        _ctlLabel_797.Location = New System.Drawing.Point(626, 741)
        _ctlLabel_797.Name = "_ctlLabel_797"
        _ctlLabel_797.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_797.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_797.TabIndex = 796
        _ctlLabel_798.AutoSize = True
        _ctlLabel_798.BackColor = System.Drawing.Color.White
        _ctlLabel_798.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_798.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_798.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_798, CType(798, Short))
        _ctlLabel_798.Location = New System.Drawing.Point(632, 741)
        _ctlLabel_798.Name = "_ctlLabel_798"
        _ctlLabel_798.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_798.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_798.TabIndex = 797
        _ctlLabel_799.AutoSize = True
        _ctlLabel_799.BackColor = System.Drawing.Color.White
        _ctlLabel_799.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_799.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_799.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_799, CType(799, Short))
        _ctlLabel_799.Location = New System.Drawing.Point(662, 741)
        _ctlLabel_799.Name = "_ctlLabel_799"
        _ctlLabel_799.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_799.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_799.TabIndex = 798
        _ctlLabel_800.AutoSize = True
        _ctlLabel_800.BackColor = System.Drawing.Color.White
        _ctlLabel_800.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_800.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_800.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_800, CType(800, Short))
        _ctlLabel_800.Location = New System.Drawing.Point(689, 741)
        _ctlLabel_800.Name = "_ctlLabel_800"
        _ctlLabel_800.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_800.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_800.TabIndex = 799
        _ctlLabel_801.AutoSize = True
        _ctlLabel_801.BackColor = System.Drawing.Color.White
        _ctlLabel_801.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_801.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_801.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_801, CType(801, Short))
        _ctlLabel_801.Location = New System.Drawing.Point(3, 751)
        _ctlLabel_801.Name = "_ctlLabel_801"
        _ctlLabel_801.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_801.Size = New System.Drawing.Size(454, 13)
        _ctlLabel_801.TabIndex = 800
        _ctlLabel_801.Text = "UNABLE TO OBTAIN COVERAGE DESIRED THROUGH THE NORMAL INSURANCE MARKET."
        _ctlLabel_802.AutoSize = True
        _ctlLabel_802.BackColor = System.Drawing.Color.White
        _ctlLabel_802.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_802.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_802.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_802, CType(802, Short))
        _ctlLabel_802.Location = New System.Drawing.Point(23, 751)
        _ctlLabel_802.Name = "_ctlLabel_802"
        _ctlLabel_802.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_802.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_802.TabIndex = 801
        _ctlLabel_803.AutoSize = True
        _ctlLabel_803.BackColor = System.Drawing.Color.White
        _ctlLabel_803.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_803.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_803.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_803, CType(803, Short))
        _ctlLabel_803.Location = New System.Drawing.Point(63, 751)
        _ctlLabel_803.Name = "_ctlLabel_803"
        _ctlLabel_803.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_803.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_803.TabIndex = 802
        _ctlLabel_804.AutoSize = True
        _ctlLabel_804.BackColor = System.Drawing.Color.White
        _ctlLabel_804.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_804.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_804.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_804, CType(804, Short))
        _ctlLabel_804.Location = New System.Drawing.Point(118, 751)
        _ctlLabel_804.Name = "_ctlLabel_804"
        _ctlLabel_804.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_804.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_804.TabIndex = 803
        _ctlLabel_805.AutoSize = True
        _ctlLabel_805.BackColor = System.Drawing.Color.White
        _ctlLabel_805.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_805.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_805.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_805, CType(805, Short))
        _ctlLabel_805.Location = New System.Drawing.Point(161, 751)
        _ctlLabel_805.Name = "_ctlLabel_805"
        _ctlLabel_805.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_805.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_805.TabIndex = 804
        _ctlLabel_806.AutoSize = True
        _ctlLabel_806.BackColor = System.Drawing.Color.White
        _ctlLabel_806.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_806.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_806.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_806, CType(806, Short))
        _ctlLabel_806.Location = New System.Drawing.Point(212, 751)
        _ctlLabel_806.Name = "_ctlLabel_806"
        _ctlLabel_806.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_806.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_806.TabIndex = 805
        _ctlLabel_807.AutoSize = True
        _ctlLabel_807.BackColor = System.Drawing.Color.White
        _ctlLabel_807.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_807.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_807.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_807, CType(807, Short))
        _ctlLabel_807.Location = New System.Drawing.Point(234, 751)
        _ctlLabel_807.Name = "_ctlLabel_807"
        _ctlLabel_807.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_807.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_807.TabIndex = 806
        _ctlLabel_808.AutoSize = True
        _ctlLabel_808.BackColor = System.Drawing.Color.White
        _ctlLabel_808.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_808.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_808.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_808, CType(808, Short))
        _ctlLabel_808.Location = New System.Drawing.Point(278, 751)
        _ctlLabel_808.Name = "_ctlLabel_808"
        _ctlLabel_808.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_808.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_808.TabIndex = 807
        _ctlLabel_809.AutoSize = True
        _ctlLabel_809.BackColor = System.Drawing.Color.White
        _ctlLabel_809.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_809.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_809.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_809, CType(809, Short))
        _ctlLabel_809.Location = New System.Drawing.Point(336, 751)
        _ctlLabel_809.Name = "_ctlLabel_809"
        _ctlLabel_809.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_809.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_809.TabIndex = 808
        _ctlLabel_810.AutoSize = True
        _ctlLabel_810.BackColor = System.Drawing.Color.White
        _ctlLabel_810.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_810.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_810.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_810, CType(810, Short))
        _ctlLabel_810.Location = New System.Drawing.Point(376, 751)
        _ctlLabel_810.Name = "_ctlLabel_810"
        _ctlLabel_810.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_810.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_810.TabIndex = 809
        _ctlLabel_811.AutoSize = True
        _ctlLabel_811.BackColor = System.Drawing.Color.White
        _ctlLabel_811.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_811.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_811.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_811, CType(811, Short))
        _ctlLabel_811.Location = New System.Drawing.Point(7, 769)
        _ctlLabel_811.Name = "_ctlLabel_811"
        _ctlLabel_811.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_811.Size = New System.Drawing.Size(533, 12)
        _ctlLabel_811.TabIndex = 810
        _ctlLabel_811.Text = "PRODUCER'S STATEMENT: I CERTIFY TO THE BEST OF MY KNOWLEDGE AND BELIEF THAT THE S" & "IGNATURE OF THE"
        _ctlLabel_812.AutoSize = True
        _ctlLabel_812.BackColor = System.Drawing.Color.White
        _ctlLabel_812.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_812.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_812.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_812, CType(812, Short))
        _ctlLabel_812.Location = New System.Drawing.Point(58, 769)
        _ctlLabel_812.Name = "_ctlLabel_812"
        _ctlLabel_812.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_812.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_812.TabIndex = 811
        _ctlLabel_813.AutoSize = True
        _ctlLabel_813.BackColor = System.Drawing.Color.White
        _ctlLabel_813.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_813.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_813.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_813, CType(813, Short))
        _ctlLabel_813.Location = New System.Drawing.Point(61, 769)
        _ctlLabel_813.Name = "_ctlLabel_813"
        _ctlLabel_813.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_813.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_813.TabIndex = 812
        _ctlLabel_814.AutoSize = True
        _ctlLabel_814.BackColor = System.Drawing.Color.White
        _ctlLabel_814.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_814.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_814.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_814, CType(814, Short))
        _ctlLabel_814.Location = New System.Drawing.Point(71, 769)
        _ctlLabel_814.Name = "_ctlLabel_814"
        _ctlLabel_814.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_814.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_814.TabIndex = 813
        _ctlLabel_815.AutoSize = True
        _ctlLabel_815.BackColor = System.Drawing.Color.White
        _ctlLabel_815.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_815.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_815.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_815, CType(815, Short))
        _ctlLabel_815.Location = New System.Drawing.Point(129, 769)
        _ctlLabel_815.Name = "_ctlLabel_815"
        _ctlLabel_815.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_815.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_815.TabIndex = 814
        _ctlLabel_816.AutoSize = True
        _ctlLabel_816.BackColor = System.Drawing.Color.White
        _ctlLabel_816.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_816.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_816.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_816, CType(816, Short))
        _ctlLabel_816.Location = New System.Drawing.Point(135, 769)
        _ctlLabel_816.Name = "_ctlLabel_816"
        _ctlLabel_816.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_816.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_816.TabIndex = 815
        _ctlLabel_817.AutoSize = True
        _ctlLabel_817.BackColor = System.Drawing.Color.White
        _ctlLabel_817.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_817.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_817.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_817, CType(817, Short))
        _ctlLabel_817.Location = New System.Drawing.Point(141, 769)
        _ctlLabel_817.Name = "_ctlLabel_817"
        _ctlLabel_817.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_817.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_817.TabIndex = 816
        _ctlLabel_818.AutoSize = True
        _ctlLabel_818.BackColor = System.Drawing.Color.White
        _ctlLabel_818.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_818.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_818.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_818, CType(818, Short))
        _ctlLabel_818.Location = New System.Drawing.Point(183, 769)
        _ctlLabel_818.Name = "_ctlLabel_818"
        _ctlLabel_818.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_818.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_818.TabIndex = 817
        _ctlLabel_819.AutoSize = True
        _ctlLabel_819.BackColor = System.Drawing.Color.White
        _ctlLabel_819.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_819.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_819.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_819, CType(819, Short))
        _ctlLabel_819.Location = New System.Drawing.Point(200, 769)
        _ctlLabel_819.Name = "_ctlLabel_819"
        _ctlLabel_819.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_819.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_819.TabIndex = 818
        _ctlLabel_820.AutoSize = True
        _ctlLabel_820.BackColor = System.Drawing.Color.White
        _ctlLabel_820.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_820.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_820.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_820, CType(820, Short))
        _ctlLabel_820.Location = New System.Drawing.Point(222, 769)
        _ctlLabel_820.Name = "_ctlLabel_820"
        _ctlLabel_820.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_820.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_820.TabIndex = 819
        _ctlLabel_821.AutoSize = True
        _ctlLabel_821.BackColor = System.Drawing.Color.White
        _ctlLabel_821.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_821.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_821.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_821, CType(821, Short))
        _ctlLabel_821.Location = New System.Drawing.Point(248, 769)
        _ctlLabel_821.Name = "_ctlLabel_821"
        _ctlLabel_821.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_821.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_821.TabIndex = 820
        _ctlLabel_822.AutoSize = True
        _ctlLabel_822.BackColor = System.Drawing.Color.White
        _ctlLabel_822.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_822.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_822.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_822, CType(822, Short))
        _ctlLabel_822.Location = New System.Drawing.Point(264, 769)
        _ctlLabel_822.Name = "_ctlLabel_822"
        _ctlLabel_822.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_822.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_822.TabIndex = 821
        _ctlLabel_823.AutoSize = True
        _ctlLabel_823.BackColor = System.Drawing.Color.White
        _ctlLabel_823.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_823.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_823.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_823, CType(823, Short))
        _ctlLabel_823.Location = New System.Drawing.Point(283, 769)
        _ctlLabel_823.Name = "_ctlLabel_823"
        _ctlLabel_823.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_823.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_823.TabIndex = 822
        _ctlLabel_824.AutoSize = True
        _ctlLabel_824.BackColor = System.Drawing.Color.White
        _ctlLabel_824.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_824.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_824.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_824, CType(824, Short))
        _ctlLabel_824.Location = New System.Drawing.Point(347, 769)
        _ctlLabel_824.Name = "_ctlLabel_824"
        _ctlLabel_824.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_824.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_824.TabIndex = 823
        _ctlLabel_825.AutoSize = True
        _ctlLabel_825.BackColor = System.Drawing.Color.White
        _ctlLabel_825.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_825.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_825.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_825, CType(825, Short))
        _ctlLabel_825.Location = New System.Drawing.Point(371, 769)
        _ctlLabel_825.Name = "_ctlLabel_825"
        _ctlLabel_825.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_825.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_825.TabIndex = 824
        _ctlLabel_826.AutoSize = True
        _ctlLabel_826.BackColor = System.Drawing.Color.White
        _ctlLabel_826.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_826.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_826.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_826, CType(826, Short))
        _ctlLabel_826.Location = New System.Drawing.Point(404, 769)
        _ctlLabel_826.Name = "_ctlLabel_826"
        _ctlLabel_826.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_826.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_826.TabIndex = 825
        _ctlLabel_827.AutoSize = True
        _ctlLabel_827.BackColor = System.Drawing.Color.White
        _ctlLabel_827.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_827.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_827.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_827, CType(827, Short))
        _ctlLabel_827.Location = New System.Drawing.Point(434, 769)
        _ctlLabel_827.Name = "_ctlLabel_827"
        _ctlLabel_827.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_827.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_827.TabIndex = 826
        _ctlLabel_828.AutoSize = True
        _ctlLabel_828.BackColor = System.Drawing.Color.White
        _ctlLabel_828.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_828.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_828.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_828, CType(828, Short))
        _ctlLabel_828.Location = New System.Drawing.Point(455, 769)
        _ctlLabel_828.Name = "_ctlLabel_828"
        _ctlLabel_828.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_828.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_828.TabIndex = 827
        _ctlLabel_829.AutoSize = True
        _ctlLabel_829.BackColor = System.Drawing.Color.White
        _ctlLabel_829.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_829.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_829.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_829, CType(829, Short))
        _ctlLabel_829.Location = New System.Drawing.Point(513, 769)
        _ctlLabel_829.Name = "_ctlLabel_829"
        _ctlLabel_829.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_829.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_829.TabIndex = 828
        _ctlLabel_830.AutoSize = True
        _ctlLabel_830.BackColor = System.Drawing.Color.White
        _ctlLabel_830.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_830.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_830.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_830, CType(830, Short))
        _ctlLabel_830.Location = New System.Drawing.Point(529, 769)
        _ctlLabel_830.Name = "_ctlLabel_830"
        _ctlLabel_830.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_830.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_830.TabIndex = 829
        _ctlLabel_831.AutoSize = True
        _ctlLabel_831.BackColor = System.Drawing.Color.White
        _ctlLabel_831.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_831.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_831.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_831, CType(831, Short))
        _ctlLabel_831.Location = New System.Drawing.Point(592, 770)
        _ctlLabel_831.Name = "_ctlLabel_831"
        _ctlLabel_831.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_831.Size = New System.Drawing.Size(119, 13)
        _ctlLabel_831.TabIndex = 830
        _ctlLabel_831.Text = "HOW LONG HAVE YOU"
        _ctlLabel_832.AutoSize = True
        _ctlLabel_832.BackColor = System.Drawing.Color.White
        _ctlLabel_832.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_832.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_832.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_832, CType(832, Short))
        _ctlLabel_832.Location = New System.Drawing.Point(620, 772)
        _ctlLabel_832.Name = "_ctlLabel_832"
        _ctlLabel_832.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_832.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_832.TabIndex = 831
        _ctlLabel_833.AutoSize = True
        _ctlLabel_833.BackColor = System.Drawing.Color.White
        _ctlLabel_833.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_833.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_833.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_833, CType(833, Short))
        _ctlLabel_833.Location = New System.Drawing.Point(649, 772)
        _ctlLabel_833.Name = "_ctlLabel_833"
        _ctlLabel_833.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_833.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_833.TabIndex = 832
        _ctlLabel_834.AutoSize = True
        _ctlLabel_834.BackColor = System.Drawing.Color.White
        _ctlLabel_834.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_834.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_834.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_834, CType(834, Short))
        _ctlLabel_834.Location = New System.Drawing.Point(679, 772)
        _ctlLabel_834.Name = "_ctlLabel_834"
        _ctlLabel_834.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_834.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_834.TabIndex = 833
        _ctlLabel_835.AutoSize = True
        _ctlLabel_835.BackColor = System.Drawing.Color.White
        _ctlLabel_835.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_835.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_835.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_835, CType(835, Short))
        _ctlLabel_835.Location = New System.Drawing.Point(49, 783)
        _ctlLabel_835.Name = "_ctlLabel_835"
        _ctlLabel_835.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_835.Size = New System.Drawing.Size(293, 12)
        _ctlLabel_835.TabIndex = 834
        _ctlLabel_835.Text = "APPLICANT IS THE PERSONAL SIGNATURE OF THE APPLICANT."
        _ctlLabel_836.AutoSize = True
        _ctlLabel_836.BackColor = System.Drawing.Color.White
        _ctlLabel_836.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_836.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_836.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_836, CType(836, Short))
        _ctlLabel_836.Location = New System.Drawing.Point(105, 783)
        _ctlLabel_836.Name = "_ctlLabel_836"
        _ctlLabel_836.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_836.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_836.TabIndex = 835
        _ctlLabel_837.AutoSize = True
        _ctlLabel_837.BackColor = System.Drawing.Color.White
        _ctlLabel_837.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_837.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_837.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_837, CType(837, Short))
        _ctlLabel_837.Location = New System.Drawing.Point(117, 783)
        _ctlLabel_837.Name = "_ctlLabel_837"
        _ctlLabel_837.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_837.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_837.TabIndex = 836
        _ctlLabel_838.AutoSize = True
        _ctlLabel_838.BackColor = System.Drawing.Color.White
        _ctlLabel_838.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_838.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_838.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_838, CType(838, Short))
        _ctlLabel_838.Location = New System.Drawing.Point(139, 783)
        _ctlLabel_838.Name = "_ctlLabel_838"
        _ctlLabel_838.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_838.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_838.TabIndex = 837
        _ctlLabel_839.AutoSize = True
        _ctlLabel_839.BackColor = System.Drawing.Color.White
        _ctlLabel_839.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_839.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_839.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_839, CType(839, Short))
        _ctlLabel_839.Location = New System.Drawing.Point(192, 783)
        _ctlLabel_839.Name = "_ctlLabel_839"
        _ctlLabel_839.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_839.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_839.TabIndex = 838
        _ctlLabel_840.AutoSize = True
        _ctlLabel_840.BackColor = System.Drawing.Color.White
        _ctlLabel_840.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_840.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_840.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_840, CType(840, Short))
        _ctlLabel_840.Location = New System.Drawing.Point(250, 783)
        _ctlLabel_840.Name = "_ctlLabel_840"
        _ctlLabel_840.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_840.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_840.TabIndex = 839
        _ctlLabel_841.AutoSize = True
        _ctlLabel_841.BackColor = System.Drawing.Color.White
        _ctlLabel_841.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_841.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_841.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_841, CType(841, Short))
        _ctlLabel_841.Location = New System.Drawing.Point(266, 783)
        _ctlLabel_841.Name = "_ctlLabel_841"
        _ctlLabel_841.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_841.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_841.TabIndex = 840
        _ctlLabel_842.AutoSize = True
        _ctlLabel_842.BackColor = System.Drawing.Color.White
        _ctlLabel_842.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_842.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_842.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_842, CType(842, Short))
        _ctlLabel_842.Location = New System.Drawing.Point(287, 783)
        _ctlLabel_842.Name = "_ctlLabel_842"
        _ctlLabel_842.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_842.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_842.TabIndex = 841
        _ctlLabel_843.AutoSize = True
        _ctlLabel_843.BackColor = System.Drawing.Color.White
        _ctlLabel_843.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_843.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_843.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_843, CType(843, Short))
        _ctlLabel_843.Location = New System.Drawing.Point(341, 783)
        _ctlLabel_843.Name = "_ctlLabel_843"
        _ctlLabel_843.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_843.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_843.TabIndex = 842
        _ctlLabel_844.AutoSize = True
        _ctlLabel_844.BackColor = System.Drawing.Color.White
        _ctlLabel_844.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_844.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_844.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_844, CType(844, Short))
        _ctlLabel_844.Location = New System.Drawing.Point(592, 780)
        _ctlLabel_844.Name = "_ctlLabel_844"
        _ctlLabel_844.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_844.Size = New System.Drawing.Size(136, 13)
        _ctlLabel_844.TabIndex = 843
        _ctlLabel_844.Text = "KNOWN THE APPLICANT?"
        _ctlLabel_845.AutoSize = True
        _ctlLabel_845.BackColor = System.Drawing.Color.White
        _ctlLabel_845.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_845.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_845.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_845, CType(845, Short))
        _ctlLabel_845.Location = New System.Drawing.Point(633, 780)
        _ctlLabel_845.Name = "_ctlLabel_845"
        _ctlLabel_845.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_845.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_845.TabIndex = 844
        _ctlLabel_846.AutoSize = True
        _ctlLabel_846.BackColor = System.Drawing.Color.White
        _ctlLabel_846.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_846.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_846.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_846, CType(846, Short))
        _ctlLabel_846.Location = New System.Drawing.Point(655, 780)
        _ctlLabel_846.Name = "_ctlLabel_846"
        _ctlLabel_846.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_846.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_846.TabIndex = 845
        _ctlLabel_847.AutoSize = True
        _ctlLabel_847.BackColor = System.Drawing.Color.White
        _ctlLabel_847.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_847.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_847.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_847, CType(847, Short))
        _ctlLabel_847.Location = New System.Drawing.Point(708, 780)
        _ctlLabel_847.Name = "_ctlLabel_847"
        _ctlLabel_847.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_847.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_847.TabIndex = 846
        _ctlLabel_848.AutoSize = True
        _ctlLabel_848.BackColor = System.Drawing.Color.White
        _ctlLabel_848.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_848.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_848.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_848, CType(848, Short))
        _ctlLabel_848.Location = New System.Drawing.Point(7, 799)
        _ctlLabel_848.Name = "_ctlLabel_848"
        _ctlLabel_848.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_848.Size = New System.Drawing.Size(676, 12)
        _ctlLabel_848.TabIndex = 847
        _ctlLabel_848.Text = "I UNDERSTAND AND ACKNOWLEDGE THAT UNINSURED/UNDERINSURED MOTORISTS(UM/UIM), BODIL" & "Y INJURY (BI) AND PROPERTY DAMAGE (PD)"
        _ctlLabel_849.AutoSize = True
        _ctlLabel_849.BackColor = System.Drawing.Color.White
        _ctlLabel_849.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_849.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_849.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_849, CType(849, Short))
        _ctlLabel_849.Location = New System.Drawing.Point(13, 799)
        _ctlLabel_849.Name = "_ctlLabel_849"
        _ctlLabel_849.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_849.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_849.TabIndex = 848
        _ctlLabel_850.AutoSize = True
        _ctlLabel_850.BackColor = System.Drawing.Color.White
        _ctlLabel_850.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_850.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_850.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_850, CType(850, Short))
        _ctlLabel_850.Location = New System.Drawing.Point(82, 799)
        _ctlLabel_850.Name = "_ctlLabel_850"
        _ctlLabel_850.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_850.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_850.TabIndex = 849
        _ctlLabel_851.AutoSize = True
        _ctlLabel_851.BackColor = System.Drawing.Color.White
        _ctlLabel_851.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_851.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_851.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_851, CType(851, Short))
        _ctlLabel_851.Location = New System.Drawing.Point(106, 799)
        _ctlLabel_851.Name = "_ctlLabel_851"
        _ctlLabel_851.RightToLeft = System.Windows.Forms.RightToLeft.No
        _ctlLabel_851.Size = New System.Drawing.Size(0, 13)
        _ctlLabel_851.TabIndex = 850
        _ctlLabel_852.AutoSize = True
        _ctlLabel_852.BackColor = System.Drawing.Color.White
        _ctlLabel_852.Cursor = System.Windows.Forms.Cursors.Default
        _ctlLabel_852.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _ctlLabel_852.ForeColor = System.Drawing.SystemColors.ControlText
        ctlLabel.SetIndex(_ctlLabel_852, CType(852, Short))
        _ctlLabel_852.Location = New System.Drawing.Point(183, 799)
        _ctlLabel_852.Name = "_ctlLabel_852"
    End Sub
#End Region
End Class

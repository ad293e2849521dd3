Partial Class frmAutoP2
    Inherits InsurancePro.frmLegacyACORDForm

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Me._ctlLabel_852.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_852.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_852.TabIndex = 851
        '
        '_ctlLabel_853
        '
        Me._ctlLabel_853.AutoSize = True
        Me._ctlLabel_853.BackColor = System.Drawing.Color.White
        Me._ctlLabel_853.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_853.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_853.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_853, CType(853, Short))
        Me._ctlLabel_853.Location = New System.Drawing.Point(213, 799)
        Me._ctlLabel_853.Name = "_ctlLabel_853"
        Me._ctlLabel_853.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_853.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_853.TabIndex = 852
        '
        '_ctlLabel_854
        '
        Me._ctlLabel_854.AutoSize = True
        Me._ctlLabel_854.BackColor = System.Drawing.Color.White
        Me._ctlLabel_854.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_854.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_854.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_854, CType(854, Short))
        Me._ctlLabel_854.Location = New System.Drawing.Point(268, 799)
        Me._ctlLabel_854.Name = "_ctlLabel_854"
        Me._ctlLabel_854.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_854.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_854.TabIndex = 853
        '
        '_ctlLabel_855
        '
        Me._ctlLabel_855.AutoSize = True
        Me._ctlLabel_855.BackColor = System.Drawing.Color.White
        Me._ctlLabel_855.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_855.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_855.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_855, CType(855, Short))
        Me._ctlLabel_855.Location = New System.Drawing.Point(271, 799)
        Me._ctlLabel_855.Name = "_ctlLabel_855"
        Me._ctlLabel_855.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_855.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_855.TabIndex = 854
        '
        '_ctlLabel_856
        '
        Me._ctlLabel_856.AutoSize = True
        Me._ctlLabel_856.BackColor = System.Drawing.Color.White
        Me._ctlLabel_856.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_856.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_856.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_856, CType(856, Short))
        Me._ctlLabel_856.Location = New System.Drawing.Point(349, 799)
        Me._ctlLabel_856.Name = "_ctlLabel_856"
        Me._ctlLabel_856.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_856.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_856.TabIndex = 855
        '
        '_ctlLabel_857
        '
        Me._ctlLabel_857.AutoSize = True
        Me._ctlLabel_857.BackColor = System.Drawing.Color.White
        Me._ctlLabel_857.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_857.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_857.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_857, CType(857, Short))
        Me._ctlLabel_857.Location = New System.Drawing.Point(408, 799)
        Me._ctlLabel_857.Name = "_ctlLabel_857"
        Me._ctlLabel_857.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_857.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_857.TabIndex = 856
        '
        '_ctlLabel_858
        '
        Me._ctlLabel_858.AutoSize = True
        Me._ctlLabel_858.BackColor = System.Drawing.Color.White
        Me._ctlLabel_858.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_858.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_858.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_858, CType(858, Short))
        Me._ctlLabel_858.Location = New System.Drawing.Point(411, 799)
        Me._ctlLabel_858.Name = "_ctlLabel_858"
        Me._ctlLabel_858.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_858.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_858.TabIndex = 857
        '
        '_ctlLabel_859
        '
        Me._ctlLabel_859.AutoSize = True
        Me._ctlLabel_859.BackColor = System.Drawing.Color.White
        Me._ctlLabel_859.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_859.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_859.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_859, CType(859, Short))
        Me._ctlLabel_859.Location = New System.Drawing.Point(427, 799)
        Me._ctlLabel_859.Name = "_ctlLabel_859"
        Me._ctlLabel_859.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_859.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_859.TabIndex = 858
        '
        '_ctlLabel_860
        '
        Me._ctlLabel_860.AutoSize = True
        Me._ctlLabel_860.BackColor = System.Drawing.Color.White
        Me._ctlLabel_860.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_860.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_860.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_860, CType(860, Short))
        Me._ctlLabel_860.Location = New System.Drawing.Point(430, 799)
        Me._ctlLabel_860.Name = "_ctlLabel_860"
        Me._ctlLabel_860.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_860.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_860.TabIndex = 859
        '
        '_ctlLabel_861
        '
        Me._ctlLabel_861.AutoSize = True
        Me._ctlLabel_861.BackColor = System.Drawing.Color.White
        Me._ctlLabel_861.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_861.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_861.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_861, CType(861, Short))
        Me._ctlLabel_861.Location = New System.Drawing.Point(448, 799)
        Me._ctlLabel_861.Name = "_ctlLabel_861"
        Me._ctlLabel_861.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_861.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_861.TabIndex = 860
        '
        '_ctlLabel_862
        '
        Me._ctlLabel_862.AutoSize = True
        Me._ctlLabel_862.BackColor = System.Drawing.Color.White
        Me._ctlLabel_862.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_862.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_862.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_862, CType(862, Short))
        Me._ctlLabel_862.Location = New System.Drawing.Point(452, 799)
        Me._ctlLabel_862.Name = "_ctlLabel_862"
        Me._ctlLabel_862.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_862.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_862.TabIndex = 861
        '
        '_ctlLabel_863
        '
        Me._ctlLabel_863.AutoSize = True
        Me._ctlLabel_863.BackColor = System.Drawing.Color.White
        Me._ctlLabel_863.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_863.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_863.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_863, CType(863, Short))
        Me._ctlLabel_863.Location = New System.Drawing.Point(458, 799)
        Me._ctlLabel_863.Name = "_ctlLabel_863"
        Me._ctlLabel_863.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_863.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_863.TabIndex = 862
        '
        '_ctlLabel_864
        '
        Me._ctlLabel_864.AutoSize = True
        Me._ctlLabel_864.BackColor = System.Drawing.Color.White
        Me._ctlLabel_864.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_864.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_864.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_864, CType(864, Short))
        Me._ctlLabel_864.Location = New System.Drawing.Point(496, 799)
        Me._ctlLabel_864.Name = "_ctlLabel_864"
        Me._ctlLabel_864.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_864.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_864.TabIndex = 863
        '
        '_ctlLabel_865
        '
        Me._ctlLabel_865.AutoSize = True
        Me._ctlLabel_865.BackColor = System.Drawing.Color.White
        Me._ctlLabel_865.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_865.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_865.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_865, CType(865, Short))
        Me._ctlLabel_865.Location = New System.Drawing.Point(534, 799)
        Me._ctlLabel_865.Name = "_ctlLabel_865"
        Me._ctlLabel_865.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_865.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_865.TabIndex = 864
        '
        '_ctlLabel_866
        '
        Me._ctlLabel_866.AutoSize = True
        Me._ctlLabel_866.BackColor = System.Drawing.Color.White
        Me._ctlLabel_866.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_866.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_866.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_866, CType(866, Short))
        Me._ctlLabel_866.Location = New System.Drawing.Point(537, 799)
        Me._ctlLabel_866.Name = "_ctlLabel_866"
        Me._ctlLabel_866.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_866.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_866.TabIndex = 865
        '
        '_ctlLabel_867
        '
        Me._ctlLabel_867.AutoSize = True
        Me._ctlLabel_867.BackColor = System.Drawing.Color.White
        Me._ctlLabel_867.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_867.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_867.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_867, CType(867, Short))
        Me._ctlLabel_867.Location = New System.Drawing.Point(546, 799)
        Me._ctlLabel_867.Name = "_ctlLabel_867"
        Me._ctlLabel_867.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_867.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_867.TabIndex = 866
        '
        '_ctlLabel_868
        '
        Me._ctlLabel_868.AutoSize = True
        Me._ctlLabel_868.BackColor = System.Drawing.Color.White
        Me._ctlLabel_868.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_868.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_868.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_868, CType(868, Short))
        Me._ctlLabel_868.Location = New System.Drawing.Point(552, 799)
        Me._ctlLabel_868.Name = "_ctlLabel_868"
        Me._ctlLabel_868.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_868.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_868.TabIndex = 867
        '
        '_ctlLabel_869
        '
        Me._ctlLabel_869.AutoSize = True
        Me._ctlLabel_869.BackColor = System.Drawing.Color.White
        Me._ctlLabel_869.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_869.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_869.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_869, CType(869, Short))
        Me._ctlLabel_869.Location = New System.Drawing.Point(577, 799)
        Me._ctlLabel_869.Name = "_ctlLabel_869"
        Me._ctlLabel_869.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_869.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_869.TabIndex = 868
        '
        '_ctlLabel_870
        '
        Me._ctlLabel_870.AutoSize = True
        Me._ctlLabel_870.BackColor = System.Drawing.Color.White
        Me._ctlLabel_870.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_870.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_870.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_870, CType(870, Short))
        Me._ctlLabel_870.Location = New System.Drawing.Point(629, 799)
        Me._ctlLabel_870.Name = "_ctlLabel_870"
        Me._ctlLabel_870.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_870.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_870.TabIndex = 869
        '
        '_ctlLabel_871
        '
        Me._ctlLabel_871.AutoSize = True
        Me._ctlLabel_871.BackColor = System.Drawing.Color.White
        Me._ctlLabel_871.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_871.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_871.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_871, CType(871, Short))
        Me._ctlLabel_871.Location = New System.Drawing.Point(675, 799)
        Me._ctlLabel_871.Name = "_ctlLabel_871"
        Me._ctlLabel_871.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_871.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_871.TabIndex = 870
        '
        '_ctlLabel_872
        '
        Me._ctlLabel_872.AutoSize = True
        Me._ctlLabel_872.BackColor = System.Drawing.Color.White
        Me._ctlLabel_872.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_872.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_872.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_872, CType(872, Short))
        Me._ctlLabel_872.Location = New System.Drawing.Point(678, 799)
        Me._ctlLabel_872.Name = "_ctlLabel_872"
        Me._ctlLabel_872.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_872.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_872.TabIndex = 871
        '
        '_ctlLabel_873
        '
        Me._ctlLabel_873.AutoSize = True
        Me._ctlLabel_873.BackColor = System.Drawing.Color.White
        Me._ctlLabel_873.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_873.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_873.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_873, CType(873, Short))
        Me._ctlLabel_873.Location = New System.Drawing.Point(691, 799)
        Me._ctlLabel_873.Name = "_ctlLabel_873"
        Me._ctlLabel_873.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_873.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_873.TabIndex = 872
        '
        '_ctlLabel_874
        '
        Me._ctlLabel_874.AutoSize = True
        Me._ctlLabel_874.BackColor = System.Drawing.Color.White
        Me._ctlLabel_874.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_874.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_874.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_874, CType(874, Short))
        Me._ctlLabel_874.Location = New System.Drawing.Point(7, 809)
        Me._ctlLabel_874.Name = "_ctlLabel_874"
        Me._ctlLabel_874.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_874.Size = New System.Drawing.Size(663, 12)
        Me._ctlLabel_874.TabIndex = 873
        Me._ctlLabel_874.Text = "COVERAGES HAVE BEEN EXPLAINED TO ME.IHAVE BEEN OFFERED THE OPTIONS OF SELECTING U" & _
            "M/UIM LIMITS EQUAL TO MY LIABILITY LIMITS,"
        '
        '_ctlLabel_875
        '
        Me._ctlLabel_875.AutoSize = True
        Me._ctlLabel_875.BackColor = System.Drawing.Color.White
        Me._ctlLabel_875.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_875.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_875.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_875, CType(875, Short))
        Me._ctlLabel_875.Location = New System.Drawing.Point(68, 809)
        Me._ctlLabel_875.Name = "_ctlLabel_875"
        Me._ctlLabel_875.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_875.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_875.TabIndex = 874
        '
        '_ctlLabel_876
        '
        Me._ctlLabel_876.AutoSize = True
        Me._ctlLabel_876.BackColor = System.Drawing.Color.White
        Me._ctlLabel_876.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_876.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_876.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_876, CType(876, Short))
        Me._ctlLabel_876.Location = New System.Drawing.Point(98, 809)
        Me._ctlLabel_876.Name = "_ctlLabel_876"
        Me._ctlLabel_876.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_876.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_876.TabIndex = 875
        '
        '_ctlLabel_877
        '
        Me._ctlLabel_877.AutoSize = True
        Me._ctlLabel_877.BackColor = System.Drawing.Color.White
        Me._ctlLabel_877.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_877.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_877.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_877, CType(877, Short))
        Me._ctlLabel_877.Location = New System.Drawing.Point(125, 809)
        Me._ctlLabel_877.Name = "_ctlLabel_877"
        Me._ctlLabel_877.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_877.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_877.TabIndex = 876
        '
        '_ctlLabel_878
        '
        Me._ctlLabel_878.AutoSize = True
        Me._ctlLabel_878.BackColor = System.Drawing.Color.White
        Me._ctlLabel_878.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_878.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_878.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_878, CType(878, Short))
        Me._ctlLabel_878.Location = New System.Drawing.Point(181, 809)
        Me._ctlLabel_878.Name = "_ctlLabel_878"
        Me._ctlLabel_878.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_878.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_878.TabIndex = 877
        '
        '_ctlLabel_879
        '
        Me._ctlLabel_879.AutoSize = True
        Me._ctlLabel_879.BackColor = System.Drawing.Color.White
        Me._ctlLabel_879.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_879.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_879.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_879, CType(879, Short))
        Me._ctlLabel_879.Location = New System.Drawing.Point(198, 809)
        Me._ctlLabel_879.Name = "_ctlLabel_879"
        Me._ctlLabel_879.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_879.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_879.TabIndex = 878
        '
        '_ctlLabel_880
        '
        Me._ctlLabel_880.AutoSize = True
        Me._ctlLabel_880.BackColor = System.Drawing.Color.White
        Me._ctlLabel_880.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_880.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_880.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_880, CType(880, Short))
        Me._ctlLabel_880.Location = New System.Drawing.Point(212, 809)
        Me._ctlLabel_880.Name = "_ctlLabel_880"
        Me._ctlLabel_880.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_880.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_880.TabIndex = 879
        '
        '_ctlLabel_881
        '
        Me._ctlLabel_881.AutoSize = True
        Me._ctlLabel_881.BackColor = System.Drawing.Color.White
        Me._ctlLabel_881.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_881.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_881.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_881, CType(881, Short))
        Me._ctlLabel_881.Location = New System.Drawing.Point(218, 809)
        Me._ctlLabel_881.Name = "_ctlLabel_881"
        Me._ctlLabel_881.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_881.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_881.TabIndex = 880
        '
        '_ctlLabel_882
        '
        Me._ctlLabel_882.AutoSize = True
        Me._ctlLabel_882.BackColor = System.Drawing.Color.White
        Me._ctlLabel_882.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_882.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_882.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_882, CType(882, Short))
        Me._ctlLabel_882.Location = New System.Drawing.Point(224, 809)
        Me._ctlLabel_882.Name = "_ctlLabel_882"
        Me._ctlLabel_882.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_882.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_882.TabIndex = 881
        '
        '_ctlLabel_883
        '
        Me._ctlLabel_883.AutoSize = True
        Me._ctlLabel_883.BackColor = System.Drawing.Color.White
        Me._ctlLabel_883.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_883.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_883.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_883, CType(883, Short))
        Me._ctlLabel_883.Location = New System.Drawing.Point(253, 809)
        Me._ctlLabel_883.Name = "_ctlLabel_883"
        Me._ctlLabel_883.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_883.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_883.TabIndex = 882
        '
        '_ctlLabel_884
        '
        Me._ctlLabel_884.AutoSize = True
        Me._ctlLabel_884.BackColor = System.Drawing.Color.White
        Me._ctlLabel_884.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_884.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_884.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_884, CType(884, Short))
        Me._ctlLabel_884.Location = New System.Drawing.Point(281, 809)
        Me._ctlLabel_884.Name = "_ctlLabel_884"
        Me._ctlLabel_884.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_884.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_884.TabIndex = 883
        '
        '_ctlLabel_885
        '
        Me._ctlLabel_885.AutoSize = True
        Me._ctlLabel_885.BackColor = System.Drawing.Color.White
        Me._ctlLabel_885.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_885.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_885.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_885, CType(885, Short))
        Me._ctlLabel_885.Location = New System.Drawing.Point(326, 809)
        Me._ctlLabel_885.Name = "_ctlLabel_885"
        Me._ctlLabel_885.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_885.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_885.TabIndex = 884
        '
        '_ctlLabel_886
        '
        Me._ctlLabel_886.AutoSize = True
        Me._ctlLabel_886.BackColor = System.Drawing.Color.White
        Me._ctlLabel_886.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_886.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_886.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_886, CType(886, Short))
        Me._ctlLabel_886.Location = New System.Drawing.Point(348, 809)
        Me._ctlLabel_886.Name = "_ctlLabel_886"
        Me._ctlLabel_886.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_886.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_886.TabIndex = 885
        '
        '_ctlLabel_887
        '
        Me._ctlLabel_887.AutoSize = True
        Me._ctlLabel_887.BackColor = System.Drawing.Color.White
        Me._ctlLabel_887.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_887.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_887.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_887, CType(887, Short))
        Me._ctlLabel_887.Location = New System.Drawing.Point(393, 809)
        Me._ctlLabel_887.Name = "_ctlLabel_887"
        Me._ctlLabel_887.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_887.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_887.TabIndex = 886
        '
        '_ctlLabel_888
        '
        Me._ctlLabel_888.AutoSize = True
        Me._ctlLabel_888.BackColor = System.Drawing.Color.White
        Me._ctlLabel_888.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_888.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_888.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_888, CType(888, Short))
        Me._ctlLabel_888.Location = New System.Drawing.Point(409, 809)
        Me._ctlLabel_888.Name = "_ctlLabel_888"
        Me._ctlLabel_888.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_888.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_888.TabIndex = 887
        '
        '_ctlLabel_889
        '
        Me._ctlLabel_889.AutoSize = True
        Me._ctlLabel_889.BackColor = System.Drawing.Color.White
        Me._ctlLabel_889.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_889.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_889.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_889, CType(889, Short))
        Me._ctlLabel_889.Location = New System.Drawing.Point(464, 809)
        Me._ctlLabel_889.Name = "_ctlLabel_889"
        Me._ctlLabel_889.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_889.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_889.TabIndex = 888
        '
        '_ctlLabel_890
        '
        Me._ctlLabel_890.AutoSize = True
        Me._ctlLabel_890.BackColor = System.Drawing.Color.White
        Me._ctlLabel_890.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_890.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_890.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_890, CType(890, Short))
        Me._ctlLabel_890.Location = New System.Drawing.Point(480, 809)
        Me._ctlLabel_890.Name = "_ctlLabel_890"
        Me._ctlLabel_890.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_890.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_890.TabIndex = 889
        '
        '_ctlLabel_891
        '
        Me._ctlLabel_891.AutoSize = True
        Me._ctlLabel_891.BackColor = System.Drawing.Color.White
        Me._ctlLabel_891.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_891.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_891.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_891, CType(891, Short))
        Me._ctlLabel_891.Location = New System.Drawing.Point(483, 809)
        Me._ctlLabel_891.Name = "_ctlLabel_891"
        Me._ctlLabel_891.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_891.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_891.TabIndex = 890
        '
        '_ctlLabel_892
        '
        Me._ctlLabel_892.AutoSize = True
        Me._ctlLabel_892.BackColor = System.Drawing.Color.White
        Me._ctlLabel_892.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_892.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_892.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_892, CType(892, Short))
        Me._ctlLabel_892.Location = New System.Drawing.Point(504, 809)
        Me._ctlLabel_892.Name = "_ctlLabel_892"
        Me._ctlLabel_892.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_892.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_892.TabIndex = 891
        '
        '_ctlLabel_893
        '
        Me._ctlLabel_893.AutoSize = True
        Me._ctlLabel_893.BackColor = System.Drawing.Color.White
        Me._ctlLabel_893.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_893.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_893.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_893, CType(893, Short))
        Me._ctlLabel_893.Location = New System.Drawing.Point(539, 809)
        Me._ctlLabel_893.Name = "_ctlLabel_893"
        Me._ctlLabel_893.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_893.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_893.TabIndex = 892
        '
        '_ctlLabel_894
        '
        Me._ctlLabel_894.AutoSize = True
        Me._ctlLabel_894.BackColor = System.Drawing.Color.White
        Me._ctlLabel_894.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_894.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_894.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_894, CType(894, Short))
        Me._ctlLabel_894.Location = New System.Drawing.Point(574, 809)
        Me._ctlLabel_894.Name = "_ctlLabel_894"
        Me._ctlLabel_894.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_894.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_894.TabIndex = 893
        '
        '_ctlLabel_895
        '
        Me._ctlLabel_895.AutoSize = True
        Me._ctlLabel_895.BackColor = System.Drawing.Color.White
        Me._ctlLabel_895.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_895.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_895.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_895, CType(895, Short))
        Me._ctlLabel_895.Location = New System.Drawing.Point(590, 809)
        Me._ctlLabel_895.Name = "_ctlLabel_895"
        Me._ctlLabel_895.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_895.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_895.TabIndex = 894
        '
        '_ctlLabel_896
        '
        Me._ctlLabel_896.AutoSize = True
        Me._ctlLabel_896.BackColor = System.Drawing.Color.White
        Me._ctlLabel_896.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_896.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_896.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_896, CType(896, Short))
        Me._ctlLabel_896.Location = New System.Drawing.Point(609, 809)
        Me._ctlLabel_896.Name = "_ctlLabel_896"
        Me._ctlLabel_896.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_896.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_896.TabIndex = 895
        '
        '_ctlLabel_897
        '
        Me._ctlLabel_897.AutoSize = True
        Me._ctlLabel_897.BackColor = System.Drawing.Color.White
        Me._ctlLabel_897.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_897.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_897.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_897, CType(897, Short))
        Me._ctlLabel_897.Location = New System.Drawing.Point(656, 809)
        Me._ctlLabel_897.Name = "_ctlLabel_897"
        Me._ctlLabel_897.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_897.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_897.TabIndex = 896
        '
        '_ctlLabel_898
        '
        Me._ctlLabel_898.AutoSize = True
        Me._ctlLabel_898.BackColor = System.Drawing.Color.White
        Me._ctlLabel_898.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_898.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_898.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_898, CType(898, Short))
        Me._ctlLabel_898.Location = New System.Drawing.Point(687, 809)
        Me._ctlLabel_898.Name = "_ctlLabel_898"
        Me._ctlLabel_898.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_898.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_898.TabIndex = 897
        '
        '_ctlLabel_899
        '
        Me._ctlLabel_899.AutoSize = True
        Me._ctlLabel_899.BackColor = System.Drawing.Color.White
        Me._ctlLabel_899.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_899.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_899.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_899, CType(899, Short))
        Me._ctlLabel_899.Location = New System.Drawing.Point(7, 819)
        Me._ctlLabel_899.Name = "_ctlLabel_899"
        Me._ctlLabel_899.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_899.Size = New System.Drawing.Size(557, 12)
        Me._ctlLabel_899.TabIndex = 898
        Me._ctlLabel_899.Text = "UM/UIM LIMITS LOWER THAN MY LIABILITY LIMITS OR TO REJECT UM/UIM BI AND/OR UM/UIM" & _
            " PD COVERAGES ENTIRELY."
        '
        '_ctlLabel_900
        '
        Me._ctlLabel_900.AutoSize = True
        Me._ctlLabel_900.BackColor = System.Drawing.Color.White
        Me._ctlLabel_900.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_900.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_900.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_900, CType(900, Short))
        Me._ctlLabel_900.Location = New System.Drawing.Point(22, 819)
        Me._ctlLabel_900.Name = "_ctlLabel_900"
        Me._ctlLabel_900.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_900.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_900.TabIndex = 899
        '
        '_ctlLabel_901
        '
        Me._ctlLabel_901.AutoSize = True
        Me._ctlLabel_901.BackColor = System.Drawing.Color.White
        Me._ctlLabel_901.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_901.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_901.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_901, CType(901, Short))
        Me._ctlLabel_901.Location = New System.Drawing.Point(26, 819)
        Me._ctlLabel_901.Name = "_ctlLabel_901"
        Me._ctlLabel_901.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_901.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_901.TabIndex = 900
        '
        '_ctlLabel_902
        '
        Me._ctlLabel_902.AutoSize = True
        Me._ctlLabel_902.BackColor = System.Drawing.Color.White
        Me._ctlLabel_902.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_902.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_902.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_902, CType(902, Short))
        Me._ctlLabel_902.Location = New System.Drawing.Point(47, 819)
        Me._ctlLabel_902.Name = "_ctlLabel_902"
        Me._ctlLabel_902.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_902.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_902.TabIndex = 901
        '
        '_ctlLabel_903
        '
        Me._ctlLabel_903.AutoSize = True
        Me._ctlLabel_903.BackColor = System.Drawing.Color.White
        Me._ctlLabel_903.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_903.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_903.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_903, CType(903, Short))
        Me._ctlLabel_903.Location = New System.Drawing.Point(81, 819)
        Me._ctlLabel_903.Name = "_ctlLabel_903"
        Me._ctlLabel_903.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_903.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_903.TabIndex = 902
        '
        '_ctlLabel_904
        '
        Me._ctlLabel_904.AutoSize = True
        Me._ctlLabel_904.BackColor = System.Drawing.Color.White
        Me._ctlLabel_904.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_904.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_904.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_904, CType(904, Short))
        Me._ctlLabel_904.Location = New System.Drawing.Point(118, 819)
        Me._ctlLabel_904.Name = "_ctlLabel_904"
        Me._ctlLabel_904.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_904.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_904.TabIndex = 903
        '
        '_ctlLabel_905
        '
        Me._ctlLabel_905.AutoSize = True
        Me._ctlLabel_905.BackColor = System.Drawing.Color.White
        Me._ctlLabel_905.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_905.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_905.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_905, CType(905, Short))
        Me._ctlLabel_905.Location = New System.Drawing.Point(149, 819)
        Me._ctlLabel_905.Name = "_ctlLabel_905"
        Me._ctlLabel_905.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_905.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_905.TabIndex = 904
        '
        '_ctlLabel_906
        '
        Me._ctlLabel_906.AutoSize = True
        Me._ctlLabel_906.BackColor = System.Drawing.Color.White
        Me._ctlLabel_906.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_906.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_906.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_906, CType(906, Short))
        Me._ctlLabel_906.Location = New System.Drawing.Point(167, 819)
        Me._ctlLabel_906.Name = "_ctlLabel_906"
        Me._ctlLabel_906.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_906.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_906.TabIndex = 905
        '
        '_ctlLabel_907
        '
        Me._ctlLabel_907.AutoSize = True
        Me._ctlLabel_907.BackColor = System.Drawing.Color.White
        Me._ctlLabel_907.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_907.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_907.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_907, CType(907, Short))
        Me._ctlLabel_907.Location = New System.Drawing.Point(214, 819)
        Me._ctlLabel_907.Name = "_ctlLabel_907"
        Me._ctlLabel_907.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_907.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_907.TabIndex = 906
        '
        '_ctlLabel_908
        '
        Me._ctlLabel_908.AutoSize = True
        Me._ctlLabel_908.BackColor = System.Drawing.Color.White
        Me._ctlLabel_908.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_908.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_908.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_908, CType(908, Short))
        Me._ctlLabel_908.Location = New System.Drawing.Point(248, 819)
        Me._ctlLabel_908.Name = "_ctlLabel_908"
        Me._ctlLabel_908.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_908.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_908.TabIndex = 907
        '
        '_ctlLabel_909
        '
        Me._ctlLabel_909.AutoSize = True
        Me._ctlLabel_909.BackColor = System.Drawing.Color.White
        Me._ctlLabel_909.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_909.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_909.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_909, CType(909, Short))
        Me._ctlLabel_909.Location = New System.Drawing.Point(265, 819)
        Me._ctlLabel_909.Name = "_ctlLabel_909"
        Me._ctlLabel_909.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_909.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_909.TabIndex = 908
        '
        '_ctlLabel_910
        '
        Me._ctlLabel_910.AutoSize = True
        Me._ctlLabel_910.BackColor = System.Drawing.Color.White
        Me._ctlLabel_910.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_910.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_910.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_910, CType(910, Short))
        Me._ctlLabel_910.Location = New System.Drawing.Point(282, 819)
        Me._ctlLabel_910.Name = "_ctlLabel_910"
        Me._ctlLabel_910.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_910.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_910.TabIndex = 909
        '
        '_ctlLabel_911
        '
        Me._ctlLabel_911.AutoSize = True
        Me._ctlLabel_911.BackColor = System.Drawing.Color.White
        Me._ctlLabel_911.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_911.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_911.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_911, CType(911, Short))
        Me._ctlLabel_911.Location = New System.Drawing.Point(320, 819)
        Me._ctlLabel_911.Name = "_ctlLabel_911"
        Me._ctlLabel_911.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_911.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_911.TabIndex = 910
        '
        '_ctlLabel_912
        '
        Me._ctlLabel_912.AutoSize = True
        Me._ctlLabel_912.BackColor = System.Drawing.Color.White
        Me._ctlLabel_912.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_912.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_912.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_912, CType(912, Short))
        Me._ctlLabel_912.Location = New System.Drawing.Point(336, 819)
        Me._ctlLabel_912.Name = "_ctlLabel_912"
        Me._ctlLabel_912.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_912.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_912.TabIndex = 911
        '
        '_ctlLabel_913
        '
        Me._ctlLabel_913.AutoSize = True
        Me._ctlLabel_913.BackColor = System.Drawing.Color.White
        Me._ctlLabel_913.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_913.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_913.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_913, CType(913, Short))
        Me._ctlLabel_913.Location = New System.Drawing.Point(339, 819)
        Me._ctlLabel_913.Name = "_ctlLabel_913"
        Me._ctlLabel_913.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_913.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_913.TabIndex = 912
        '
        '_ctlLabel_914
        '
        Me._ctlLabel_914.AutoSize = True
        Me._ctlLabel_914.BackColor = System.Drawing.Color.White
        Me._ctlLabel_914.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_914.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_914.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_914, CType(914, Short))
        Me._ctlLabel_914.Location = New System.Drawing.Point(360, 819)
        Me._ctlLabel_914.Name = "_ctlLabel_914"
        Me._ctlLabel_914.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_914.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_914.TabIndex = 913
        '
        '_ctlLabel_915
        '
        Me._ctlLabel_915.AutoSize = True
        Me._ctlLabel_915.BackColor = System.Drawing.Color.White
        Me._ctlLabel_915.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_915.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_915.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_915, CType(915, Short))
        Me._ctlLabel_915.Location = New System.Drawing.Point(372, 819)
        Me._ctlLabel_915.Name = "_ctlLabel_915"
        Me._ctlLabel_915.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_915.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_915.TabIndex = 914
        '
        '_ctlLabel_916
        '
        Me._ctlLabel_916.AutoSize = True
        Me._ctlLabel_916.BackColor = System.Drawing.Color.White
        Me._ctlLabel_916.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_916.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_916.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_916, CType(916, Short))
        Me._ctlLabel_916.Location = New System.Drawing.Point(393, 819)
        Me._ctlLabel_916.Name = "_ctlLabel_916"
        Me._ctlLabel_916.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_916.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_916.TabIndex = 915
        '
        '_ctlLabel_917
        '
        Me._ctlLabel_917.AutoSize = True
        Me._ctlLabel_917.BackColor = System.Drawing.Color.White
        Me._ctlLabel_917.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_917.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_917.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_917, CType(917, Short))
        Me._ctlLabel_917.Location = New System.Drawing.Point(397, 819)
        Me._ctlLabel_917.Name = "_ctlLabel_917"
        Me._ctlLabel_917.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_917.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_917.TabIndex = 916
        '
        '_ctlLabel_918
        '
        Me._ctlLabel_918.AutoSize = True
        Me._ctlLabel_918.BackColor = System.Drawing.Color.White
        Me._ctlLabel_918.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_918.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_918.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_918, CType(918, Short))
        Me._ctlLabel_918.Location = New System.Drawing.Point(413, 819)
        Me._ctlLabel_918.Name = "_ctlLabel_918"
        Me._ctlLabel_918.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_918.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_918.TabIndex = 917
        '
        '_ctlLabel_919
        '
        Me._ctlLabel_919.AutoSize = True
        Me._ctlLabel_919.BackColor = System.Drawing.Color.White
        Me._ctlLabel_919.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_919.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_919.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_919, CType(919, Short))
        Me._ctlLabel_919.Location = New System.Drawing.Point(429, 819)
        Me._ctlLabel_919.Name = "_ctlLabel_919"
        Me._ctlLabel_919.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_919.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_919.TabIndex = 918
        '
        '_ctlLabel_920
        '
        Me._ctlLabel_920.AutoSize = True
        Me._ctlLabel_920.BackColor = System.Drawing.Color.White
        Me._ctlLabel_920.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_920.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_920.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_920, CType(920, Short))
        Me._ctlLabel_920.Location = New System.Drawing.Point(432, 819)
        Me._ctlLabel_920.Name = "_ctlLabel_920"
        Me._ctlLabel_920.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_920.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_920.TabIndex = 919
        '
        '_ctlLabel_921
        '
        Me._ctlLabel_921.AutoSize = True
        Me._ctlLabel_921.BackColor = System.Drawing.Color.White
        Me._ctlLabel_921.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_921.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_921.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_921, CType(921, Short))
        Me._ctlLabel_921.Location = New System.Drawing.Point(453, 819)
        Me._ctlLabel_921.Name = "_ctlLabel_921"
        Me._ctlLabel_921.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_921.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_921.TabIndex = 920
        '
        '_ctlLabel_922
        '
        Me._ctlLabel_922.AutoSize = True
        Me._ctlLabel_922.BackColor = System.Drawing.Color.White
        Me._ctlLabel_922.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_922.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_922.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_922, CType(922, Short))
        Me._ctlLabel_922.Location = New System.Drawing.Point(469, 819)
        Me._ctlLabel_922.Name = "_ctlLabel_922"
        Me._ctlLabel_922.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_922.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_922.TabIndex = 921
        '
        '_ctlLabel_923
        '
        Me._ctlLabel_923.AutoSize = True
        Me._ctlLabel_923.BackColor = System.Drawing.Color.White
        Me._ctlLabel_923.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_923.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_923.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_923, CType(923, Short))
        Me._ctlLabel_923.Location = New System.Drawing.Point(531, 819)
        Me._ctlLabel_923.Name = "_ctlLabel_923"
        Me._ctlLabel_923.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_923.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_923.TabIndex = 922
        '
        '_ctlLabel_924
        '
        Me._ctlLabel_924.AutoSize = True
        Me._ctlLabel_924.BackColor = System.Drawing.Color.White
        Me._ctlLabel_924.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_924.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_924.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_924, CType(924, Short))
        Me._ctlLabel_924.Location = New System.Drawing.Point(575, 819)
        Me._ctlLabel_924.Name = "_ctlLabel_924"
        Me._ctlLabel_924.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_924.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_924.TabIndex = 923
        '
        '_ctlLabel_925
        '
        Me._ctlLabel_925.AutoSize = True
        Me._ctlLabel_925.BackColor = System.Drawing.Color.White
        Me._ctlLabel_925.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_925.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_925.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_925, CType(925, Short))
        Me._ctlLabel_925.Location = New System.Drawing.Point(7, 832)
        Me._ctlLabel_925.Name = "_ctlLabel_925"
        Me._ctlLabel_925.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_925.Size = New System.Drawing.Size(523, 12)
        Me._ctlLabel_925.TabIndex = 924
        Me._ctlLabel_925.Text = "1. I SELECT UNINSURED/UNDERINSURED MOTORISTS BODILY INJURY LIMIT(S)INDICATED IN T" & _
            "HIS APPLICATION."
        '
        '_ctlLabel_926
        '
        Me._ctlLabel_926.AutoSize = True
        Me._ctlLabel_926.BackColor = System.Drawing.Color.White
        Me._ctlLabel_926.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_926.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_926.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_926, CType(926, Short))
        Me._ctlLabel_926.Location = New System.Drawing.Point(13, 832)
        Me._ctlLabel_926.Name = "_ctlLabel_926"
        Me._ctlLabel_926.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ctlLabel_926.Size = New System.Drawing.Size(0, 13)
        Me._ctlLabel_926.TabIndex = 925
        '
        '_ctlLabel_927
        '
        Me._ctlLabel_927.AutoSize = True
        Me._ctlLabel_927.BackColor = System.Drawing.Color.White
        Me._ctlLabel_927.Cursor = System.Windows.Forms.Cursors.Default
        Me._ctlLabel_927.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ctlLabel_927.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ctlLabel.SetIndex(Me._ctlLabel_927, CType(927, Short))
        Me._ctlLabel_927.Location = New System.Drawing.Point(19, 832)

    End Sub

End Class

Partial Class frmWorkP2
    Inherits InsurancePro.frmLegacyACORDForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me._ctlLabel_553 = New System.Windows.Forms.Label()
        Me._ctlLabel_554 = New System.Windows.Forms.Label()
        Me._ctlLabel_555 = New System.Windows.Forms.Label()
        Me._ctlLabel_556 = New System.Windows.Forms.Label()
        Me._ctlLabel_557 = New System.Windows.Forms.Label()
        Me._ctlLabel_558 = New System.Windows.Forms.Label()
        Me._ctlLabel_559 = New System.Windows.Forms.Label()
        Me._ctlLabel_560 = New System.Windows.Forms.Label()
        Me._ctlLabel_561 = New System.Windows.Forms.Label()
        Me._ctlLabel_562 = New System.Windows.Forms.Label()
        Me._ctlLabel_563 = New System.Windows.Forms.Label()
        Me._ctlLabel_564 = New System.Windows.Forms.Label()
        Me._ctlLabel_565 = New System.Windows.Forms.Label()
        Me._ctlLabel_566 = New System.Windows.Forms.Label()
        Me._ctlLabel_567 = New System.Windows.Forms.Label()
        Me._ctlLabel_568 = New System.Windows.Forms.Label()
        Me._ctlLabel_569 = New System.Windows.Forms.Label()
        Me._ctlLabel_570 = New System.Windows.Forms.Label()
        Me._ctlLabel_571 = New System.Windows.Forms.Label()
        Me._ctlLabel_572 = New System.Windows.Forms.Label()
        Me._ctlLabel_573 = New System.Windows.Forms.Label()
        Me._ctlLabel_574 = New System.Windows.Forms.Label()
        Me._ctlLabel_575 = New System.Windows.Forms.Label()
        Me._ctlLabel_576 = New System.Windows.Forms.Label()
        Me._ctlLabel_577 = New System.Windows.Forms.Label()
        Me._ctlLabel_578 = New System.Windows.Forms.Label()
        Me._ctlLabel_579 = New System.Windows.Forms.Label()
        Me._ctlLabel_580 = New System.Windows.Forms.Label()
        Me._ctlLabel_581 = New System.Windows.Forms.Label()
        Me._ctlLabel_582 = New System.Windows.Forms.Label()
        Me._ctlLabel_583 = New System.Windows.Forms.Label()
        Me._ctlLabel_584 = New System.Windows.Forms.Label()
        Me._ctlLabel_585 = New System.Windows.Forms.Label()
        Me._ctlLabel_586 = New System.Windows.Forms.Label()
        Me._ctlLabel_587 = New System.Windows.Forms.Label()
        Me._ctlLabel_588 = New System.Windows.Forms.Label()
        Me._ctlLabel_589 = New System.Windows.Forms.Label()
        Me._ctlLabel_590 = New System.Windows.Forms.Label()
        Me._ctlLabel_591 = New System.Windows.Forms.Label()
        Me._ctlLabel_592 = New System.Windows.Forms.Label()
        Me._ctlLabel_593 = New System.Windows.Forms.Label()
        Me._ctlLabel_594 = New System.Windows.Forms.Label()
        Me._ctlLabel_595 = New System.Windows.Forms.Label()
        Me._ctlLabel_596 = New System.Windows.Forms.Label()
        Me._ctlLabel_597 = New System.Windows.Forms.Label()
        Me._ctlLabel_598 = New System.Windows.Forms.Label()
        Me._ctlLabel_599 = New System.Windows.Forms.Label()
        Me._ctlLabel_600 = New System.Windows.Forms.Label()
        Me._ctlLabel_601 = New System.Windows.Forms.Label()
        Me._ctlLabel_602 = New System.Windows.Forms.Label()
        Me._ctlLabel_603 = New System.Windows.Forms.Label()
        Me._ctlLabel_604 = New System.Windows.Forms.Label()
        Me._ctlLabel_605 = New System.Windows.Forms.Label()
        Me._ctlLabel_606 = New System.Windows.Forms.Label()
        Me._ctlLabel_607 = New System.Windows.Forms.Label()
        Me._ctlLabel_608 = New System.Windows.Forms.Label()
        Me._ctlLabel_609 = New System.Windows.Forms.Label()
        Me._ctlLabel_610 = New System.Windows.Forms.Label()
        Me._ctlLabel_611 = New System.Windows.Forms.Label()
        Me._ctlLabel_612 = New System.Windows.Forms.Label()
        Me._ctlLabel_613 = New System.Windows.Forms.Label()
        Me._ctlLabel_614 = New System.Windows.Forms.Label()
        Me._ctlLabel_615 = New System.Windows.Forms.Label()
        Me._ctlLabel_616 = New System.Windows.Forms.Label()
        Me._ctlLabel_617 = New System.Windows.Forms.Label()
        Me._ctlLabel_618 = New System.Windows.Forms.Label()
        Me._ctlLabel_619 = New System.Windows.Forms.Label()
        Me._ctlLabel_620 = New System.Windows.Forms.Label()
        Me._ctlLabel_621 = New System.Windows.Forms.Label()
        Me._ctlLabel_622 = New System.Windows.Forms.Label()
        Me._ctlLabel_623 = New System.Windows.Forms.Label()
        Me._ctlLabel_624 = New System.Windows.Forms.Label()
        Me._ctlLabel_625 = New System.Windows.Forms.Label()
        Me._ctlLabel_626 = New System.Windows.Forms.Label()
        Me._ctlLabel_627 = New System.Windows.Forms.Label()
        Me._ctlLabel_628 = New System.Windows.Forms.Label()
        Me._ctlLabel_629 = New System.Windows.Forms.Label()
        Me._ctlLabel_630 = New System.Windows.Forms.Label()
        Me._ctlLabel_631 = New System.Windows.Forms.Label()
        Me._ctlLabel_632 = New System.Windows.Forms.Label()
        Me._ctlLabel_633 = New System.Windows.Forms.Label()
        Me._ctlLabel_634 = New System.Windows.Forms.Label()
        Me._ctlLabel_635 = New System.Windows.Forms.Label()
        Me._ctlLabel_636 = New System.Windows.Forms.Label()
        Me._ctlLabel_637 = New System.Windows.Forms.Label()
        Me._ctlLabel_638 = New System.Windows.Forms.Label()
        Me._ctlLabel_639 = New System.Windows.Forms.Label()
        Me._ctlLabel_640 = New System.Windows.Forms.Label()
        Me._ctlLabel_641 = New System.Windows.Forms.Label()
        Me._ctlLabel_642 = New System.Windows.Forms.Label()
        Me._ctlLabel_643 = New System.Windows.Forms.Label()
        Me._ctlLabel_644 = New System.Windows.Forms.Label()
        Me._ctlLabel_645 = New System.Windows.Forms.Label()
        Me._ctlLabel_646 = New System.Windows.Forms.Label()
        Me._ctlLabel_647 = New System.Windows.Forms.Label()
        Me._ctlLabel_648 = New System.Windows.Forms.Label()
        Me._ctlLabel_649 = New System.Windows.Forms.Label()
        Me._ctlLabel_650 = New System.Windows.Forms.Label()
        Me._ctlLabel_651 = New System.Windows.Forms.Label()
        Me._ctlLabel_652 = New System.Windows.Forms.Label()
        Me._ctlLabel_653 = New System.Windows.Forms.Label()
        Me._ctlLabel_654 = New System.Windows.Forms.Label()
        Me._ctlLabel_655 = New System.Windows.Forms.Label()
        Me._ctlLabel_656 = New System.Windows.Forms.Label()
        Me._ctlLabel_657 = New System.Windows.Forms.Label()
        Me._ctlLabel_658 = New System.Windows.Forms.Label()
        Me._ctlLabel_659 = New System.Windows.Forms.Label()
        Me._ctlLabel_660 = New System.Windows.Forms.Label()
        Me._ctlLabel_661 = New System.Windows.Forms.Label()
        Me._ctlLabel_662 = New System.Windows.Forms.Label()
        Me._ctlLabel_663 = New System.Windows.Forms.Label()
        Me._ctlLabel_664 = New System.Windows.Forms.Label()
        Me._ctlLabel_665 = New System.Windows.Forms.Label()
        Me._ctlLabel_666 = New System.Windows.Forms.Label()
        Me._ctlLabel_667 = New System.Windows.Forms.Label()
        Me._ctlLabel_668 = New System.Windows.Forms.Label()
        Me._ctlLabel_669 = New System.Windows.Forms.Label()
        Me._ctlLabel_670 = New System.Windows.Forms.Label()
        Me._ctlLabel_671 = New System.Windows.Forms.Label()
        Me._ctlLabel_672 = New System.Windows.Forms.Label()
        Me._ctlLabel_673 = New System.Windows.Forms.Label()
        Me._ctlLabel_674 = New System.Windows.Forms.Label()
        Me._ctlLabel_675 = New System.Windows.Forms.Label()
        Me._ctlLabel_676 = New System.Windows.Forms.Label()
        Me._ctlLabel_677 = New System.Windows.Forms.Label()
        Me._ctlLabel_678 = New System.Windows.Forms.Label()
        Me._ctlLabel_679 = New System.Windows.Forms.Label()
        Me._ctlLabel_680 = New System.Windows.Forms.Label()
        Me._ctlLabel_681 = New System.Windows.Forms.Label()
        Me._ctlLabel_682 = New System.Windows.Forms.Label()
        Me._ctlLabel_683 = New System.Windows.Forms.Label()
        Me._ctlLabel_684 = New System.Windows.Forms.Label()
        Me._ctlLabel_685 = New System.Windows.Forms.Label()
        Me._ctlLabel_686 = New System.Windows.Forms.Label()
        Me._ctlLabel_687 = New System.Windows.Forms.Label()
        Me._ctlLabel_688 = New System.Windows.Forms.Label()
        Me._ctlLabel_689 = New System.Windows.Forms.Label()
        Me._ctlLabel_690 = New System.Windows.Forms.Label()
        Me._ctlLabel_691 = New System.Windows.Forms.Label()
        Me._ctlLabel_692 = New System.Windows.Forms.Label()
        Me._ctlLabel_693 = New System.Windows.Forms.Label()
        Me._ctlLabel_694 = New System.Windows.Forms.Label()
        Me._ctlLabel_695 = New System.Windows.Forms.Label()
        Me._ctlLabel_696 = New System.Windows.Forms.Label()
        Me._ctlLabel_697 = New System.Windows.Forms.Label()
        Me._ctlLabel_698 = New System.Windows.Forms.Label()
        Me._ctlLabel_699 = New System.Windows.Forms.Label()
        Me._ctlLabel_700 = New System.Windows.Forms.Label()
        Me._ctlLabel_701 = New System.Windows.Forms.Label()
        Me._ctlLabel_702 = New System.Windows.Forms.Label()
        Me._ctlLabel_703 = New System.Windows.Forms.Label()
        Me._ctlLabel_704 = New System.Windows.Forms.Label()
        Me._ctlLabel_707 = New System.Windows.Forms.Label()
        Me._ctlLabel_708 = New System.Windows.Forms.Label()
        Me._ctlLabel_711 = New System.Windows.Forms.Label()
        Me._ctlLabel_712 = New System.Windows.Forms.Label()
        Me._ctlLabel_713 = New System.Windows.Forms.Label()
        Me._ctlLabel_714 = New System.Windows.Forms.Label()
        Me._ctlLabel_717 = New System.Windows.Forms.Label()
        Me._ctlLabel_718 = New System.Windows.Forms.Label()
        Me.Check = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.TextBox = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.ctlLabel = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.ctlLine = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuP1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuP2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.Check, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctlLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctlLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMenu1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        '_Check_1
        '
        Me._Check_1.BackColor = System.Drawing.Color.White
        Me._Check_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_1, CType(1, Short))
        Me._Check_1.Location = New System.Drawing.Point(372, 592)
        Me._Check_1.Name = "_Check_1"
        Me._Check_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_1.Size = New System.Drawing.Size(13, 13)
        Me._Check_1.TabIndex = 146
        Me._Check_1.UseVisualStyleBackColor = False
        Me._Check_1.Visible = False
        '
        '_Check_2
        '
        Me._Check_2.BackColor = System.Drawing.Color.White
        Me._Check_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_2.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_2, CType(2, Short))
        Me._Check_2.Location = New System.Drawing.Point(372, 592)
        Me._Check_2.Name = "_Check_2"
        Me._Check_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_2.Size = New System.Drawing.Size(13, 13)
        Me._Check_2.TabIndex = 166
        Me._Check_2.UseVisualStyleBackColor = False
        Me._Check_2.Visible = False
        '
        '_Check_3
        '
        Me._Check_3.BackColor = System.Drawing.Color.White
        Me._Check_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_3.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_3, CType(3, Short))
        Me._Check_3.Location = New System.Drawing.Point(372, 592)
        Me._Check_3.Name = "_Check_3"
        Me._Check_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_3.Size = New System.Drawing.Size(13, 13)
        Me._Check_3.TabIndex = 359
        Me._Check_3.UseVisualStyleBackColor = False
        Me._Check_3.Visible = False
        '
        '_Check_4
        '
        Me._Check_4.BackColor = System.Drawing.Color.White
        Me._Check_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_4.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_4, CType(4, Short))
        Me._Check_4.Location = New System.Drawing.Point(1, 55)
        Me._Check_4.Name = "_Check_4"
        Me._Check_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_4.Size = New System.Drawing.Size(13, 13)
        Me._Check_4.TabIndex = 689
        Me._Check_4.UseVisualStyleBackColor = False
        '
        '_TextBox_1
        '
        Me._TextBox_1.AcceptsReturn = True
        Me._TextBox_1.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_1, CType(1, Short))
        Me._TextBox_1.Location = New System.Drawing.Point(20, 55)
        Me._TextBox_1.MaxLength = 0
        Me._TextBox_1.Name = "_TextBox_1"
        Me._TextBox_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_1.Size = New System.Drawing.Size(173, 13)
        Me._TextBox_1.TabIndex = 690
        '
        '_TextBox_2
        '
        Me._TextBox_2.AcceptsReturn = True
        Me._TextBox_2.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_2, CType(2, Short))
        Me._TextBox_2.Location = New System.Drawing.Point(203, 55)
        Me._TextBox_2.MaxLength = 0
        Me._TextBox_2.Name = "_TextBox_2"
        Me._TextBox_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_2.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_2.TabIndex = 691
        '
        '_TextBox_3
        '
        Me._TextBox_3.AcceptsReturn = True
        Me._TextBox_3.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_3, CType(3, Short))
        Me._TextBox_3.Location = New System.Drawing.Point(289, 55)
        Me._TextBox_3.MaxLength = 0
        Me._TextBox_3.Name = "_TextBox_3"
        Me._TextBox_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_3.Size = New System.Drawing.Size(68, 13)
        Me._TextBox_3.TabIndex = 692
        '
        '_TextBox_4
        '
        Me._TextBox_4.AcceptsReturn = True
        Me._TextBox_4.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_4, CType(4, Short))
        Me._TextBox_4.Location = New System.Drawing.Point(366, 55)
        Me._TextBox_4.MaxLength = 0
        Me._TextBox_4.Name = "_TextBox_4"
        Me._TextBox_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_4.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_4.TabIndex = 693
        '
        '_TextBox_5
        '
        Me._TextBox_5.AcceptsReturn = True
        Me._TextBox_5.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_5, CType(5, Short))
        Me._TextBox_5.Location = New System.Drawing.Point(404, 55)
        Me._TextBox_5.MaxLength = 0
        Me._TextBox_5.Name = "_TextBox_5"
        Me._TextBox_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_5.Size = New System.Drawing.Size(154, 13)
        Me._TextBox_5.TabIndex = 694
        '
        '_TextBox_6
        '
        Me._TextBox_6.AcceptsReturn = True
        Me._TextBox_6.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_6, CType(6, Short))
        Me._TextBox_6.Location = New System.Drawing.Point(567, 55)
        Me._TextBox_6.MaxLength = 0
        Me._TextBox_6.Name = "_TextBox_6"
        Me._TextBox_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_6.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_6.TabIndex = 695
        '
        '_TextBox_7
        '
        Me._TextBox_7.AcceptsReturn = True
        Me._TextBox_7.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_7, CType(7, Short))
        Me._TextBox_7.Location = New System.Drawing.Point(606, 55)
        Me._TextBox_7.MaxLength = 0
        Me._TextBox_7.Name = "_TextBox_7"
        Me._TextBox_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_7.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_7.TabIndex = 696
        '
        '_TextBox_8
        '
        Me._TextBox_8.AcceptsReturn = True
        Me._TextBox_8.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_8, CType(8, Short))
        Me._TextBox_8.Location = New System.Drawing.Point(668, 55)
        Me._TextBox_8.MaxLength = 0
        Me._TextBox_8.Name = "_TextBox_8"
        Me._TextBox_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_8.Size = New System.Drawing.Size(96, 13)
        Me._TextBox_8.TabIndex = 697
        '
        '_Check_5
        '
        Me._Check_5.BackColor = System.Drawing.Color.White
        Me._Check_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_5.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_5, CType(5, Short))
        Me._Check_5.Location = New System.Drawing.Point(1, 87)
        Me._Check_5.Name = "_Check_5"
        Me._Check_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_5.Size = New System.Drawing.Size(13, 13)
        Me._Check_5.TabIndex = 698
        Me._Check_5.UseVisualStyleBackColor = False
        '
        '_TextBox_9
        '
        Me._TextBox_9.AcceptsReturn = True
        Me._TextBox_9.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_9, CType(9, Short))
        Me._TextBox_9.Location = New System.Drawing.Point(20, 86)
        Me._TextBox_9.MaxLength = 0
        Me._TextBox_9.Name = "_TextBox_9"
        Me._TextBox_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_9.Size = New System.Drawing.Size(173, 13)
        Me._TextBox_9.TabIndex = 699
        '
        '_TextBox_10
        '
        Me._TextBox_10.AcceptsReturn = True
        Me._TextBox_10.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_10, CType(10, Short))
        Me._TextBox_10.Location = New System.Drawing.Point(203, 86)
        Me._TextBox_10.MaxLength = 0
        Me._TextBox_10.Name = "_TextBox_10"
        Me._TextBox_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_10.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_10.TabIndex = 700
        '
        '_TextBox_11
        '
        Me._TextBox_11.AcceptsReturn = True
        Me._TextBox_11.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_11, CType(11, Short))
        Me._TextBox_11.Location = New System.Drawing.Point(289, 86)
        Me._TextBox_11.MaxLength = 0
        Me._TextBox_11.Name = "_TextBox_11"
        Me._TextBox_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_11.Size = New System.Drawing.Size(68, 13)
        Me._TextBox_11.TabIndex = 701
        '
        '_TextBox_12
        '
        Me._TextBox_12.AcceptsReturn = True
        Me._TextBox_12.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_12, CType(12, Short))
        Me._TextBox_12.Location = New System.Drawing.Point(366, 86)
        Me._TextBox_12.MaxLength = 0
        Me._TextBox_12.Name = "_TextBox_12"
        Me._TextBox_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_12.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_12.TabIndex = 702
        '
        '_TextBox_13
        '
        Me._TextBox_13.AcceptsReturn = True
        Me._TextBox_13.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_13, CType(13, Short))
        Me._TextBox_13.Location = New System.Drawing.Point(404, 86)
        Me._TextBox_13.MaxLength = 0
        Me._TextBox_13.Name = "_TextBox_13"
        Me._TextBox_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_13.Size = New System.Drawing.Size(154, 13)
        Me._TextBox_13.TabIndex = 703
        '
        '_TextBox_14
        '
        Me._TextBox_14.AcceptsReturn = True
        Me._TextBox_14.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_14, CType(14, Short))
        Me._TextBox_14.Location = New System.Drawing.Point(567, 86)
        Me._TextBox_14.MaxLength = 0
        Me._TextBox_14.Name = "_TextBox_14"
        Me._TextBox_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_14.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_14.TabIndex = 704
        '
        '_TextBox_15
        '
        Me._TextBox_15.AcceptsReturn = True
        Me._TextBox_15.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_15, CType(15, Short))
        Me._TextBox_15.Location = New System.Drawing.Point(606, 86)
        Me._TextBox_15.MaxLength = 0
        Me._TextBox_15.Name = "_TextBox_15"
        Me._TextBox_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_15.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_15.TabIndex = 705
        '
        '_TextBox_16
        '
        Me._TextBox_16.AcceptsReturn = True
        Me._TextBox_16.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_16, CType(16, Short))
        Me._TextBox_16.Location = New System.Drawing.Point(668, 86)
        Me._TextBox_16.MaxLength = 0
        Me._TextBox_16.Name = "_TextBox_16"
        Me._TextBox_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_16.Size = New System.Drawing.Size(96, 13)
        Me._TextBox_16.TabIndex = 706
        '
        '_Check_6
        '
        Me._Check_6.BackColor = System.Drawing.Color.White
        Me._Check_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_6.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_6, CType(6, Short))
        Me._Check_6.Location = New System.Drawing.Point(1, 118)
        Me._Check_6.Name = "_Check_6"
        Me._Check_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_6.Size = New System.Drawing.Size(13, 13)
        Me._Check_6.TabIndex = 707
        Me._Check_6.UseVisualStyleBackColor = False
        '
        '_TextBox_17
        '
        Me._TextBox_17.AcceptsReturn = True
        Me._TextBox_17.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_17, CType(17, Short))
        Me._TextBox_17.Location = New System.Drawing.Point(20, 118)
        Me._TextBox_17.MaxLength = 0
        Me._TextBox_17.Name = "_TextBox_17"
        Me._TextBox_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_17.Size = New System.Drawing.Size(173, 13)
        Me._TextBox_17.TabIndex = 708
        '
        '_TextBox_18
        '
        Me._TextBox_18.AcceptsReturn = True
        Me._TextBox_18.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_18, CType(18, Short))
        Me._TextBox_18.Location = New System.Drawing.Point(203, 118)
        Me._TextBox_18.MaxLength = 0
        Me._TextBox_18.Name = "_TextBox_18"
        Me._TextBox_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_18.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_18.TabIndex = 709
        '
        '_TextBox_19
        '
        Me._TextBox_19.AcceptsReturn = True
        Me._TextBox_19.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_19, CType(19, Short))
        Me._TextBox_19.Location = New System.Drawing.Point(289, 118)
        Me._TextBox_19.MaxLength = 0
        Me._TextBox_19.Name = "_TextBox_19"
        Me._TextBox_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_19.Size = New System.Drawing.Size(68, 13)
        Me._TextBox_19.TabIndex = 710
        '
        '_TextBox_20
        '
        Me._TextBox_20.AcceptsReturn = True
        Me._TextBox_20.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_20, CType(20, Short))
        Me._TextBox_20.Location = New System.Drawing.Point(366, 118)
        Me._TextBox_20.MaxLength = 0
        Me._TextBox_20.Name = "_TextBox_20"
        Me._TextBox_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_20.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_20.TabIndex = 711
        '
        '_TextBox_21
        '
        Me._TextBox_21.AcceptsReturn = True
        Me._TextBox_21.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_21, CType(21, Short))
        Me._TextBox_21.Location = New System.Drawing.Point(404, 118)
        Me._TextBox_21.MaxLength = 0
        Me._TextBox_21.Name = "_TextBox_21"
        Me._TextBox_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_21.Size = New System.Drawing.Size(154, 13)
        Me._TextBox_21.TabIndex = 712
        '
        '_TextBox_22
        '
        Me._TextBox_22.AcceptsReturn = True
        Me._TextBox_22.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_22, CType(22, Short))
        Me._TextBox_22.Location = New System.Drawing.Point(567, 118)
        Me._TextBox_22.MaxLength = 0
        Me._TextBox_22.Name = "_TextBox_22"
        Me._TextBox_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_22.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_22.TabIndex = 713
        '
        '_TextBox_23
        '
        Me._TextBox_23.AcceptsReturn = True
        Me._TextBox_23.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_23, CType(23, Short))
        Me._TextBox_23.Location = New System.Drawing.Point(606, 118)
        Me._TextBox_23.MaxLength = 0
        Me._TextBox_23.Name = "_TextBox_23"
        Me._TextBox_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_23.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_23.TabIndex = 714
        '
        '_TextBox_24
        '
        Me._TextBox_24.AcceptsReturn = True
        Me._TextBox_24.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_24, CType(24, Short))
        Me._TextBox_24.Location = New System.Drawing.Point(668, 118)
        Me._TextBox_24.MaxLength = 0
        Me._TextBox_24.Name = "_TextBox_24"
        Me._TextBox_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_24.Size = New System.Drawing.Size(96, 13)
        Me._TextBox_24.TabIndex = 715
        '
        '_Check_7
        '
        Me._Check_7.BackColor = System.Drawing.Color.White
        Me._Check_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_7.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_7, CType(7, Short))
        Me._Check_7.Location = New System.Drawing.Point(1, 151)
        Me._Check_7.Name = "_Check_7"
        Me._Check_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_7.Size = New System.Drawing.Size(13, 13)
        Me._Check_7.TabIndex = 716
        Me._Check_7.UseVisualStyleBackColor = False
        '
        '_TextBox_25
        '
        Me._TextBox_25.AcceptsReturn = True
        Me._TextBox_25.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_25, CType(25, Short))
        Me._TextBox_25.Location = New System.Drawing.Point(20, 151)
        Me._TextBox_25.MaxLength = 0
        Me._TextBox_25.Name = "_TextBox_25"
        Me._TextBox_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_25.Size = New System.Drawing.Size(173, 13)
        Me._TextBox_25.TabIndex = 717
        '
        '_TextBox_26
        '
        Me._TextBox_26.AcceptsReturn = True
        Me._TextBox_26.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_26, CType(26, Short))
        Me._TextBox_26.Location = New System.Drawing.Point(203, 151)
        Me._TextBox_26.MaxLength = 0
        Me._TextBox_26.Name = "_TextBox_26"
        Me._TextBox_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_26.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_26.TabIndex = 718
        '
        '_TextBox_27
        '
        Me._TextBox_27.AcceptsReturn = True
        Me._TextBox_27.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_27, CType(27, Short))
        Me._TextBox_27.Location = New System.Drawing.Point(289, 151)
        Me._TextBox_27.MaxLength = 0
        Me._TextBox_27.Name = "_TextBox_27"
        Me._TextBox_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_27.Size = New System.Drawing.Size(68, 13)
        Me._TextBox_27.TabIndex = 719
        '
        '_TextBox_28
        '
        Me._TextBox_28.AcceptsReturn = True
        Me._TextBox_28.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_28, CType(28, Short))
        Me._TextBox_28.Location = New System.Drawing.Point(366, 151)
        Me._TextBox_28.MaxLength = 0
        Me._TextBox_28.Name = "_TextBox_28"
        Me._TextBox_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_28.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_28.TabIndex = 720
        '
        '_TextBox_29
        '
        Me._TextBox_29.AcceptsReturn = True
        Me._TextBox_29.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_29, CType(29, Short))
        Me._TextBox_29.Location = New System.Drawing.Point(404, 151)
        Me._TextBox_29.MaxLength = 0
        Me._TextBox_29.Name = "_TextBox_29"
        Me._TextBox_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_29.Size = New System.Drawing.Size(154, 13)
        Me._TextBox_29.TabIndex = 721
        '
        '_TextBox_30
        '
        Me._TextBox_30.AcceptsReturn = True
        Me._TextBox_30.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_30, CType(30, Short))
        Me._TextBox_30.Location = New System.Drawing.Point(567, 151)
        Me._TextBox_30.MaxLength = 0
        Me._TextBox_30.Name = "_TextBox_30"
        Me._TextBox_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_30.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_30.TabIndex = 722
        '
        '_TextBox_31
        '
        Me._TextBox_31.AcceptsReturn = True
        Me._TextBox_31.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_31, CType(31, Short))
        Me._TextBox_31.Location = New System.Drawing.Point(606, 151)
        Me._TextBox_31.MaxLength = 0
        Me._TextBox_31.Name = "_TextBox_31"
        Me._TextBox_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_31.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_31.TabIndex = 723
        '
        '_TextBox_32
        '
        Me._TextBox_32.AcceptsReturn = True
        Me._TextBox_32.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_32, CType(32, Short))
        Me._TextBox_32.Location = New System.Drawing.Point(668, 151)
        Me._TextBox_32.MaxLength = 0
        Me._TextBox_32.Name = "_TextBox_32"
        Me._TextBox_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_32.Size = New System.Drawing.Size(96, 13)
        Me._TextBox_32.TabIndex = 724
        '
        '_Check_8
        '
        Me._Check_8.BackColor = System.Drawing.Color.White
        Me._Check_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_8.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_8, CType(8, Short))
        Me._Check_8.Location = New System.Drawing.Point(1, 183)
        Me._Check_8.Name = "_Check_8"
        Me._Check_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_8.Size = New System.Drawing.Size(13, 13)
        Me._Check_8.TabIndex = 725
        Me._Check_8.UseVisualStyleBackColor = False
        '
        '_TextBox_33
        '
        Me._TextBox_33.AcceptsReturn = True
        Me._TextBox_33.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_33, CType(33, Short))
        Me._TextBox_33.Location = New System.Drawing.Point(20, 182)
        Me._TextBox_33.MaxLength = 0
        Me._TextBox_33.Name = "_TextBox_33"
        Me._TextBox_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_33.Size = New System.Drawing.Size(173, 13)
        Me._TextBox_33.TabIndex = 726
        '
        '_TextBox_34
        '
        Me._TextBox_34.AcceptsReturn = True
        Me._TextBox_34.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_34, CType(34, Short))
        Me._TextBox_34.Location = New System.Drawing.Point(203, 182)
        Me._TextBox_34.MaxLength = 0
        Me._TextBox_34.Name = "_TextBox_34"
        Me._TextBox_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_34.Size = New System.Drawing.Size(77, 13)
        Me._TextBox_34.TabIndex = 727
        '
        '_TextBox_35
        '
        Me._TextBox_35.AcceptsReturn = True
        Me._TextBox_35.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_35, CType(35, Short))
        Me._TextBox_35.Location = New System.Drawing.Point(289, 182)
        Me._TextBox_35.MaxLength = 0
        Me._TextBox_35.Name = "_TextBox_35"
        Me._TextBox_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_35.Size = New System.Drawing.Size(68, 13)
        Me._TextBox_35.TabIndex = 728
        '
        '_TextBox_36
        '
        Me._TextBox_36.AcceptsReturn = True
        Me._TextBox_36.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_36, CType(36, Short))
        Me._TextBox_36.Location = New System.Drawing.Point(366, 182)
        Me._TextBox_36.MaxLength = 0
        Me._TextBox_36.Name = "_TextBox_36"
        Me._TextBox_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_36.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_36.TabIndex = 729
        '
        '_TextBox_37
        '
        Me._TextBox_37.AcceptsReturn = True
        Me._TextBox_37.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_37, CType(37, Short))
        Me._TextBox_37.Location = New System.Drawing.Point(404, 182)
        Me._TextBox_37.MaxLength = 0
        Me._TextBox_37.Name = "_TextBox_37"
        Me._TextBox_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_37.Size = New System.Drawing.Size(154, 13)
        Me._TextBox_37.TabIndex = 730
        '
        '_TextBox_38
        '
        Me._TextBox_38.AcceptsReturn = True
        Me._TextBox_38.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_38, CType(38, Short))
        Me._TextBox_38.Location = New System.Drawing.Point(567, 182)
        Me._TextBox_38.MaxLength = 0
        Me._TextBox_38.Name = "_TextBox_38"
        Me._TextBox_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_38.Size = New System.Drawing.Size(29, 13)
        Me._TextBox_38.TabIndex = 731
        '
        '_TextBox_39
        '
        Me._TextBox_39.AcceptsReturn = True
        Me._TextBox_39.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_39.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_39.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_39, CType(39, Short))
        Me._TextBox_39.Location = New System.Drawing.Point(606, 182)
        Me._TextBox_39.MaxLength = 0
        Me._TextBox_39.Name = "_TextBox_39"
        Me._TextBox_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_39.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_39.TabIndex = 732
        '
        '_TextBox_40
        '
        Me._TextBox_40.AcceptsReturn = True
        Me._TextBox_40.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_40.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_40, CType(40, Short))
        Me._TextBox_40.Location = New System.Drawing.Point(668, 182)
        Me._TextBox_40.MaxLength = 0
        Me._TextBox_40.Name = "_TextBox_40"
        Me._TextBox_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_40.Size = New System.Drawing.Size(96, 13)
        Me._TextBox_40.TabIndex = 733
        '
        '_Check_9
        '
        Me._Check_9.BackColor = System.Drawing.Color.White
        Me._Check_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check_9.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check.SetIndex(Me._Check_9, CType(9, Short))
        Me._Check_9.Location = New System.Drawing.Point(565, 223)
        Me._Check_9.Name = "_Check_9"
        Me._Check_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check_9.Size = New System.Drawing.Size(13, 13)
        Me._Check_9.TabIndex = 734
        Me._Check_9.UseVisualStyleBackColor = False
        '
        '_TextBox_41
        '
        Me._TextBox_41.AcceptsReturn = True
        Me._TextBox_41.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_41.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_41.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_41, CType(41, Short))
        Me._TextBox_41.Location = New System.Drawing.Point(83, 254)
        Me._TextBox_41.MaxLength = 0
        Me._TextBox_41.Name = "_TextBox_41"
        Me._TextBox_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_41.Size = New System.Drawing.Size(231, 13)
        Me._TextBox_41.TabIndex = 735
        '
        '_TextBox_42
        '
        Me._TextBox_42.AcceptsReturn = True
        Me._TextBox_42.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_42.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_42.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_42, CType(42, Short))
        Me._TextBox_42.Location = New System.Drawing.Point(6, 262)
        Me._TextBox_42.MaxLength = 0
        Me._TextBox_42.Name = "_TextBox_42"
        Me._TextBox_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_42.Size = New System.Drawing.Size(39, 13)
        Me._TextBox_42.TabIndex = 736
        '
        '_TextBox_43
        '
        Me._TextBox_43.AcceptsReturn = True
        Me._TextBox_43.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_43.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_43, CType(43, Short))
        Me._TextBox_43.Location = New System.Drawing.Point(327, 262)
        Me._TextBox_43.MaxLength = 0
        Me._TextBox_43.Name = "_TextBox_43"
        Me._TextBox_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_43.Size = New System.Drawing.Size(106, 13)
        Me._TextBox_43.TabIndex = 737
        '
        '_TextBox_44
        '
        Me._TextBox_44.AcceptsReturn = True
        Me._TextBox_44.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_44.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_44.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_44, CType(44, Short))
        Me._TextBox_44.Location = New System.Drawing.Point(443, 262)
        Me._TextBox_44.MaxLength = 0
        Me._TextBox_44.Name = "_TextBox_44"
        Me._TextBox_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_44.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_44.TabIndex = 738
        '
        '_TextBox_45
        '
        Me._TextBox_45.AcceptsReturn = True
        Me._TextBox_45.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_45.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_45, CType(45, Short))
        Me._TextBox_45.Location = New System.Drawing.Point(500, 262)
        Me._TextBox_45.MaxLength = 0
        Me._TextBox_45.Name = "_TextBox_45"
        Me._TextBox_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_45.Size = New System.Drawing.Size(48, 13)
        Me._TextBox_45.TabIndex = 739
        '
        '_TextBox_46
        '
        Me._TextBox_46.AcceptsReturn = True
        Me._TextBox_46.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_46.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_46.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_46, CType(46, Short))
        Me._TextBox_46.Location = New System.Drawing.Point(558, 262)
        Me._TextBox_46.MaxLength = 0
        Me._TextBox_46.Name = "_TextBox_46"
        Me._TextBox_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextBox_46.Size = New System.Drawing.Size(96, 13)
        Me._TextBox_46.TabIndex = 740
        '
        '_TextBox_47
        '
        Me._TextBox_47.AcceptsReturn = True
        Me._TextBox_47.BackColor = System.Drawing.Color.Yellow
        Me._TextBox_47.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._TextBox_47.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextBox_47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextBox_47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox.SetIndex(Me._TextBox_47, CType(47, Short))
    End Sub

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintEmail
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Line1 As System.Windows.Forms.Label
	Public WithEvents lblBodyValue As System.Windows.Forms.Label
	Public WithEvents lblSubjectValue As System.Windows.Forms.Label
	Public WithEvents lblSubjectLabel As System.Windows.Forms.Label
	Public WithEvents lblTodaysDateValue As System.Windows.Forms.Label
	Public WithEvents lblTodaysDateLabel As System.Windows.Forms.Label
	Public WithEvents lblMessageHeader As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrintEmail))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Line1 = New System.Windows.Forms.Label()
        Me.lblBodyValue = New System.Windows.Forms.Label()
        Me.lblSubjectValue = New System.Windows.Forms.Label()
        Me.lblSubjectLabel = New System.Windows.Forms.Label()
        Me.lblTodaysDateValue = New System.Windows.Forms.Label()
        Me.lblTodaysDateLabel = New System.Windows.Forms.Label()
        Me.lblMessageHeader = New System.Windows.Forms.Label()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.lblToLabel = New System.Windows.Forms.Label()
        Me.lblToValue = New System.Windows.Forms.Label()
        Me.lblFromValue = New System.Windows.Forms.Label()
        Me.lblFromLabel = New System.Windows.Forms.Label()
        Me.lblEmailDateValue = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(60, 93)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(567, 1)
        Me.Line1.TabIndex = 0
        '
        'lblBodyValue
        '
        Me.lblBodyValue.AutoSize = True
        Me.lblBodyValue.BackColor = System.Drawing.Color.White
        Me.lblBodyValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBodyValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBodyValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBodyValue.Location = New System.Drawing.Point(60, 210)
        Me.lblBodyValue.Name = "lblBodyValue"
        Me.lblBodyValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBodyValue.Size = New System.Drawing.Size(126, 16)
        Me.lblBodyValue.TabIndex = 9
        Me.lblBodyValue.Text = "The body goes here."
        '
        'lblSubjectValue
        '
        Me.lblSubjectValue.AutoSize = True
        Me.lblSubjectValue.BackColor = System.Drawing.Color.White
        Me.lblSubjectValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSubjectValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubjectValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSubjectValue.Location = New System.Drawing.Point(146, 168)
        Me.lblSubjectValue.Name = "lblSubjectValue"
        Me.lblSubjectValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSubjectValue.Size = New System.Drawing.Size(118, 16)
        Me.lblSubjectValue.TabIndex = 8
        Me.lblSubjectValue.Text = "Subject Goes Here"
        '
        'lblSubjectLabel
        '
        Me.lblSubjectLabel.BackColor = System.Drawing.Color.White
        Me.lblSubjectLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSubjectLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubjectLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSubjectLabel.Location = New System.Drawing.Point(60, 168)
        Me.lblSubjectLabel.Name = "lblSubjectLabel"
        Me.lblSubjectLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSubjectLabel.Size = New System.Drawing.Size(86, 16)
        Me.lblSubjectLabel.TabIndex = 6
        Me.lblSubjectLabel.Text = "Subject:"
        '
        'lblTodaysDateValue
        '
        Me.lblTodaysDateValue.BackColor = System.Drawing.Color.White
        Me.lblTodaysDateValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTodaysDateValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTodaysDateValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTodaysDateValue.Location = New System.Drawing.Point(148, 22)
        Me.lblTodaysDateValue.Name = "lblTodaysDateValue"
        Me.lblTodaysDateValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTodaysDateValue.Size = New System.Drawing.Size(78, 16)
        Me.lblTodaysDateValue.TabIndex = 2
        Me.lblTodaysDateValue.Text = "12/31/9999"
        Me.lblTodaysDateValue.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTodaysDateLabel
        '
        Me.lblTodaysDateLabel.BackColor = System.Drawing.Color.White
        Me.lblTodaysDateLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTodaysDateLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTodaysDateLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTodaysDateLabel.Location = New System.Drawing.Point(60, 22)
        Me.lblTodaysDateLabel.Name = "lblTodaysDateLabel"
        Me.lblTodaysDateLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTodaysDateLabel.Size = New System.Drawing.Size(88, 16)
        Me.lblTodaysDateLabel.TabIndex = 1
        Me.lblTodaysDateLabel.Text = "Today's Date:"
        '
        'lblMessageHeader
        '
        Me.lblMessageHeader.BackColor = System.Drawing.Color.White
        Me.lblMessageHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMessageHeader.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessageHeader.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMessageHeader.Location = New System.Drawing.Point(60, 75)
        Me.lblMessageHeader.Name = "lblMessageHeader"
        Me.lblMessageHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMessageHeader.Size = New System.Drawing.Size(436, 16)
        Me.lblMessageHeader.TabIndex = 0
        Me.lblMessageHeader.Text = "Email Message "
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'lblToLabel
        '
        Me.lblToLabel.BackColor = System.Drawing.Color.White
        Me.lblToLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblToLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblToLabel.Location = New System.Drawing.Point(60, 100)
        Me.lblToLabel.Name = "lblToLabel"
        Me.lblToLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblToLabel.Size = New System.Drawing.Size(86, 16)
        Me.lblToLabel.TabIndex = 10
        Me.lblToLabel.Text = "To:"
        '
        'lblToValue
        '
        Me.lblToValue.BackColor = System.Drawing.Color.White
        Me.lblToValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblToValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblToValue.Location = New System.Drawing.Point(146, 100)
        Me.lblToValue.Name = "lblToValue"
        Me.lblToValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblToValue.Size = New System.Drawing.Size(481, 35)
        Me.lblToValue.TabIndex = 11
        Me.lblToValue.Text = "To Email Addresses Go HereTo Email Addresses Go HereTo Email Addresses Go HereTo " &
    "Email Addresses Go HereTo Email Addresses Go HereTo Email Addresses Go Here"
        '
        'lblFromValue
        '
        Me.lblFromValue.AutoSize = True
        Me.lblFromValue.BackColor = System.Drawing.Color.White
        Me.lblFromValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFromValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFromValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFromValue.Location = New System.Drawing.Point(146, 139)
        Me.lblFromValue.Name = "lblFromValue"
        Me.lblFromValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFromValue.Size = New System.Drawing.Size(178, 16)
        Me.lblFromValue.TabIndex = 13
        Me.lblFromValue.Text = "From Email Address Go Here"
        '
        'lblFromLabel
        '
        Me.lblFromLabel.BackColor = System.Drawing.Color.White
        Me.lblFromLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFromLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFromLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFromLabel.Location = New System.Drawing.Point(60, 139)
        Me.lblFromLabel.Name = "lblFromLabel"
        Me.lblFromLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFromLabel.Size = New System.Drawing.Size(86, 16)
        Me.lblFromLabel.TabIndex = 12
        Me.lblFromLabel.Text = "From:"
        '
        'lblEmailDateValue
        '
        Me.lblEmailDateValue.BackColor = System.Drawing.Color.White
        Me.lblEmailDateValue.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEmailDateValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmailDateValue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEmailDateValue.Location = New System.Drawing.Point(472, 75)
        Me.lblEmailDateValue.Name = "lblEmailDateValue"
        Me.lblEmailDateValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEmailDateValue.Size = New System.Drawing.Size(155, 16)
        Me.lblEmailDateValue.TabIndex = 14
        Me.lblEmailDateValue.Text = "12/31/9999 12:55 PM"
        Me.lblEmailDateValue.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmPrintEmail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(680, 933)
        Me.Controls.Add(Me.lblEmailDateValue)
        Me.Controls.Add(Me.lblFromValue)
        Me.Controls.Add(Me.lblFromLabel)
        Me.Controls.Add(Me.lblToValue)
        Me.Controls.Add(Me.lblToLabel)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.lblBodyValue)
        Me.Controls.Add(Me.lblSubjectValue)
        Me.Controls.Add(Me.lblSubjectLabel)
        Me.Controls.Add(Me.lblTodaysDateValue)
        Me.Controls.Add(Me.lblTodaysDateLabel)
        Me.Controls.Add(Me.lblMessageHeader)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPrintEmail"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Recipt Printout"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Public WithEvents lblFromValue As System.Windows.Forms.Label
    Public WithEvents lblFromLabel As System.Windows.Forms.Label
    Public WithEvents lblToValue As System.Windows.Forms.Label
    Public WithEvents lblToLabel As System.Windows.Forms.Label
    Public WithEvents lblEmailDateValue As System.Windows.Forms.Label
#End Region
End Class

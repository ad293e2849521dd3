<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCheckRegPrint
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.clsCheckRegPrintBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.rptChkReg = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.clsCheckRegPrintBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'clsCheckRegPrintBindingSource
        '
        Me.clsCheckRegPrintBindingSource.DataSource = GetType(InsurancePro.clsCheckRegPrint)
        '
        'rptChkReg
        '
        Me.rptChkReg.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "InsurancePro_clsCheckRegPrint"
        ReportDataSource1.Value = Me.clsCheckRegPrintBindingSource
        Me.rptChkReg.LocalReport.DataSources.Add(ReportDataSource1)
        Me.rptChkReg.LocalReport.ReportEmbeddedResource = "InsurancePro.rptCheckRegister.rdlc"
        Me.rptChkReg.Location = New System.Drawing.Point(0, 0)
        Me.rptChkReg.Name = "rptChkReg"
        Me.rptChkReg.Size = New System.Drawing.Size(292, 266)
        Me.rptChkReg.TabIndex = 5
        '
        'frmCheckRegPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.rptChkReg)
        Me.Name = "frmCheckRegPrint"
        Me.Text = "Print Check Register"
        CType(Me.clsCheckRegPrintBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rptChkReg As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents clsCheckRegPrintBindingSource As System.Windows.Forms.BindingSource
End Class

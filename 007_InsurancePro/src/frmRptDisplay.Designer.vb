<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRptDisplay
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
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRptDisplay))
        Me.paymentInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.allOfClientDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.writeCheckBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.qryNotesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.commissionReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.rptPayments = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.rptClientList = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.rptChecks = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.rptNotes = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.rptComm = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.paymentInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.allOfClientDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.writeCheckBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qryNotesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.commissionReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'paymentInfoBindingSource
        '
        Me.paymentInfoBindingSource.DataMember = "qryList"
        '
        'rptPayments
        '
        Me.rptPayments.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "ipmainDataSet_dailyPayments"
        ReportDataSource1.Value = Me.paymentInfoBindingSource
        Me.rptPayments.LocalReport.DataSources.Add(ReportDataSource1)
        Me.rptPayments.LocalReport.ReportEmbeddedResource = "InsurancePro.rptDailyTrans.rdlc"
        Me.rptPayments.Location = New System.Drawing.Point(0, 0)
        Me.rptPayments.Name = "rptPayments"
        Me.rptPayments.ShowBackButton = False
        Me.rptPayments.ShowDocumentMapButton = False
        Me.rptPayments.ShowParameterPrompts = False
        Me.rptPayments.Size = New System.Drawing.Size(459, 103)
        Me.rptPayments.TabIndex = 0
        '
        'rptClientList
        '
        Me.rptClientList.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource2.Name = "ipmainDataSet_allOfClientData"
        ReportDataSource2.Value = Me.allOfClientDataBindingSource
        Me.rptClientList.LocalReport.DataSources.Add(ReportDataSource2)
        Me.rptClientList.LocalReport.ReportEmbeddedResource = "InsurancePro.rptPolicyList.rdlc"
        Me.rptClientList.Location = New System.Drawing.Point(0, 0)
        Me.rptClientList.Name = "rptClientList"
        Me.rptClientList.Size = New System.Drawing.Size(459, 103)
        Me.rptClientList.TabIndex = 1
        '
        'rptChecks
        '
        Me.rptChecks.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource3.Name = "ipmainDataSet_writeCheck"
        ReportDataSource3.Value = Me.writeCheckBindingSource
        Me.rptChecks.LocalReport.DataSources.Add(ReportDataSource3)
        Me.rptChecks.LocalReport.ReportEmbeddedResource = "InsurancePro.rptChecks.rdlc"
        Me.rptChecks.Location = New System.Drawing.Point(0, 0)
        Me.rptChecks.Name = "rptChecks"
        Me.rptChecks.Size = New System.Drawing.Size(459, 103)
        Me.rptChecks.TabIndex = 2
        '
        'rptNotes
        '
        Me.rptNotes.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource4.Name = "ipmainDataSet_qryNotes"
        ReportDataSource4.Value = Me.qryNotesBindingSource
        Me.rptNotes.LocalReport.DataSources.Add(ReportDataSource4)
        Me.rptNotes.LocalReport.ReportEmbeddedResource = "InsurancePro.rptNotes.rdlc"
        Me.rptNotes.Location = New System.Drawing.Point(0, 0)
        Me.rptNotes.Name = "rptNotes"
        Me.rptNotes.Size = New System.Drawing.Size(459, 103)
        Me.rptNotes.TabIndex = 3
        '
        'rptComm
        '
        Me.rptComm.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource5.Name = "ipmainDataSet_commissionReport"
        ReportDataSource5.Value = Me.commissionReportBindingSource
        Me.rptComm.LocalReport.DataSources.Add(ReportDataSource5)
        Me.rptComm.LocalReport.ReportEmbeddedResource = "InsurancePro.rptComm.rdlc"
        Me.rptComm.Location = New System.Drawing.Point(0, 0)
        Me.rptComm.Name = "rptComm"
        Me.rptComm.Size = New System.Drawing.Size(459, 103)
        Me.rptComm.TabIndex = 4
        '
        'frmRptDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(459, 103)
        Me.Controls.Add(Me.rptComm)
        Me.Controls.Add(Me.rptNotes)
        Me.Controls.Add(Me.rptChecks)
        Me.Controls.Add(Me.rptClientList)
        Me.Controls.Add(Me.rptPayments)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(-500, -500)
        Me.Name = "frmRptDisplay"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "InsurancePro Report"
        CType(Me.paymentInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.allOfClientDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.writeCheckBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qryNotesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.commissionReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rptPayments As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paymentInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents rptClientList As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents allOfClientDataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents rptChecks As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents writeCheckBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents rptNotes As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents qryNotesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents rptComm As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents commissionReportBindingSource As System.Windows.Forms.BindingSource
End Class

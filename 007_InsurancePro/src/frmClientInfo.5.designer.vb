Partial Class frmClientInfo
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnNewEndSave As System.Windows.Forms.Button
    Friend WithEvents btnNewEndCancel As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents lblImageRename As System.Windows.Forms.Label
    Friend WithEvents grpEndorsementReason As System.Windows.Forms.GroupBox
    Friend WithEvents rdoNewEndRemoveDriver As System.Windows.Forms.RadioButton
    Friend WithEvents rdoNewEndAddDriver As System.Windows.Forms.RadioButton
    Friend WithEvents rdoNewEndLeinholder As System.Windows.Forms.RadioButton
    Friend WithEvents rdoNewEndNewLienholder As System.Windows.Forms.RadioButton
    Friend WithEvents rdoNewEndOther As System.Windows.Forms.RadioButton
    Friend WithEvents rdoNewEndModifyCoverage As System.Windows.Forms.RadioButton
    Friend WithEvents rdoNewEndModifyVehicle As System.Windows.Forms.RadioButton
    Friend WithEvents rdoNewEndRemoveVehicle As System.Windows.Forms.RadioButton
    Friend WithEvents rdoNewEndAddVehicle As System.Windows.Forms.RadioButton
    Friend WithEvents lblCancel2ndAgentComm As System.Windows.Forms.Label
    Friend WithEvents lblCancelAgentComm As System.Windows.Forms.Label
    Friend WithEvents lblCancelAgencyComm As System.Windows.Forms.Label
    Friend WithEvents lblCancelPremium As System.Windows.Forms.Label
    Friend WithEvents lblCancelDate As System.Windows.Forms.Label
    Friend WithEvents lblCancelReason As System.Windows.Forms.Label
    Public WithEvents lblCancelUnearned As System.Windows.Forms.Label
    Friend WithEvents grpEndPremium As System.Windows.Forms.GroupBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents lblEndProratedPremiumChange As System.Windows.Forms.Label
    Friend WithEvents lblEndPremiumChange As System.Windows.Forms.Label
    Friend WithEvents lblEndBottomLine As System.Windows.Forms.Label
    Public WithEvents lblImageSave As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ContextMenuBridge As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuBridgeEZLynx As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuBridgeACORDXML As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlMessageContents As System.Windows.Forms.Panel
    Friend WithEvents mnuBridgeVelsaRio As System.Windows.Forms.ToolStripMenuItem
End Class

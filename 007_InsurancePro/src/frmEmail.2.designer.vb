Partial Class frmEmail
    Inherits System.Windows.Forms.Form

    Friend WithEvents IFormAlphaColor1 As iFormControls.iFormAlphaColor
    Friend WithEvents EmailFileWatcher As System.IO.FileSystemWatcher
    Friend WithEvents splitMenu As System.Windows.Forms.SplitContainer
    Public WithEvents lblHelpMessageTitle As System.Windows.Forms.Label
    Public WithEvents lblHelpMessage As System.Windows.Forms.Label
    Friend WithEvents lnkComposeEmail As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkCheckForEmail As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkViewInbox As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkViewSentItems As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkSetupAccounts As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkExit As System.Windows.Forms.LinkLabel
#Region "'Compose Email Pane'"
    Public WithEvents pnlComposeEmail As System.Windows.Forms.GroupBox
    Friend WithEvents splitNewMessage As System.Windows.Forms.SplitContainer
    Public WithEvents btnRemoveAttachment As System.Windows.Forms.Button
    Public WithEvents btnAddAttachment As System.Windows.Forms.Button
    Public WithEvents btnSelectClientCompose As System.Windows.Forms.Button
    Public WithEvents lblSelectedClientCompose As System.Windows.Forms.Label
    Friend WithEvents txtSelectedClientCompose As System.Windows.Forms.TextBox
    Public WithEvents lstAttachmentsCompose As System.Windows.Forms.ListBox
    Public WithEvents lblAttachmentsCompose As System.Windows.Forms.Label
    Public WithEvents btnShowContactList As System.Windows.Forms.Button
    Public WithEvents lblSubjectCompose As System.Windows.Forms.Label
    Public WithEvents lblFromCompose As System.Windows.Forms.Label
    Public WithEvents lblToCompose As System.Windows.Forms.Label
    Public WithEvents txtToCompose As System.Windows.Forms.TextBox
    Public WithEvents lblMessageBody As System.Windows.Forms.Label
    Public WithEvents txtSubjectCompose As System.Windows.Forms.TextBox
    Public WithEvents cboFromEmailAccount As System.Windows.Forms.ComboBox
    Friend WithEvents splitNewMsg2 As System.Windows.Forms.SplitContainer
    Public WithEvents txtBody As System.Windows.Forms.TextBox
    Public WithEvents chkSaveInSentFolder As System.Windows.Forms.CheckBox
    Public WithEvents btnSendEmail As System.Windows.Forms.Button
#End Region

#Region "'Emails Pane'"
    Public WithEvents pnlEmails As System.Windows.Forms.GroupBox
    Friend WithEvents splitMessage As System.Windows.Forms.SplitContainer
    Public WithEvents lblChooseEmailAccount As System.Windows.Forms.Label
    Public WithEvents cboEmailAccount As System.Windows.Forms.ComboBox
    Public WithEvents btnSendAndReceive As System.Windows.Forms.Button
    Friend WithEvents splitMessage1 As System.Windows.Forms.SplitContainer
    Friend WithEvents splitMessage2 As System.Windows.Forms.SplitContainer
    Public WithEvents btnSelectClientE As System.Windows.Forms.Button
    Friend WithEvents txtSelectedClientE As System.Windows.Forms.TextBox
    Public WithEvents rbPlainTextView As System.Windows.Forms.RadioButton
    Public WithEvents rbHTMLView As System.Windows.Forms.RadioButton
    Public WithEvents lblSelectedClientE As System.Windows.Forms.Label
    Friend WithEvents splitMessageBottom As System.Windows.Forms.SplitContainer
    Public WithEvents txtEmailBody As System.Windows.Forms.TextBox
    Friend WithEvents lnkDeleteEmail As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkFixOldEmails As System.Windows.Forms.LinkLabel
    Friend WithEvents lblFixOldEmails As System.Windows.Forms.Label
    Friend WithEvents lnkPrintEmail As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkForwardEmail As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkReplyEmail As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkViewAttachments As System.Windows.Forms.LinkLabel
#End Region

#Region "'Account Setup Pane'"
    Public WithEvents pnlAccountSetup As System.Windows.Forms.GroupBox
    Friend WithEvents pnlAdvancedSetup As System.Windows.Forms.GroupBox
    Friend WithEvents lnkResetPortsToDefault As System.Windows.Forms.LinkLabel
#End Region


End Class

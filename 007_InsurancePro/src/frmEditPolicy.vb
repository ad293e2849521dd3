' Declares one part of the frmEditPolicy form class: its component container, labels, masked phone
' boxes, occupation text boxes, education-level combo boxes, buttons and a check box, plus private
' FeeManager and PolicyHolder fields. Because every control is declared WithEvents, any method in
' the class can handle its events through a Handles clause.
Imports BusinessObjects

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditPolicy
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for the form's non-visual components; it stays Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblOtherCell As System.Windows.Forms.Label
    ''' <summary>
    ''' The mask controls which characters the user can enter, so the Text read back depends on the
    ''' mask and its TextMaskFormat, not only on what was typed.
    ''' </summary>
    Friend WithEvents txtHHCellPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtConInfoCellPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txtDrvOccIndustry As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents txtDrvOccup As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    ''' <summary>
    ''' Education-level choices come from the combo box's Items list.
    ''' </summary>
    Friend WithEvents cboDrvEdLevel As System.Windows.Forms.ComboBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents dtpAnniversary As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents cboEmailStatus As System.Windows.Forms.ComboBox
    Friend WithEvents txtOwnOccIndustry As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents txtOwnOccup As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents cboOwnEdLevel As System.Windows.Forms.ComboBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents txtConInfoOccIndustry As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents txtConInfoOccup As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents cboConInfoEdLevel As System.Windows.Forms.ComboBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents txtHHOccIndustry As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents txtHHOccup As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents cboHHEdLevel As System.Windows.Forms.ComboBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents btnOwnRemove As System.Windows.Forms.Button
    Friend WithEvents btnOwnAdd As System.Windows.Forms.Button
    ''' <summary>
    ''' Checked is a plain True/False flag.
    ''' </summary>
    Friend WithEvents chkDrvSR22 As System.Windows.Forms.CheckBox
    Friend WithEvents lblExpired2 As System.Windows.Forms.Label
    Friend WithEvents lblExpired1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Private, so only members of frmEditPolicy can reach the FeeManager.
    ''' </summary>
    Private FeeMgr As FeeManager
    ''' <summary>
    ''' These two PolicyHolder fields are separate variables, and both start as Nothing.
    ''' </summary>
    Private m_oPolicyHolder As PolicyHolder
    Private m_oOrigPolicyHolder As PolicyHolder

End Class

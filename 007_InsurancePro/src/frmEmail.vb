' Holds part of an email form: control fields for a tooltip, a file-open dialog, subject and date
' grid columns, labels, a message panel and an SMTP combo box, plus fixed strings for an account
' query, prompts, captions and warnings. Fields declared WithEvents let Handles clauses bind event
' handlers to those controls.
Imports InsurancePro.CloudStorage
Imports System.Collections.ObjectModel
Imports System.IO
Imports System.Threading


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmEmail
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These two fields are declared Public, but because the class is Friend they are reachable
    ''' only within this assembly.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public dlgFileOpenOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents colEmailSubject As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colEmailDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pnlMessageContents As System.Windows.Forms.Panel
    Friend WithEvents lblCreateEmailWarning As System.Windows.Forms.Label
    Friend WithEvents cboSmtpEncType As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Returns the id and name of each stored email account. The NOLOCK hint makes SQL Server read
    ''' without shared locks, so uncommitted rows may appear.
    ''' </summary>
    Private Const STR_QRY_EMAIL_ACCOUNTS As String = "SELECT id, accountName FROM emailAccounts WITH (nolock)"
    Private Const STR_ENTER_AN_ACCOUNT_NAME As String = "Enter an Account Name to Add"
    Private Const STR_CHOOSE_AN_ACCOUNT As String = "Choose an Account from list"
    Private Const STR_NOT_SELECTED As String = "Not Selected"
    Private Const STR_SELECT_A_CLIENT As String = "Select a Client"
    Private Const STR_VIEW As String = "View"
    Private Const STR_CHECK As String = "Check"
    Private Const STr_SHOW As String = "Show"
    Private Const STR_MISSING_INFORMATION As String = "Missing Information"
    Private Const STR_WARNING_NO_EMAIL_ACCOUNTS As String = "WARNING: You do not have an email account setup in InsurancePro! You will not be able to send/receive any emails!"
    Private Const STR_WARNING As String = "Warning"
    Private Const STR_ERROR As String = "Error"
    Private Const STR_ERROR_SENDING_EMAIL As String = "Error sending email!"

#Region " Control And Class Specific Variables "

#End Region
End Class

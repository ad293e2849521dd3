' Declares the controls of an agent form (search fields, title and default location lists, a
' password-reset checkbox and a logo file dialog) together with private fields that hold edit mode
' and two Agent references.
Option Strict Off
Option Explicit On
Imports System
Imports System.Threading
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports System.Math
Imports System.DateTime

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmAgents
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared Public without WithEvents, so no Handles clause can attach to its events.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public cmdLogoOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cboTitle As System.Windows.Forms.ComboBox
    Friend WithEvents searchString As System.Windows.Forms.TextBox
    Friend WithEvents searchID As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents lblSearch As System.Windows.Forms.Label
    Friend WithEvents cboDefaultLocation As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents chkResetPassword As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label

    Private addOrEdit As Integer
    Private editing As Boolean
    Private showingDeleted As Boolean
    Private agentInEdit As Agent
    Private originalAgentInEdit As Agent
    ''' <summary>
    ''' WithEvents lets methods with Handles clauses receive its DoWork, ProgressChanged and
    ''' RunWorkerCompleted events.
    ''' </summary>
    Friend WithEvents Backgroundworker1 As System.ComponentModel.BackgroundWorker

End Class

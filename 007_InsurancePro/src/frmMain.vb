' Declares the fields of the program's main form, a designer-generated partial class that derives
' from Form: a tooltip, an open-file dialog, a data set, and menu and toolbar items. The items
' marked WithEvents can have their events bound with Handles clauses in methods of this class.
Imports Microsoft.VisualBasic.Compatibility
Imports ITCI = PRISATRO.Insurance.AU
Imports InsurancePro.Support
Imports BL = PRISATRO.IP.Service.BL.Common
Imports System.Threading
Imports System.ComponentModel
Imports Contracts = PRISATRO.IP.Service.Common.Contracts
Imports XTP = Telerik.WinControls.UI
Imports InsurancePro.IPDataControls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These three fields are Public and declared without WithEvents, so any code can reach them,
    ''' but their events cannot be bound with Handles clauses.
    ''' </summary>
    Public ToolTip1 As ToolTip
    Public dlgCommonDialogOpen As System.Windows.Forms.OpenFileDialog
    Public datUpdate As IPDataControls.IPDataSet
    ''' <summary>
    ''' Friend keeps these items visible only inside the assembly. WithEvents moves Handles bindings
    ''' to the new object whenever a field is reassigned.
    ''' </summary>
    Friend WithEvents mnuViewDebugFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProcessPaymentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CrossSellReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExtendedMenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewFollowupsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRecentPolicies As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EndOfDayReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IssueRefundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnLocation As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents mnuLocationItm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeLocationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EULAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class

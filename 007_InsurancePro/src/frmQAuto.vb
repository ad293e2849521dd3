' Part of a form derived from the legacy ACORD form, declaring designer-held tooltip, print and
' line-shape controls plus three Boolean flags.
Imports Telerik.WinControls.UI
Imports VB = Microsoft.VisualBasic
Imports InsurancePro.IPDataControls
Imports PRISATRO.Insurance.AU
Imports PRISATRO.IP.Service.Common
Imports PRISATRO.IP.Service.Domain.Enums
Imports PRISATRO.IP.Service.BL.Common
Imports PRISATRO.IP.Service.Contracts
Imports BusinessObjects
Imports PRISATRO.Components._3


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmQAuto
	Inherits frmLegacyACORDForm

#Region "Windows Form Designer generated code "
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' A PowerPacks PrintForm captures the form's appearance so it can be printed.
	''' </summary>
	Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
	''' <summary>
	''' PowerPacks line shapes are drawn only inside a ShapeContainer, which hosts the four line
	''' shapes below.
	''' </summary>
	Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
	Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
	Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
	Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
#End Region

	''' <summary>
	''' Boolean fields start as False, so each flag reads False until code sets it.
	''' </summary>
	Dim errorOcc As Boolean

	Dim bAskNewPolicy As Boolean
	Dim bCreatedNewPolicy As Boolean


End Class

' Holds a grid-row matcher keyed on the BridgeID cell, plus numbered panel kinds.
Option Strict Off
Option Explicit On

Partial Friend Class frmBridge
	Inherits System.Windows.Forms.Form

	Partial Friend NotInheritable Class df
		Public rr As Integer

		Friend Function MatchesBridgeId(ByVal x As Telerik.WinControls.UI.GridViewDataRowInfo) As Boolean
			' Set rr first; Option Strict Off lets the Object cell value compare late-bound.
			Return x.Cells("BridgeID").Value = rr
		End Function
	End Class

	Private Enum PanelTypes
		Main = 0
		FSC = 1
		AccuAuto = 2
		Upload = 3
		Processing = 4
		LoadFromFile = 5
	End Enum

End Class

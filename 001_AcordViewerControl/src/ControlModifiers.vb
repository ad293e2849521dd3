'This module defines control modifiers that have a class structure that can be assigned to a control to change its behavior. Mostly alignment and sizing.
Friend Module ControlModifiers

	''' <summary>
	''' These are Structures, so assignment copies them. Offsets are Int16, holding -32768 to 32767
	''' per axis.
	''' </summary>
	Structure AlignmentMod
		Public Property AlignName As String
		Public Property refControlName As String
	End Structure

	Structure ExpansionMod
		Public Property ExpName As String
		Public Property refControlName As String
	End Structure

	Structure PositionalMod
		Public Property PositionName As String
		Public Property refControlName As String
	End Structure

	Structure ControlOffset
		Public Property offsetx As Int16
		Public Property offsetY As Int16
	End Structure

End Module

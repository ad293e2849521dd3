' Bundles a grid column, cell definition and row index into one object, all set by the
' constructor.
Imports Telerik.WinControls.UI


Public Class CellInfo

    Public Column As GridViewColumn
    Public Definition As CellDefinition
    Public RowIndex As Integer

    Sub New(ByVal column As GridViewColumn, ByVal definition As CellDefinition, ByVal rowIndex As Integer)
        Me.Column = column
        Me.Definition = definition
        Me.RowIndex = rowIndex
    End Sub
End Class

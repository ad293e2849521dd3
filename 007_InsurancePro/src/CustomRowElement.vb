' Draws a grid data row through an HTML-style view definition, so one logical row can stack its
' cells into several visual sub-rows. The constructor lets the caller build the view through a
' delegate. Initialize then tags each cell element with its matching cell definition.
' MeasureOverride sizes each sub-row to its tallest cell and sums those heights into the row
' height, and ArrangeOverride hands final placement to the view.
Imports System.Linq
Imports Telerik.WinControls
Imports Telerik.WinControls.Data
Imports Telerik.WinControls.Primitives
Imports Telerik.WinControls.UI

Public Delegate Sub BuildViewDelegate(ByVal view As HtmlViewDefinition)

Public Class CustomRowElement
    Inherits GridDataRowElement
    Private view As HtmlViewDefinition


    ''' <summary>
    ''' The delegate runs at once on the new view, so the row template must be fully built before
    ''' Initialize looks up cell definitions.
    ''' </summary>
    Public Sub New(ByVal BuildView As BuildViewDelegate)
        Me.view = New HtmlViewDefinition()
        BuildView(view)
    End Sub

    ''' <summary>
    ''' Reports the stock data row type so the theme styles this element like an ordinary grid row.
    ''' </summary>
    Protected Overrides ReadOnly Property ThemeEffectiveType() As Type
        Get
            Return GetType(GridDataRowElement)
        End Get
    End Property

    Public Overrides Sub Initialize(ByVal rowInfo As GridViewRowInfo)
        Me.view.Owner = rowInfo.ViewTemplate

        MyBase.Initialize(rowInfo)

        ' A cell whose column has no definition in the view gets no CellInfo tag, and
        ' MeasureOverride skips it.
        For Each cell As GridCellElement In Me.Children
            Dim column As GridViewDataColumn = TryCast(cell.ColumnInfo, GridViewDataColumn)
            If column IsNot Nothing Then
                Dim cellDefinition As CellDefinition = FindCellDefinition(column)
                If cellDefinition IsNot Nothing Then
                    cell.Tag = New CellInfo(column, cellDefinition, cellDefinition.RowIndex)
                End If
            End If
        Next
    End Sub

    Protected Overrides Function MeasureOverride(ByVal availableSize As System.Drawing.SizeF) As System.Drawing.SizeF
        Dim size As System.Drawing.SizeF = MyBase.MeasureOverride(availableSize)

        ' Heights stay on the definitions between measure passes, so they are reset first; without
        ' this, a sub-row could only grow.
        For Each rowDefnition As RowDefinition In Me.view.RowTemplate.Rows
            rowDefnition.Height = 0
        Next

        For Each cell As GridCellElement In Me.Children
            Dim cellInfo As CellInfo = TryCast(cell.Tag, CellInfo)
            If cellInfo IsNot Nothing Then
                ' Example: two cells in the same sub-row measuring 18 and 24 leave that sub-row at
                ' 24.
                cellInfo.Definition.Row.Height = CInt(Math.Round(Math.Max(CSng(cellInfo.Definition.Row.Height), CSng(cell.DesiredSize.Height))))

            End If
        Next

        Dim height As Integer = 0
        For Each rowDefnition As RowDefinition In Me.view.RowTemplate.Rows
            height += rowDefnition.Height
        Next

        ' Only the height is replaced; the width stays as the base class measured it.
        size.Height = height
        Return size
    End Function


    Protected Overrides Function ArrangeOverride(ByVal finalSize As System.Drawing.SizeF) As System.Drawing.SizeF
        ' With a zero final height, the base arrangement is used instead of the view layout.
        If finalSize.Height = 0 Then
            Return MyBase.ArrangeOverride(finalSize)
        End If
        Me.view.UpdateLayout(finalSize)
        Me.view.Arrange(Me, finalSize)
        Return finalSize
    End Function

    ''' <summary>
    ''' Searches every sub-row in order and returns the first cell whose UniqueName matches, so a
    ''' duplicate name resolves to the earliest one; returns Nothing when none match.
    ''' </summary>
    Private Function FindCellDefinition(ByVal column As GridViewDataColumn) As CellDefinition
        For Each row As RowDefinition In Me.view.RowTemplate.Rows
            For Each cell As CellDefinition In row.Cells
                If cell.UniqueName = column.UniqueName Then
                    Return cell
                End If
            Next
        Next
        Return Nothing
    End Function

End Class

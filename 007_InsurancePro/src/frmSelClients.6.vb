' Manages the form's checks list and its print-labels panel: it shows the panel at a fixed spot,
' sorts the list by the clicked column, and checks or unchecks all items from one checkbox. Sort
' state lives only in the list view's sorter object, so each column click reads the previous
' comparer to choose the next direction.
Partial Friend Class frmSelClients
    Inherits System.Windows.Forms.Form

    Private Sub ShowPrintLabelsPanel()
        pnlPrintLabels.Show()
        ' Fixed pixel coordinates; BringToFront keeps the panel above any overlapping controls.
        pnlPrintLabels.Top = 130
        pnlPrintLabels.Left = 153
        pnlPrintLabels.BringToFront()
    End Sub

    ''' <summary>
    ''' Example: clicking column 2 while it is sorted ascending makes it descending, and the next
    ''' click makes it ascending again. A different column, or a sorter that is not a
    ''' ListViewComparer, starts ascending.
    ''' </summary>
    Private Sub lvChecks_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lvChecks.ColumnClick
        ' Figure out the new sorting order.
        Dim sort_order As System.Windows.Forms.SortOrder = System.Windows.Forms.SortOrder.Ascending
        If Me.lvChecks.ListViewItemSorter IsNot Nothing Then
            ' See if this is the same column.
            Dim old_sorting_column As ListViewComparer = _
                TryCast(Me.lvChecks.ListViewItemSorter, ListViewComparer)
            If old_sorting_column IsNot Nothing Then
                If old_sorting_column.ColumnNumber = e.Column Then
                    ' Same column. Switch the sort order.
                    If old_sorting_column.SortOrder = System.Windows.Forms.SortOrder.Ascending Then
                        sort_order = System.Windows.Forms.SortOrder.Descending
                    ElseIf old_sorting_column.SortOrder = System.Windows.Forms.SortOrder.Descending Then
                        sort_order = System.Windows.Forms.SortOrder.Ascending
                    Else
                        ' A comparer on the same column with SortOrder.None goes to descending.
                        sort_order = System.Windows.Forms.SortOrder.Descending
                    End If
                Else
                    ' New column. Sort ascending.
                    sort_order = System.Windows.Forms.SortOrder.Ascending
                End If
            End If
        End If

        ' Create a comparer.
        Me.lvChecks.ListViewItemSorter = New ListViewComparer(e.Column, sort_order, False)

        ' Sort.
        Me.lvChecks.Sort()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Loops over the items by index, so an empty list is left unchanged.
        If CheckBox1.Checked = True Then
            For i As Integer = 0 To lvChecks.Items.Count - 1
                lvChecks.Items(i).Checked = True
            Next
        Else
            For i As Integer = 0 To lvChecks.Items.Count - 1
                lvChecks.Items(i).Checked = False
            Next
        End If
    End Sub

End Class

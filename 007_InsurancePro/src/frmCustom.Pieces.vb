Partial Friend Class frmCustom

    ''' <summary>
    ''' Moving over the form (or its frame) takes the hover underline off the link labels.
    ''' </summary>
    Private Sub frmCustom_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseMove
        ClearLabelUnderline(Me)
    End Sub

    Private Sub ClearLabelUnderline(ByVal parent As Control)
        For Each c As Control In parent.Controls
            If TypeOf c Is Label AndAlso c.Font.Underline Then c.Font = FontChangeUnderline(c.Font, False)
            If c.HasChildren Then ClearLabelUnderline(c)
        Next
    End Sub

End Class

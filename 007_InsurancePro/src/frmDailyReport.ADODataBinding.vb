Partial Friend Class frmDailyReport

    ''' <summary>
    ''' The report binds no control to a data control, so there is no binding to set up or undo.
    ''' </summary>
    Public Sub VB6_AddADODataBinding()
    End Sub

    Public Sub VB6_RemoveADODataBinding()
    End Sub

End Class

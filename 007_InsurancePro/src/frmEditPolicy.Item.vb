Partial Public Class frmEditPolicy

    ''' <summary>
    ''' The endorsement at an index of the endorsement list (Me(i) where the checked endorsements
    ''' are read).
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As Endorsement
        Get
            Return Endorsements(index)
        End Get
    End Property

End Class

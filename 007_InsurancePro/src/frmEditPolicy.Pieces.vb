Partial Public Class frmEditPolicy

    ''' <summary>
    ''' True when the insured has both a first and a last name (AgencyBuzz needs both).
    ''' </summary>
    Private Function CheckNames() As Boolean
        If PolicyHolder Is Nothing OrElse PolicyHolder.Insured Is Nothing Then Return False
        Return Not String.IsNullOrWhiteSpace(PolicyHolder.Insured.FirstName) AndAlso Not String.IsNullOrWhiteSpace(PolicyHolder.Insured.LastName)
    End Function

End Class

Partial Public Class Commission
    ''' <summary>
    ''' The commission amount under the name the commission calculations use; the same value as
    ''' Commission, which Save and the constructors read and write.
    ''' </summary>
    Public Property wi As Double
        Get
            Return Commission
        End Get
        Set(ByVal value As Double)
            Commission = value
        End Set
    End Property
End Class

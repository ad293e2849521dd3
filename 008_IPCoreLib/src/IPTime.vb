''' <summary>
''' Exposes the machine's current time, a LocalTime shifted by the settable Offset (zero until
''' assigned), and a fixed sentinel DateTime for unset values.
''' </summary>
Public Module IPTime

    Public ReadOnly Property Now() As Date
        Get
            Return Date.Now
        End Get
    End Property

    Public Property Offset() As TimeSpan

    Public ReadOnly Property LocalTime() As DateTime
        Get
            Return Now.Add(Offset)
        End Get
    End Property

    Public ReadOnly Property InvalidDate() As DateTime
        Get
            Return New DateTime(1900, 1, 1, 0, 0, 0)
        End Get
    End Property

End Module

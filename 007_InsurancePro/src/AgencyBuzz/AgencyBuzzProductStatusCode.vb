Namespace AgencyBuzz
    ''' <summary>
    ''' The status of a line of business sent to AgencyBuzz.
    ''' </summary>
    Public Enum AgencyBuzzProductStatusCode
        None = 0
        Customer = 1
        Prospect = 2
        Lost = 3
    End Enum
End Namespace

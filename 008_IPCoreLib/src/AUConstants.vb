''' <summary>
''' Auto-policy lookups used when a rater file or a form names a violation by its code.
''' </summary>
Public NotInheritable Class AUConstants

    Private Sub New()
    End Sub

    ''' <summary>
    ''' The name (Description1) of violation code for a driver licensed in state: California uses
    ''' codes 501 to 1000, every other state 1 to 142. A code outside the state's range, or with no
    ''' entry, gives an empty string. state is a state code or name, or a USState value.
    ''' </summary>
    Public Shared Function ViolNameByCode(ByVal code As Integer, ByVal state As Object) As String
        Dim isCA As Boolean = ViolationCodes.GetFlagByState(If(state Is Nothing, String.Empty, state.ToString)) = ViolationCodes.ViolationCodesFlag.CA
        Dim inRange As Boolean = If(isCA, code >= 501 AndAlso code <= 1000, code >= 1 AndAlso code <= 142)
        If Not inRange Then Return String.Empty
        Try
            Return ViolationCodes.GetViolationCodeByNumber(code).Description1
        Catch ex As KeyNotFoundException
            Return String.Empty
        End Try
    End Function

End Class

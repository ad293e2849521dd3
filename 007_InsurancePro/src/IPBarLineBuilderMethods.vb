''' <summary>
''' Label format shared by the bar and line builders: currency for MONEY, plain value otherwise, and
''' none above 30 points.
''' </summary>
Public Class IPBarLineBuilderMethods

    Public Shared Function DefaultYAxisLabelValue(type As String, XAxisDataPointCount As Integer) As String

        If XAxisDataPointCount <= 30 Then
            Select Case type.ToUpper
                Case "MONEY" : Return "#Y{C}"
                Case Else : Return "#Y"
            End Select
        Else
            Return String.Empty
        End If

    End Function

End Class

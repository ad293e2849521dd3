''' <summary>
''' Copies property values by name from one object to another through reflection, for types with
''' matching shapes. Only source properties that can be both read and written are copied, and names
''' missing on the destination are skipped.
''' </summary>
Public Class WebServiceToolbox
    Public Shared Sub ConvertWebReferenceLikeTypes( _
        ByVal source As Object, _
        ByVal destination As Object)
        Dim srcProps() As System.Reflection.PropertyInfo = source.GetType.GetProperties
        Dim destProp As System.Reflection.PropertyInfo
        For Each item As System.Reflection.PropertyInfo In srcProps
            If item.CanRead AndAlso item.CanWrite Then
                destProp = destination.GetType.GetProperty(item.Name)
                If destProp IsNot Nothing Then
                    destProp.SetValue(destination, item.GetValue(source, Nothing), Nothing)
                End If
            End If
        Next
    End Sub

End Class

Public Class AccountInfo
    Public Class c

        Protected _AccountID As String = String.Empty
        Public Property AccountID() As String
            Get
                Return _AccountID
            End Get
            Set(ByVal value As String)
                _AccountID = value
            End Set
        End Property

        Protected _UniqueID As Guid = Guid.Empty
        Public Property UniqueID() As Guid
            Get
                Return _UniqueID
            End Get
            Set(ByVal value As Guid)
                _UniqueID = value
            End Set
        End Property

        ''' <summary>
        ''' Expects "AccountID;UniqueID". Empty segments are dropped before counting, so "a;;guid"
        ''' still parses. One part or three parts throw ArgumentException, and a second part that is
        ''' not a GUID makes the Guid constructor throw.
        ''' </summary>
        Public Shared Function FromString(ByVal IPConfigReverseLookupResult As String) As c
            Dim o As New c
            Dim Parts As String() = IPConfigReverseLookupResult.Split({";"}, StringSplitOptions.RemoveEmptyEntries)
            If Parts.Length <> 2 Then
                Throw New ArgumentException(IPConfigReverseLookupResult, "IPConfigReverseLookupResult")
            Else
                With o
                    .AccountID = Parts(0)
                    .UniqueID = New Guid(Parts(1))
                End With
            End If
            Return o
        End Function 'FromString'

    End Class
End Class

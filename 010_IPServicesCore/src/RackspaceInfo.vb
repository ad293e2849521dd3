''' <summary>
''' Holds a username and an API key as two string properties, both empty by default, set either
''' through the properties or the two-argument constructor.
''' </summary>
Public Class RackspaceInfo
    
    Protected _Username As String = String.Empty
    Public Property Username() As String
        Get
            Return _Username
        End Get
        Set(ByVal Value As String)
            _Username = Value
        End Set
    End Property

	Private _APIKey As String = String.Empty
	Public Property APIKey() As String
		Get
			Return _APIKey
		End Get
		Set(ByVal Value As String)
			_APIKey = Value
		End Set
	End Property

	Public Sub New()
	End Sub

    Public Sub New(ByVal username As String, ByVal apiKey As String)
        _Username = username
		_APIKey = apiKey
    End Sub

End Class

''' <summary>
''' Holds a numeric ID, a name and a commercial flag behind plain properties; ToString uses the flag
''' to choose between the bare name and a fixed-width tagged form.
''' </summary>
Friend Class PolicyType

    Private iID As Integer = 0
    Private strName As String = String.Empty
    Private bCommercial As Boolean = False

    Public Property Name() As String
        Get
            Return strName
        End Get
        Set(ByVal value As String)
            strName = value
        End Set
    End Property

    Public Property IsCommercial() As Boolean
        Get
            Return bCommercial
        End Get
        Set(ByVal value As Boolean)
            bCommercial = value
        End Set
    End Property

    Public Property ID() As Integer
        Get
            Return iID
        End Get
        Set(ByVal value As Integer)
            iID = value
        End Set
    End Property

	Public Overrides Function ToString() As String

		If bCommercial
			' Names longer than 20 characters are cut to 20, then padded to 30 so tagged entries
			' line up; for example, a 10-character name gets 20 spaces, a tab, then (COMM).
			Return strName.Substring(0, Math.Min(strName.Length, 20)).PadRight(30, " ") & vbTab & "(COMM)"
		Else
			Return strName
		End if

	End Function

End Class

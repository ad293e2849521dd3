' Serializable record of a product code, when it was last checked and whether that check
' succeeded; until they are set, LastChecked holds DateTime.MinValue and LastCheckSuccessful holds
' False.
Imports System.Xml.Serialization

<Serializable()> Public Class ProductAuthenticationHistory
    Private _ProductCode As String
    Property ProductCode As String
        Get
            Return _ProductCode
        End Get
        Set(ByVal value As String)
            _ProductCode = value
        End Set
    End Property

    Private _LastChecked As DateTime
    Property LastChecked As DateTime
        Get
            Return _LastChecked
        End Get
        Set(ByVal value As DateTime)
            _LastChecked = value
        End Set
    End Property

    Private _LastCheckSuccessful As Boolean
    Property LastCheckSuccessful As Boolean
        Get
            Return _LastCheckSuccessful
        End Get
        Set(ByVal value As Boolean)
            _LastCheckSuccessful = value
        End Set
    End Property
End Class

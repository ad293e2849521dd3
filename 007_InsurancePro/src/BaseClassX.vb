''' <summary>
''' Plain data types: an agent-to-agency assignment with deleted and default flags, and, under Pop3,
''' a value pairing an email id with a uid string and an exception carrying an optional message.
''' </summary>
<Serializable()> _
Public Class AssignedLocations
    Public Property id As Int32
    Public Property Agentid As Int32
    Public Property agencyId As Int32
    Public Property deleted As Boolean
    Public Property DefaultLocation As Boolean
End Class


Namespace Pop3
    Public Structure EmailUid
        Public EmailId As Int32, Uid As String
        Public Sub New(ByVal EmailId As Int32, ByVal Uid As String)
            Me.EmailId = EmailId
            Me.Uid = Uid
        End Sub
    End Structure
    Public Class Pop3Exception
        Inherits ApplicationException
        Public Sub New()
            MyBase.New()
        End Sub
        Public Sub New(ByVal ErrorMessage As String)
            MyBase.New(ErrorMessage)
        End Sub
    End Class
End Namespace

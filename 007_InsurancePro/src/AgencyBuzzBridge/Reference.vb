' Builds a SOAP client whose endpoint URL is read from application settings, and keeps track of
' whether default credentials were chosen by the caller. Moving from a local file-system endpoint
' to a non-local one drops automatically enabled credentials, but leaves ones the caller set.
Option Strict On
Option Explicit On


Namespace AgencyBuzzBridge
    
    Partial Public Class api26
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.InsurancePro_AgencyBuzzBridge_api22
            ' A local file-system endpoint gets default credentials automatically, flagged as not
            ' explicit so a later URL change may undo them.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are cleared only when all three conditions hold. A caller who set
                ' UseDefaultCredentials keeps that value through any URL change.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Marks the choice as explicit, so the Url setter will no longer reset it.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
    End Class
    
End Namespace

' The PelvoDor web references are compiled into the desktop, whose own settings hold their addresses
' (PelvoDor_IPForms_IPForms, PelvoDor_IPIntegration_Integration): inside Namespace PelvoDor the name
' My.MySettings reaches PelvoDor.My, so here it hands on the desktop's settings.
Namespace Global.PelvoDor.My

    Friend NotInheritable Class MySettings

        Friend Shared ReadOnly Property [Default]() As Global.InsurancePro.My.MySettings
            Get
                Return Global.InsurancePro.My.MySettings.Default
            End Get
        End Property
    End Class
End Namespace

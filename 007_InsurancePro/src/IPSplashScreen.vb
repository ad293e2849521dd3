''' <summary>
''' The window shown while the program starts (My.Application's Startup closes it).
''' </summary>
Friend Class IPSplashScreen

    Private Sub IPSplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = "Loading version " & My.Application.Info.Version.ToString & "..."
    End Sub

End Class

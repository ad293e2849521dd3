' Sends a policy to VelsaRio or TT2 through the IP API web service and handles the VelsaRio reply.
' BridgePolicyAndOpenBrowser checks the agent's ID, attaches the caller's handler and
' BridgeToVelsaRioIsComplete, and then starts the asynchronous call. On completion the reply is
' either opened as a link or shown as an error. PullTT2 starts its call the same way but leaves
' all reply handling to the caller.
Imports InsurancePro.IP_API

Module BridgeToVelsaRioUtility
    Public Class VelsaRioIdNotSetup
        Inherits Exception

        Public Sub New()
        End Sub
    End Class

    ''' <summary>
    ''' An empty or missing VelsaRio ID throws before any web call, so callers must catch
    ''' VelsaRioIdNotSetup.
    ''' </summary>
    Public Sub BridgePolicyAndOpenBrowser(ByVal policyID As Integer, ByVal agent As Agent, ByRef CompleteHandler As fn_BridgePolicyToVelsaRioCompletedEventHandler)
        If String.IsNullOrEmpty(agent.VelsaRioID) Then
            Throw New VelsaRioIdNotSetup()
        End If

        Dim api = WebReferenceHelper.GetIPAPI(IsTestOrDeveloperMachine())
        ' Both handlers are attached before the call starts, so neither one can miss the
        ' completion event.
        AddHandler api.fn_BridgePolicyToVelsaRioCompleted, CompleteHandler
        AddHandler api.fn_BridgePolicyToVelsaRioCompleted, AddressOf BridgeToVelsaRioIsComplete
        WebReferenceHelper.BridgePolicyToVelsaRioAsync(api, IntegrationOptions.IntegrationUserID, IntegrationOptions.IntegrationPassword, policyID, agent.VelsaRioID)
    End Sub

    ''' <summary>
    ''' handle the completion of bridging of policy to velsario
    ''' </summary>
    Private Sub BridgeToVelsaRioIsComplete(ByVal sender As Object, ByVal e As fn_BridgePolicyToVelsaRioCompletedEventArgs)

        If e.Error IsNot Nothing Then
            MessageBox.Show(e.Error.Message, "Error sending to VelsaRio", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The check ignores case, so a reply starting with "http" or "HTTPS" passes and is opened
        ' by Process.Start. Any other reply text is shown as the error message.
        If e.Result.ToUpper().StartsWith("HTTP") Then
            Process.Start(e.Result)
        Else
            MessageBox.Show(e.Result, "Error sending to VelsaRio", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Public Sub PullTT2(ByVal policyID As Integer, ByVal completeHandler As fn_BridgePolicyToTT2CompletedEventHandler)
        Dim api = WebReferenceHelper.GetIPAPI(IsTestOrDeveloperMachine())


        AddHandler api.fn_BridgePolicyToTT2Completed, completeHandler
        ' Unlike the VelsaRio bridge, this call does not check for an agent ID first. It passes
        ' the auth value and the account's unique ID as strings, along with the integration
        ' credentials.
        api.fn_BridgePolicyToTT2Async(IPAPI_AUTH.ToString(), Setup.AccountInfo.UniqueID.ToString(), IntegrationOptions.IntegrationUserID, IntegrationOptions.IntegrationPassword, policyID)
    End Sub
End Module

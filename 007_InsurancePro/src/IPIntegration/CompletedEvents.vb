' The completion delegates and event arguments of the IPIntegration web reference, as wsdl.exe generates them
' beside the proxy class (they were missing from its Reference.vb).

Namespace IPIntegration
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub GetIntegrationConfigurationCompletedEventHandler(ByVal sender As Object, ByVal e As GetIntegrationConfigurationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub SetIntegrationConfigurationCompletedEventHandler(ByVal sender As Object, ByVal e As SetIntegrationConfigurationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub GetServerConfigurationCompletedEventHandler(ByVal sender As Object, ByVal e As GetServerConfigurationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub GetEZLynxConfigurationCompletedEventHandler(ByVal sender As Object, ByVal e As GetEZLynxConfigurationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub GetProductValidationCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductValidationCompletedEventArgs)
End Namespace

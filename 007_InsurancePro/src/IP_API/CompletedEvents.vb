' The completion delegates and event arguments of the IP_API web reference, as wsdl.exe generates them
' beside the proxy class (they were missing from its Reference.vb).

Namespace IP_API
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub fn_InsertContactAnyFormatCompletedEventHandler(ByVal sender As Object, ByVal e As fn_InsertContactAnyFormatCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub fn_InsertContactCompletedEventHandler(ByVal sender As Object, ByVal e As fn_InsertContactCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub fn_InsertOrUpdateContactCompletedEventHandler(ByVal sender As Object, ByVal e As fn_InsertOrUpdateContactCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub fn_UpdateContactCompletedEventHandler(ByVal sender As Object, ByVal e As fn_UpdateContactCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub fn_InsertPolicyStringCompletedEventHandler(ByVal sender As Object, ByVal e As fn_InsertPolicyStringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub fn_InsertPolicyCompletedEventHandler(ByVal sender As Object, ByVal e As fn_InsertPolicyCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub fn_InsertOrUpdateACORDXMLCompletedEventHandler(ByVal sender As Object, ByVal e As fn_InsertOrUpdateACORDXMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub fn_SaveAcordXmlDirectCompletedEventHandler(ByVal sender As Object, ByVal e As fn_SaveAcordXmlDirectCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub fn_SaveAcordXmlBridgeCompletedEventHandler(ByVal sender As Object, ByVal e As fn_SaveAcordXmlBridgeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub fn_BridgePolicyToVelsaRioCompletedEventHandler(ByVal sender As Object, ByVal e As fn_BridgePolicyToVelsaRioCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub fn_BridgePolicyToTT2CompletedEventHandler(ByVal sender As Object, ByVal e As fn_BridgePolicyToTT2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub fn_CommitBridgeCompletedEventHandler(ByVal sender As Object, ByVal e As fn_CommitBridgeCompletedEventArgs)
End Namespace

' The completion delegates and event arguments of the IPServicesPersistence web reference, as wsdl.exe generates them
' beside the proxy class (they were missing from its Reference.vb).

Namespace IPServicesPersistence
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub LoadObjectCompletedEventHandler(ByVal sender As Object, ByVal e As LoadObjectCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub SaveObjectCompletedEventHandler(ByVal sender As Object, ByVal e As SaveObjectCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub DeleteObjectCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteObjectCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub PurgeObjectCompletedEventHandler(ByVal sender As Object, ByVal e As PurgeObjectCompletedEventArgs)
End Namespace

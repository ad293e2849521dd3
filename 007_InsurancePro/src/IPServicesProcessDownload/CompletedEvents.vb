' The completion delegates and event arguments of the IPServicesProcessDownload web reference, as wsdl.exe generates them
' beside the proxy class (they were missing from its Reference.vb).

Namespace IPServicesProcessDownload
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub ProcessDownloadFileCompletedEventHandler(ByVal sender As Object, ByVal e As ProcessDownloadFileCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub GetDownloadInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetDownloadInfoCompletedEventArgs)
End Namespace

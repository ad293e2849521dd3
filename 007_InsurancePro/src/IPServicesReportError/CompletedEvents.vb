' The completion delegates and event arguments of the IPServicesReportError web reference, as wsdl.exe generates them
' beside the proxy class (they were missing from its Reference.vb).

Namespace IPServicesReportError
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub CallReportErrorCompletedEventHandler(ByVal sender As Object, ByVal e As CallReportErrorCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub ReportErrorWithAttachmentsCompletedEventHandler(ByVal sender As Object, ByVal e As ReportErrorWithAttachmentsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub ReportFTPErrorCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
End Namespace

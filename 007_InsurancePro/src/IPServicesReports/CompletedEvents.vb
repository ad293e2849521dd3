' The completion delegates and event arguments of the IPServicesReports web reference, as wsdl.exe generates them
' beside the proxy class (they were missing from its Reference.vb).

Namespace IPServicesReports
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub GetAvailableReportsCompletedEventHandler(ByVal sender As Object, ByVal e As GetAvailableReportsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub GetLastModifiedReportDateCompletedEventHandler(ByVal sender As Object, ByVal e As GetLastModifiedReportDateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub RunReportCompletedEventHandler(ByVal sender As Object, ByVal e As RunReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub RunIncomeSummaryReportCompletedEventHandler(ByVal sender As Object, ByVal e As RunIncomeSummaryReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub RunIncomeSummaryReport2CompletedEventHandler(ByVal sender As Object, ByVal e As RunIncomeSummaryReport2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub RunIncomeExpenseReportCompletedEventHandler(ByVal sender As Object, ByVal e As RunIncomeExpenseReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub RunIncomeExpenseReport2CompletedEventHandler(ByVal sender As Object, ByVal e As RunIncomeExpenseReport2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub InsertOrUpdateReportCompletedEventHandler(ByVal sender As Object, ByVal e As InsertOrUpdateReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub RunCrossSellReportCompletedEventHandler(ByVal sender As Object, ByVal e As RunCrossSellReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub RunFeeBusinessReportsCompletedEventHandler(ByVal sender As Object, ByVal e As RunFeeBusinessReportsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub RunPolicyBasedBusinessReportsCompletedEventHandler(ByVal sender As Object, ByVal e As RunPolicyBasedBusinessReportsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub RunAgencyPerformanceReportCompletedEventHandler(ByVal sender As Object, ByVal e As RunAgencyPerformanceReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub RunWelcomeScreenReportCompletedEventHandler(ByVal sender As Object, ByVal e As RunWelcomeScreenReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2558.0")>  _
    Public Delegate Sub RunWelcomeScreenReport2CompletedEventHandler(ByVal sender As Object, ByVal e As RunWelcomeScreenReport2CompletedEventArgs)
End Namespace

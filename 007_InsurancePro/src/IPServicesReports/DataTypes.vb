' Enumerations that the IPServicesReports web reference (009's Reports service) carries, as wsdl.exe declares
' them in the proxy's namespace (member names as the service lists them; only the names travel).
Namespace IPServicesReports
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://reportservice.example/")>  _
    Public Enum FeeReportType
        
        '''<remarks/>
        FromPaymentsReceived
        
        '''<remarks/>
        FromPolicy
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://reportservice.example/")>  _
    Public Enum ReportGrouping
        
        '''<remarks/>
        NotApplicable
        
        '''<remarks/>
        Agents
        
        '''<remarks/>
        Companies
        
        '''<remarks/>
        PolicyType
        
        '''<remarks/>
        Location
        
        '''<remarks/>
        Coverage
        
        '''<remarks/>
        Reference
        
        '''<remarks/>
        Day
        
        '''<remarks/>
        Week
        
        '''<remarks/>
        Month
        
        '''<remarks/>
        FeeType
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://reportservice.example/")>  _
    Public Enum DataReturned
        
        '''<remarks/>
        PolicyCount
        
        '''<remarks/>
        AgencyCommission
        
        '''<remarks/>
        AgencyFees
        
        '''<remarks/>
        Premium
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://reportservice.example/")>  _
    Public Enum AgencyPerformanceReportType
        
        '''<remarks/>
        PolicyCount
        
        '''<remarks/>
        Commission
        
        '''<remarks/>
        Fees
        
        '''<remarks/>
        Premiums
        
        '''<remarks/>
        Cancellations
        
        '''<remarks/>
        UnearnedCommissions
    End Enum
End Namespace

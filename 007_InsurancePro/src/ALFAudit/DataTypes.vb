' Enumerations that the ALFAudit web reference (009's ALFService) carries, as wsdl.exe declares them in the
' proxy's namespace (member names as the service lists them; only the names travel).
Namespace ALFAudit
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.example/IPServices")>  _
    Public Enum LogEntryType
        
        '''<remarks/>
        Audit
        
        '''<remarks/>
        [Error]
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.example/IPServices")>  _
    Public Enum EntryFilterType
        
        '''<remarks/>
        PRISATROAccount
        
        '''<remarks/>
        AppName
        
        '''<remarks/>
        AppVersion
        
        '''<remarks/>
        AppLocation
        
        '''<remarks/>
        UserName
        
        '''<remarks/>
        MachineName
        
        '''<remarks/>
        OperatingSystem
        
        '''<remarks/>
        ChangeType
        
        '''<remarks/>
        ErrorType
    End Enum
End Namespace

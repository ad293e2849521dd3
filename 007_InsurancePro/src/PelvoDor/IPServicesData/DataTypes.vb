' Enumerations of Supplemental that the PelvoDor.IPServicesData web reference (009's Data.asmx) carries, as
' wsdl.exe declares them in the proxy's namespace (member names as the service lists them; only the names travel).
Namespace Global.PelvoDor.IPServicesData
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.example/data")>  _
    Public Enum ObjectTypes
        
        '''<remarks/>
        DownloadSummary
        
        '''<remarks/>
        Email
        
        '''<remarks/>
        Form
        
        '''<remarks/>
        Image
        
        '''<remarks/>
        Letter
        
        '''<remarks/>
        Logo
        
        '''<remarks/>
        Miscellaneous
        
        '''<remarks/>
        Signature
        
        '''<remarks/>
        LetterTemplate
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.example/data")>  _
    Public Enum OwnerTypes
        
        '''<remarks/>
        None
        
        '''<remarks/>
        Agent
        
        '''<remarks/>
        Policy
        
        '''<remarks/>
        Company
        
        '''<remarks/>
        Location
        
        '''<remarks/>
        Customer
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.example/data")>  _
    Public Enum EmailFolders
        
        '''<remarks/>
        Inbox
        
        '''<remarks/>
        Sent_Items
        
        '''<remarks/>
        Deleted_Items
    End Enum
End Namespace

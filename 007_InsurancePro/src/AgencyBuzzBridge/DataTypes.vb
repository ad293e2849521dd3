' Data types that the AgencyBuzz web reference (api26, an outside service) carries, declared in the proxy's
' namespace as wsdl.exe does; only the members the desktop sets or reads are declared.
Namespace AgencyBuzzBridge
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inscontact.com/api/2.6/v.0.asmx")>  _
    Partial Public Class tbl_carriers
        Private company_nameField As String
        
        Private company_address_1Field As String
        
        Private company_address_2Field As String
        
        Private company_cityField As String
        
        Private company_stateField As String
        
        Private company_postalField As String
        
        Private company_web_urlField As String
        
        Private company_service_emailField As String
        
        Private company_service_phoneField As String
        
        '''<remarks/>
        Public Property company_name() As String
            Get
                Return Me.company_nameField
            End Get
            Set
                Me.company_nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property company_address_1() As String
            Get
                Return Me.company_address_1Field
            End Get
            Set
                Me.company_address_1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property company_address_2() As String
            Get
                Return Me.company_address_2Field
            End Get
            Set
                Me.company_address_2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property company_city() As String
            Get
                Return Me.company_cityField
            End Get
            Set
                Me.company_cityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property company_state() As String
            Get
                Return Me.company_stateField
            End Get
            Set
                Me.company_stateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property company_postal() As String
            Get
                Return Me.company_postalField
            End Get
            Set
                Me.company_postalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property company_web_url() As String
            Get
                Return Me.company_web_urlField
            End Get
            Set
                Me.company_web_urlField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property company_service_email() As String
            Get
                Return Me.company_service_emailField
            End Get
            Set
                Me.company_service_emailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property company_service_phone() As String
            Get
                Return Me.company_service_phoneField
            End Get
            Set
                Me.company_service_phoneField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inscontact.com/api/2.6/v.0.asmx")>  _
    Partial Public Class Account
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inscontact.com/api/2.6/v.0.asmx")>  _
    Partial Public Class [Event]
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inscontact.com/api/2.6/v.0.asmx")>  _
    Partial Public Class ImpLoginCredentialResponse
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inscontact.com/api/2.6/v.0.asmx")>  _
    Partial Public Class Location
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inscontact.com/api/2.6/v.0.asmx")>  _
    Partial Public Class MailingContentItem
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inscontact.com/api/2.6/v.0.asmx")>  _
    Partial Public Class PhoneCommandItem
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inscontact.com/api/2.6/v.0.asmx")>  _
    Partial Public Class ResponseGuid
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inscontact.com/api/2.6/v.0.asmx")>  _
    Partial Public Class ResponseInteger
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inscontact.com/api/2.6/v.0.asmx")>  _
    Partial Public Class ResponseTable
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inscontact.com/api/2.6/v.0.asmx")>  _
    Partial Public Class ResultSet
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inscontact.com/api/2.6/v.0.asmx")>  _
    Partial Public Class sContact
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inscontact.com/api/2.6/v.0.asmx")>  _
    Partial Public Class sContactCompany
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inscontact.com/api/2.6/v.0.asmx")>  _
    Partial Public Class sMailing
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inscontact.com/api/2.6/v.0.asmx")>  _
    Partial Public Class sNote
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inscontact.com/api/2.6/v.0.asmx")>  _
    Partial Public Class SocialNetworkWatch
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inscontact.com/api/2.6/v.0.asmx")>  _
    Partial Public Class SocialPost
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inscontact.com/api/2.6/v.0.asmx")>  _
    Partial Public Class SocialPostResponse
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inscontact.com/api/2.6/v.0.asmx")>  _
    Partial Public Class sPhone
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inscontact.com/api/2.6/v.0.asmx")>  _
    Partial Public Class sPolicy
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://inscontact.com/api/2.6/v.0.asmx")>  _
    Partial Public Class User
    End Class
End Namespace

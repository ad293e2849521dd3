' Data types that the VIN web reference (VINHelper, an outside service) carries, declared in the proxy's
' namespace as wsdl.exe does; only the members the desktop reads are declared.
Namespace com.zenlatro.www
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.zenlatro.com/webservices/VINHelper/")>  _
    Partial Public Class VehicleData
        Private vINValidField As Boolean
        
        Private yearModelField As Integer
        
        Private makerField As String
        
        Private modelField As String
        
        '''<remarks/>
        Public Property VINValid() As Boolean
            Get
                Return Me.vINValidField
            End Get
            Set
                Me.vINValidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property YearModel() As Integer
            Get
                Return Me.yearModelField
            End Get
            Set
                Me.yearModelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Maker() As String
            Get
                Return Me.makerField
            End Get
            Set
                Me.makerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Model() As String
            Get
                Return Me.modelField
            End Get
            Set
                Me.modelField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.zenlatro.com/webservices/VINHelper/")>  _
    Partial Public Class VehicleDataResponse
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.zenlatro.com/webservices/VINHelper/")>  _
    Partial Public Class ACVData
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.zenlatro.com/webservices/VINHelper/")>  _
    Partial Public Class ACVResponse
    End Class
End Namespace

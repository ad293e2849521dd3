' Defines XML-serializable data classes for a quote result: a root holding a list of quote
' elements with version, carrier and cid attributes, and a carrier access record with a quote ID,
' its display text, a quick access URL, name/value access items and a display flag. XmlSerializer
' reads and writes each public property through its private backing field, so the fields hold all
' state and no method checks values. Array properties map to repeated child elements, and
' attribute-marked properties become XML attributes rather than elements.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EZLynxQuotingWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ezlynx.com/XMLSchema/EzLynxQuoteResult/V200")>  _
    Public Partial Class EZQuoteResultType
        Inherits Object
        
        ''' <summary>
        ''' Each array entry serializes as one EZQuote element placed directly under the root with
        ''' no wrapping element, so Nothing or an empty array writes no EZQuote elements.
        ''' </summary>
        Private eZQuoteField() As EZQuoteType
        
        ''' <summary>
        ''' Starts as 1.0 to match the DefaultValue on version, so XmlSerializer omits the attribute
        ''' while it is unchanged, and a document without it reads back as 1.0.
        ''' </summary>
        Private versionField As String = "1.0"
        
        Private carrierField As String
        
        Private cidField As String
        
        <System.Xml.Serialization.XmlElementAttribute("EZQuote")>  _
        Public Property EZQuote() As EZQuoteType()
            Get
                Return Me.eZQuoteField
            End Get
            Set
                Me.eZQuoteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute("1.0")>  _
        Public Property version() As String
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property carrier() As String
            Get
                Return Me.carrierField
            End Get
            Set
                Me.carrierField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as text even though the XML type is positiveInteger, so the serializer does not
        ''' turn it into a number and keeping it a whole number above zero is left to callers.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
        Public Property cid() As String
            Get
                Return Me.cidField
            End Get
            Set
                Me.cidField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2634.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ezlynx.com/XMLSchema/EzLynxQuoteResult/V200")>  _
    Public Partial Class CarrierQuoteAccessType
        Inherits Object
        
        Private quoteIDField As String
        
        Private quoteIDTextField As String
        
        Private quickAccessURLField As String
        
        ''' <summary>
        ''' Each NVPair becomes its own AccessItem element with no wrapper, in array order.
        ''' </summary>
        Private accessItemField() As NVPair
        
        ''' <summary>
        ''' Starts as true to match DefaultValue(true), so the ShowQuoteID attribute is written only
        ''' when it is set to False, and a document without it reads back as true.
        ''' </summary>
        Private showQuoteIDField As Boolean = true
        
        Public Property QuoteID() As String
            Get
                Return Me.quoteIDField
            End Get
            Set
                Me.quoteIDField = value
            End Set
        End Property
        
        Public Property QuoteIDText() As String
            Get
                Return Me.quoteIDTextField
            End Get
            Set
                Me.quoteIDTextField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
        Public Property QuickAccessURL() As String
            Get
                Return Me.quickAccessURLField
            End Get
            Set
                Me.quickAccessURLField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("AccessItem")>  _
        Public Property AccessItem() As NVPair()
            Get
                Return Me.accessItemField
            End Get
            Set
                Me.accessItemField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property ShowQuoteID() As Boolean
            Get
                Return Me.showQuoteIDField
            End Get
            Set
                Me.showQuoteIDField = value
            End Set
        End Property
    End Class
    
End Namespace

' Holds the SELF-ASSESSMENT-MEMORANDUM declaration block as five AT_BOOLEAN_YN answers followed by
' five text strings. Each is a plain property backed by a field, which XmlSerializer maps to one
' child element. No property checks or converts its value, so what is set is what gets written,
' and what is read from XML is stored as it is.
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Serialization

Namespace V6
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("SELF-ASSESSMENT-MEMORANDUM", [Namespace]:="", IsNullable:=false)>  _
    Public Class SELFASSESSMENTMEMORANDUM
        
        ''' <summary>
        ''' The five declaration fields share the AT_BOOLEAN_YN type, so these elements can carry
        ''' only the values that type allows.
        ''' </summary>
        Private dECLPARTICULARField As AT_BOOLEAN_YN
        
        Private dECLCENVATField As AT_BOOLEAN_YN
        
        Private dECLINTRSTLVBLField As AT_BOOLEAN_YN
        
        Private dECLLATEFILNGField As AT_BOOLEAN_YN
        
        Private dECLAUTHField As AT_BOOLEAN_YN
        
        Private nAMEField As String
        
        Private pLACEField As String
        
        Private dATEField As String
        
        Private sTRPIDNOField As String
        
        Private sTRPNAMEField As String
        
        ''' <summary>
        ''' DECL-PARTICULAR is the first of five declaration elements; each DECL property stores and
        ''' returns the assigned value with no defaulting logic, so an unset one keeps its field's
        ''' default value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DECL-PARTICULAR")>  _
        Public Property DECLPARTICULAR() As AT_BOOLEAN_YN
            Get
                Return Me.dECLPARTICULARField
            End Get
            Set
                Me.dECLPARTICULARField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("DECL-CENVAT")>  _
        Public Property DECLCENVAT() As AT_BOOLEAN_YN
            Get
                Return Me.dECLCENVATField
            End Get
            Set
                Me.dECLCENVATField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("DECL-INTRST-LVBL")>  _
        Public Property DECLINTRSTLVBL() As AT_BOOLEAN_YN
            Get
                Return Me.dECLINTRSTLVBLField
            End Get
            Set
                Me.dECLINTRSTLVBLField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("DECL-LATE-FILNG")>  _
        Public Property DECLLATEFILNG() As AT_BOOLEAN_YN
            Get
                Return Me.dECLLATEFILNGField
            End Get
            Set
                Me.dECLLATEFILNGField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("DECL-AUTH")>  _
        Public Property DECLAUTH() As AT_BOOLEAN_YN
            Get
                Return Me.dECLAUTHField
            End Get
            Set
                Me.dECLAUTHField = value
            End Set
        End Property
        
        ''' <summary>
        ''' NAME, PLACE and DATE have no XmlElement attribute, so their element names default to the
        ''' property names NAME, PLACE and DATE.
        ''' </summary>
        Public Property NAME() As String
            Get
                Return Me.nAMEField
            End Get
            Set
                Me.nAMEField = value
            End Set
        End Property
        
        Public Property PLACE() As String
            Get
                Return Me.pLACEField
            End Get
            Set
                Me.pLACEField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets let the keyword Date be used as a property name. The value stays a String,
        ''' so no date parsing or formatting happens, and the text is written exactly as set.
        ''' </summary>
        Public Property [DATE]() As String
            Get
                Return Me.dATEField
            End Get
            Set
                Me.dATEField = value
            End Set
        End Property
        
        ''' <summary>
        ''' STRP-IDNO and STRP-NAME are plain strings too: a Nothing value makes the serializer
        ''' leave the element out, while an empty string writes an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("STRP-IDNO")>  _
        Public Property STRPIDNO() As String
            Get
                Return Me.sTRPIDNOField
            End Get
            Set
                Me.sTRPIDNOField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("STRP-NAME")>  _
        Public Property STRPNAME() As String
            Get
                Return Me.sTRPNAMEField
            End Get
            Set
                Me.sTRPNAMEField = value
            End Set
        End Property
    End Class
End Namespace

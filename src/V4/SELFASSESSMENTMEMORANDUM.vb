' Holds the SELF-ASSESSMENT-MEMORANDUM section: five AT_BOOLEAN_YN declaration flags followed by
' five strings. XmlSerializer maps the flags to DECL-* elements and the strings to NAME, PLACE,
' DATE, STRP-IDNO and STRP-NAME. Unlike the other classes in this set, every member is a single
' value rather than a list.
Namespace V4
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SELF-ASSESSMENT-MEMORANDUM", Namespace:="", IsNullable:=false)>  _
Partial Public Class SELFASSESSMENTMEMORANDUM
    
    ''' <summary>
    ''' Each Set only stores the value it is given, and nothing here limits which AT_BOOLEAN_YN
    ''' value is accepted.
    ''' </summary>
    Private dECLPARTICULARField As AT_BOOLEAN_YN
    
    Private dECLCENVATField As AT_BOOLEAN_YN
    
    Private dECLINTRSTLVBLField As AT_BOOLEAN_YN
    
    Private dECLLATEFILNGField As AT_BOOLEAN_YN
    
    Private dECLAUTHField As AT_BOOLEAN_YN
    
    ''' <summary>
    ''' A string field is written only when it is not Nothing; an empty string still produces an
    ''' empty element.
    ''' </summary>
    Private nAMEField As String
    
    Private pLACEField As String
    
    ''' <summary>
    ''' DATE is kept as free text, so no date format is checked when it is read or written.
    ''' </summary>
    Private dATEField As String
    
    Private sTRPIDNOField As String
    
    Private sTRPNAMEField As String
    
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
    ''' This property has no XmlElement attribute, so the element name falls back to the property
    ''' name, which gives NAME.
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
    ''' The brackets escape the Visual Basic keyword Date; the XML element is still named DATE.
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
    ''' The hyphenated element names need XmlElement because a property name cannot contain a
    ''' hyphen.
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

' Binds the root element ST-RATEWISE-BREAKUP, in no namespace, for XmlSerializer. Child VALUE
' elements fill an array of T_GENERAL_DATA_ONE entries. Rate, EduCess, SecEduCess and Specified
' travel as XML attributes. Specified is written only when the companion flag Specified1Specified
' is true.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ST-RATEWISE-BREAKUP", [Namespace]:="", IsNullable:=false)>  _
Public Class STRATEWISEBREAKUP
    
    Private vALUEField() As T_GENERAL_DATA_ONE
    
    Private rateField As String
    
    Private eduCessField As String
    
    Private secEduCessField As String
    
    Private specified1Field As STRATEWISEBREAKUPSpecified
    
    Private specified1FieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute("VALUE")>  _
    Public Property VALUE() As T_GENERAL_DATA_ONE()
        Get
            Return Me.vALUEField
        End Get
        Set
            Me.vALUEField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Rate, EduCess and SecEduCess are plain strings, so their attribute text is taken as is with
    ''' no numeric check. An attribute is left out on write when its string is Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Rate() As String
        Get
            Return Me.rateField
        End Get
        Set
            Me.rateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property EduCess() As String
        Get
            Return Me.eduCessField
        End Get
        Set
            Me.eduCessField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property SecEduCess() As String
        Get
            Return Me.secEduCessField
        End Get
        Set
            Me.secEduCessField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The CLR name Specified1 is mapped back to the attribute name Specified, so the XML keeps
    ''' that name while the property does not.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute("Specified")>  _
    Public Property Specified1() As STRATEWISEBREAKUPSpecified
        Get
            Return Me.specified1Field
        End Get
        Set
            Me.specified1Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer treats a member named with Specified appended to Specified1 as its presence
    ''' flag. Because a Boolean starts as False, the Specified attribute is omitted until a caller
    ''' sets this to True. On read, the flag becomes True when the attribute is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Specified1Specified() As Boolean
        Get
            Return Me.specified1FieldSpecified
        End Get
        Set
            Me.specified1FieldSpecified = value
        End Set
    End Property
End Class
End Namespace

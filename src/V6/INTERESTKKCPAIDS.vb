' Binds the root element INTEREST-KKC-PAIDS, in no namespace, to one array of T_GENERAL_DATA_THREE
' entries. Each entry corresponds to one INTEREST-KKC-PAID child element.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("INTEREST-KKC-PAIDS", [Namespace]:="", IsNullable:=false)>  _
Public Class INTERESTKKCPAIDS
    
    Private iNTERESTKKCPAIDField() As T_GENERAL_DATA_THREE
    
    <System.Xml.Serialization.XmlElementAttribute("INTEREST-KKC-PAID")>  _
    Public Property INTERESTKKCPAID() As T_GENERAL_DATA_THREE()
        Get
            Return Me.iNTERESTKKCPAIDField
        End Get
        Set
            ' The assigned array is kept by reference, so changes the caller makes to it
            ' afterwards affect what gets serialized.
            Me.iNTERESTKKCPAIDField = value
        End Set
    End Property
End Class
End Namespace

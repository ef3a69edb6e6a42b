' Binds the root element PENALTY-KKC-PAIDS, in no namespace, to an array of T_GENERAL_DATA_THREE
' entries. Each entry comes from one PENALTY-KKC-PAID child element.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("PENALTY-KKC-PAIDS", [Namespace]:="", IsNullable:=false)>  _
Public Class PENALTYKKCPAIDS
    
    Private pENALTYKKCPAIDField() As T_GENERAL_DATA_THREE
    
    <System.Xml.Serialization.XmlElementAttribute("PENALTY-KKC-PAID")>  _
    Public Property PENALTYKKCPAID() As T_GENERAL_DATA_THREE()
        Get
            Return Me.pENALTYKKCPAIDField
        End Get
        Set
            ' The assigned array is stored by reference, so the caller and this object share the
            ' same items.
            Me.pENALTYKKCPAIDField = value
        End Set
    End Property
End Class
End Namespace

' Binds the root element TOTAL-KKC-OTH-PAIDS, in no namespace, to an array of T_GENERAL_DATA_THREE
' entries. Each entry maps to one TOTAL-KKC-OTH-PAID child element.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("TOTAL-KKC-OTH-PAIDS", [Namespace]:="", IsNullable:=false)>  _
Public Class TOTALKKCOTHPAIDS
    
    Private tOTALKKCOTHPAIDField() As T_GENERAL_DATA_THREE
    
    <System.Xml.Serialization.XmlElementAttribute("TOTAL-KKC-OTH-PAID")>  _
    Public Property TOTALKKCOTHPAID() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALKKCOTHPAIDField
        End Get
        Set
            ' The assigned array is kept by reference, so later edits to it by the caller change
            ' what is serialized.
            Me.tOTALKKCOTHPAIDField = value
        End Set
    End Property
End Class
End Namespace

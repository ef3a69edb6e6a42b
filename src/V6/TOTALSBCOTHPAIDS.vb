' Binds the root element TOTAL-SBC-OTH-PAIDS, in no namespace, to an array of T_GENERAL_DATA_THREE
' entries. Each entry comes from one TOTAL-SBC-OTH-PAID child element.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("TOTAL-SBC-OTH-PAIDS", [Namespace]:="", IsNullable:=false)>  _
Public Class TOTALSBCOTHPAIDS
    
    Private tOTALSBCOTHPAIDField() As T_GENERAL_DATA_THREE
    
    <System.Xml.Serialization.XmlElementAttribute("TOTAL-SBC-OTH-PAID")>  _
    Public Property TOTALSBCOTHPAID() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALSBCOTHPAIDField
        End Get
        Set
            ' The setter stores the caller's array reference rather than a copy, so both sides
            ' share its items.
            Me.tOTALSBCOTHPAIDField = value
        End Set
    End Property
End Class
End Namespace

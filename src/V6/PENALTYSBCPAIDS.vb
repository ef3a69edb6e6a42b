' Binds the root element PENALTY-SBC-PAIDS, in no namespace, for XmlSerializer. Each
' PENALTY-SBC-PAID child becomes one T_GENERAL_DATA_THREE entry.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("PENALTY-SBC-PAIDS", [Namespace]:="", IsNullable:=false)>  _
Public Class PENALTYSBCPAIDS
    
    Private pENALTYSBCPAIDField() As T_GENERAL_DATA_THREE
    
    ''' <summary>
    ''' XmlElementAttribute makes each array item an unwrapped sibling child element, emitted in
    ''' array order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PENALTY-SBC-PAID")>  _
    Public Property PENALTYSBCPAID() As T_GENERAL_DATA_THREE()
        Get
            Return Me.pENALTYSBCPAIDField
        End Get
        Set
            Me.pENALTYSBCPAIDField = value
        End Set
    End Property
End Class
End Namespace

' Binds the root element INTEREST-SBC-PAIDS, in no namespace, for XmlSerializer. Each
' INTEREST-SBC-PAID child becomes one T_GENERAL_DATA_THREE entry.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("INTEREST-SBC-PAIDS", [Namespace]:="", IsNullable:=false)>  _
Public Class INTERESTSBCPAIDS
    
    Private iNTERESTSBCPAIDField() As T_GENERAL_DATA_THREE
    
    ''' <summary>
    ''' XmlElementAttribute on the array makes each item a direct, unwrapped child element, kept in
    ''' array order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("INTEREST-SBC-PAID")>  _
    Public Property INTERESTSBCPAID() As T_GENERAL_DATA_THREE()
        Get
            Return Me.iNTERESTSBCPAIDField
        End Get
        Set
            Me.iNTERESTSBCPAIDField = value
        End Set
    End Property
End Class
End Namespace

' Binds the root element TOTAL-OTH-PAIDS, in no namespace, for XmlSerializer. Each TOTAL-OTH-PAID
' child becomes one T_GENERAL_DATA_THREE entry, in document order.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("TOTAL-OTH-PAIDS", [Namespace]:="", IsNullable:=false)>  _
Public Class TOTALOTHPAIDS
    
    Private tOTALOTHPAIDField() As T_GENERAL_DATA_THREE
    
    ''' <summary>
    ''' XmlElementAttribute writes each item as a direct child element, with no wrapper around the
    ''' array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("TOTAL-OTH-PAID")>  _
    Public Property TOTALOTHPAID() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALOTHPAIDField
        End Get
        Set
            Me.tOTALOTHPAIDField = value
        End Set
    End Property
End Class
End Namespace

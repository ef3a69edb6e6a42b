' Binds the root element TOTAL-TAX-PAIDS, in no namespace, for XmlSerializer. Each TOTAL-TAX-PAID
' child becomes one T_GENERAL_DATA_THREE entry in a single array.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("TOTAL-TAX-PAIDS", [Namespace]:="", IsNullable:=false)>  _
Public Class TOTALTAXPAIDS
    
    Private tOTALTAXPAIDField() As T_GENERAL_DATA_THREE
    
    ''' <summary>
    ''' Items are written as repeated TOTAL-TAX-PAID siblings in array order, with no enclosing
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("TOTAL-TAX-PAID")>  _
    Public Property TOTALTAXPAID() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALTAXPAIDField
        End Get
        Set
            Me.tOTALTAXPAIDField = value
        End Set
    End Property
End Class
End Namespace

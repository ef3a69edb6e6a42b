' Binds the root element SEC-EDU-CESS-RULE-SIX-ONE-AS, in no namespace, for XmlSerializer. Each
' SEC-EDU-CESS-RULE-SIX-ONE-A child becomes one T_GENERAL_DATA_ONE entry, in document order.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SEC-EDU-CESS-RULE-SIX-ONE-AS", [Namespace]:="", IsNullable:=false)>  _
Public Class SECEDUCESSRULESIXONEAS
    
    Private sECEDUCESSRULESIXONEAField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlElementAttribute("SEC-EDU-CESS-RULE-SIX-ONE-A")>  _
    Public Property SECEDUCESSRULESIXONEA() As T_GENERAL_DATA_ONE()
        Get
            Return Me.sECEDUCESSRULESIXONEAField
        End Get
        Set
            ' The setter keeps the caller's array reference rather than copying it, so later edits
            ' to that array carry through.
            Me.sECEDUCESSRULESIXONEAField = value
        End Set
    End Property
End Class
End Namespace

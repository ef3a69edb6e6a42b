' Binds the root element RULE-6-4C-EXCESS-PAID-EARLIER-ADJS, in no namespace, for XmlSerializer.
' Each RULE-6-4C-EXCESS-PAID-EARLIER-ADJ child becomes one T_GENERAL_DATA_ONE entry in a single
' array.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJS", [Namespace]:="", IsNullable:=false)>  _
Public Class RULE64CEXCESSPAIDEARLIERADJS
    
    Private rULE64CEXCESSPAIDEARLIERADJField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlElementAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJ")>  _
    Public Property RULE64CEXCESSPAIDEARLIERADJ() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64CEXCESSPAIDEARLIERADJField
        End Get
        Set
            ' The assigned array is kept by reference, so changes the caller makes afterwards
            ' appear in the next serialization.
            Me.rULE64CEXCESSPAIDEARLIERADJField = value
        End Set
    End Property
End Class
End Namespace

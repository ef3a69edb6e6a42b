' Binds the root element RULE-6-3-EXCESS-PAID-EARLIER-ADJS, in no namespace, for XmlSerializer.
' Each RULE-6-3-EXCESS-PAID-EARLIER-ADJ child element becomes one T_GENERAL_DATA_ONE entry in a
' single array.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS", [Namespace]:="", IsNullable:=false)>  _
Public Class RULE63EXCESSPAIDEARLIERADJS
    
    Private rULE63EXCESSPAIDEARLIERADJField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlElementAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ")>  _
    Public Property RULE63EXCESSPAIDEARLIERADJ() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE63EXCESSPAIDEARLIERADJField
        End Get
        Set
            ' The setter stores the caller's array itself, not a copy, so both sides share its
            ' items.
            Me.rULE63EXCESSPAIDEARLIERADJField = value
        End Set
    End Property
End Class
End Namespace

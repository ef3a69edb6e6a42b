' Binds the root element RULE-6-4A-EXCESS-PAID-EARLIER-ADJS, in no namespace, to an array of
' T_GENERAL_DATA_ONE entries. Each entry maps to one RULE-6-4A-EXCESS-PAID-EARLIER-ADJ child
' element, in document order.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS", [Namespace]:="", IsNullable:=false)>  _
Public Class RULE64AEXCESSPAIDEARLIERADJS
    
    Private rULE64AEXCESSPAIDEARLIERADJField() As T_GENERAL_DATA_ONE
    
    ''' <summary>
    ''' Items are written as repeated sibling elements in array order, with no wrapper element
    ''' around them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ")>  _
    Public Property RULE64AEXCESSPAIDEARLIERADJ() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64AEXCESSPAIDEARLIERADJField
        End Get
        Set
            Me.rULE64AEXCESSPAIDEARLIERADJField = value
        End Set
    End Property
End Class
End Namespace

' Binds the root element ST-PYMNTS, in no namespace, to an array of T_GENERAL_DATA_TWO entries.
' Each entry comes from one ST-PYMNT child element.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ST-PYMNTS", [Namespace]:="", IsNullable:=false)>  _
Public Class STPYMNTS
    
    Private sTPYMNTField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("ST-PYMNT")>  _
    Public Property STPYMNT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sTPYMNTField
        End Get
        Set
            ' The setter keeps the caller's array itself, not a copy.
            Me.sTPYMNTField = value
        End Set
    End Property
End Class
End Namespace

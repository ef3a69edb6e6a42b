' Binds the root element KKC-CASH-ARREARS, in no namespace, to a single array of
' T_GENERAL_DATA_THREE entries. Each entry comes from one KKC-CASH-ARREAR child element.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("KKC-CASH-ARREARS", [Namespace]:="", IsNullable:=false)>  _
Public Class KKCCASHARREARS
    
    Private kKCCASHARREARField() As T_GENERAL_DATA_THREE
    
    <System.Xml.Serialization.XmlElementAttribute("KKC-CASH-ARREAR")>  _
    Public Property KKCCASHARREAR() As T_GENERAL_DATA_THREE()
        Get
            Return Me.kKCCASHARREARField
        End Get
        Set
            ' The setter keeps the caller's array itself rather than a copy.
            Me.kKCCASHARREARField = value
        End Set
    End Property
End Class
End Namespace

' Binds the root element REV-CASH-ARREARS, in no namespace, for XmlSerializer. Each
' REV-CASH-ARREAR child becomes one T_GENERAL_DATA_ONE entry, in document order.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("REV-CASH-ARREARS", [Namespace]:="", IsNullable:=false)>  _
Public Class REVCASHARREARS
    
    Private rEVCASHARREARField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlElementAttribute("REV-CASH-ARREAR")>  _
    Public Property REVCASHARREAR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rEVCASHARREARField
        End Get
        Set
            ' The assigned array is kept by reference, so later edits to it by the caller change
            ' what is serialized.
            Me.rEVCASHARREARField = value
        End Set
    End Property
End Class
End Namespace

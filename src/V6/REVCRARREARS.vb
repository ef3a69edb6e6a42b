' Binds the root element REV-CR-ARREARS, in no namespace, to a single array of T_GENERAL_DATA_ONE
' entries. Each entry comes from one REV-CR-ARREAR child element.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("REV-CR-ARREARS", [Namespace]:="", IsNullable:=false)>  _
Public Class REVCRARREARS
    
    Private rEVCRARREARField() As T_GENERAL_DATA_ONE
    
    ''' <summary>
    ''' XmlElementAttribute writes each item as a direct child element, with no wrapper around the
    ''' array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("REV-CR-ARREAR")>  _
    Public Property REVCRARREAR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rEVCRARREARField
        End Get
        Set
            Me.rEVCRARREARField = value
        End Set
    End Property
End Class
End Namespace

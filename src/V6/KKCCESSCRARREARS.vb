' Binds the root element KKC-CESS-CR-ARREARS, in no namespace, for XmlSerializer. Each
' KKC-CESS-CR-ARREAR child element becomes one T_GENERAL_DATA_THREE entry, in document order.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("KKC-CESS-CR-ARREARS", [Namespace]:="", IsNullable:=false)>  _
Public Class KKCCESSCRARREARS
    
    Private kKCCESSCRARREARField() As T_GENERAL_DATA_THREE
    
    ''' <summary>
    ''' Items are written as repeated KKC-CESS-CR-ARREAR siblings with no wrapper element around
    ''' them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("KKC-CESS-CR-ARREAR")>  _
    Public Property KKCCESSCRARREAR() As T_GENERAL_DATA_THREE()
        Get
            Return Me.kKCCESSCRARREARField
        End Get
        Set
            Me.kKCCESSCRARREARField = value
        End Set
    End Property
End Class
End Namespace

' Binds the root element SBC-CASH-ARREARS, in no namespace, to an array of T_GENERAL_DATA_THREE
' entries. Each entry comes from one SBC-CASH-ARREAR child element.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SBC-CASH-ARREARS", [Namespace]:="", IsNullable:=false)>  _
Public Class SBCCASHARREARS
    
    Private sBCCASHARREARField() As T_GENERAL_DATA_THREE
    
    ''' <summary>
    ''' XmlElementAttribute makes each array item an unwrapped SBC-CASH-ARREAR sibling, kept in
    ''' array order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SBC-CASH-ARREAR")>  _
    Public Property SBCCASHARREAR() As T_GENERAL_DATA_THREE()
        Get
            Return Me.sBCCASHARREARField
        End Get
        Set
            Me.sBCCASHARREARField = value
        End Set
    End Property
End Class
End Namespace

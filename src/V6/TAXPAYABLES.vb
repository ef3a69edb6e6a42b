' Maps the TAX-PAYABLES XML element, in no namespace, for XmlSerializer, so that each TAX-PAYABLE
' child element becomes one item of a T_GENERAL_DATA_THREE array.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="TAX-PAYABLES")> _
Public Class TAXPAYABLES

    ''' <summary>
    ''' Each array item becomes one TAX-PAYABLE element directly under the root, in array order, and
    ''' the name is fixed by this attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("TAX-PAYABLE")> _
    Public Property TAXPAYABLE() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tAXPAYABLEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.tAXPAYABLEField = value
        End Set
    End Property
    Private tAXPAYABLEField() As T_GENERAL_DATA_THREE
End Class
End Namespace

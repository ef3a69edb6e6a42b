' Maps the SHEC-TOTAL-UT-CRS XML element, in no namespace, for XmlSerializer, so that each
' SHEC-TOTAL-UT-CR child element becomes one item of a T_GENERAL_DATA_FOUR array.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="SHEC-TOTAL-UT-CRS")> _
Public Class SHECTOTALUTCRS

    ''' <summary>
    ''' The attribute, and not the property name, sets the child element name SHEC-TOTAL-UT-CR, and
    ''' each array item is written as one such sibling element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SHEC-TOTAL-UT-CR")> _
    Public Property SHECTOTALUTCR() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.sHECTOTALUTCRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.sHECTOTALUTCRField = value
        End Set
    End Property
    Private sHECTOTALUTCRField() As T_GENERAL_DATA_FOUR
End Class
End Namespace

' Maps the ELIGIBLE-COMMON-CREDIT-63AS XML element, in no namespace, for XmlSerializer, so that
' each ELIGIBLE-COMMON-CREDIT-63A child element becomes one item of a T_GENERAL_DATA_TWO array.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="ELIGIBLE-COMMON-CREDIT-63AS")> _
Public Class ELIGIBLECOMMONCREDIT63AS

    ''' <summary>
    ''' Because the attribute is on an array property, the items are written as sibling
    ''' ELIGIBLE-COMMON-CREDIT-63A elements, with no extra wrapper element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ELIGIBLE-COMMON-CREDIT-63A")> _
    Public Property ELIGIBLECOMMONCREDIT63A() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eLIGIBLECOMMONCREDIT63AField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eLIGIBLECOMMONCREDIT63AField = value
        End Set
    End Property
    Private eLIGIBLECOMMONCREDIT63AField() As T_GENERAL_DATA_TWO
End Class
End Namespace

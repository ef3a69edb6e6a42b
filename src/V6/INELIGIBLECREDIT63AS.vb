' Maps the INELIGIBLE-CREDIT-63AS XML element, in no namespace, for XmlSerializer, so that each
' INELIGIBLE-CREDIT-63A child element becomes one item of a T_GENERAL_DATA_TWO array.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="INELIGIBLE-CREDIT-63AS")> _
Public Class INELIGIBLECREDIT63AS

    ''' <summary>
    ''' Every array item is written as its own INELIGIBLE-CREDIT-63A element directly inside the
    ''' root, in array order, with no wrapping element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("INELIGIBLE-CREDIT-63A")> _
    Public Property INELIGIBLECREDIT63A() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNELIGIBLECREDIT63AField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.iNELIGIBLECREDIT63AField = value
        End Set
    End Property
    Private iNELIGIBLECREDIT63AField() As T_GENERAL_DATA_TWO
End Class
End Namespace

' Maps the TAX-RULE-SIX-ONE-AS XML element, in no namespace, for XmlSerializer, so that each
' TAX-RULE-SIX-ONE-A child element becomes one item of a T_GENERAL_DATA_ONE array.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="TAX-RULE-SIX-ONE-AS")> _
Public Class TAXRULESIXONEAS

    ''' <summary>
    ''' XmlElement on the array makes the items repeated TAX-RULE-SIX-ONE-A siblings under the root
    ''' rather than children of a wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("TAX-RULE-SIX-ONE-A")> _
    Public Property TAXRULESIXONEA() As T_GENERAL_DATA_ONE()
        Get
            Return Me.tAXRULESIXONEAField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.tAXRULESIXONEAField = value
        End Set
    End Property
    Private tAXRULESIXONEAField() As T_GENERAL_DATA_ONE
End Class
End Namespace

' Maps the ST-SPEC-RATEWISE-BREAKUPS XML element, in no namespace, for XmlSerializer, so that each
' ST-SPEC-RATEWISE-BREAKUP child element becomes one item of an STSPECRATEWISEBREAKUP array.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="ST-SPEC-RATEWISE-BREAKUPS")> _
Public Class STSPECRATEWISEBREAKUPS

    ''' <summary>
    ''' The property shares the name of its item type, and the XML name comes from this attribute,
    ''' so the hyphens in the element name hold no matter how the property is named.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ST-SPEC-RATEWISE-BREAKUP")> _
    Public Property STSPECRATEWISEBREAKUP() As STSPECRATEWISEBREAKUP()
        Get
            Return Me.sTSPECRATEWISEBREAKUPField
        End Get
        Set(ByVal value As STSPECRATEWISEBREAKUP())
            Me.sTSPECRATEWISEBREAKUPField = value
        End Set
    End Property
    Private sTSPECRATEWISEBREAKUPField() As STSPECRATEWISEBREAKUP
End Class
End Namespace

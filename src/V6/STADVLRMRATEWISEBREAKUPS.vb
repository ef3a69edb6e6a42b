' Maps the ST-ADVLRM-RATEWISE-BREAKUPS XML element, in no namespace, for XmlSerializer, so that
' each ST-ADVLRM-RATEWISE-BREAKUP child element becomes one item of an STADVLRMRATEWISEBREAKUP
' array.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="ST-ADVLRM-RATEWISE-BREAKUPS")> _
Public Class STADVLRMRATEWISEBREAKUPS

    ''' <summary>
    ''' The property has the same name as its item type, but the XML name is still
    ''' ST-ADVLRM-RATEWISE-BREAKUP, because this attribute sets it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ST-ADVLRM-RATEWISE-BREAKUP")> _
    Public Property STADVLRMRATEWISEBREAKUP() As STADVLRMRATEWISEBREAKUP()
        Get
            Return Me.sTADVLRMRATEWISEBREAKUPField
        End Get
        Set(ByVal value As STADVLRMRATEWISEBREAKUP())
            Me.sTADVLRMRATEWISEBREAKUPField = value
        End Set
    End Property
    Private sTADVLRMRATEWISEBREAKUPField() As STADVLRMRATEWISEBREAKUP
End Class
End Namespace

' Maps the INPUT-CREDIT-63AS XML element, in no namespace, for XmlSerializer, so that each
' INPUT-CREDIT-63A child element becomes one item of a T_GENERAL_DATA_TWO array.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="INPUT-CREDIT-63AS")> _
Public Class INPUTCREDIT63AS

    <System.Xml.Serialization.XmlElementAttribute("INPUT-CREDIT-63A")> _
    Public Property INPUTCREDIT63A() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTCREDIT63AField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.iNPUTCREDIT63AField = value
        End Set
    End Property
    ''' <summary>
    ''' Set keeps the reference it is given and Get returns it unchanged, so callers share one array
    ''' with this object.
    ''' </summary>
    Private iNPUTCREDIT63AField() As T_GENERAL_DATA_TWO
End Class
End Namespace

' Maps the COMMON-CREDIT-63AS XML element, in no namespace, for XmlSerializer, so that each
' COMMON-CREDIT-63A child element becomes one item of a T_GENERAL_DATA_TWO array.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="COMMON-CREDIT-63AS")> _
Public Class COMMONCREDIT63AS

    <System.Xml.Serialization.XmlElementAttribute("COMMON-CREDIT-63A")> _
    Public Property COMMONCREDIT63A() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cOMMONCREDIT63AField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.cOMMONCREDIT63AField = value
        End Set
    End Property
    ''' <summary>
    ''' Set stores the caller's array reference as it is, and Get returns that same array, so
    ''' editing its items changes this object.
    ''' </summary>
    Private cOMMONCREDIT63AField() As T_GENERAL_DATA_TWO
End Class
End Namespace

' Maps the ELIGIBLE-CREDIT-63AS XML element, in no namespace, for XmlSerializer, so that each
' ELIGIBLE-CREDIT-63A child element becomes one item of a T_GENERAL_DATA_TWO array.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="ELIGIBLE-CREDIT-63AS")> _
Public Class ELIGIBLECREDIT63AS

    <System.Xml.Serialization.XmlElementAttribute("ELIGIBLE-CREDIT-63A")> _
    Public Property ELIGIBLECREDIT63A() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eLIGIBLECREDIT63AField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eLIGIBLECREDIT63AField = value
        End Set
    End Property
    ''' <summary>
    ''' The array is held by reference, so the array passed to Set is the same object that Get
    ''' returns, and changes to its items show through both.
    ''' </summary>
    Private eLIGIBLECREDIT63AField() As T_GENERAL_DATA_TWO
End Class
End Namespace

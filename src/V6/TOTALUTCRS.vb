' Maps the TOTAL-UT-CRS XML element, in no namespace, for XmlSerializer, so that each TOTAL-UT-CR
' child element becomes one item of a T_GENERAL_DATA_FOUR array.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="TOTAL-UT-CRS")> _
Public Class TOTALUTCRS

    ''' <summary>
    ''' Each item is written as its own TOTAL-UT-CR element directly inside the root, in array
    ''' order, with no wrapper element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("TOTAL-UT-CR")> _
    Public Property TOTALUTCR() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.tOTALUTCRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.tOTALUTCRField = value
        End Set
    End Property
    Private tOTALUTCRField() As T_GENERAL_DATA_FOUR
End Class
End Namespace

' Maps the EDU-TOTAL-UT-CRS XML element, in no namespace, for XmlSerializer, so that each
' EDU-TOTAL-UT-CR child element becomes one item of a T_GENERAL_DATA_FOUR array.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="EDU-TOTAL-UT-CRS")> _
Public Class EDUTOTALUTCRS

    ''' <summary>
    ''' The XML element name comes from this attribute and not from the property name, so renaming
    ''' the property leaves the element name unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("EDU-TOTAL-UT-CR")> _
    Public Property EDUTOTALUTCR() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.eDUTOTALUTCRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.eDUTOTALUTCRField = value
        End Set
    End Property
    Private eDUTOTALUTCRField() As T_GENERAL_DATA_FOUR
End Class
End Namespace

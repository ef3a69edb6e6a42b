' Maps the AMOUNT-RESERVEDS XML element, in no namespace, for XmlSerializer, so that each
' AMOUNT-RESERVED child element read or written becomes one item of a T_GENERAL_DATA_TWO array.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="AMOUNT-RESERVEDS")> _
Public Class AMOUNTRESERVEDS

    ''' <summary>
    ''' XmlElement on an array property writes each item as a repeated AMOUNT-RESERVED element
    ''' directly under the root, with no wrapper element around them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AMOUNT-RESERVED")> _
    Public Property AMOUNTRESERVED() As T_GENERAL_DATA_TWO()
        Get
            Return Me.aMOUNTRESERVEDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.aMOUNTRESERVEDField = value
        End Set
    End Property
    Private aMOUNTRESERVEDField() As T_GENERAL_DATA_TWO
End Class
End Namespace

' Binds the ADVANCE-PAYMENT-CHALLAN-NUMBERS root element, which has no XML namespace, to a class.
' Its single array property collects every ADVANCE-PAYMENT-CHALLAN-NUMBER child in document order.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBERS", Namespace:="", IsNullable:=False)> _
Public Class ADVANCEPAYMENTCHALLANNUMBERS

    Private aDVANCEPAYMENTCHALLANNUMBERField() As ADVANCEPAYMENTCHALLANNUMBER

    ''' <summary>
    ''' XmlElement on an array flattens it, so entries are written directly under the root rather
    ''' than inside a wrapper element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBER")> _
    Public Property ADVANCEPAYMENTCHALLANNUMBER() As ADVANCEPAYMENTCHALLANNUMBER()
        Get
            Return Me.aDVANCEPAYMENTCHALLANNUMBERField
        End Get
        Set(ByVal value As ADVANCEPAYMENTCHALLANNUMBER())
            Me.aDVANCEPAYMENTCHALLANNUMBERField = value
        End Set
    End Property

End Class
End Namespace

' Wraps a list of ADVANCEPAYMENTCHALLANNUMBER objects under the ADVANCE-PAYMENT-CHALLAN-NUMBERS
' root, so XmlSerializer can read and write them as repeated ADVANCE-PAYMENT-CHALLAN-NUMBER
' elements.
Namespace V4
''' <summary>
''' Namespace:="" keeps the root and its children unqualified, and AnonymousType means the schema
''' type has no name of its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBERS", Namespace:="", IsNullable:=false)>  _
Public Class ADVANCEPAYMENTCHALLANNUMBERS
    
    Private aDVANCEPAYMENTCHALLANNUMBERField() As ADVANCEPAYMENTCHALLANNUMBER
    
    <System.Xml.Serialization.XmlElementAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBER")>  _
    Public Property ADVANCEPAYMENTCHALLANNUMBER() As ADVANCEPAYMENTCHALLANNUMBER()
        Get
            Return Me.aDVANCEPAYMENTCHALLANNUMBERField
        End Get
        Set
            Me.aDVANCEPAYMENTCHALLANNUMBERField = value
        End Set
    End Property
End Class
End Namespace

' Represents ADVANCE-PAYMENT-CHALLAN-NUMBERS as a list of ADVANCEPAYMENTCHALLANNUMBER objects,
' which XmlSerializer writes as repeated ADVANCE-PAYMENT-CHALLAN-NUMBER children of the root.
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Serialization

Namespace V6
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBERS", [Namespace]:="", IsNullable:=false)>  _
    Public Class ADVANCEPAYMENTCHALLANNUMBERS
        
        Private aDVANCEPAYMENTCHALLANNUMBERField() As ADVANCEPAYMENTCHALLANNUMBER
        
        ''' <summary>
        ''' Unlike the amount lists, the entries here use the ADVANCEPAYMENTCHALLANNUMBER type
        ''' rather than a T_GENERAL_DATA type, but each entry still becomes one child element, in
        ''' array order, with no wrapper.
        ''' </summary>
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

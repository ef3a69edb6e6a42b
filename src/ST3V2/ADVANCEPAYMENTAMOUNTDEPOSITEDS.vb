' Maps the ADVANCE-PAYMENT-AMOUNT-DEPOSITEDS XML element to an object for XmlSerializer. Its
' repeated ADVANCE-PAYMENT-AMOUNT-DEPOSITED children are held as a T_GENERAL_DATA_ONE array, with
' no wrapper element between the root and the entries.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITEDS", Namespace:="", IsNullable:=False)> _
Public Class ADVANCEPAYMENTAMOUNTDEPOSITEDS

    Private aDVANCEPAYMENTAMOUNTDEPOSITEDField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' Each array entry becomes one sibling child element, and a Nothing array writes no children.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITED")> _
    Public Property ADVANCEPAYMENTAMOUNTDEPOSITED() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCEPAYMENTAMOUNTDEPOSITEDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            ' The caller's array reference is stored, not copied, so later edits to that array
            ' show up here.
            Me.aDVANCEPAYMENTAMOUNTDEPOSITEDField = value
        End Set
    End Property

End Class
End Namespace

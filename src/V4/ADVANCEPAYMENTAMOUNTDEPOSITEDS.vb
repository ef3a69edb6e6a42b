' Binds the ADVANCE-PAYMENT-AMOUNT-DEPOSITEDS element to a single array of T_GENERAL_DATA_ONE, one
' entry per ADVANCE-PAYMENT-AMOUNT-DEPOSITED child, so XmlSerializer can read and write it.
Namespace V4
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITEDS", Namespace:="", IsNullable:=false)>  _
Partial Public Class ADVANCEPAYMENTAMOUNTDEPOSITEDS
    
    Private aDVANCEPAYMENTAMOUNTDEPOSITEDField() As T_GENERAL_DATA_ONE
    
    ''' <summary>
    ''' The getter hands out the stored array itself, not a copy, so editing its entries changes
    ''' this object directly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITED")>  _
    Public Property ADVANCEPAYMENTAMOUNTDEPOSITED() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCEPAYMENTAMOUNTDEPOSITEDField
        End Get
        Set
            Me.aDVANCEPAYMENTAMOUNTDEPOSITEDField = value
        End Set
    End Property
End Class
End Namespace

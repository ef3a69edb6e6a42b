' Carries the ADVANCE-SEC-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS element as one T_GENERAL_DATA_ONE
' array. XmlSerializer fills the array from repeated ADVANCE-SEC-EDU-CESS-PAYMENT-AMOUNT-DEPOSITED
' children and writes one such child per entry.
Namespace V4
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ADVANCE-SEC-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS", Namespace:="", IsNullable:=false)>  _
Partial Public Class ADVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDS
    
    Private aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDField() As T_GENERAL_DATA_ONE
    
    ''' <summary>
    ''' An array that is Nothing and an empty array both produce a root element with no children
    ''' when written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ADVANCE-SEC-EDU-CESS-PAYMENT-AMOUNT-DEPOSITED")>  _
    Public Property ADVANCESECEDUCESSPAYMENTAMOUNTDEPOSITED() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDField
        End Get
        Set
            Me.aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDField = value
        End Set
    End Property
End Class
End Namespace

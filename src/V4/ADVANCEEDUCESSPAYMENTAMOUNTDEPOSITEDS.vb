' Maps the ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS element for XmlSerializer. The class holds
' only an array of T_GENERAL_DATA_ONE, and each array entry is read from or written to one
' ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITED child element.
Namespace V4
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS", Namespace:="", IsNullable:=false)>  _
Partial Public Class ADVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDS
    
    Private aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDField() As T_GENERAL_DATA_ONE
    
    ''' <summary>
    ''' XmlElement on an array property gives repeated child elements with no wrapper element, and a
    ''' Nothing array writes none of them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITED")>  _
    Public Property ADVANCEEDUCESSPAYMENTAMOUNTDEPOSITED() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDField
        End Get
        Set
            Me.aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDField = value
        End Set
    End Property
End Class
End Namespace

' Binds the ADVANCE-SBC-CESS-PAYMENT-AMOUNT-DEPOSITEDS element to a holder of T_GENERAL_DATA_ONE
' entries, so XmlSerializer can read and write it as a flat repeated list.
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
     System.Xml.Serialization.XmlRootAttribute("ADVANCE-SBC-CESS-PAYMENT-AMOUNT-DEPOSITEDS", [Namespace]:="", IsNullable:=false)>  _
    Public Class ADVANCESBCCESSPAYMENTAMOUNTDEPOSITEDS
        
        Private aDVANCESBCCESSPAYMENTAMOUNTDEPOSITEDField() As T_GENERAL_DATA_ONE
        
        <System.Xml.Serialization.XmlElementAttribute("ADVANCE-SBC-CESS-PAYMENT-AMOUNT-DEPOSITED")>  _
        Public Property ADVANCESBCCESSPAYMENTAMOUNTDEPOSITED() As T_GENERAL_DATA_ONE()
            Get
                Return Me.aDVANCESBCCESSPAYMENTAMOUNTDEPOSITEDField
            End Get
            Set
                ' The setter stores the caller's array reference itself, not a copy, so later
                ' changes the caller makes to that array show up when this object is serialized.
                Me.aDVANCESBCCESSPAYMENTAMOUNTDEPOSITEDField = value
            End Set
        End Property
    End Class
End Namespace

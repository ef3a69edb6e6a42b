' Gives XmlSerializer a root type for ADVANCE-KK-CESS-PAYMENT-AMOUNT-DEPOSITEDS: a single list of
' T_GENERAL_DATA_ONE entries, written and read as repeated child elements in array order.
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
     System.Xml.Serialization.XmlRootAttribute("ADVANCE-KK-CESS-PAYMENT-AMOUNT-DEPOSITEDS", [Namespace]:="", IsNullable:=false)>  _
    Public Class ADVANCEKKCESSPAYMENTAMOUNTDEPOSITEDS
        
        ''' <summary>
        ''' The property hands out and accepts this same array instance, so editing its elements
        ''' through the getter changes this object.
        ''' </summary>
        Private aDVANCEKKCESSPAYMENTAMOUNTDEPOSITEDField() As T_GENERAL_DATA_ONE
        
        <System.Xml.Serialization.XmlElementAttribute("ADVANCE-KK-CESS-PAYMENT-AMOUNT-DEPOSITED")>  _
        Public Property ADVANCEKKCESSPAYMENTAMOUNTDEPOSITED() As T_GENERAL_DATA_ONE()
            Get
                Return Me.aDVANCEKKCESSPAYMENTAMOUNTDEPOSITEDField
            End Get
            Set
                Me.aDVANCEKKCESSPAYMENTAMOUNTDEPOSITEDField = value
            End Set
        End Property
    End Class
End Namespace

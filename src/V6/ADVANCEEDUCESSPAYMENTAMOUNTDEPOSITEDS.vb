' Maps the ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS element, which has no XML namespace, to a
' class with one array property that lists its child entries, so XmlSerializer can turn that list
' into XML and back.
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
     System.Xml.Serialization.XmlRootAttribute("ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS", [Namespace]:="", IsNullable:=false)>  _
    Public Class ADVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDS
        
        Private aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDField() As T_GENERAL_DATA_ONE
        
        ''' <summary>
        ''' XmlElement on an array writes each entry as a bare
        ''' ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITED sibling with no wrapper, so Nothing and an
        ''' empty array both give a root with no children.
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

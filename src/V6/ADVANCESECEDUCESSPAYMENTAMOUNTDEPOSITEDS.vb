' Serves as the XmlSerializer root type for ADVANCE-SEC-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS and
' holds its repeated children as one T_GENERAL_DATA_ONE array behind a plain property.
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Serialization

Namespace V6
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these accessors, so set breakpoints in the
    ''' calling code to watch the list change.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("ADVANCE-SEC-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS", [Namespace]:="", IsNullable:=false)>  _
    Public Class ADVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDS
        
        Private aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDField() As T_GENERAL_DATA_ONE
        
        ''' <summary>
        ''' Entries are written in index order as ADVANCE-SEC-EDU-CESS-PAYMENT-AMOUNT-DEPOSITED
        ''' siblings; when Nothing is assigned, nothing is emitted under the root, which is the same
        ''' XML an empty array gives.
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

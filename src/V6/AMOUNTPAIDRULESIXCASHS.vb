' Maps AMOUNT-PAID-RULE-SIX-CASHS to a single array of T_GENERAL_DATA_TWO entries, which
' XmlSerializer writes and reads as repeated AMOUNT-PAID-RULE-SIX-CASH child elements.
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Xml
Imports System.Xml.Serialization

Namespace V6
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("AMOUNT-PAID-RULE-SIX-CASHS", [Namespace]:="", IsNullable:=false)>  _
    Public Class AMOUNTPAIDRULESIXCASHS
        
        Private aMOUNTPAIDRULESIXCASHField() As T_GENERAL_DATA_TWO
        
        ''' <summary>
        ''' Each entry becomes one AMOUNT-PAID-RULE-SIX-CASH element in array order, and both
        ''' Nothing and an empty array leave the root empty on output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AMOUNT-PAID-RULE-SIX-CASH")>  _
        Public Property AMOUNTPAIDRULESIXCASH() As T_GENERAL_DATA_TWO()
            Get
                Return Me.aMOUNTPAIDRULESIXCASHField
            End Get
            Set
                Me.aMOUNTPAIDRULESIXCASHField = value
            End Set
        End Property
    End Class
End Namespace

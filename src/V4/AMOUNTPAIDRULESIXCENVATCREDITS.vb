' Maps AMOUNT-PAID-RULE-SIX-CENVAT-CREDITS to one array of T_GENERAL_DATA_TWO. Each entry becomes
' an AMOUNT-PAID-RULE-SIX-CENVAT-CREDIT child placed directly under the root, with no extra
' wrapper.
Namespace V4
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("AMOUNT-PAID-RULE-SIX-CENVAT-CREDITS", Namespace:="", IsNullable:=false)>  _
Partial Public Class AMOUNTPAIDRULESIXCENVATCREDITS
    
    Private aMOUNTPAIDRULESIXCENVATCREDITField() As T_GENERAL_DATA_TWO
    
    ''' <summary>
    ''' Setting the property stores the given array reference itself, so later edits to that array
    ''' also show up here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AMOUNT-PAID-RULE-SIX-CENVAT-CREDIT")>  _
    Public Property AMOUNTPAIDRULESIXCENVATCREDIT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.aMOUNTPAIDRULESIXCENVATCREDITField
        End Get
        Set
            Me.aMOUNTPAIDRULESIXCENVATCREDITField = value
        End Set
    End Property
    
End Class
End Namespace

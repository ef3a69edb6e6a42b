' Holds the AMOUNT-PAID-RULE-SIX-CASHS element as an array of T_GENERAL_DATA_TWO, which
' XmlSerializer maps to repeated AMOUNT-PAID-RULE-SIX-CASH children.
Namespace V4
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("AMOUNT-PAID-RULE-SIX-CASHS", Namespace:="", IsNullable:=false)>  _
Partial Public Class AMOUNTPAIDRULESIXCASHS
    
    ''' <summary>
    ''' This field uses T_GENERAL_DATA_TWO rather than the T_GENERAL_DATA_ONE of the deposit lists,
    ''' so entries cannot be moved between the two without conversion.
    ''' </summary>
    Private aMOUNTPAIDRULESIXCASHField() As T_GENERAL_DATA_TWO
    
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

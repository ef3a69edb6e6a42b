' Maps AMOUNT-PAID-RULE-SIX-CENVAT-CREDITS to a class for XmlSerializer. Each
' AMOUNT-PAID-RULE-SIX-CENVAT-CREDIT child goes into a T_GENERAL_DATA_TWO array, the same entry
' type that AMOUNTPAIDRULESIXCASHS uses.
Option Strict On
Option Explicit On


Namespace ST3V2
''' <summary>
''' AnonymousType marks this as an unnamed schema type, and the empty Namespace keeps the root
''' element unqualified.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMOUNT-PAID-RULE-SIX-CENVAT-CREDITS", Namespace:="", IsNullable:=False)> _
Public Class AMOUNTPAIDRULESIXCENVATCREDITS

    Private aMOUNTPAIDRULESIXCENVATCREDITField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("AMOUNT-PAID-RULE-SIX-CENVAT-CREDIT")> _
    Public Property AMOUNTPAIDRULESIXCENVATCREDIT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.aMOUNTPAIDRULESIXCENVATCREDITField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.aMOUNTPAIDRULESIXCENVATCREDITField = value
        End Set
    End Property

End Class
End Namespace

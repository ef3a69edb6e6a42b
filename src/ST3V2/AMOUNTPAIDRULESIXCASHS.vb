' Object form of the AMOUNT-PAID-RULE-SIX-CASHS element for XmlSerializer. Its repeated
' AMOUNT-PAID-RULE-SIX-CASH children map one-to-one onto T_GENERAL_DATA_TWO array entries.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMOUNT-PAID-RULE-SIX-CASHS", Namespace:="", IsNullable:=False)> _
Public Class AMOUNTPAIDRULESIXCASHS

    Private aMOUNTPAIDRULESIXCASHField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' The element name differs from the property name because XML names carry hyphens, which VB
    ''' identifiers cannot, so renaming the property leaves the XML unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AMOUNT-PAID-RULE-SIX-CASH")> _
    Public Property AMOUNTPAIDRULESIXCASH() As T_GENERAL_DATA_TWO()
        Get
            Return Me.aMOUNTPAIDRULESIXCASHField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.aMOUNTPAIDRULESIXCASHField = value
        End Set
    End Property

End Class
End Namespace

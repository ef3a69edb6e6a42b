' Maps the TOTAL-AMOUNT-RULE-CENVATS XML element, in no namespace, for XmlSerializer, so that each
' TOTAL-AMOUNT-RULE-CENVAT child element becomes one item of a T_GENERAL_DATA_FOUR array.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="TOTAL-AMOUNT-RULE-CENVATS")> _
Public Class TOTALAMOUNTRULECENVATS

    ''' <summary>
    ''' The child element name TOTAL-AMOUNT-RULE-CENVAT comes from this attribute, so renaming the
    ''' property does not change the XML it reads or writes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("TOTAL-AMOUNT-RULE-CENVAT")> _
    Public Property TOTALAMOUNTRULECENVAT() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.tOTALAMOUNTRULECENVATField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.tOTALAMOUNTRULECENVATField = value
        End Set
    End Property
    Private tOTALAMOUNTRULECENVATField() As T_GENERAL_DATA_FOUR
End Class
End Namespace

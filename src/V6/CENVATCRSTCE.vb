' Maps the CENVAT-CR-ST-CE element for XmlSerializer. Its layout matches CENVATCREDUCESS but
' without the EDU- prefixes: opening balances, a CREDIT-TAKEN-ON object, a CREDIT-UTILIZED object
' and closing balances. The arrays serialize as wrapper elements with repeated items, and the two
' nested objects serialize as single child elements. The accessors do nothing beyond storing and
' returning references.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CENVAT-CR-ST-CE", Namespace:="", IsNullable:=False)> _
Partial Public Class CENVATCRSTCE

    Private oPENINGBALANCESField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' These are single objects. Leaving either one as Nothing removes its element from the output,
    ''' and reading a document without that element leaves it Nothing.
    ''' </summary>
    Private cREDITTAKENONField As CREDITTAKENON

    Private cREDITUTILIZEDField As CREDITUTILIZED

    Private cENVATCLOBALSField() As T_GENERAL_DATA_FOUR

    <System.Xml.Serialization.XmlArrayItemAttribute("OPENING-BALANCE", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("OPENING-BALANCES")> _
    Public Property OPENINGBALANCES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPENINGBALANCESField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.oPENINGBALANCESField = value
        End Set
    End Property

    ''' <summary>
    ''' The explicit element name equals the XmlRoot name on CREDITTAKENON, so the same class
    ''' serializes the same way here and as a root.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CREDIT-TAKEN-ON")> _
    Public Property CREDITTAKENON() As CREDITTAKENON
        Get
            Return Me.cREDITTAKENONField
        End Get
        Set(value As CREDITTAKENON)
            Me.cREDITTAKENONField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("CREDIT-UTILIZED")> _
    Public Property CREDITUTILIZED() As CREDITUTILIZED
        Get
            Return Me.cREDITUTILIZEDField
        End Get
        Set(value As CREDITUTILIZED)
            Me.cREDITUTILIZEDField = value
        End Set
    End Property

    ''' <summary>
    ''' Each CENVAT-CLO-BAL item is a T_GENERAL_DATA_FOUR, which adds an optional Duration attribute
    ''' to the text value.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CLO-BAL", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("CENVAT-CLO-BALS")> _
    Public Property CENVATCLOBALS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.cENVATCLOBALSField
        End Get
        Set(value As T_GENERAL_DATA_FOUR())
            Me.cENVATCLOBALSField = value
        End Set
    End Property
End Class

End Namespace

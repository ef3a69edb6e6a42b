' Defines XML-serializable container classes, each wrapping one array of record items for one
' repeated section of a larger document. When a class is the document root, XmlSerializer names
' the outer element from its XmlRoot attribute. It writes the array as a flat run of sibling child
' elements named by XmlElement, with no extra wrapper element between them. Several containers
' share the same record type, so a change to one record type changes every section that holds it.
' The classes keep no shared state and have no logic: the serializer fills the arrays on read and
' walks them on write.
Imports System.Xml.Serialization
Imports System.ComponentModel
Namespace ST3V2
''' <summary>
''' OPBALCENVATCRS holds OP-BAL-CENVAT-CR items of type T_GENERAL_DATA_TWO. As root, a two-item
''' array serializes as one OP-BAL-CENVAT-CRS element containing two sibling OP-BAL-CENVAT-CR
''' elements, in array order. XmlSerializer needs the implicit public parameterless constructor and
''' the public read/write property; Serializable is only for runtime serialization and is not used
''' by XmlSerializer.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("OP-BAL-CENVAT-CRS", [Namespace]:="", IsNullable:=False)> _
Public Class OPBALCENVATCRS

    ''' <summary>
    ''' Starts as Nothing on a new instance, so code that loops over the property must check for
    ''' Nothing first. While it is Nothing, no child elements are written.
    ''' </summary>
    Private oPBALCENVATCRField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' The XML name comes from this attribute string, not from the property name. Renaming the
    ''' property keeps the file format unchanged, but editing the string changes both what is
    ''' written and which elements are recognised on read.
    ''' </summary>
    <XmlElementAttribute("OP-BAL-CENVAT-CR")> _
    Public Property OPBALCENVATCR() As T_GENERAL_DATA_TWO()
        Get
            ' Returns the stored array itself, so changing an element through the result changes
            ' this object.
            Return Me.oPBALCENVATCRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            ' Stores the caller's array reference without copying it, so later edits the caller
            ' makes to that array show up here.
            Me.oPBALCENVATCRField = value
        End Set
    End Property

End Class

''' <summary>
''' OPBALEDCESSCRS has the same shape with OP-BAL-ED-CESS-CR items. XmlRoot names the element only
''' when this class is the document root. When it is a member of a parent class, the outer name
''' comes from that parent's member instead.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("OP-BAL-ED-CESS-CRS", [Namespace]:="", IsNullable:=False)> _
Public Class OPBALEDCESSCRS

    Private oPBALEDCESSCRField() As T_GENERAL_DATA_TWO

    <XmlElementAttribute("OP-BAL-ED-CESS-CR")> _
    Public Property OPBALEDCESSCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPBALEDCESSCRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.oPBALEDCESSCRField = value
        End Set
    End Property

End Class

''' <summary>
''' OPENINGBALANCES wraps OPENING-BALANCE items. Like the two classes above, it uses
''' T_GENERAL_DATA_TWO, so items in all three sections carry the same attributes and content.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("OPENING-BALANCES", [Namespace]:="", IsNullable:=False)> _
Public Class OPENINGBALANCES

    Private oPENINGBALANCEField() As T_GENERAL_DATA_TWO

    <XmlElementAttribute("OPENING-BALANCE")> _
    Public Property OPENINGBALANCE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPENINGBALANCEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.oPENINGBALANCEField = value
        End Set
    End Property

End Class

''' <summary>
''' PENALTYPAIDS holds PENALTY-PAID items typed T_GENERAL_DATA_ONE. The arrear, rule-adjustment,
''' cess, payable and taxable-value containers below use the same record type.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("PENALTY-PAIDS", [Namespace]:="", IsNullable:=False)> _
Public Class PENALTYPAIDS

    ''' <summary>
    ''' As root with this left as Nothing or set to an empty array, the output is a PENALTY-PAIDS
    ''' element with no children.
    ''' </summary>
    Private pENALTYPAIDField() As T_GENERAL_DATA_ONE

    <XmlElementAttribute("PENALTY-PAID")> _
    Public Property PENALTYPAID() As T_GENERAL_DATA_ONE()
        Get
            Return Me.pENALTYPAIDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.pENALTYPAIDField = value
        End Set
    End Property

End Class

''' <summary>
''' PYMNTEDCESSGOODS collects PYMNT-ED-CESS-GOOD items as T_GENERAL_DATA_TWO. It differs from
''' PYMNTEDCESSSERVICES below only in its element names.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("PYMNT-ED-CESS-GOODS", [Namespace]:="", IsNullable:=False)> _
Public Class PYMNTEDCESSGOODS

    Private pYMNTEDCESSGOODField() As T_GENERAL_DATA_TWO

    <XmlElementAttribute("PYMNT-ED-CESS-GOOD")> _
    Public Property PYMNTEDCESSGOOD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTEDCESSGOODField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.pYMNTEDCESSGOODField = value
        End Set
    End Property

End Class

''' <summary>
''' PYMNTEDCESSSERVICES holds PYMNT-ED-CESS-SERVICE items. XmlSerializer matches element names
''' exactly and case-sensitively, so on read a child spelled differently is skipped rather than
''' added to the array.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("PYMNT-ED-CESS-SERVICES", [Namespace]:="", IsNullable:=False)> _
Public Class PYMNTEDCESSSERVICES

    Private pYMNTEDCESSSERVICEField() As T_GENERAL_DATA_TWO

    <XmlElementAttribute("PYMNT-ED-CESS-SERVICE")> _
    Public Property PYMNTEDCESSSERVICE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTEDCESSSERVICEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.pYMNTEDCESSSERVICEField = value
        End Set
    End Property

End Class

''' <summary>
''' REVCASHARREARS holds REV-CASH-ARREAR items of T_GENERAL_DATA_ONE. The order of items in the
''' array is the order of elements in the file, on both write and read.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("REV-CASH-ARREARS", [Namespace]:="", IsNullable:=False)> _
Public Class REVCASHARREARS

    Private rEVCASHARREARField() As T_GENERAL_DATA_ONE

    <XmlElementAttribute("REV-CASH-ARREAR")> _
    Public Property REVCASHARREAR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rEVCASHARREARField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rEVCASHARREARField = value
        End Set
    End Property

End Class

''' <summary>
''' REVCRARREARS has the same shape with REV-CR-ARREAR items. Namespace is set to empty on the root
''' and the elements inherit it, so the file must carry these names unqualified for them to be read.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("REV-CR-ARREARS", [Namespace]:="", IsNullable:=False)> _
Public Class REVCRARREARS

    Private rEVCRARREARField() As T_GENERAL_DATA_ONE

    <XmlElementAttribute("REV-CR-ARREAR")> _
    Public Property REVCRARREAR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rEVCRARREARField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rEVCRARREARField = value
        End Set
    End Property

End Class

''' <summary>
''' RULE63EXCESSPAIDEARLIERADJS maps RULE-6-3-EXCESS-PAID-EARLIER-ADJ items.
''' DebuggerStepThroughAttribute, which every class here carries, makes the debugger step over these
''' accessors instead of into them.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS", [Namespace]:="", IsNullable:=False)> _
Public Class RULE63EXCESSPAIDEARLIERADJS

    Private rULE63EXCESSPAIDEARLIERADJField() As T_GENERAL_DATA_ONE

    <XmlElementAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ")> _
    Public Property RULE63EXCESSPAIDEARLIERADJ() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE63EXCESSPAIDEARLIERADJField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE63EXCESSPAIDEARLIERADJField = value
        End Set
    End Property

End Class

''' <summary>
''' RULE64AEXCESSPAIDEARLIERADJS is the same pattern for RULE-6-4A-EXCESS-PAID-EARLIER-ADJ items.
''' Only the attribute strings matter to the serializer, so the class and property names could
''' differ without changing the format.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS", [Namespace]:="", IsNullable:=False)> _
Public Class RULE64AEXCESSPAIDEARLIERADJS

    Private rULE64AEXCESSPAIDEARLIERADJField() As T_GENERAL_DATA_ONE

    <XmlElementAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ")> _
    Public Property RULE64AEXCESSPAIDEARLIERADJ() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64AEXCESSPAIDEARLIERADJField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE64AEXCESSPAIDEARLIERADJField = value
        End Set
    End Property

End Class

''' <summary>
''' SECEDUCESSRULESIXONEAS holds SEC-EDU-CESS-RULE-SIX-ONE-A items as T_GENERAL_DATA_ONE.
''' DesignerCategoryAttribute("code") makes Visual Studio open the file in the code editor rather
''' than a designer surface.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("SEC-EDU-CESS-RULE-SIX-ONE-AS", [Namespace]:="", IsNullable:=False)> _
Public Class SECEDUCESSRULESIXONEAS

    Private sECEDUCESSRULESIXONEAField() As T_GENERAL_DATA_ONE

    <XmlElementAttribute("SEC-EDU-CESS-RULE-SIX-ONE-A")> _
    Public Property SECEDUCESSRULESIXONEA() As T_GENERAL_DATA_ONE()
        Get
            Return Me.sECEDUCESSRULESIXONEAField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.sECEDUCESSRULESIXONEAField = value
        End Set
    End Property

End Class

''' <summary>
''' SOURCEDOCUMENTDETAILS wraps SOURCE-DOCUMENT-DETAIL items. Unlike most containers here, its item
''' type is SOURCEDOCUMENTDETAIL rather than one of the general data record types.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("SOURCE-DOCUMENT-DETAILS", [Namespace]:="", IsNullable:=False)> _
Public Class SOURCEDOCUMENTDETAILS

    ''' <summary>
    ''' The property below has the same name as its item type, SOURCEDOCUMENTDETAIL.
    ''' </summary>
    Private sOURCEDOCUMENTDETAILField() As SOURCEDOCUMENTDETAIL

    <XmlElementAttribute("SOURCE-DOCUMENT-DETAIL")> _
    Public Property SOURCEDOCUMENTDETAIL() As SOURCEDOCUMENTDETAIL()
        Get
            Return Me.sOURCEDOCUMENTDETAILField
        End Get
        Set(ByVal value As SOURCEDOCUMENTDETAIL())
            Me.sOURCEDOCUMENTDETAILField = value
        End Set
    End Property

End Class

''' <summary>
''' SRVPROVIDEDS holds SRV-PROVIDED items typed T_GENERAL_DATA_PAYABLE. Items appear under the root
''' as flat siblings, with no wrapper element.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("SRV-PROVIDEDS", [Namespace]:="", IsNullable:=False)> _
Public Class SRVPROVIDEDS

    Private sRVPROVIDEDField() As T_GENERAL_DATA_PAYABLE

    <XmlElementAttribute("SRV-PROVIDED")> _
    Public Property SRVPROVIDED() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sRVPROVIDEDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.sRVPROVIDEDField = value
        End Set
    End Property

End Class

''' <summary>
''' SRVTOBEPROVIDEDS matches SRVPROVIDEDS except for its element names, SRV-TOBE-PROVIDEDS and
''' SRV-TOBE-PROVIDED.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("SRV-TOBE-PROVIDEDS", [Namespace]:="", IsNullable:=False)> _
Public Class SRVTOBEPROVIDEDS

    Private sRVTOBEPROVIDEDField() As T_GENERAL_DATA_PAYABLE

    <XmlElementAttribute("SRV-TOBE-PROVIDED")> _
    Public Property SRVTOBEPROVIDED() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sRVTOBEPROVIDEDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.sRVTOBEPROVIDEDField = value
        End Set
    End Property

End Class

''' <summary>
''' STPYMNTS holds ST-PYMNT items of T_GENERAL_DATA_TWO. Each item is read or written with that
''' type's own attribute and text mapping.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("ST-PYMNTS", [Namespace]:="", IsNullable:=False)> _
Public Class STPYMNTS

    Private sTPYMNTField() As T_GENERAL_DATA_TWO

    <XmlElementAttribute("ST-PYMNT")> _
    Public Property STPYMNT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sTPYMNTField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sTPYMNTField = value
        End Set
    End Property

End Class

''' <summary>
''' STRATEWISEBREAKUPS wraps ST-RATEWISE-BREAKUP items of its own STRATEWISEBREAKUP type; as with
''' SOURCEDOCUMENTDETAILS, the property shares the item type's name.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("ST-RATEWISE-BREAKUPS", [Namespace]:="", IsNullable:=False)> _
Public Class STRATEWISEBREAKUPS

    Private sTRATEWISEBREAKUPField() As STRATEWISEBREAKUP

    <XmlElementAttribute("ST-RATEWISE-BREAKUP")> _
    Public Property STRATEWISEBREAKUP() As STRATEWISEBREAKUP()
        Get
            Return Me.sTRATEWISEBREAKUPField
        End Get
        Set(ByVal value As STRATEWISEBREAKUP())
            Me.sTRATEWISEBREAKUPField = value
        End Set
    End Property

End Class

''' <summary>
''' TAXPAYABLES holds TAX-PAYABLE items typed T_GENERAL_DATA_ONE.
''' XmlTypeAttribute(AnonymousType:=True) means that if a schema is exported from these classes,
''' each is emitted as an unnamed inline type.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("TAX-PAYABLES", [Namespace]:="", IsNullable:=False)> _
Public Class TAXPAYABLES

    Private tAXPAYABLEField() As T_GENERAL_DATA_ONE

    <XmlElementAttribute("TAX-PAYABLE")> _
    Public Property TAXPAYABLE() As T_GENERAL_DATA_ONE()
        Get
            Return Me.tAXPAYABLEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.tAXPAYABLEField = value
        End Set
    End Property

End Class

''' <summary>
''' TAXRULESIXONEAS holds TAX-RULE-SIX-ONE-A items of T_GENERAL_DATA_ONE, the same record type used
''' by the cess section SECEDUCESSRULESIXONEAS above.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("TAX-RULE-SIX-ONE-AS", [Namespace]:="", IsNullable:=False)> _
Public Class TAXRULESIXONEAS

    Private tAXRULESIXONEAField() As T_GENERAL_DATA_ONE

    <XmlElementAttribute("TAX-RULE-SIX-ONE-A")> _
    Public Property TAXRULESIXONEA() As T_GENERAL_DATA_ONE()
        Get
            Return Me.tAXRULESIXONEAField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.tAXRULESIXONEAField = value
        End Set
    End Property

End Class

''' <summary>
''' TAXABLESERVICES wraps TAXABLE-SERVICE items of its own TAXABLESERVICE type. Each item is mapped
''' by that type's attributes, not by anything in this container.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("TAXABLE-SERVICES", [Namespace]:="", IsNullable:=False)> _
Public Class TAXABLESERVICES

    Private tAXABLESERVICEField() As TAXABLESERVICE

    <XmlElementAttribute("TAXABLE-SERVICE")> _
    Public Property TAXABLESERVICE() As TAXABLESERVICE()
        Get
            Return Me.tAXABLESERVICEField
        End Get
        Set(ByVal value As TAXABLESERVICE())
            Me.tAXABLESERVICEField = value
        End Set
    End Property

End Class

''' <summary>
''' TAXABLEVALUES holds TAXABLE-VALUE items as T_GENERAL_DATA_ONE. IsNullable:=False means a Nothing
''' root is not written with an xsi:nil marker.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("TAXABLE-VALUES", [Namespace]:="", IsNullable:=False)> _
Public Class TAXABLEVALUES

    Private tAXABLEVALUEField() As T_GENERAL_DATA_ONE

    <XmlElementAttribute("TAXABLE-VALUE")> _
    Public Property TAXABLEVALUE() As T_GENERAL_DATA_ONE()
        Get
            Return Me.tAXABLEVALUEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.tAXABLEVALUEField = value
        End Set
    End Property

End Class

''' <summary>
''' TOTALAMOUNTRULECENVATS is the first of three containers whose items are T_GENERAL_DATA_FOUR,
''' here named TOTAL-AMOUNT-RULE-CENVAT.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("TOTAL-AMOUNT-RULE-CENVATS", [Namespace]:="", IsNullable:=False)> _
Public Class TOTALAMOUNTRULECENVATS

    Private tOTALAMOUNTRULECENVATField() As T_GENERAL_DATA_FOUR

    <XmlElementAttribute("TOTAL-AMOUNT-RULE-CENVAT")> _
    Public Property TOTALAMOUNTRULECENVAT() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.tOTALAMOUNTRULECENVATField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.tOTALAMOUNTRULECENVATField = value
        End Set
    End Property

End Class

''' <summary>
''' TOTALUTCRS holds TOTAL-UT-CR items, also typed T_GENERAL_DATA_FOUR.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("TOTAL-UT-CRS", [Namespace]:="", IsNullable:=False)> _
Public Class TOTALUTCRS

    Private tOTALUTCRField() As T_GENERAL_DATA_FOUR

    <XmlElementAttribute("TOTAL-UT-CR")> _
    Public Property TOTALUTCR() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.tOTALUTCRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.tOTALUTCRField = value
        End Set
    End Property

End Class

''' <summary>
''' XmlRoot gives no element name here, so as root this class takes its class name, TOTALS, as the
''' element name. Its items are written as TOTAL elements.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class TOTALS

    Private tOTALField() As T_GENERAL_DATA_FOUR

    <XmlElementAttribute("TOTAL")> _
    Public Property TOTAL() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.tOTALField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.tOTALField = value
        End Set
    End Property

End Class

''' <summary>
''' VALUEEXEMPTEDGOODSCLEAREDS holds VALUE-EXEMPTED-GOODS-CLEARED items typed T_GENERAL_DATA_TWO.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("VALUE-EXEMPTED-GOODS-CLEAREDS", [Namespace]:="", IsNullable:=False)> _
Public Class VALUEEXEMPTEDGOODSCLEAREDS

    Private vALUEEXEMPTEDGOODSCLEAREDField() As T_GENERAL_DATA_TWO

    <XmlElementAttribute("VALUE-EXEMPTED-GOODS-CLEARED")> _
    Public Property VALUEEXEMPTEDGOODSCLEARED() As T_GENERAL_DATA_TWO()
        Get
            Return Me.vALUEEXEMPTEDGOODSCLEAREDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.vALUEEXEMPTEDGOODSCLEAREDField = value
        End Set
    End Property

End Class


''' <summary>
''' VALUEEXEMPTEDSERVICESPROVIDEDS matches the goods version above with
''' VALUE-EXEMPTED-SERVICES-PROVIDED items. Like every container in the file, it starts with its
''' array set to Nothing.
''' </summary>
<Serializable(), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 XmlRootAttribute("VALUE-EXEMPTED-SERVICES-PROVIDEDS", [Namespace]:="", IsNullable:=False)> _
Public Class VALUEEXEMPTEDSERVICESPROVIDEDS

    Private vALUEEXEMPTEDSERVICESPROVIDEDField() As T_GENERAL_DATA_TWO

    <XmlElementAttribute("VALUE-EXEMPTED-SERVICES-PROVIDED")> _
    Public Property VALUEEXEMPTEDSERVICESPROVIDED() As T_GENERAL_DATA_TWO()
        Get
            Return Me.vALUEEXEMPTEDSERVICESPROVIDEDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.vALUEEXEMPTEDSERVICESPROVIDEDField = value
        End Set
    End Property

End Class
End Namespace

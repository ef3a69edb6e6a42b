' Maps a family of XML documents onto classes that XmlSerializer can read and write. Each class
' stands for one root element in no namespace, and most hold nothing but an array whose items
' appear as repeated child elements of that root. Reading a document with an XmlSerializer built
' for one of these types fills the array in document order. Writing turns each array item back
' into a child element named by the property's XmlElementAttribute. STRATEWISEBREAKUP is the only
' class with XML attributes of its own, and no class keeps shared state or needs its members
' called in any order.
Imports System.Xml.Serialization

Namespace ST3V3
''' <summary>
''' Serializes as the document element &lt;SHEC-OPENING-BALANCES&gt; with an empty namespace;
''' IsNullable:=False means a Nothing root is not written as an xsi:nil element. DebuggerStepThrough
''' makes the debugger step over these accessors, so breakpoints placed inside them are where a
''' maintainer must stop deliberately. SerializableAttribute also exposes the private fields to .NET
''' runtime serialization, so renaming a field changes that format even though the XML names stay
''' the same.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SHEC-OPENING-BALANCES", [Namespace]:="", IsNullable:=False)> _
Public Class SHECOPENINGBALANCES

    ''' <summary>
    ''' Holds the SHEC-OPENING-BALANCE items and stays Nothing until something assigns it, because
    ''' an array field has no other default.
    ''' </summary>
    Private sHECOPENINGBALANCEField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' Items are written directly under the root, one &lt;SHEC-OPENING-BALANCE&gt; per array
    ''' element, because the attribute is on the array and no XmlArrayAttribute adds a wrapper; for
    ''' example, a root with three such children reads back as an array of length 3 in the same
    ''' order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SHEC-OPENING-BALANCE")> _
    Public Property SHECOPENINGBALANCE() As T_GENERAL_DATA_TWO()
        Get
            ' Returns the stored array itself, not a copy, so editing its items changes what a
            ' later serialization writes.
            Return Me.sHECOPENINGBALANCEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            ' Keeps the caller's array reference as is; assigning Nothing leaves the root with no
            ' child elements when written.
            Me.sHECOPENINGBALANCEField = value
        End Set
    End Property
End Class

''' <summary>
''' Same layout as SHECOPENINGBALANCES under different names; an XmlSerializer created for this type
''' expects &lt;OPENING-BALANCES&gt; as the document element and throws an InvalidOperationException
''' when deserializing a document with any other root.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("OPENING-BALANCES", [Namespace]:="", IsNullable:=False)> _
Public Class OPENINGBALANCES

    Private oPENINGBALANCEField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' Children with names other than OPENING-BALANCE are not mapped into this array;
    ''' XmlSerializer's default is to skip unknown elements rather than fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("OPENING-BALANCE")> _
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
''' First of the wrappers whose items are T_GENERAL_DATA_ONE; how each &lt;AMOUNT-LATE-FEE-PAID&gt;
''' is read is decided by that item type, and this class only collects the results.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMOUNT-LATE-FEE-PAIDS", [Namespace]:="", IsNullable:=False)> _
Public Class AMOUNTLATEFEEPAIDS

    Private aMOUNTLATEFEEPAIDField() As T_GENERAL_DATA_ONE

    <System.Xml.Serialization.XmlElementAttribute("AMOUNT-LATE-FEE-PAID")> _
    Public Property AMOUNTLATEFEEPAID() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aMOUNTLATEFEEPAIDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            ' Replacing the array discards any items read earlier; to add an item, build a longer
            ' array and assign it, because .NET arrays cannot grow in place.
            Me.aMOUNTLATEFEEPAIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Reads &lt;PENALTY-PAIDS&gt;; the root carries no attributes of its own here, so the item array
''' is the only data kept from it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("PENALTY-PAIDS", [Namespace]:="", IsNullable:=False)> _
Public Class PENALTYPAIDS

    Private pENALTYPAIDField() As T_GENERAL_DATA_ONE

    <System.Xml.Serialization.XmlElementAttribute("PENALTY-PAID")> _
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
''' PYMNTEDCESSGOODS and PYMNTEDCESSSERVICES below both hold T_GENERAL_DATA_TWO items and differ
''' only in root and item element names. The same array could be assigned to both, but the two
''' objects would then share every item.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("PYMNT-ED-CESS-GOODS", [Namespace]:="", IsNullable:=False)> _
Public Class PYMNTEDCESSGOODS

    Private pYMNTEDCESSGOODField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' The element name includes hyphens, while the property name drops them; the XML form is set
    ''' only by this attribute's string, so renaming the property leaves the document format
    ''' unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PYMNT-ED-CESS-GOOD")> _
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
''' Matches the goods variant above except for the names &lt;PYMNT-ED-CESS-SERVICES&gt; and
''' &lt;PYMNT-ED-CESS-SERVICE&gt;.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("PYMNT-ED-CESS-SERVICES", [Namespace]:="", IsNullable:=False)> _
Public Class PYMNTEDCESSSERVICES

    Private pYMNTEDCESSSERVICEField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("PYMNT-ED-CESS-SERVICE")> _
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
''' REVCASHARREARS and REVCRARREARS below share the same T_GENERAL_DATA_ONE item type and the same
''' single-array shape, so one helper that takes T_GENERAL_DATA_ONE() can process either one's
''' contents.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("REV-CASH-ARREARS", [Namespace]:="", IsNullable:=False)> _
Public Class REVCASHARREARS

    Private rEVCASHARREARField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' Each &lt;REV-CASH-ARREAR&gt; child becomes one array item; the singular element name is the
    ''' one that must appear in the document, not the plural root name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("REV-CASH-ARREAR")> _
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
''' Root &lt;REV-CR-ARREARS&gt;, items &lt;REV-CR-ARREAR&gt;; an XmlSerializer built for
''' REVCASHARREARS cannot read this document, because the root names differ.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("REV-CR-ARREARS", [Namespace]:="", IsNullable:=False)> _
Public Class REVCRARREARS

    Private rEVCRARREARField() As T_GENERAL_DATA_ONE

    <System.Xml.Serialization.XmlElementAttribute("REV-CR-ARREAR")> _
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
''' This and the two RULE classes after it share one shape and differ only in the rule label inside
''' their element names (6-3, 6-4A, 6-4C); property and class names are those element names with the
''' hyphens removed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS", [Namespace]:="", IsNullable:=False)> _
Public Class RULE63EXCESSPAIDEARLIERADJS

    Private rULE63EXCESSPAIDEARLIERADJField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' The XML name RULE-6-3-EXCESS-PAID-EARLIER-ADJ must match the document exactly, including
    ''' case, because XmlSerializer compares element names case-sensitively.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ")> _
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
''' Root &lt;RULE-6-4A-EXCESS-PAID-EARLIER-ADJS&gt;, items
''' &lt;RULE-6-4A-EXCESS-PAID-EARLIER-ADJ&gt;, each read as T_GENERAL_DATA_ONE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS", [Namespace]:="", IsNullable:=False)> _
Public Class RULE64AEXCESSPAIDEARLIERADJS

    Private rULE64AEXCESSPAIDEARLIERADJField() As T_GENERAL_DATA_ONE

    <System.Xml.Serialization.XmlElementAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ")> _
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
''' Root &lt;RULE-6-4C-EXCESS-PAID-EARLIER-ADJS&gt;, items
''' &lt;RULE-6-4C-EXCESS-PAID-EARLIER-ADJ&gt;; mixing up the 4A and 4C wrappers yields a root-name
''' mismatch on read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJS", [Namespace]:="", IsNullable:=False)> _
Public Class RULE64CEXCESSPAIDEARLIERADJS

    Private rULE64CEXCESSPAIDEARLIERADJField() As T_GENERAL_DATA_ONE

    <System.Xml.Serialization.XmlElementAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJ")> _
    Public Property RULE64CEXCESSPAIDEARLIERADJ() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64CEXCESSPAIDEARLIERADJField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE64CEXCESSPAIDEARLIERADJField = value
        End Set
    End Property
End Class

''' <summary>
''' XmlRootAttribute gives no element name here, so the root name defaults to the class name,
''' &lt;BOOK_GOVT_DEPT_ADJS&gt; with underscores. Renaming this class therefore changes the XML it
''' reads and writes, unlike the other classes, whose root names are fixed strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class BOOK_GOVT_DEPT_ADJS

    Private bOOK_GOVT_DEPT_ADJField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' The item element also uses underscores, BOOK_GOVT_DEPT_ADJ, unlike the hyphenated names used
    ''' everywhere else in this namespace.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("BOOK_GOVT_DEPT_ADJ")> _
    Public Property BOOK_GOVT_DEPT_ADJ() As T_GENERAL_DATA_ONE()
        Get
            Return Me.bOOK_GOVT_DEPT_ADJField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.bOOK_GOVT_DEPT_ADJField = value
        End Set
    End Property
End Class

''' <summary>
''' One of the three wrappers holding T_GENERAL_DATA_THREE items, together with TOTALOTHPAIDS and
''' TAXPAYABLES.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("TOTAL-TAX-PAIDS", [Namespace]:="", IsNullable:=False)> _
Public Class TOTALTAXPAIDS

    Private tOTALTAXPAIDField() As T_GENERAL_DATA_THREE

    ''' <summary>
    ''' Each &lt;TOTAL-TAX-PAID&gt; child becomes one T_GENERAL_DATA_THREE, kept in the order the
    ''' children appear.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("TOTAL-TAX-PAID")> _
    Public Property TOTALTAXPAID() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALTAXPAIDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.tOTALTAXPAIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Root &lt;SEC-EDU-CESS-RULE-SIX-ONE-AS&gt; with T_GENERAL_DATA_ONE items; the trailing S on the
''' root is what separates it from the item name SEC-EDU-CESS-RULE-SIX-ONE-A.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SEC-EDU-CESS-RULE-SIX-ONE-AS", [Namespace]:="", IsNullable:=False)> _
Public Class SECEDUCESSRULESIXONEAS

    Private sECEDUCESSRULESIXONEAField() As T_GENERAL_DATA_ONE

    <System.Xml.Serialization.XmlElementAttribute("SEC-EDU-CESS-RULE-SIX-ONE-A")> _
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
''' Wraps SOURCEDOCUMENTDETAIL items rather than one of the general data types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SOURCE-DOCUMENT-DETAILS", [Namespace]:="", IsNullable:=False)> _
Public Class SOURCEDOCUMENTDETAILS

    Private sOURCEDOCUMENTDETAILField() As SOURCEDOCUMENTDETAIL

    ''' <summary>
    ''' The property has the same name as its item type. Where the name appears in an expression
    ''' inside this class, it refers to the property, so new code here that needs the type in an
    ''' expression should qualify it, as ST3V3.SOURCEDOCUMENTDETAIL.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SOURCE-DOCUMENT-DETAIL")> _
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
''' Same shape as TOTALTAXPAIDS, with the root &lt;TOTAL-OTH-PAIDS&gt; and items
''' &lt;TOTAL-OTH-PAID&gt;.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("TOTAL-OTH-PAIDS", [Namespace]:="", IsNullable:=False)> _
Public Class TOTALOTHPAIDS

    Private tOTALOTHPAIDField() As T_GENERAL_DATA_THREE

    <System.Xml.Serialization.XmlElementAttribute("TOTAL-OTH-PAID")> _
    Public Property TOTALOTHPAID() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALOTHPAIDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.tOTALOTHPAIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Root &lt;SPECIFIED-AMOUNT-PAIDS&gt;; the word Specified in this name is part of the element name
''' and has nothing to do with XmlSerializer's XxxSpecified convention used in STRATEWISEBREAKUP.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SPECIFIED-AMOUNT-PAIDS", [Namespace]:="", IsNullable:=False)> _
Public Class SPECIFIEDAMOUNTPAIDS

    Private sPECIFIEDAMOUNTPAIDField() As T_GENERAL_DATA_ONE

    <System.Xml.Serialization.XmlElementAttribute("SPECIFIED-AMOUNT-PAID")> _
    Public Property SPECIFIEDAMOUNTPAID() As T_GENERAL_DATA_ONE()
        Get
            Return Me.sPECIFIEDAMOUNTPAIDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.sPECIFIEDAMOUNTPAIDField = value
        End Set
    End Property
End Class

''' <summary>
''' First of the five wrappers whose items are T_GENERAL_DATA_PAYABLE, along with SRVTOBEPROVIDEDS,
''' AMTTAXPROVISORULESIXONESERVICES, AMTTAXPROVIDEDSERVICES and AMTSTPAYBLPRCS.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SRV-PROVIDEDS", [Namespace]:="", IsNullable:=False)> _
Public Class SRVPROVIDEDS

    Private sRVPROVIDEDField() As T_GENERAL_DATA_PAYABLE

    ''' <summary>
    ''' Each &lt;SRV-PROVIDED&gt; child becomes one T_GENERAL_DATA_PAYABLE item.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SRV-PROVIDED")> _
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
''' Same as SRVPROVIDEDS except for its names, &lt;SRV-TOBE-PROVIDEDS&gt; and
''' &lt;SRV-TOBE-PROVIDED&gt;.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SRV-TOBE-PROVIDEDS", [Namespace]:="", IsNullable:=False)> _
Public Class SRVTOBEPROVIDEDS

    Private sRVTOBEPROVIDEDField() As T_GENERAL_DATA_PAYABLE

    <System.Xml.Serialization.XmlElementAttribute("SRV-TOBE-PROVIDED")> _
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
''' Root &lt;AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICES&gt;, with T_GENERAL_DATA_PAYABLE items.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICES", [Namespace]:="", IsNullable:=False)> _
Public Class AMTTAXPROVISORULESIXONESERVICES

    Private aMTTAXPROVISORULESIXONESERVICEField() As T_GENERAL_DATA_PAYABLE

    <System.Xml.Serialization.XmlElementAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICE")> _
    Public Property AMTTAXPROVISORULESIXONESERVICE() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTTAXPROVISORULESIXONESERVICEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aMTTAXPROVISORULESIXONESERVICEField = value
        End Set
    End Property
End Class

''' <summary>
''' Root &lt;AMT-TAX-PROVIDED-SERVICES&gt;, with items &lt;AMT-TAX-PROVIDED-SERVICE&gt;.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMT-TAX-PROVIDED-SERVICES", [Namespace]:="", IsNullable:=False)> _
Public Class AMTTAXPROVIDEDSERVICES

    Private aMTTAXPROVIDEDSERVICEField() As T_GENERAL_DATA_PAYABLE

    <System.Xml.Serialization.XmlElementAttribute("AMT-TAX-PROVIDED-SERVICE")> _
    Public Property AMTTAXPROVIDEDSERVICE() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTTAXPROVIDEDSERVICEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aMTTAXPROVIDEDSERVICEField = value
        End Set
    End Property
End Class

''' <summary>
''' Root &lt;AMT-ST-PAYBL-PRCS&gt;, with items &lt;AMT-ST-PAYBL-PRC&gt;, the last of the
''' T_GENERAL_DATA_PAYABLE wrappers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMT-ST-PAYBL-PRCS", [Namespace]:="", IsNullable:=False)> _
Public Class AMTSTPAYBLPRCS

    Private aMTSTPAYBLPRCField() As T_GENERAL_DATA_PAYABLE

    <System.Xml.Serialization.XmlElementAttribute("AMT-ST-PAYBL-PRC")> _
    Public Property AMTSTPAYBLPRC() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTSTPAYBLPRCField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aMTSTPAYBLPRCField = value
        End Set
    End Property
End Class

''' <summary>
''' GRTAXABLEVALUES and STPYMNTS below are single-array wrappers of T_GENERAL_DATA_TWO, like the
''' opening-balance and cess-payment classes above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("GR-TAXABLE-VALUES", [Namespace]:="", IsNullable:=False)> _
Public Class GRTAXABLEVALUES

    Private gRTAXABLEVALUEField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("GR-TAXABLE-VALUE")> _
    Public Property GRTAXABLEVALUE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.gRTAXABLEVALUEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.gRTAXABLEVALUEField = value
        End Set
    End Property
End Class

''' <summary>
''' Root &lt;ST-PYMNTS&gt;, with items &lt;ST-PYMNT&gt;.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ST-PYMNTS", [Namespace]:="", IsNullable:=False)> _
Public Class STPYMNTS

    Private sTPYMNTField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("ST-PYMNT")> _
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
''' The only class here that keeps XML attributes as well as child elements. It serves both as a
''' standalone root &lt;ST-RATEWISE-BREAKUP&gt; and as the item type of STRATEWISEBREAKUPS, whose
''' element name is the same string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("ST-RATEWISE-BREAKUP", [Namespace]:="", IsNullable:=False)> _
Public Class STRATEWISEBREAKUP

    ''' <summary>
    ''' Holds the repeated &lt;VALUE&gt; children of one breakup, each read as T_GENERAL_DATA_ONE.
    ''' </summary>
    Private vALUEField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' Rate, EduCess and SecEduCess are kept as raw attribute text, so the serializer does no
    ''' numeric parsing or checking of them; callers must convert them and handle malformed values
    ''' themselves.
    ''' </summary>
    Private rateField As String

    Private eduCessField As String

    Private secEduCessField As String

    ''' <summary>
    ''' Value of the XML attribute named "Specified"; only written when specified1FieldSpecified is
    ''' True.
    ''' </summary>
    Private specified1Field As STRATEWISEBREAKUPSpecified

    ''' <summary>
    ''' Boolean defaults to False, so a newly constructed breakup omits the "Specified" attribute
    ''' until this flag is set.
    ''' </summary>
    Private specified1FieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("VALUE")> _
    Public Property VALUE() As T_GENERAL_DATA_ONE()
        Get
            Return Me.vALUEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.vALUEField = value
        End Set
    End Property

    ''' <summary>
    ''' With no name given, the attribute is written as Rate, the property name; a Nothing value
    ''' omits the attribute on write, and an absent attribute leaves the property Nothing on read.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Rate() As String
        Get
            Return Me.rateField
        End Get
        Set(ByVal value As String)
            Me.rateField = value
        End Set
    End Property

    ''' <summary>
    ''' Written as the attribute EduCess; the rules for Nothing and absent values match Rate's.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property EduCess() As String
        Get
            Return Me.eduCessField
        End Get
        Set(ByVal value As String)
            Me.eduCessField = value
        End Set
    End Property

    ''' <summary>
    ''' Written as the attribute SecEduCess; the same rules for Nothing and absent values apply.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property SecEduCess() As String
        Get
            Return Me.secEduCessField
        End Get
        Set(ByVal value As String)
            Me.secEduCessField = value
        End Set
    End Property

    ''' <summary>
    ''' The attribute string maps this property to the XML name "Specified", so the property name
    ''' Specified1 does not appear in the document.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute("Specified")> _
    Public Property Specified1() As STRATEWISEBREAKUPSpecified
        Get
            Return Me.specified1Field
        End Get
        Set(ByVal value As STRATEWISEBREAKUPSpecified)
            Me.specified1Field = value
        End Set
    End Property

    ''' <summary>
    ''' Follows XmlSerializer's XxxSpecified convention for Specified1: on write, the attribute is
    ''' emitted only when this returns True, and on read the serializer sets it True when the
    ''' attribute is present. For example, setting Specified1 but leaving this False produces output
    ''' with no Specified attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Specified1Specified() As Boolean
        Get
            Return Me.specified1FieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.specified1FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Root &lt;ST-RATEWISE-BREAKUPS&gt; holding one STRATEWISEBREAKUP per &lt;ST-RATEWISE-BREAKUP&gt;
''' child, so a document nests three levels: this root, each breakup with its attributes, then its
''' VALUE items.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ST-RATEWISE-BREAKUPS", [Namespace]:="", IsNullable:=False)> _
Public Class STRATEWISEBREAKUPS

    Private sTRATEWISEBREAKUPField() As STRATEWISEBREAKUP

    ''' <summary>
    ''' As in SOURCEDOCUMENTDETAILS, the property shares its item type's name; in expressions inside
    ''' this class the bare name means the property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ST-RATEWISE-BREAKUP")> _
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
''' Root &lt;ST-ADVLRM-RATEWISE-BREAKUPS&gt;, collecting STADVLRMRATEWISEBREAKUP items, one per
''' &lt;ST-ADVLRM-RATEWISE-BREAKUP&gt; child.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ST-ADVLRM-RATEWISE-BREAKUPS", [Namespace]:="", IsNullable:=False)> _
Public Class STADVLRMRATEWISEBREAKUPS

    Private sTADVLRMRATEWISEBREAKUPField() As STADVLRMRATEWISEBREAKUP

    <System.Xml.Serialization.XmlElementAttribute("ST-ADVLRM-RATEWISE-BREAKUP")> _
    Public Property STADVLRMRATEWISEBREAKUP() As STADVLRMRATEWISEBREAKUP()
        Get
            Return Me.sTADVLRMRATEWISEBREAKUPField
        End Get
        Set(ByVal value As STADVLRMRATEWISEBREAKUP())
            Me.sTADVLRMRATEWISEBREAKUPField = value
        End Set
    End Property
End Class

''' <summary>
''' Root &lt;ST-SPEC-RATEWISE-BREAKUPS&gt;, collecting STSPECRATEWISEBREAKUP items in document
''' order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ST-SPEC-RATEWISE-BREAKUPS", [Namespace]:="", IsNullable:=False)> _
Public Class STSPECRATEWISEBREAKUPS

    Private sTSPECRATEWISEBREAKUPField() As STSPECRATEWISEBREAKUP

    <System.Xml.Serialization.XmlElementAttribute("ST-SPEC-RATEWISE-BREAKUP")> _
    Public Property STSPECRATEWISEBREAKUP() As STSPECRATEWISEBREAKUP()
        Get
            Return Me.sTSPECRATEWISEBREAKUPField
        End Get
        Set(ByVal value As STSPECRATEWISEBREAKUP())
            Me.sTSPECRATEWISEBREAKUPField = value
        End Set
    End Property
End Class

''' <summary>
''' The third T_GENERAL_DATA_THREE wrapper, with root &lt;TAX-PAYABLES&gt; and items
''' &lt;TAX-PAYABLE&gt;.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("TAX-PAYABLES", [Namespace]:="", IsNullable:=False)> _
Public Class TAXPAYABLES

    Private tAXPAYABLEField() As T_GENERAL_DATA_THREE

    <System.Xml.Serialization.XmlElementAttribute("TAX-PAYABLE")> _
    Public Property TAXPAYABLE() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tAXPAYABLEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.tAXPAYABLEField = value
        End Set
    End Property
End Class

''' <summary>
''' Root &lt;TAX-RULE-SIX-ONE-AS&gt;, with T_GENERAL_DATA_ONE items named TAX-RULE-SIX-ONE-A.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("TAX-RULE-SIX-ONE-AS", [Namespace]:="", IsNullable:=False)> _
Public Class TAXRULESIXONEAS

    Private tAXRULESIXONEAField() As T_GENERAL_DATA_ONE

    <System.Xml.Serialization.XmlElementAttribute("TAX-RULE-SIX-ONE-A")> _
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
''' Root &lt;TAXABLE-SERVICES&gt;, holding TAXABLESERVICE items.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("TAXABLE-SERVICES", [Namespace]:="", IsNullable:=False)> _
Public Class TAXABLESERVICES

    Private tAXABLESERVICEField() As TAXABLESERVICE

    ''' <summary>
    ''' The property again shares its item type's name, so new code in this class should qualify the
    ''' type when it is used in an expression.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("TAXABLE-SERVICE")> _
    Public Property TAXABLESERVICE() As TAXABLESERVICE()
        Get
            Return Me.tAXABLESERVICEField
        End Get
        Set(ByVal value As TAXABLESERVICE())
            Me.tAXABLESERVICEField = value
        End Set
    End Property
End Class

End Namespace

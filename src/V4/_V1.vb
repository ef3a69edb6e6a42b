' Defines XmlSerializer wrapper classes that each hold one array and map it to an XML element
' whose children are repeated items of a single type. Every class carries the same attribute set:
' an XmlRoot with an empty namespace, so it can be read or written as a document of its own, an
' anonymous XmlType, and one array property tagged with XmlElementAttribute. The classes share no
' state and call nothing. Each getter and setter passes the array reference straight through, so
' all ordering, counting and validation of items is left to the serializer and to the calling
' code.
Imports System.Xml.Serialization
Namespace V4

#Region "class of lists without common data"

''' <summary>
''' No element name is given in this XmlRoot, so the serializer uses the class name
''' BOOK_GOVT_DEPT_ADJS as the document element. Renaming this class therefore changes the XML it
''' reads and writes. The other classes here fix their root names as strings, so they do not have
''' this dependency. The empty Namespace keeps the element unqualified, and AnonymousType keeps the
''' type from appearing as a named type in a generated schema.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False)> _
Public Class BOOK_GOVT_DEPT_ADJS

    ''' <summary>
    ''' Backing array for the repeated items. It is Nothing until the setter or the serializer
    ''' assigns it, so callers must check for Nothing before reading Length or indexing.
    ''' </summary>
    Private BOOK_GOVT_DEPT_ADJField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' XmlElementAttribute on an array makes each item a direct child named BOOK_GOVT_DEPT_ADJ,
    ''' with no wrapper element in between. Three items serialize as three sibling children of the
    ''' root, written in array order, and on reading the children fill the array in document order.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute("BOOK_GOVT_DEPT_ADJ")> _
    Public Property BOOK_GOVT_DEPT_ADJ() As T_GENERAL_DATA_ONE()
        Get
            ' Returns the stored array itself, not a copy, so assigning to an element of the
            ' result changes this object's data.
            Return Me.BOOK_GOVT_DEPT_ADJField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            ' Keeps the caller's array reference as it is, so later changes the caller makes to
            ' that array show up here. Assigning Nothing means no item elements are written.
            Me.BOOK_GOVT_DEPT_ADJField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps TOTAL-TAX-PAID items of type T_GENERAL_DATA_THREE under a TOTAL-TAX-PAIDS root. The
''' hyphenated XML names come only from the attribute strings, because hyphens are not allowed in VB
''' identifiers. Class and property names can therefore change without touching the wire format, but
''' the strings cannot.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("TOTAL-TAX-PAIDS", Namespace:="", IsNullable:=False)> _
Public Class TOTALTAXPAIDS

    Private TOTALTAXPAIDField() As T_GENERAL_DATA_THREE

    ''' <summary>
    ''' Worked case: a TOTAL-TAX-PAIDS element holding two TOTAL-TAX-PAID children deserializes to
    ''' an array of length 2, with index 0 holding the first child in the document.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute("TOTAL-TAX-PAID")> _
    Public Property TOTALTAXPAID() As T_GENERAL_DATA_THREE()
        Get
            Return Me.TOTALTAXPAIDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.TOTALTAXPAIDField = value
        End Set
    End Property
End Class


''' <summary>
''' List of MNY-EQUIV-CONS-RECVD-OTH-THAN-MNY items typed as T_GENERAL_DATA_PAYABLE. The two
''' AMT-CHRD-RECVD lists below use the same item type, so a change to that type alters all three
''' documents at once.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNYS", Namespace:="", IsNullable:=False)> _
Public Class MNYEQUIVCONSRECVDOTHTHANMNYS

    Private MNYEQUIVCONSRECVDOTHTHANMNYField() As T_GENERAL_DATA_PAYABLE

    <Xml.Serialization.XmlElementAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNY")> _
    Public Property MNYEQUIVCONSRECVDOTHTHANMNY() As T_GENERAL_DATA_PAYABLE()
        Get
            ' Hands back the live array, so code that sorts or edits it in place changes what a
            ' later Serialize call writes.
            Return Me.MNYEQUIVCONSRECVDOTHTHANMNYField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.MNYEQUIVCONSRECVDOTHTHANMNYField = value
        End Set
    End Property
End Class
''' <summary>
''' Same shape as the class above: one T_GENERAL_DATA_PAYABLE array. The spelling in these attribute
''' strings must match the incoming XML exactly, because the serializer compares element names
''' character for character and case-sensitively.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("AMT-CHRD-RECVD-NON-TAX-TERITRYS", Namespace:="", IsNullable:=False)> _
Public Class AMTCHRDRECVDNONTAXTERITRYS

    Private AMTCHRDRECVDNONTAXTERITRYField() As T_GENERAL_DATA_PAYABLE

    <Xml.Serialization.XmlElementAttribute("AMT-CHRD-RECVD-NON-TAX-TERITRY")> _
    Public Property AMTCHRDRECVDNONTAXTERITRY() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.AMTCHRDRECVDNONTAXTERITRYField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.AMTCHRDRECVDNONTAXTERITRYField = value
        End Set
    End Property
End Class
''' <summary>
''' Differs from the preceding class only by the OTHR segment in both element names. A document
''' rooted at one of these names cannot be read with a serializer built for the other; Deserialize
''' raises an InvalidOperationException on the root mismatch.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("AMT-CHRD-RECVD-NON-TAX-OTHR-TERITRYS", Namespace:="", IsNullable:=False)> _
Public Class AMTCHRDRECVDNONTAXOTHRTERITRYS

    Private AMTCHRDRECVDNONTAXOTHRTERITRYField() As T_GENERAL_DATA_PAYABLE

    <Xml.Serialization.XmlElementAttribute("AMT-CHRD-RECVD-NON-TAX-OTHR-TERITRY")> _
    Public Property AMTCHRDRECVDNONTAXOTHRTERITRY() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.AMTCHRDRECVDNONTAXOTHRTERITRYField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.AMTCHRDRECVDNONTAXOTHRTERITRYField = value
        End Set
    End Property
End Class
''' <summary>
''' Holds SEC-EDU-CESS-RULE-SIX-ONE-A items of type T_GENERAL_DATA_ONE. That item type is shared
''' with the first class in this file and with the rule, arrear, late-fee and penalty lists further
''' down.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("SEC-EDU-CESS-RULE-SIX-ONE-AS", Namespace:="", IsNullable:=False)> _
Public Class SECEDUCESSRULESIXONEAS

    Private SECEDUCESSRULESIXONEAField() As T_GENERAL_DATA_ONE

    <Xml.Serialization.XmlElementAttribute("SEC-EDU-CESS-RULE-SIX-ONE-A")> _
    Public Property SECEDUCESSRULESIXONEA() As T_GENERAL_DATA_ONE()
        Get
            Return Me.SECEDUCESSRULESIXONEAField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.SECEDUCESSRULESIXONEAField = value
        End Set
    End Property
End Class
''' <summary>
''' Second list built on T_GENERAL_DATA_THREE and structurally identical to TOTALTAXPAIDS. Only the
''' root name TOTAL-OTH-PAIDS and the item name TOTAL-OTH-PAID differ.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("TOTAL-OTH-PAIDS", Namespace:="", IsNullable:=False)> _
Public Class TOTALOTHPAIDS

    Private TOTALOTHPAIDField() As T_GENERAL_DATA_THREE

    <Xml.Serialization.XmlElementAttribute("TOTAL-OTH-PAID")> _
    Public Property TOTALOTHPAID() As T_GENERAL_DATA_THREE()
        Get
            Return Me.TOTALOTHPAIDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.TOTALOTHPAIDField = value
        End Set
    End Property
End Class
''' <summary>
''' Its items use the dedicated type SOURCEDOCUMENTDETAIL rather than one of the shared
''' T_GENERAL_DATA types. Each SOURCE-DOCUMENT-DETAIL child is therefore read and written with
''' whatever members that type maps.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("SOURCE-DOCUMENT-DETAILS", Namespace:="", IsNullable:=False)> _
Public Class SOURCEDOCUMENTDETAILS

    Private SOURCEDOCUMENTDETAILField() As SOURCEDOCUMENTDETAIL

    ''' <summary>
    ''' The property shares its name with its item type. Renaming one of them must leave the As
    ''' clauses still naming the type.
    ''' </summary>
    <Xml.Serialization.XmlElementAttribute("SOURCE-DOCUMENT-DETAIL")> _
    Public Property SOURCEDOCUMENTDETAIL() As SOURCEDOCUMENTDETAIL()
        Get
            Return Me.SOURCEDOCUMENTDETAILField
        End Get
        Set(ByVal value As SOURCEDOCUMENTDETAIL())
            ' Stores the given array without checking its length or contents. An empty array and
            ' Nothing both result in a root element with no SOURCE-DOCUMENT-DETAIL children on
            ' output.
            Me.SOURCEDOCUMENTDETAILField = value
        End Set
    End Property
End Class
''' <summary>
''' The three RULE-6 EXCESS-PAID-EARLIER-ADJ lists that begin here have the same shape. Each holds
''' T_GENERAL_DATA_ONE items, and they differ only in the 4C, 4A or 3 segment of their element
''' names.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJS", Namespace:="", IsNullable:=False)> _
Public Class RULE64CEXCESSPAIDEARLIERADJS

    Private RULE64CEXCESSPAIDEARLIERADJField() As T_GENERAL_DATA_ONE

    <Xml.Serialization.XmlElementAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJ")> _
    Public Property RULE64CEXCESSPAIDEARLIERADJ() As T_GENERAL_DATA_ONE()
        Get
            Return Me.RULE64CEXCESSPAIDEARLIERADJField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.RULE64CEXCESSPAIDEARLIERADJField = value
        End Set
    End Property
End Class
''' <summary>
''' RULE-6-4A variant. Keep the root and item strings in step: renaming one without the other still
''' compiles, but the class no longer matches documents of the earlier form.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS", Namespace:="", IsNullable:=False)> _
Public Class RULE64AEXCESSPAIDEARLIERADJS

    Private RULE64AEXCESSPAIDEARLIERADJField() As T_GENERAL_DATA_ONE

    <Xml.Serialization.XmlElementAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ")> _
    Public Property RULE64AEXCESSPAIDEARLIERADJ() As T_GENERAL_DATA_ONE()
        Get
            Return Me.RULE64AEXCESSPAIDEARLIERADJField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.RULE64AEXCESSPAIDEARLIERADJField = value
        End Set
    End Property
End Class

''' <summary>
''' RULE-6-3 variant of the same list. Its root is RULE-6-3-EXCESS-PAID-EARLIER-ADJS and each child
''' is RULE-6-3-EXCESS-PAID-EARLIER-ADJ.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS", Namespace:="", IsNullable:=False)> _
Public Class RULE63EXCESSPAIDEARLIERADJS

    Private RULE63EXCESSPAIDEARLIERADJField() As T_GENERAL_DATA_ONE

    <Xml.Serialization.XmlElementAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ")> _
    Public Property RULE63EXCESSPAIDEARLIERADJ() As T_GENERAL_DATA_ONE()
        Get
            Return Me.RULE63EXCESSPAIDEARLIERADJField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.RULE63EXCESSPAIDEARLIERADJField = value
        End Set
    End Property
End Class
''' <summary>
''' REV-CR-ARREARS and the REV-CASH-ARREARS list below share one item type and one layout. Code that
''' fills both can build T_GENERAL_DATA_ONE arrays the same way and assign them through the setters.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("REV-CR-ARREARS", Namespace:="", IsNullable:=False)> _
Public Class REVCRARREARS

    Private REVCRARREARField() As T_GENERAL_DATA_ONE

    <Xml.Serialization.XmlElementAttribute("REV-CR-ARREAR")> _
    Public Property REVCRARREAR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.REVCRARREARField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.REVCRARREARField = value
        End Set
    End Property
End Class
''' <summary>
''' Cash counterpart of the class above. Only the CR or CASH segment in the element names tells the
''' two documents apart.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("REV-CASH-ARREARS", Namespace:="", IsNullable:=False)> _
Public Class REVCASHARREARS

    Private REVCASHARREARField() As T_GENERAL_DATA_ONE

    <Xml.Serialization.XmlElementAttribute("REV-CASH-ARREAR")> _
    Public Property REVCASHARREAR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.REVCASHARREARField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.REVCASHARREARField = value
        End Set
    End Property
End Class
''' <summary>
''' AMOUNT-LATE-FEE-PAIDS list over T_GENERAL_DATA_ONE items. As with every class here, the item
''' count is not bounded by this code, so zero, one or many children are all accepted.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("AMOUNT-LATE-FEE-PAIDS", Namespace:="", IsNullable:=False)> _
Public Class AMOUNTLATEFEEPAIDS

    Private AMOUNTLATEFEEPAIDField() As T_GENERAL_DATA_ONE

    <Xml.Serialization.XmlElementAttribute("AMOUNT-LATE-FEE-PAID")> _
    Public Property AMOUNTLATEFEEPAID() As T_GENERAL_DATA_ONE()
        Get
            Return Me.AMOUNTLATEFEEPAIDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.AMOUNTLATEFEEPAIDField = value
        End Set
    End Property
End Class
''' <summary>
''' PENALTY-PAIDS list, the last one in this file built on T_GENERAL_DATA_ONE.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("PENALTY-PAIDS", Namespace:="", IsNullable:=False)> _
Public Class PENALTYPAIDS

    Private PENALTYPAIDField() As T_GENERAL_DATA_ONE

    <Xml.Serialization.XmlElementAttribute("PENALTY-PAID")> _
    Public Property PENALTYPAID() As T_GENERAL_DATA_ONE()
        Get
            Return Me.PENALTYPAIDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.PENALTYPAIDField = value
        End Set
    End Property
End Class
''' <summary>
''' First of the lists built on T_GENERAL_DATA_TWO, the item type reused most often in this file. It
''' also backs the CENVAT, credit-taken, opening-balance and LTU transfer lists that follow.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("PYMNT-ED-CESS-SERVICES", Namespace:="", IsNullable:=False)> _
Public Class PYMNTEDCESSSERVICES

    Private PYMNTEDCESSSERVICEField() As T_GENERAL_DATA_TWO

    <Xml.Serialization.XmlElementAttribute("PYMNT-ED-CESS-SERVICE")> _
    Public Property PYMNTEDCESSSERVICE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.PYMNTEDCESSSERVICEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.PYMNTEDCESSSERVICEField = value
        End Set
    End Property
End Class
''' <summary>
''' The item name PYMNT-ED-CESS-GOOD is the root name without its final S. Every list in this file
''' follows that naming pattern except the two notification lists at the end.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("PYMNT-ED-CESS-GOODS", Namespace:="", IsNullable:=False)> _
Public Class PYMNTEDCESSGOODS

    Private PYMNTEDCESSGOODField() As T_GENERAL_DATA_TWO

    <Xml.Serialization.XmlElementAttribute("PYMNT-ED-CESS-GOOD")> _
    Public Property PYMNTEDCESSGOOD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.PYMNTEDCESSGOODField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.PYMNTEDCESSGOODField = value
        End Set
    End Property
End Class
''' <summary>
''' CENVAT-UTILISED-OTHERS list over T_GENERAL_DATA_TWO items. The EDU and SHEC lists after it
''' repeat this layout.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("CENVAT-UTILISED-OTHERS", Namespace:="", IsNullable:=False)> _
Public Class CENVATUTILISEDOTHERS

    Private CENVATUTILISEDOTHERField() As T_GENERAL_DATA_TWO

    <Xml.Serialization.XmlElementAttribute("CENVAT-UTILISED-OTHER")> _
    Public Property CENVATUTILISEDOTHER() As T_GENERAL_DATA_TWO()
        Get
            Return Me.CENVATUTILISEDOTHERField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.CENVATUTILISEDOTHERField = value
        End Set
    End Property
End Class
''' <summary>
''' EDU-prefixed copy of the CENVAT-UTILISED-OTHERS list. Only its element names differ.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("EDU-CENVAT-UTILISED-OTHERS", Namespace:="", IsNullable:=False)> _
Public Class EDUCENVATUTILISEDOTHERS

    Private EDUCENVATUTILISEDOTHERField() As T_GENERAL_DATA_TWO

    <Xml.Serialization.XmlElementAttribute("EDU-CENVAT-UTILISED-OTHER")> _
    Public Property EDUCENVATUTILISEDOTHER() As T_GENERAL_DATA_TWO()
        Get
            Return Me.EDUCENVATUTILISEDOTHERField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.EDUCENVATUTILISEDOTHERField = value
        End Set
    End Property
End Class
''' <summary>
''' SHEC-prefixed copy of the same list. Its root is SHEC-CENVAT-UTILISED-OTHERS and each child is
''' SHEC-CENVAT-UTILISED-OTHER.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("SHEC-CENVAT-UTILISED-OTHERS", Namespace:="", IsNullable:=False)> _
Public Class SHECCENVATUTILISEDOTHERS

    Private SHECCENVATUTILISEDOTHERField() As T_GENERAL_DATA_TWO

    <Xml.Serialization.XmlElementAttribute("SHEC-CENVAT-UTILISED-OTHER")> _
    Public Property SHECCENVATUTILISEDOTHER() As T_GENERAL_DATA_TWO()
        Get
            Return Me.SHECCENVATUTILISEDOTHERField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.SHECCENVATUTILISEDOTHERField = value
        End Set
    End Property
End Class
''' <summary>
''' CREDIT-TAKEN-OTHERS list. It uses the same item type as the CENVAT-utilised lists, so one
''' T_GENERAL_DATA_TWO array could be assigned to both, and the two objects would then share its
''' elements.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("CREDIT-TAKEN-OTHERS", Namespace:="", IsNullable:=False)> _
Public Class CREDITTAKENOTHERS

    Private CREDITTAKENOTHERField() As T_GENERAL_DATA_TWO

    <Xml.Serialization.XmlElementAttribute("CREDIT-TAKEN-OTHER")> _
    Public Property CREDITTAKENOTHER() As T_GENERAL_DATA_TWO()
        Get
            Return Me.CREDITTAKENOTHERField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.CREDITTAKENOTHERField = value
        End Set
    End Property
End Class
''' <summary>
''' OPENING-BALANCES list. The SHEC and EDU versions that follow hold the same item type under
''' prefixed names.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("OPENING-BALANCES", Namespace:="", IsNullable:=False)> _
Public Class OPENINGBALANCES

    Private OPENINGBALANCEField() As T_GENERAL_DATA_TWO

    <Xml.Serialization.XmlElementAttribute("OPENING-BALANCE")> _
    Public Property OPENINGBALANCE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.OPENINGBALANCEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.OPENINGBALANCEField = value
        End Set
    End Property
End Class
''' <summary>
''' SHEC-prefixed opening balances. Note that the prefix order in this file is SHEC before EDU here,
''' while the CENVAT-utilised group lists EDU first. The order of class declarations has no effect
''' on serialization.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("SHEC-OPENING-BALANCES", Namespace:="", IsNullable:=False)> _
Public Class SHECOPENINGBALANCES

    Private SHECOPENINGBALANCEField() As T_GENERAL_DATA_TWO

    <Xml.Serialization.XmlElementAttribute("SHEC-OPENING-BALANCE")> _
    Public Property SHECOPENINGBALANCE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.SHECOPENINGBALANCEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.SHECOPENINGBALANCEField = value
        End Set
    End Property
End Class
''' <summary>
''' EDU-prefixed opening balances, written as EDU-OPENING-BALANCES with EDU-OPENING-BALANCE
''' children.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("EDU-OPENING-BALANCES", Namespace:="", IsNullable:=False)> _
Public Class EDUOPENINGBALANCES

    Private EDUOPENINGBALANCEField() As T_GENERAL_DATA_TWO

    <Xml.Serialization.XmlElementAttribute("EDU-OPENING-BALANCE")> _
    Public Property EDUOPENINGBALANCE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.EDUOPENINGBALANCEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.EDUOPENINGBALANCEField = value
        End Set
    End Property
End Class
''' <summary>
''' OP-BAL-CENVAT-CRS list. The EDU-CESS and SHE-CESS versions that follow keep the CRS and CR
''' suffixes.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("OP-BAL-CENVAT-CRS", Namespace:="", IsNullable:=False)> _
Public Class OPBALCENVATCRS

    Private OPBALCENVATCRField() As T_GENERAL_DATA_TWO

    <Xml.Serialization.XmlElementAttribute("OP-BAL-CENVAT-CR")> _
    Public Property OPBALCENVATCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.OPBALCENVATCRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.OPBALCENVATCRField = value
        End Set
    End Property
End Class
''' <summary>
''' OP-BAL-EDU-CESS-CRS list over T_GENERAL_DATA_TWO items.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("OP-BAL-EDU-CESS-CRS", Namespace:="", IsNullable:=False)> _
Public Class OPBALEDUCESSCRS

    Private OPBALEDUCESSCRField() As T_GENERAL_DATA_TWO

    <Xml.Serialization.XmlElementAttribute("OP-BAL-EDU-CESS-CR")> _
    Public Property OPBALEDUCESSCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.OPBALEDUCESSCRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.OPBALEDUCESSCRField = value
        End Set
    End Property
End Class
''' <summary>
''' OP-BAL-SHE-CESS-CRS list. Here the segment is SHE-CESS, not SHEC as in the lists above, and the
''' exact string must be kept as it is.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("OP-BAL-SHE-CESS-CRS", Namespace:="", IsNullable:=False)> _
Public Class OPBALSHECESSCRS

    Private OPBALSHECESSCRField() As T_GENERAL_DATA_TWO

    <Xml.Serialization.XmlElementAttribute("OP-BAL-SHE-CESS-CR")> _
    Public Property OPBALSHECESSCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.OPBALSHECESSCRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.OPBALSHECESSCRField = value
        End Set
    End Property
End Class

''' <summary>
''' PLEASE-SPECIFYS is the only list in this file whose items are T_GENERAL_DATA_SPEC.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("PLEASE-SPECIFYS", Namespace:="", IsNullable:=False)> _
Public Class PLEASESPECIFYS

    Private PLEASESPECIFYField() As T_GENERAL_DATA_SPEC

    <Xml.Serialization.XmlElementAttribute("PLEASE-SPECIFY")> _
    Public Property PLEASESPECIFY() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.PLEASESPECIFYField
        End Get
        Set(ByVal value As T_GENERAL_DATA_SPEC())
            ' Replaces the whole list in one step. No items are merged with or appended to a
            ' previously stored array.
            Me.PLEASESPECIFYField = value
        End Set
    End Property
End Class

''' <summary>
''' LTU-INTER-UNIT-TRANSFERS list, the last class in this file built on T_GENERAL_DATA_TWO.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("LTU-INTER-UNIT-TRANSFERS", Namespace:="", IsNullable:=False)> _
Public Class LTUINTERUNITTRANSFERS
    Private LTUINTERUNITTRANSFERField() As T_GENERAL_DATA_TWO
    <Xml.Serialization.XmlElementAttribute("LTU-INTER-UNIT-TRANSFER")> _
    Public Property LTUINTERUNITTRANSFER() As T_GENERAL_DATA_TWO()
        Get
            ' Returns the same reference the setter or the serializer stored, so two reads give
            ' the same array object.
            Return Me.LTUINTERUNITTRANSFERField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.LTUINTERUNITTRANSFERField = value
        End Set
    End Property
End Class
''' <summary>
''' Breaks the naming pattern: the root is NOTIFICATION-ABT-NUMBERS but each child is
''' ABT-NOTIFICATION-NUMBER-DET. The child name cannot be derived from the root name, so both
''' strings must be taken from the XML as they stand.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("NOTIFICATION-ABT-NUMBERS", Namespace:="", IsNullable:=False)> _
Public Class NOTIFICATIONABTNUMBERS
    Private ABTNOTIFICATIONNUMBERDETField() As ABTNOTIFICATIONNUMBERDET

    <Xml.Serialization.XmlElementAttribute("ABT-NOTIFICATION-NUMBER-DET")> _
    Public Property ABTNOTIFICATIONNUMBERDET() As ABTNOTIFICATIONNUMBERDET()
        Get
            Return Me.ABTNOTIFICATIONNUMBERDETField
        End Get
        Set(ByVal value As ABTNOTIFICATIONNUMBERDET())
            ' Accepts any ABTNOTIFICATIONNUMBERDET array, including Nothing, without validation.
            Me.ABTNOTIFICATIONNUMBERDETField = value
        End Set
    End Property

End Class
''' <summary>
''' Like the class above, its root NOTIFICATION-NUMBERS and its child E-NOTIFICATION-NUMBER-DET do
''' not share the usual plural-and-singular form. Its items have their own ENOTIFICATIONNUMBERDET
''' type.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<Xml.Serialization.XmlRootAttribute("NOTIFICATION-NUMBERS", Namespace:="", IsNullable:=False)> _
Public Class NOTIFICATIONNUMBERS
    Private ENOTIFICATIONNUMBERDETField() As ENOTIFICATIONNUMBERDET

    <Xml.Serialization.XmlElementAttribute("E-NOTIFICATION-NUMBER-DET")> _
    Public Property ENOTIFICATIONNUMBERDET() As ENOTIFICATIONNUMBERDET()
        Get
            Return Me.ENOTIFICATIONNUMBERDETField
        End Get
        Set(ByVal value As ENOTIFICATIONNUMBERDET())
            ' Stores the reference directly. A caller that reuses one array for several
            ' NOTIFICATIONNUMBERS objects makes them all serialize the same items.
            Me.ENOTIFICATIONNUMBERDETField = value
        End Set
    End Property

End Class

#End Region

End Namespace

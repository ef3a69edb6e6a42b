' Maps part of a return's XML onto objects for XmlSerializer. Each class here is a plain holder
' whose private fields sit behind pass-through properties, and the attributes on those properties
' fix element names, nesting and order. Reading a document fills this graph from the top down:
' CENVAT holds AMOUNTPAYABLECENVATCREDIT63A and CENVATCRSTCE, CHALLANSERVICE holds arrays of
' CHALLANNUMBER and SOURCEDOCUMENTDETAIL, and the two paid-amount classes hold arrays of shared
' row types. No member computes, validates or converts anything, and amounts and dates stay
' strings, so any checking or totalling has to happen outside these classes. Properties can be set
' in any order; only the Order values decide the sequence in the XML.
Namespace V5


<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("HIGHER-ED-CESS-PAID", [Namespace]:="", IsNullable:=False)> _
Partial Public Class HIGHEREDCESSPAID

    ''' <summary>
    ''' Backing store for CASHS. It stays Nothing until it is set or until a CASHS wrapper is read,
    ''' and the property hands out this same array reference rather than a copy.
    ''' </summary>
    Private cASHSField() As T_GENERAL_DATA_ONE

    Private cENVATCRSField() As T_GENERAL_DATA_ONE

    Private tAXRULESIXONEASField() As T_GENERAL_DATA_ONE

    Private rULE63EXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private rULE64AEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private rULE64CEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private bOOK_GOVT_DEPT_ADJSField() As T_GENERAL_DATA_ONE

    Private tOTALTAXPAIDSField() As T_GENERAL_DATA_THREE

    ''' <summary>
    ''' Orders 0 to 7 fix the child sequence in this class. Because these members give an Order,
    ''' XmlSerializer requires every serialized member to give one, so a new property added without
    ''' it makes building the serializer fail. No name is given here, so the wrapper takes the
    ''' property name; two rows give
    ''' &lt;CASHS&gt;&lt;CASH&gt;…&lt;/CASH&gt;&lt;CASH&gt;…&lt;/CASH&gt;&lt;/CASHS&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0), _
     System.Xml.Serialization.XmlArrayItemAttribute("CASH", IsNullable:=False)> _
    Public Property CASHS() As T_GENERAL_DATA_ONE()
        Get
            ' Stepping in the debugger skips this getter and every other accessor in the file,
            ' because each class carries DebuggerStepThrough.
            Return Me.cASHSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            ' The setter keeps the caller's array as it is, so later changes to that array show up
            ' in this object and in the next serialization.
            Me.cASHSField = value
        End Set
    End Property

    ''' <summary>
    ''' IsNullable:=False on the item means a Nothing slot inside the array is skipped on write
    ''' rather than emitted as an xsi:nil element. The written count can therefore be smaller than
    ''' the array's length.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("CENVAT-CRS", Order:=1), _
     System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CR", IsNullable:=False)> _
    Public Property CENVATCRS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cENVATCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.cENVATCRSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("TAX-RULE-SIX-ONE-AS", Order:=2), _
     System.Xml.Serialization.XmlArrayItemAttribute("TAX-RULE-SIX-ONE-A", IsNullable:=False)> _
    Public Property TAXRULESIXONEAS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.tAXRULESIXONEASField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.tAXRULESIXONEASField = value
        End Set
    End Property

    ''' <summary>
    ''' Names with digits and hyphens, such as RULE-6-3-EXCESS-PAID-EARLIER-ADJS, come only from
    ''' this attribute text. Renaming the property leaves the XML unchanged, but editing the string
    ''' changes what is written and what is matched on read.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS", Order:=3), _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)> _
    Public Property RULE63EXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE63EXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE63EXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS", Order:=4), _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)> _
    Public Property RULE64AEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64AEXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE64AEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJS", Order:=5), _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)> _
    Public Property RULE64CEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64CEXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE64CEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    ''' <summary>
    ''' As with CASHS, the wrapper name comes from the property, so the underscore spelling
    ''' BOOK_GOVT_DEPT_ADJS appears literally in the XML. Renaming this property would make existing
    ''' documents' element go unmatched and leave the property Nothing after reading.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=6), _
     System.Xml.Serialization.XmlArrayItemAttribute("BOOK_GOVT_DEPT_ADJ", IsNullable:=False)> _
    Public Property BOOK_GOVT_DEPT_ADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.bOOK_GOVT_DEPT_ADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.bOOK_GOVT_DEPT_ADJSField = value
        End Set
    End Property

    ''' <summary>
    ''' This is the only array in the class typed T_GENERAL_DATA_THREE, so its items follow that
    ''' type's shape rather than T_GENERAL_DATA_ONE's. It is stored as read and is not computed from
    ''' the arrays above it.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-TAX-PAIDS", Order:=7), _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-TAX-PAID", IsNullable:=False)> _
    Public Property TOTALTAXPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALTAXPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.tOTALTAXPAIDSField = value
        End Set
    End Property
End Class

<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("OTHER-AMTS-PAID", [Namespace]:="", IsNullable:=False)> _
Partial Public Class OTHERAMTSPAID

    ''' <summary>
    ''' First of seventeen array fields. Each stays Nothing until it is assigned or until its
    ''' wrapper element is read.
    ''' </summary>
    Private rEVCASHARREARSField() As T_GENERAL_DATA_ONE

    Private rEVCRARREARSField() As T_GENERAL_DATA_ONE

    Private eDCESSCASHARREARSField() As T_GENERAL_DATA_ONE

    Private eDCESSCRARREARSField() As T_GENERAL_DATA_ONE

    Private hIGHEREDCESSCASHARREARSField() As T_GENERAL_DATA_ONE

    Private hIGHEREDCESSCRARREARSField() As T_GENERAL_DATA_ONE

    Private aMOUNT73APAIDSField() As T_GENERAL_DATA_ONE

    Private iNTERESTPAIDSField() As T_GENERAL_DATA_ONE

    Private pENALTYPAIDSField() As T_GENERAL_DATA_ONE

    Private aMOUNTLATEFEEPAIDSField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' This is the only field here typed T_GENERAL_DATA_SPEC; every other field uses one of the
    ''' shared row types.
    ''' </summary>
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC

    Private sPECIFIEDAMOUNTPAIDSField() As T_GENERAL_DATA_ONE

    Private tOTALOTHPAIDSField() As T_GENERAL_DATA_THREE

    ''' <summary>
    ''' From TOTAL-OTH-PAIDS onward, every array in this class uses T_GENERAL_DATA_THREE instead of
    ''' T_GENERAL_DATA_ONE.
    ''' </summary>
    Private sBCCASHARREARSField() As T_GENERAL_DATA_THREE

    Private iNTERESTSBCPAIDSField() As T_GENERAL_DATA_THREE

    Private pENALTYSBCPAIDSField() As T_GENERAL_DATA_THREE

    Private tOTALSBCOTHPAIDSField() As T_GENERAL_DATA_THREE

    ''' <summary>
    ''' The seventeen arrays, Orders 0 to 16, are written in that sequence. A Nothing array is left
    ''' out entirely, while an empty array writes a bare REV-CASH-ARREARS wrapper. On read, an
    ''' absent wrapper leaves the property Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("REV-CASH-ARREARS", Order:=0), _
     System.Xml.Serialization.XmlArrayItemAttribute("REV-CASH-ARREAR", IsNullable:=False)> _
    Public Property REVCASHARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rEVCASHARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            ' Assigning Nothing here removes the whole REV-CASH-ARREARS wrapper from the next
            ' serialization, not just its items.
            Me.rEVCASHARREARSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("REV-CR-ARREARS", Order:=1), _
     System.Xml.Serialization.XmlArrayItemAttribute("REV-CR-ARREAR", IsNullable:=False)> _
    Public Property REVCRARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rEVCRARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rEVCRARREARSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("ED-CESS-CASH-ARREARS", Order:=2), _
     System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-CASH-ARREAR", IsNullable:=False)> _
    Public Property EDCESSCASHARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.eDCESSCASHARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.eDCESSCASHARREARSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("ED-CESS-CR-ARREARS", Order:=3), _
     System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-CR-ARREAR", IsNullable:=False)> _
    Public Property EDCESSCRARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.eDCESSCRARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.eDCESSCRARREARSField = value
        End Set
    End Property

    ''' <summary>
    ''' The higher-cess pair at Orders 4 and 5 follows the same cash-then-credit pattern as the two
    ''' pairs before it, each as its own wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("HIGHER-ED-CESS-CASH-ARREARS", Order:=4), _
     System.Xml.Serialization.XmlArrayItemAttribute("HIGHER-ED-CESS-CASH-ARREAR", IsNullable:=False)> _
    Public Property HIGHEREDCESSCASHARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.hIGHEREDCESSCASHARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.hIGHEREDCESSCASHARREARSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("HIGHER-ED-CESS-CR-ARREARS", Order:=5), _
     System.Xml.Serialization.XmlArrayItemAttribute("HIGHER-ED-CESS-CR-ARREAR", IsNullable:=False)> _
    Public Property HIGHEREDCESSCRARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.hIGHEREDCESSCRARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.hIGHEREDCESSCRARREARSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("AMOUNT-73A-PAIDS", Order:=6), _
     System.Xml.Serialization.XmlArrayItemAttribute("AMOUNT-73A-PAID", IsNullable:=False)> _
    Public Property AMOUNT73APAIDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aMOUNT73APAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.aMOUNT73APAIDSField = value
        End Set
    End Property

    ''' <summary>
    ''' INTEREST-PAIDS and PENALTY-PAIDS hold T_GENERAL_DATA_ONE items. INTEREST-SBC-PAIDS and
    ''' PENALTY-SBC-PAIDS further down hold a different item type, so code filling them cannot share
    ''' row objects between the two sets.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("INTEREST-PAIDS", Order:=7), _
     System.Xml.Serialization.XmlArrayItemAttribute("INTEREST-PAID", IsNullable:=False)> _
    Public Property INTERESTPAIDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.iNTERESTPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.iNTERESTPAIDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("PENALTY-PAIDS", Order:=8), _
     System.Xml.Serialization.XmlArrayItemAttribute("PENALTY-PAID", IsNullable:=False)> _
    Public Property PENALTYPAIDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.pENALTYPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.pENALTYPAIDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("AMOUNT-LATE-FEE-PAIDS", Order:=9), _
     System.Xml.Serialization.XmlArrayItemAttribute("AMOUNT-LATE-FEE-PAID", IsNullable:=False)> _
    Public Property AMOUNTLATEFEEPAIDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aMOUNTLATEFEEPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.aMOUNTLATEFEEPAIDSField = value
        End Set
    End Property

    ''' <summary>
    ''' The item type differs from the neighbouring arrays, so code filling this list must build
    ''' T_GENERAL_DATA_SPEC objects. The amounts sit in the separate SPECIFIED-AMOUNT-PAIDS array at
    ''' Order 11, and nothing here ties an entry in one array to an entry in the other.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS", Order:=10), _
     System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=False)> _
    Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.pLEASESPECIFYSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_SPEC())
            Me.pLEASESPECIFYSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("SPECIFIED-AMOUNT-PAIDS", Order:=11), _
     System.Xml.Serialization.XmlArrayItemAttribute("SPECIFIED-AMOUNT-PAID", IsNullable:=False)> _
    Public Property SPECIFIEDAMOUNTPAIDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.sPECIFIEDAMOUNTPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.sPECIFIEDAMOUNTPAIDSField = value
        End Set
    End Property

    ''' <summary>
    ''' The totals row is carried as given; no member of this class derives it from the arrays at
    ''' Orders 0 to 11.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-OTH-PAIDS", Order:=12), _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-OTH-PAID", IsNullable:=False)> _
    Public Property TOTALOTHPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALOTHPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.tOTALOTHPAIDSField = value
        End Set
    End Property

    ''' <summary>
    ''' The last four arrays switch to T_GENERAL_DATA_THREE, the same type as TOTAL-OTH-PAIDS, so
    ''' per-item and total rows here share one shape.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("SBC-CASH-ARREARS", Order:=13), _
     System.Xml.Serialization.XmlArrayItemAttribute("SBC-CASH-ARREAR", IsNullable:=False)> _
    Public Property SBCCASHARREARS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.sBCCASHARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.sBCCASHARREARSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("INTEREST-SBC-PAIDS", Order:=14), _
     System.Xml.Serialization.XmlArrayItemAttribute("INTEREST-SBC-PAID", IsNullable:=False)> _
    Public Property INTERESTSBCPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.iNTERESTSBCPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.iNTERESTSBCPAIDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("PENALTY-SBC-PAIDS", Order:=15), _
     System.Xml.Serialization.XmlArrayItemAttribute("PENALTY-SBC-PAID", IsNullable:=False)> _
    Public Property PENALTYSBCPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.pENALTYSBCPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.pENALTYSBCPAIDSField = value
        End Set
    End Property

    ''' <summary>
    ''' This is the final child of OTHER-AMTS-PAID. A property added to this class needs an Order
    ''' above 16 to be written after it.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-SBC-OTH-PAIDS", Order:=16), _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-SBC-OTH-PAID", IsNullable:=False)> _
    Public Property TOTALSBCOTHPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALSBCOTHPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.tOTALSBCOTHPAIDSField = value
        End Set
    End Property
End Class

<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("CHALLAN-SERVICE", [Namespace]:="", IsNullable:=False)> _
Partial Public Class CHALLANSERVICE

    ''' <summary>
    ''' The two arrays are independent; nothing links a CHALLANNUMBER entry to a
    ''' SOURCEDOCUMENTDETAIL entry by position or key.
    ''' </summary>
    Private cHALLANNUMBERSField() As CHALLANNUMBER

    Private sOURCEDOCUMENTDETAILSField() As SOURCEDOCUMENTDETAIL

    ''' <summary>
    ''' Each CHALLAN-NUMBER item is read into a CHALLANNUMBER object. That class's own XmlRoot name
    ''' does not apply here, because an array item takes its element name from this XmlArrayItem.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("CHALLAN-NUMBERS", Order:=0), _
     System.Xml.Serialization.XmlArrayItemAttribute("CHALLAN-NUMBER", IsNullable:=False)> _
    Public Property CHALLANNUMBERS() As CHALLANNUMBER()
        Get
            Return Me.cHALLANNUMBERSField
        End Get
        Set(ByVal value As CHALLANNUMBER())
            Me.cHALLANNUMBERSField = value
        End Set
    End Property

    ''' <summary>
    ''' Order 1 places SOURCE-DOCUMENT-DETAILS after the challan list. If neither array is set,
    ''' CHALLAN-SERVICE is written with no children.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("SOURCE-DOCUMENT-DETAILS", Order:=1), _
     System.Xml.Serialization.XmlArrayItemAttribute("SOURCE-DOCUMENT-DETAIL", IsNullable:=False)> _
    Public Property SOURCEDOCUMENTDETAILS() As SOURCEDOCUMENTDETAIL()
        Get
            Return Me.sOURCEDOCUMENTDETAILSField
        End Get
        Set(ByVal value As SOURCEDOCUMENTDETAIL())
            Me.sOURCEDOCUMENTDETAILSField = value
        End Set
    End Property
End Class

<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("CHALLAN-NUMBER", [Namespace]:="", IsNullable:=False)> _
Partial Public Class CHALLANNUMBER

    ''' <summary>
    ''' The property below shares the name FORMONTH with this field's type. VB accepts this, and the
    ''' serializer sees only the element name FOR-MONTH.
    ''' </summary>
    Private fORMONTHField As FORMONTH

    Private cHALNNUMBERField As String

    Private aMOUNTField As String

    <System.Xml.Serialization.XmlElementAttribute("FOR-MONTH", Order:=0)> _
    Public Property FORMONTH() As FORMONTH
        Get
            Return Me.fORMONTHField
        End Get
        Set(ByVal value As FORMONTH)
            Me.fORMONTHField = value
        End Set
    End Property

    ''' <summary>
    ''' CHALN-NUMBER and AMOUNT are plain strings. A Nothing value omits the element on write, and
    ''' no number format is checked, so any text passes through unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CHALN-NUMBER", Order:=1)> _
    Public Property CHALNNUMBER() As String
        Get
            Return Me.cHALNNUMBERField
        End Get
        Set(ByVal value As String)
            Me.cHALNNUMBERField = value
        End Set
    End Property

    ''' <summary>
    ''' With no name argument, the element is written as AMOUNT, and Order 2 places it after
    ''' CHALN-NUMBER.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property AMOUNT() As String
        Get
            Return Me.aMOUNTField
        End Get
        Set(ByVal value As String)
            Me.aMOUNTField = value
        End Set
    End Property
End Class

<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("SOURCE-DOCUMENT-DETAIL", [Namespace]:="", IsNullable:=False)> _
Partial Public Class SOURCEDOCUMENTDETAIL

    Private dESCPAYMENTTYPEField As T_PAYMENT_TYPE

    Private mONTH_QUARTERField As MONTH_QUARTER

    Private cHALLANNO_PERIODField As String

    Private dATEField As String

    Private aMOUNTField As String

    ''' <summary>
    ''' The payment type is the first child. Its type T_PAYMENT_TYPE decides how the value appears
    ''' in the DESC-PAYMENT-TYPE element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DESC-PAYMENT-TYPE", Order:=0)> _
    Public Property DESCPAYMENTTYPE() As T_PAYMENT_TYPE
        Get
            Return Me.dESCPAYMENTTYPEField
        End Get
        Set(ByVal value As T_PAYMENT_TYPE)
            Me.dESCPAYMENTTYPEField = value
        End Set
    End Property

    ''' <summary>
    ''' No name argument is given, so the element keeps the underscore spelling MONTH_QUARTER,
    ''' unlike the hyphenated names beside it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property MONTH_QUARTER() As MONTH_QUARTER
        Get
            Return Me.mONTH_QUARTERField
        End Get
        Set(ByVal value As MONTH_QUARTER)
            Me.mONTH_QUARTERField = value
        End Set
    End Property

    ''' <summary>
    ''' The element name mixes a hyphen and an underscore, CHALLAN-NO_PERIOD. Reading must match it
    ''' exactly, because XmlSerializer compares element names case-sensitively.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CHALLAN-NO_PERIOD", Order:=2)> _
    Public Property CHALLANNO_PERIOD() As String
        Get
            Return Me.cHALLANNO_PERIODField
        End Get
        Set(ByVal value As String)
            Me.cHALLANNO_PERIODField = value
        End Set
    End Property

    ''' <summary>
    ''' DATE is a VB keyword, hence the brackets; the element is still written as DATE. The value
    ''' stays an unparsed string, so any date layout is accepted as it is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property [DATE]() As String
        Get
            Return Me.dATEField
        End Get
        Set(ByVal value As String)
            Me.dATEField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
    Public Property AMOUNT() As String
        Get
            Return Me.aMOUNTField
        End Get
        Set(ByVal value As String)
            Me.aMOUNTField = value
        End Set
    End Property
End Class

<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Partial Public Class CENVAT

    ''' <summary>
    ''' The XmlRoot on this class gives no element name, so as a root it is written as CENVAT. Its
    ''' ten children follow Orders 0 to 9.
    ''' </summary>
    Private pROVIDINGEXEMPTEDNONTAXABLESERVICEField As AT_BOOLEAN

    Private mANUFACTURINGEXEMPTEDGOODSField As AT_BOOLEAN

    ''' <summary>
    ''' The first two flags are AT_BOOLEAN and these four are AT_BOOLEAN_V5. Code setting them must
    ''' use the type each property declares.
    ''' </summary>
    Private mNTNGSEPRECPTCNSMPTNACCTField As AT_BOOLEAN_V5

    Private rULESIXTHREEONEField As AT_BOOLEAN_V5

    Private rULESIXTHREETWOField As AT_BOOLEAN_V5

    Private rULESIXTHREETHREEField As AT_BOOLEAN_V5

    Private aMOUNTPAYABLECENVATCREDIT63AField As AMOUNTPAYABLECENVATCREDIT63A

    Private cENVATCRSTCEField As CENVATCRSTCE

    Private cENVATCREDUCESSField As CENVATCREDUCESS

    Private cENVATCRSHEEDUCESSField As CENVATCRSHEEDUCESS

    <System.Xml.Serialization.XmlElementAttribute("PROVIDING-EXEMPTED-NON-TAXABLE-SERVICE", Order:=0)> _
    Public Property PROVIDINGEXEMPTEDNONTAXABLESERVICE() As AT_BOOLEAN
        Get
            Return Me.pROVIDINGEXEMPTEDNONTAXABLESERVICEField
        End Get
        Set(ByVal value As AT_BOOLEAN)
            Me.pROVIDINGEXEMPTEDNONTAXABLESERVICEField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("MANUFACTURING-EXEMPTED-GOODS", Order:=1)> _
    Public Property MANUFACTURINGEXEMPTEDGOODS() As AT_BOOLEAN
        Get
            Return Me.mANUFACTURINGEXEMPTEDGOODSField
        End Get
        Set(ByVal value As AT_BOOLEAN)
            Me.mANUFACTURINGEXEMPTEDGOODSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("MNTNG-SEP-RECPT-CNSMPTN-ACCT", Order:=2)> _
    Public Property MNTNGSEPRECPTCNSMPTNACCT() As AT_BOOLEAN_V5
        Get
            Return Me.mNTNGSEPRECPTCNSMPTNACCTField
        End Get
        Set(ByVal value As AT_BOOLEAN_V5)
            Me.mNTNGSEPRECPTCNSMPTNACCTField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("RULE-SIX-THREE-ONE", Order:=3)> _
    Public Property RULESIXTHREEONE() As AT_BOOLEAN_V5
        Get
            Return Me.rULESIXTHREEONEField
        End Get
        Set(ByVal value As AT_BOOLEAN_V5)
            Me.rULESIXTHREEONEField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("RULE-SIX-THREE-TWO", Order:=4)> _
    Public Property RULESIXTHREETWO() As AT_BOOLEAN_V5
        Get
            Return Me.rULESIXTHREETWOField
        End Get
        Set(ByVal value As AT_BOOLEAN_V5)
            Me.rULESIXTHREETWOField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("RULE-SIX-THREE-THREE", Order:=5)> _
    Public Property RULESIXTHREETHREE() As AT_BOOLEAN_V5
        Get
            Return Me.rULESIXTHREETHREEField
        End Get
        Set(ByVal value As AT_BOOLEAN_V5)
            Me.rULESIXTHREETHREEField = value
        End Set
    End Property

    ''' <summary>
    ''' The nested objects below are single elements, not arrays, so each appears at most once. For
    ''' the classes declared in this file, a Nothing reference leaves the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AMOUNT-PAYABLE-CENVAT-CREDIT-63A", Order:=6)> _
    Public Property AMOUNTPAYABLECENVATCREDIT63A() As AMOUNTPAYABLECENVATCREDIT63A
        Get
            Return Me.aMOUNTPAYABLECENVATCREDIT63AField
        End Get
        Set(ByVal value As AMOUNTPAYABLECENVATCREDIT63A)
            Me.aMOUNTPAYABLECENVATCREDIT63AField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("CENVAT-CR-ST-CE", Order:=7)> _
    Public Property CENVATCRSTCE() As CENVATCRSTCE
        Get
            Return Me.cENVATCRSTCEField
        End Get
        Set(ByVal value As CENVATCRSTCE)
            Me.cENVATCRSTCEField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("CENVAT-CR-EDU-CESS", Order:=8)> _
    Public Property CENVATCREDUCESS() As CENVATCREDUCESS
        Get
            Return Me.cENVATCREDUCESSField
        End Get
        Set(ByVal value As CENVATCREDUCESS)
            Me.cENVATCREDUCESSField = value
        End Set
    End Property

    ''' <summary>
    ''' Order 9 makes this the last child of CENVAT, after CENVAT-CR-EDU-CESS.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CENVAT-CR-SHE-EDU-CESS", Order:=9)> _
    Public Property CENVATCRSHEEDUCESS() As CENVATCRSHEEDUCESS
        Get
            Return Me.cENVATCRSHEEDUCESSField
        End Get
        Set(ByVal value As CENVATCRSHEEDUCESS)
            Me.cENVATCRSHEEDUCESSField = value
        End Set
    End Property
End Class


<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("AMOUNT-PAYABLE-CENVAT-CREDIT-63A", [Namespace]:="", IsNullable:=False)> _
Partial Public Class AMOUNTPAYABLECENVATCREDIT63A

    ''' <summary>
    ''' There are four input arrays of T_GENERAL_DATA_TWO, followed by a T_GENERAL_DATA_FOUR totals
    ''' array at Order 4. The totals are carried as given and never derived from the other four
    ''' here.
    ''' </summary>
    Private vALUEEXEMPTEDGOODSCLEAREDSField() As T_GENERAL_DATA_TWO

    Private vALUEEXEMPTEDSERVICESPROVIDEDSField() As T_GENERAL_DATA_TWO

    Private aMOUNTPAIDRULESIXCENVATCREDITSField() As T_GENERAL_DATA_TWO

    Private aMOUNTPAIDRULESIXCASHSField() As T_GENERAL_DATA_TWO

    Private tOTALAMOUNTRULECENVATSField() As T_GENERAL_DATA_FOUR

    <System.Xml.Serialization.XmlArrayAttribute("VALUE-EXEMPTED-GOODS-CLEAREDS", Order:=0), _
     System.Xml.Serialization.XmlArrayItemAttribute("VALUE-EXEMPTED-GOODS-CLEARED", IsNullable:=False)> _
    Public Property VALUEEXEMPTEDGOODSCLEAREDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.vALUEEXEMPTEDGOODSCLEAREDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.vALUEEXEMPTEDGOODSCLEAREDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("VALUE-EXEMPTED-SERVICES-PROVIDEDS", Order:=1), _
     System.Xml.Serialization.XmlArrayItemAttribute("VALUE-EXEMPTED-SERVICES-PROVIDED", IsNullable:=False)> _
    Public Property VALUEEXEMPTEDSERVICESPROVIDEDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.vALUEEXEMPTEDSERVICESPROVIDEDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.vALUEEXEMPTEDSERVICESPROVIDEDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("AMOUNT-PAID-RULE-SIX-CENVAT-CREDITS", Order:=2), _
     System.Xml.Serialization.XmlArrayItemAttribute("AMOUNT-PAID-RULE-SIX-CENVAT-CREDIT", IsNullable:=False)> _
    Public Property AMOUNTPAIDRULESIXCENVATCREDITS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.aMOUNTPAIDRULESIXCENVATCREDITSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.aMOUNTPAIDRULESIXCENVATCREDITSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("AMOUNT-PAID-RULE-SIX-CASHS", Order:=3), _
     System.Xml.Serialization.XmlArrayItemAttribute("AMOUNT-PAID-RULE-SIX-CASH", IsNullable:=False)> _
    Public Property AMOUNTPAIDRULESIXCASHS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.aMOUNTPAIDRULESIXCASHSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.aMOUNTPAIDRULESIXCASHSField = value
        End Set
    End Property

    ''' <summary>
    ''' Items are T_GENERAL_DATA_FOUR, so each TOTAL-AMOUNT-RULE-CENVAT can carry an optional
    ''' Duration attribute next to its text, for example a Duration attribute with text 500 inside
    ''' when DurationSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-AMOUNT-RULE-CENVATS", Order:=4), _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-AMOUNT-RULE-CENVAT", IsNullable:=False)> _
    Public Property TOTALAMOUNTRULECENVATS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.tOTALAMOUNTRULECENVATSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.tOTALAMOUNTRULECENVATSField = value
        End Set
    End Property
End Class

<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlRootAttribute("SHEC-CENVAT-CLO-BAL", [Namespace]:="", IsNullable:=False)> _
Partial Public Class T_GENERAL_DATA_FOUR

    ''' <summary>
    ''' The SHEC-CENVAT-CLO-BAL root name applies only when this type is serialized on its own.
    ''' Inside CENVAT-CLO-BALS or TOTAL-AMOUNT-RULE-CENVATS, the XmlArrayItem names are used
    ''' instead.
    ''' </summary>
    Private durationField As T_GENERAL_DATA_FOURDuration

    ''' <summary>
    ''' This flag defaults to False, so setting Duration alone writes no attribute; the flag must be
    ''' set to True as well. On read, the serializer sets it True only when the attribute is
    ''' present, which tells an absent attribute apart from Duration's default value.
    ''' </summary>
    Private durationFieldSpecified As Boolean

    Private valueField As String

    ''' <summary>
    ''' Written as an attribute named Duration on whatever item element the containing array
    ''' assigns. XmlSerializer pairs it with DurationSpecified through the Specified naming pattern.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Duration() As T_GENERAL_DATA_FOURDuration
        Get
            Return Me.durationField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOURDuration)
            Me.durationField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML; it only decides whether Duration is emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property DurationSpecified() As Boolean
        Get
            Return Me.durationFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.durationFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlText makes this string the element's inner text. With only these members, each element
    ''' carries text plus at most one attribute and no child elements.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()> _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set(ByVal value As String)
            Me.valueField = value
        End Set
    End Property
End Class

<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("CENVAT-CR-ST-CE", [Namespace]:="", IsNullable:=False)> _
Partial Public Class CENVATCRSTCE

    ''' <summary>
    ''' The class mixes arrays and single objects: the opening and closing rows are lists, while
    ''' CREDIT-TAKEN-ON and CREDIT-UTILIZED are single nested elements.
    ''' </summary>
    Private oPENINGBALANCESField() As T_GENERAL_DATA_TWO

    Private cREDITTAKENONField As CREDITTAKENON

    Private cREDITUTILIZEDField As CREDITUTILIZED

    Private cENVATCLOBALSField() As T_GENERAL_DATA_FOUR

    ''' <summary>
    ''' Opening rows are T_GENERAL_DATA_TWO and closing rows at Order 3 are T_GENERAL_DATA_FOUR. No
    ''' member relates the closing values to the opening ones.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("OPENING-BALANCES", Order:=0), _
     System.Xml.Serialization.XmlArrayItemAttribute("OPENING-BALANCE", IsNullable:=False)> _
    Public Property OPENINGBALANCES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPENINGBALANCESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.oPENINGBALANCESField = value
        End Set
    End Property

    ''' <summary>
    ''' A single element rather than an array, so a document holds at most one CREDIT-TAKEN-ON here,
    ''' placed at Order 1 between the opening and closing lists.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CREDIT-TAKEN-ON", Order:=1)> _
    Public Property CREDITTAKENON() As CREDITTAKENON
        Get
            Return Me.cREDITTAKENONField
        End Get
        Set(ByVal value As CREDITTAKENON)
            Me.cREDITTAKENONField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("CREDIT-UTILIZED", Order:=2)> _
    Public Property CREDITUTILIZED() As CREDITUTILIZED
        Get
            Return Me.cREDITUTILIZEDField
        End Get
        Set(ByVal value As CREDITUTILIZED)
            Me.cREDITUTILIZEDField = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last child of CENVAT-CR-ST-CE. Each CENVAT-CLO-BAL item gets its text and
    ''' optional Duration attribute from T_GENERAL_DATA_FOUR above.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("CENVAT-CLO-BALS", Order:=3), _
     System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CLO-BAL", IsNullable:=False)> _
    Public Property CENVATCLOBALS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.cENVATCLOBALSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.cENVATCLOBALSField = value
        End Set
    End Property
End Class

End Namespace

' Maps nested XML sections onto plain classes so that XmlSerializer can read and write them with
' no XML namespace. Each class is a set of private fields behind pass-through properties, and the
' serialization attributes, not any logic, decide element names, wrapper elements and whether a
' value is written as an attribute or as text. Repeated entries are arrays: an XmlArray wrapper
' element holds one XmlArrayItem child per array entry, and the wrapper is left out when the array
' is Nothing. Classes nest by type. For example, CENVAT holds AMOUNTPAYABLECENVATCREDIT63A and
' CENVATCRSTCE, which hold arrays of T_GENERAL_DATA_TWO and T_GENERAL_DATA_FOUR. No property
' validates, converts or totals anything, so amounts and dates pass through as the strings the
' caller supplies.
Namespace V4
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("HIGHER-ED-CESS-PAID", Namespace:="", IsNullable:=False)> _
Public Class HIGHEREDCESSPAID
    ''' <summary>
    ''' The root element is HIGHER-ED-CESS-PAID. It holds seven arrays of T_GENERAL_DATA_ONE and one
    ''' of T_GENERAL_DATA_THREE. Every array field starts as Nothing, so a freshly constructed
    ''' instance serializes to an empty root element until arrays are assigned.
    ''' </summary>
    Private cASHSField() As T_GENERAL_DATA_ONE

    Private cENVATCRSField() As T_GENERAL_DATA_ONE

    Private tAXRULESIXONEASField() As T_GENERAL_DATA_ONE

    Private rULE63EXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private rULE64AEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private rULE64CEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private bOOK_GOVT_DEPT_ADJSField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' This is the only field in this class typed T_GENERAL_DATA_THREE. Its items cannot be moved
    ''' into the other seven arrays without changing the type.
    ''' </summary>
    Private tOTALTAXPAIDSField() As T_GENERAL_DATA_THREE

    ''' <summary>
    ''' There is no XmlArrayAttribute here, so the wrapper element takes the property name. Two
    ''' entries serialize as a CASHS element containing two CASH children. Renaming the property
    ''' would rename the element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CASH", IsNullable:=False)> _
    Public Property CASHS() As T_GENERAL_DATA_ONE()
        Get
            ' Returns the stored array reference, not a copy. Writing into an entry of the
            ' returned array changes what this object serializes.
            Return Me.cASHSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            ' Stores the caller's array as is. Assigning Nothing drops the CASHS element on
            ' output. An empty array still writes an empty CASHS wrapper, and reading that wrapper
            ' back yields a zero-length array rather than Nothing.
            Me.cASHSField = value
        End Set
    End Property

    ''' <summary>
    ''' With IsNullable False on the item, a Nothing entry inside the array is skipped on output
    ''' instead of being written as a nil element. An array of three entries with one Nothing
    ''' therefore produces two CENVAT-CR children.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("CENVAT-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CR", IsNullable:=False)> _
    Public Property CENVATCRS() As T_GENERAL_DATA_ONE()
        Get
            ' Hands back the same array that was assigned, so two objects given one array share
            ' it.
            Return Me.cENVATCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.cENVATCRSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("TAX-RULE-SIX-ONE-AS"), _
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
    ''' The element names mix digits and hyphens, so they must match the incoming XML character for
    ''' character. An input element spelled differently is not bound to this property, which then
    ''' stays Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)> _
    Public Property RULE63EXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE63EXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE63EXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)> _
    Public Property RULE64AEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64AEXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE64AEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJS"), _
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
    ''' As with CASHS, there is no XmlArrayAttribute, so the wrapper is named BOOK_GOVT_DEPT_ADJS
    ''' with underscores. The item element BOOK_GOVT_DEPT_ADJ also keeps its underscores, unlike the
    ''' hyphenated names elsewhere in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("BOOK_GOVT_DEPT_ADJ", IsNullable:=False)> _
    Public Property BOOK_GOVT_DEPT_ADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.bOOK_GOVT_DEPT_ADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.bOOK_GOVT_DEPT_ADJSField = value
        End Set
    End Property

    ''' <summary>
    ''' Whatever entries the caller assigns are written here. Nothing in this class derives them
    ''' from the seven arrays above, so keeping them consistent is outside this code.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-TAX-PAIDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-TAX-PAID", IsNullable:=False)> _
    Public Property TOTALTAXPAIDS() As T_GENERAL_DATA_THREE()
        Get
            ' Returns Nothing until a value is assigned or the element is read from input. Callers
            ' indexing into it need to handle that case.
            Return Me.tOTALTAXPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.tOTALTAXPAIDSField = value
        End Set
    End Property
End Class
''' <summary>
''' The root element is OTHER-AMTS-PAID in no namespace. AnonymousType marks the class as standing
''' for an unnamed schema type, so XmlSerializer does not treat its class name as an XML type name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("OTHER-AMTS-PAID", Namespace:="", IsNullable:=False)> _
Public Class OTHERAMTSPAID

    ''' <summary>
    ''' Thirteen array fields: eleven of T_GENERAL_DATA_ONE, one of T_GENERAL_DATA_SPEC and one of
    ''' T_GENERAL_DATA_THREE. All of them start as Nothing.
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
    ''' This is the only field here typed T_GENERAL_DATA_SPEC, so its entries are not
    ''' interchangeable with the T_GENERAL_DATA_ONE arrays around it.
    ''' </summary>
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC

    Private sPECIFIEDAMOUNTPAIDSField() As T_GENERAL_DATA_ONE

    Private tOTALOTHPAIDSField() As T_GENERAL_DATA_THREE

    ''' <summary>
    ''' Each wrapper element pairs with a singular item name, for example REV-CASH-ARREARS
    ''' containing REV-CASH-ARREAR children. Changing either string breaks round-tripping with
    ''' existing XML.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("REV-CASH-ARREARS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("REV-CASH-ARREAR", IsNullable:=False)> _
    Public Property REVCASHARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rEVCASHARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            ' Keeps the caller's array reference. A later change to that array by the caller is
            ' seen on the next serialization.
            Me.rEVCASHARREARSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("REV-CR-ARREARS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("REV-CR-ARREAR", IsNullable:=False)> _
    Public Property REVCRARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rEVCRARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rEVCRARREARSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("ED-CESS-CASH-ARREARS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-CASH-ARREAR", IsNullable:=False)> _
    Public Property EDCESSCASHARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.eDCESSCASHARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.eDCESSCASHARREARSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("ED-CESS-CR-ARREARS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-CR-ARREAR", IsNullable:=False)> _
    Public Property EDCESSCRARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.eDCESSCRARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.eDCESSCRARREARSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("HIGHER-ED-CESS-CASH-ARREARS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("HIGHER-ED-CESS-CASH-ARREAR", IsNullable:=False)> _
    Public Property HIGHEREDCESSCASHARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.hIGHEREDCESSCASHARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.hIGHEREDCESSCASHARREARSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("HIGHER-ED-CESS-CR-ARREARS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("HIGHER-ED-CESS-CR-ARREAR", IsNullable:=False)> _
    Public Property HIGHEREDCESSCRARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.hIGHEREDCESSCRARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.hIGHEREDCESSCRARREARSField = value
        End Set
    End Property

    ''' <summary>
    ''' The digits and letter in AMOUNT-73A-PAIDS are part of the element name and must be kept
    ''' exactly.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("AMOUNT-73A-PAIDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("AMOUNT-73A-PAID", IsNullable:=False)> _
    Public Property AMOUNT73APAIDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aMOUNT73APAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.aMOUNT73APAIDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("INTEREST-PAIDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("INTEREST-PAID", IsNullable:=False)> _
    Public Property INTERESTPAIDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.iNTERESTPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.iNTERESTPAIDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("PENALTY-PAIDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("PENALTY-PAID", IsNullable:=False)> _
    Public Property PENALTYPAIDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.pENALTYPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.pENALTYPAIDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("AMOUNT-LATE-FEE-PAIDS"), _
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
    ''' PLEASE-SPECIFYS and SPECIFIED-AMOUNT-PAIDS are separate arrays. Nothing here ties their
    ''' lengths or positions together, so entry 0 of one is not linked to entry 0 of the other by
    ''' this code.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=False)> _
    Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.pLEASESPECIFYSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_SPEC())
            ' Accepts any array, including an empty one, which serializes as an empty
            ' PLEASE-SPECIFYS wrapper.
            Me.pLEASESPECIFYSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("SPECIFIED-AMOUNT-PAIDS"), _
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
    ''' This total is not computed from the twelve arrays above. It is written exactly as assigned,
    ''' or omitted when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-OTH-PAIDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-OTH-PAID", IsNullable:=False)> _
    Public Property TOTALOTHPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALOTHPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.tOTALOTHPAIDSField = value
        End Set
    End Property
End Class
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CHALLAN-SERVICE", Namespace:="", IsNullable:=False)> _
Partial Public Class CHALLANSERVICE

    ''' <summary>
    ''' A CHALLAN-SERVICE element carries two independent lists, one of CHALLANNUMBER and one of
    ''' SOURCEDOCUMENTDETAIL. Either list may be Nothing, in which case its wrapper element is
    ''' omitted.
    ''' </summary>
    Private cHALLANNUMBERSField() As CHALLANNUMBER

    Private sOURCEDOCUMENTDETAILSField() As SOURCEDOCUMENTDETAIL

    ''' <summary>
    ''' Two CHALLANNUMBER entries serialize as a CHALLAN-NUMBERS element holding two CHALLAN-NUMBER
    ''' children. Each child's content comes from that class's own properties.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("CHALLAN-NUMBERS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("CHALLAN-NUMBER", IsNullable:=False)> _
    Public Property CHALLANNUMBERS() As CHALLANNUMBER()
        Get
            ' Returns the live array, so sorting or replacing entries in the result reorders the
            ' output.
            Return Me.cHALLANNUMBERSField
        End Get
        Set(ByVal value As CHALLANNUMBER())
            Me.cHALLANNUMBERSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("SOURCE-DOCUMENT-DETAILS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SOURCE-DOCUMENT-DETAIL", IsNullable:=False)> _
    Public Property SOURCEDOCUMENTDETAILS() As SOURCEDOCUMENTDETAIL()
        Get
            ' Returns Nothing when the input had no SOURCE-DOCUMENT-DETAILS element.
            Return Me.sOURCEDOCUMENTDETAILSField
        End Get
        Set(ByVal value As SOURCEDOCUMENTDETAIL())
            Me.sOURCEDOCUMENTDETAILSField = value
        End Set
    End Property
End Class
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CHALLAN-NUMBER", Namespace:="", IsNullable:=False)> _
Partial Public Class CHALLANNUMBER
    ''' <summary>
    ''' A single nested FOR-MONTH element, not an array. At most one is written per CHALLAN-NUMBER,
    ''' and it is omitted while the field is Nothing.
    ''' </summary>
    Private fORMONTHField As FORMONTH

    Private cHALNNUMBERField As String

    ''' <summary>
    ''' The amount is kept as a String, so the serializer does no numeric parsing or checking. Text
    ''' such as 1,000.50 round-trips unchanged.
    ''' </summary>
    Private aMOUNTField As String

    <System.Xml.Serialization.XmlElementAttribute("FOR-MONTH")> _
    Public Property FORMONTH() As FORMONTH
        Get
            Return Me.fORMONTHField
        End Get
        Set(ByVal value As FORMONTH)
            Me.fORMONTHField = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to CHALN-NUMBER, spelled without the second A, which differs from the class name
    ''' CHALLANNUMBER. The element name must stay as written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CHALN-NUMBER")> _
    Public Property CHALNNUMBER() As String
        Get
            Return Me.cHALNNUMBERField
        End Get
        Set(ByVal value As String)
            Me.cHALNNUMBERField = value
        End Set
    End Property

    ''' <summary>
    ''' There is no element attribute here, so the element name is the property name, AMOUNT. A
    ''' Nothing value omits the element instead of writing an empty one.
    ''' </summary>
    Public Property AMOUNT() As String
        Get
            Return Me.aMOUNTField
        End Get
        Set(ByVal value As String)
            Me.aMOUNTField = value
        End Set
    End Property
End Class
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SOURCE-DOCUMENT-DETAIL", Namespace:="", IsNullable:=False)> _
Partial Public Class SOURCEDOCUMENTDETAIL
    ''' <summary>
    ''' The fields mix two nested types with three String fields. The Strings are written as element
    ''' text exactly as set.
    ''' </summary>
    Private dESCPAYMENTTYPEField As T_PAYMENT_TYPE

    Private mONTH_QUARTERField As MONTH_QUARTER

    Private cHALLANNO_PERIODField As String

    Private dATEField As String

    Private aMOUNTField As String

    <System.Xml.Serialization.XmlElementAttribute("DESC-PAYMENT-TYPE")> _
    Public Property DESCPAYMENTTYPE() As T_PAYMENT_TYPE
        Get
            Return Me.dESCPAYMENTTYPEField
        End Get
        Set(ByVal value As T_PAYMENT_TYPE)
            Me.dESCPAYMENTTYPEField = value
        End Set
    End Property

    ''' <summary>
    ''' This takes the default element name MONTH_QUARTER, with an underscore, because it has no
    ''' XmlElementAttribute.
    ''' </summary>
    Public Property MONTH_QUARTER() As MONTH_QUARTER
        Get
            Return Me.mONTH_QUARTERField
        End Get
        Set(ByVal value As MONTH_QUARTER)
            Me.mONTH_QUARTERField = value
        End Set
    End Property

    ''' <summary>
    ''' The element name CHALLAN-NO_PERIOD mixes a hyphen and an underscore. Input must use that
    ''' exact spelling to bind.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CHALLAN-NO_PERIOD")> _
    Public Property CHALLANNO_PERIOD() As String
        Get
            Return Me.cHALLANNO_PERIODField
        End Get
        Set(ByVal value As String)
            Me.cHALLANNO_PERIODField = value
        End Set
    End Property

    ''' <summary>
    ''' The brackets are needed because Date is a Visual Basic keyword. The XML element is still
    ''' named DATE, and its value stays a String, so no date format conversion happens in either
    ''' direction.
    ''' </summary>
    Public Property [DATE]() As String
        Get
            Return Me.dATEField
        End Get
        Set(ByVal value As String)
            Me.dATEField = value
        End Set
    End Property

    ''' <summary>
    ''' Like CHALLANNUMBER.AMOUNT, this is free text written under the element name AMOUNT.
    ''' </summary>
    Public Property AMOUNT() As String
        Get
            Return Me.aMOUNTField
        End Get
        Set(ByVal value As String)
            Me.aMOUNTField = value
        End Set
    End Property
End Class
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Partial Public Class CENVAT
    ''' <summary>
    ''' The XmlRoot here names no element, so the root element name falls back to the class name,
    ''' CENVAT. The first two flags use AT_BOOLEAN and the next four use AT_BOOLEAN_V4. Each
    ''' property keeps its own declared type.
    ''' </summary>
    Private pROVIDINGEXEMPTEDNONTAXABLESERVICEField As AT_BOOLEAN

    Private mANUFACTURINGEXEMPTEDGOODSField As AT_BOOLEAN

    Private mNTNGSEPRECPTCNSMPTNACCTField As AT_BOOLEAN_V4

    Private rULESIXTHREEONEField As AT_BOOLEAN_V4

    Private rULESIXTHREETWOField As AT_BOOLEAN_V4

    Private rULESIXTHREETHREEField As AT_BOOLEAN_V4

    ''' <summary>
    ''' These four fields are single nested elements, not arrays. Each is written at most once and
    ''' only when it is not Nothing.
    ''' </summary>
    Private aMOUNTPAYABLECENVATCREDIT63AField As AMOUNTPAYABLECENVATCREDIT63A

    Private cENVATCRSTCEField As CENVATCRSTCE

    Private cENVATCREDUCESSField As CENVATCREDUCESS

    Private cENVATCRSHEEDUCESSField As CENVATCRSHEEDUCESS

    ''' <summary>
    ''' The element name is PROVIDING-EXEMPTED-NON-TAXABLE-SERVICE. Its value is whatever AT_BOOLEAN
    ''' serializes to.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PROVIDING-EXEMPTED-NON-TAXABLE-SERVICE")> _
    Public Property PROVIDINGEXEMPTEDNONTAXABLESERVICE() As AT_BOOLEAN
        Get
            Return Me.pROVIDINGEXEMPTEDNONTAXABLESERVICEField
        End Get
        Set(ByVal value As AT_BOOLEAN)
            Me.pROVIDINGEXEMPTEDNONTAXABLESERVICEField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("MANUFACTURING-EXEMPTED-GOODS")> _
    Public Property MANUFACTURINGEXEMPTEDGOODS() As AT_BOOLEAN
        Get
            Return Me.mANUFACTURINGEXEMPTEDGOODSField
        End Get
        Set(ByVal value As AT_BOOLEAN)
            Me.mANUFACTURINGEXEMPTEDGOODSField = value
        End Set
    End Property

    ''' <summary>
    ''' This element name is abbreviated as MNTNG-SEP-RECPT-CNSMPTN-ACCT and must be kept as spelled
    ''' for input to bind.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("MNTNG-SEP-RECPT-CNSMPTN-ACCT")> _
    Public Property MNTNGSEPRECPTCNSMPTNACCT() As AT_BOOLEAN_V4
        Get
            Return Me.mNTNGSEPRECPTCNSMPTNACCTField
        End Get
        Set(ByVal value As AT_BOOLEAN_V4)
            Me.mNTNGSEPRECPTCNSMPTNACCTField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("RULE-SIX-THREE-ONE")> _
    Public Property RULESIXTHREEONE() As AT_BOOLEAN_V4
        Get
            Return Me.rULESIXTHREEONEField
        End Get
        Set(ByVal value As AT_BOOLEAN_V4)
            Me.rULESIXTHREEONEField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("RULE-SIX-THREE-TWO")> _
    Public Property RULESIXTHREETWO() As AT_BOOLEAN_V4
        Get
            Return Me.rULESIXTHREETWOField
        End Get
        Set(ByVal value As AT_BOOLEAN_V4)
            Me.rULESIXTHREETWOField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("RULE-SIX-THREE-THREE")> _
    Public Property RULESIXTHREETHREE() As AT_BOOLEAN_V4
        Get
            Return Me.rULESIXTHREETHREEField
        End Get
        Set(ByVal value As AT_BOOLEAN_V4)
            Me.rULESIXTHREETHREEField = value
        End Set
    End Property

    ''' <summary>
    ''' The element name ends in 63A, and the property type has the same name as the property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AMOUNT-PAYABLE-CENVAT-CREDIT-63A")> _
    Public Property AMOUNTPAYABLECENVATCREDIT63A() As AMOUNTPAYABLECENVATCREDIT63A
        Get
            Return Me.aMOUNTPAYABLECENVATCREDIT63AField
        End Get
        Set(ByVal value As AMOUNTPAYABLECENVATCREDIT63A)
            Me.aMOUNTPAYABLECENVATCREDIT63AField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("CENVAT-CR-ST-CE")> _
    Public Property CENVATCRSTCE() As CENVATCRSTCE
        Get
            Return Me.cENVATCRSTCEField
        End Get
        Set(ByVal value As CENVATCRSTCE)
            Me.cENVATCRSTCEField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("CENVAT-CR-EDU-CESS")> _
    Public Property CENVATCREDUCESS() As CENVATCREDUCESS
        Get
            Return Me.cENVATCREDUCESSField
        End Get
        Set(ByVal value As CENVATCREDUCESS)
            Me.cENVATCREDUCESSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("CENVAT-CR-SHE-EDU-CESS")> _
    Public Property CENVATCRSHEEDUCESS() As CENVATCRSHEEDUCESS
        Get
            Return Me.cENVATCRSHEEDUCESSField
        End Get
        Set(ByVal value As CENVATCRSHEEDUCESS)
            Me.cENVATCRSHEEDUCESSField = value
        End Set
    End Property
End Class
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMOUNT-PAYABLE-CENVAT-CREDIT-63A", Namespace:="", IsNullable:=False)> _
Partial Public Class AMOUNTPAYABLECENVATCREDIT63A

    ''' <summary>
    ''' This class holds four arrays of T_GENERAL_DATA_TWO and one of T_GENERAL_DATA_FOUR. Each
    ''' array is written under its own wrapper element, and any that is Nothing is left out.
    ''' </summary>
    Private vALUEEXEMPTEDGOODSCLEAREDSField() As T_GENERAL_DATA_TWO

    Private vALUEEXEMPTEDSERVICESPROVIDEDSField() As T_GENERAL_DATA_TWO

    Private aMOUNTPAIDRULESIXCENVATCREDITSField() As T_GENERAL_DATA_TWO

    Private aMOUNTPAIDRULESIXCASHSField() As T_GENERAL_DATA_TWO

    Private tOTALAMOUNTRULECENVATSField() As T_GENERAL_DATA_FOUR

    <System.Xml.Serialization.XmlArrayAttribute("VALUE-EXEMPTED-GOODS-CLEAREDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("VALUE-EXEMPTED-GOODS-CLEARED", IsNullable:=False)> _
    Public Property VALUEEXEMPTEDGOODSCLEAREDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.vALUEEXEMPTEDGOODSCLEAREDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.vALUEEXEMPTEDGOODSCLEAREDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("VALUE-EXEMPTED-SERVICES-PROVIDEDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("VALUE-EXEMPTED-SERVICES-PROVIDED", IsNullable:=False)> _
    Public Property VALUEEXEMPTEDSERVICESPROVIDEDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.vALUEEXEMPTEDSERVICESPROVIDEDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.vALUEEXEMPTEDSERVICESPROVIDEDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("AMOUNT-PAID-RULE-SIX-CENVAT-CREDITS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("AMOUNT-PAID-RULE-SIX-CENVAT-CREDIT", IsNullable:=False)> _
    Public Property AMOUNTPAIDRULESIXCENVATCREDITS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.aMOUNTPAIDRULESIXCENVATCREDITSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.aMOUNTPAIDRULESIXCENVATCREDITSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("AMOUNT-PAID-RULE-SIX-CASHS"), _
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
    ''' The items are T_GENERAL_DATA_FOUR, so each TOTAL-AMOUNT-RULE-CENVAT entry can carry a
    ''' Duration attribute. The total is not derived from the four arrays above; it is stored as
    ''' assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-AMOUNT-RULE-CENVATS"), _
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute("SHEC-CENVAT-CLO-BAL", Namespace:="", IsNullable:=False)> _
Partial Public Class T_GENERAL_DATA_FOUR
    ''' <summary>
    ''' SHEC-CENVAT-CLO-BAL is used only when this type is itself the root. As an array item, the
    ''' element takes the XmlArrayItem name, such as CENVAT-CLO-BAL or TOTAL-AMOUNT-RULE-CENVAT.
    ''' This class has no AnonymousType mark, unlike the others.
    ''' </summary>
    Private durationField As T_GENERAL_DATA_FOURDuration

    ''' <summary>
    ''' This starts False. Duration is therefore left off the output even after Duration is set,
    ''' until DurationSpecified is also set True.
    ''' </summary>
    Private durationFieldSpecified As Boolean

    Private valueField As String

    ''' <summary>
    ''' Written as an XML attribute named Duration on the element, not as a child element.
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
    ''' XmlIgnore keeps this flag out of the XML. XmlSerializer checks it before writing Duration,
    ''' and sets it True when reading an element that has a Duration attribute.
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
    ''' The string becomes the element's text content. With Value set to 1500 and DurationSpecified
    ''' False, a CENVAT-CLO-BAL item is written as that element with text 1500 and no attributes.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CENVAT-CR-ST-CE", Namespace:="", IsNullable:=False)> _
Partial Public Class CENVATCRSTCE

    ''' <summary>
    ''' The element is CENVAT-CR-ST-CE. It holds an opening-balance array, two single nested
    ''' elements and a closing-balance array of T_GENERAL_DATA_FOUR.
    ''' </summary>
    Private oPENINGBALANCESField() As T_GENERAL_DATA_TWO

    Private cREDITTAKENONField As CREDITTAKENON

    Private cREDITUTILIZEDField As CREDITUTILIZED

    Private cENVATCLOBALSField() As T_GENERAL_DATA_FOUR

    <System.Xml.Serialization.XmlArrayAttribute("OPENING-BALANCES"), _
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
    ''' A single CREDIT-TAKEN-ON element, omitted while this field is Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CREDIT-TAKEN-ON")> _
    Public Property CREDITTAKENON() As CREDITTAKENON
        Get
            Return Me.cREDITTAKENONField
        End Get
        Set(ByVal value As CREDITTAKENON)
            Me.cREDITTAKENONField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("CREDIT-UTILIZED")> _
    Public Property CREDITUTILIZED() As CREDITUTILIZED
        Get
            Return Me.cREDITUTILIZEDField
        End Get
        Set(ByVal value As CREDITUTILIZED)
            Me.cREDITUTILIZEDField = value
        End Set
    End Property

    ''' <summary>
    ''' Each closing-balance entry is a CENVAT-CLO-BAL element inside CENVAT-CLO-BALS, with optional
    ''' Duration handling as set on that entry.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("CENVAT-CLO-BALS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CLO-BAL", IsNullable:=False)> _
    Public Property CENVATCLOBALS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.cENVATCLOBALSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            ' Stores the array reference. Nothing removes the CENVAT-CLO-BALS wrapper from the
            ' output.
            Me.cENVATCLOBALSField = value
        End Set
    End Property
End Class
End Namespace

' Maps parts of an XML return document onto plain objects for
' System.Xml.Serialization.XmlSerializer, which reads the XML into these classes and writes them
' back out. Each class binds one element, and each property binds a child element, a wrapper
' holding repeated items, an attribute, or element text. CHALLANSERVICE holds CHALLANNUMBER and
' SOURCEDOCUMENTDETAIL lists, and CENVAT holds AMOUNTPAYABLECENVATCREDIT63A and CENVATCRSTCE,
' which both hold T_GENERAL_DATA_FOUR items. Accessors only store and return values, with no
' checks, so amounts and dates stay as the text found in the XML; under Option Strict Off,
' detail.AMOUNT = 500 compiles and stores "500".
Option Strict Off
Option Explicit On

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("HIGHER-ED-CESS-PAID", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class HIGHEREDCESSPAID
    
    ''' <summary>
    ''' Binds the HIGHER-ED-CESS-PAID element. Every field here backs a wrapper element whose
    ''' children are the array entries. When a field is Nothing, the serializer writes no wrapper at
    ''' all. When it holds a zero-length array, it writes an empty wrapper. On reading, a missing
    ''' wrapper leaves the field Nothing, so callers must test for Nothing before looping.
    ''' </summary>
    Private cASHSField() As T_GENERAL_DATA_ONE
    
    Private cENVATCRSField() As T_GENERAL_DATA_ONE
    
    Private tAXRULESIXONEASField() As T_GENERAL_DATA_ONE
    
    Private rULE63EXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE
    
    Private rULE64AEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE
    
    Private rULE64CEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE
    
    Private bOOK_GOVT_DEPT_ADJSField() As T_GENERAL_DATA_ONE
    
    ''' <summary>
    ''' Totals use T_GENERAL_DATA_THREE rather than T_GENERAL_DATA_ONE like the other lists, so
    ''' their items serialize with that type's shape.
    ''' </summary>
    Private tOTALTAXPAIDSField() As T_GENERAL_DATA_THREE
    
    ''' <summary>
    ''' With no XmlArrayAttribute, the wrapper takes the property name, so the XML reads
    ''' &lt;CASHS&gt;&lt;CASH&gt;…&lt;/CASH&gt;&lt;CASH&gt;…&lt;/CASH&gt;&lt;/CASHS&gt;. Renaming
    ''' this property therefore renames the element in every document written or read.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CASH", IsNullable:=false)>  _
    Public Property CASHS() As T_GENERAL_DATA_ONE()
        Get
            ' Returns the stored array itself, so editing an entry through the result edits this
            ' object's data.
            Return Me.cASHSField
        End Get
        Set
            ' Keeps the caller's array reference. Later changes the caller makes to that array's
            ' entries show up here too.
            Me.cASHSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable:=false means a Nothing entry is not written as a nil element. An array of three
    ''' with one Nothing entry writes two CENVAT-CR items, so positions can shift after a round
    ''' trip.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("CENVAT-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CR", IsNullable:=false)>  _
    Public Property CENVATCRS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cENVATCRSField
        End Get
        Set
            Me.cENVATCRSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The XML names keep hyphens that the property names drop. The attribute strings, not the
    ''' property names, must match the document, so a property can be renamed without changing the
    ''' XML.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TAX-RULE-SIX-ONE-AS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TAX-RULE-SIX-ONE-A", IsNullable:=false)>  _
    Public Property TAXRULESIXONEAS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.tAXRULESIXONEASField
        End Get
        Set
            Me.tAXRULESIXONEASField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading a document where RULE-6-3-EXCESS-PAID-EARLIER-ADJS is present but has no items gives
    ''' a zero-length array, not Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false)>  _
    Public Property RULE63EXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE63EXCESSPAIDEARLIERADJSField
        End Get
        Set
            Me.rULE63EXCESSPAIDEARLIERADJSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false)>  _
    Public Property RULE64AEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64AEXCESSPAIDEARLIERADJSField
        End Get
        Set
            Me.rULE64AEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false)>  _
    Public Property RULE64CEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64CEXCESSPAIDEARLIERADJSField
        End Get
        Set
            Me.rULE64CEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like CASHS, the wrapper name comes from the property, here BOOK_GOVT_DEPT_ADJS with
    ''' underscores. Each item is named BOOK_GOVT_DEPT_ADJ, unlike the hyphenated names of its
    ''' siblings.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("BOOK_GOVT_DEPT_ADJ", IsNullable:=false)>  _
    Public Property BOOK_GOVT_DEPT_ADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.bOOK_GOVT_DEPT_ADJSField
        End Get
        Set
            Me.bOOK_GOVT_DEPT_ADJSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer does not compute this total from the other lists. Whatever the caller stores
    ''' is written as is, and a read gives back exactly the document's text.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-TAX-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-TAX-PAID", IsNullable:=false)>  _
    Public Property TOTALTAXPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALTAXPAIDSField
        End Get
        Set
            Me.tOTALTAXPAIDSField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("OTHER-AMTS-PAID", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class OTHERAMTSPAID
    
    ''' <summary>
    ''' Binds OTHER-AMTS-PAID with the same wrapper and item pattern as HIGHEREDCESSPAID. Eleven of
    ''' its thirteen lists hold T_GENERAL_DATA_ONE items. Entries are not matched or summed across
    ''' lists; each array is read and written on its own.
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
    ''' The only list here of T_GENERAL_DATA_SPEC items. It sits beside SPECIFIEDAMOUNTPAIDS, but
    ''' the code does not tie the two arrays together, so their lengths may differ.
    ''' </summary>
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC
    
    Private sPECIFIEDAMOUNTPAIDSField() As T_GENERAL_DATA_ONE
    
    ''' <summary>
    ''' Holds T_GENERAL_DATA_THREE items, the same item type as the totals in HIGHEREDCESSPAID.
    ''' </summary>
    Private tOTALOTHPAIDSField() As T_GENERAL_DATA_THREE
    
    <System.Xml.Serialization.XmlArrayAttribute("REV-CASH-ARREARS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("REV-CASH-ARREAR", IsNullable:=false)>  _
    Public Property REVCASHARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rEVCASHARREARSField
        End Get
        Set
            Me.rEVCASHARREARSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("REV-CR-ARREARS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("REV-CR-ARREAR", IsNullable:=false)>  _
    Public Property REVCRARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rEVCRARREARSField
        End Get
        Set
            Me.rEVCRARREARSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("ED-CESS-CASH-ARREARS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-CASH-ARREAR", IsNullable:=false)>  _
    Public Property EDCESSCASHARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.eDCESSCASHARREARSField
        End Get
        Set
            Me.eDCESSCASHARREARSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("ED-CESS-CR-ARREARS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-CR-ARREAR", IsNullable:=false)>  _
    Public Property EDCESSCRARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.eDCESSCRARREARSField
        End Get
        Set
            Me.eDCESSCRARREARSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("HIGHER-ED-CESS-CASH-ARREARS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("HIGHER-ED-CESS-CASH-ARREAR", IsNullable:=false)>  _
    Public Property HIGHEREDCESSCASHARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.hIGHEREDCESSCASHARREARSField
        End Get
        Set
            Me.hIGHEREDCESSCASHARREARSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("HIGHER-ED-CESS-CR-ARREARS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("HIGHER-ED-CESS-CR-ARREAR", IsNullable:=false)>  _
    Public Property HIGHEREDCESSCRARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.hIGHEREDCESSCRARREARSField
        End Get
        Set
            Me.hIGHEREDCESSCRARREARSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The XML item name AMOUNT-73A-PAID contains a digit-letter segment that the property name
    ''' keeps without hyphens.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("AMOUNT-73A-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("AMOUNT-73A-PAID", IsNullable:=false)>  _
    Public Property AMOUNT73APAIDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aMOUNT73APAIDSField
        End Get
        Set
            Me.aMOUNT73APAIDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("INTEREST-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("INTEREST-PAID", IsNullable:=false)>  _
    Public Property INTERESTPAIDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.iNTERESTPAIDSField
        End Get
        Set
            Me.iNTERESTPAIDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("PENALTY-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PENALTY-PAID", IsNullable:=false)>  _
    Public Property PENALTYPAIDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.pENALTYPAIDSField
        End Get
        Set
            Me.pENALTYPAIDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("AMOUNT-LATE-FEE-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("AMOUNT-LATE-FEE-PAID", IsNullable:=false)>  _
    Public Property AMOUNTLATEFEEPAIDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aMOUNTLATEFEEPAIDSField
        End Get
        Set
            Me.aMOUNTLATEFEEPAIDSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Items are T_GENERAL_DATA_SPEC, so each PLEASE-SPECIFY element follows that type's layout
    ''' rather than T_GENERAL_DATA_ONE's.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=false)>  _
    Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.pLEASESPECIFYSField
        End Get
        Set
            Me.pLEASESPECIFYSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SPECIFIED-AMOUNT-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SPECIFIED-AMOUNT-PAID", IsNullable:=false)>  _
    Public Property SPECIFIEDAMOUNTPAIDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.sPECIFIEDAMOUNTPAIDSField
        End Get
        Set
            Me.sPECIFIEDAMOUNTPAIDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-OTH-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-OTH-PAID", IsNullable:=false)>  _
    Public Property TOTALOTHPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALOTHPAIDSField
        End Get
        Set
            Me.tOTALOTHPAIDSField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("CHALLAN-SERVICE", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class CHALLANSERVICE
    
    ''' <summary>
    ''' Binds CHALLAN-SERVICE as two independent lists. The code keeps no link between a
    ''' CHALLANNUMBER and a SOURCEDOCUMENTDETAIL, so three numbers and one detail serialize as
    ''' given.
    ''' </summary>
    Private cHALLANNUMBERSField() As CHALLANNUMBER
    
    Private sOURCEDOCUMENTDETAILSField() As SOURCEDOCUMENTDETAIL
    
    ''' <summary>
    ''' Each array entry becomes one CHALLAN-NUMBER element inside CHALLAN-NUMBERS. Nothing entries
    ''' are dropped because IsNullable is false.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("CHALLAN-NUMBERS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CHALLAN-NUMBER", IsNullable:=false)>  _
    Public Property CHALLANNUMBERS() As CHALLANNUMBER()
        Get
            Return Me.cHALLANNUMBERSField
        End Get
        Set
            Me.cHALLANNUMBERSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SOURCE-DOCUMENT-DETAILS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SOURCE-DOCUMENT-DETAIL", IsNullable:=false)>  _
    Public Property SOURCEDOCUMENTDETAILS() As SOURCEDOCUMENTDETAIL()
        Get
            Return Me.sOURCEDOCUMENTDETAILSField
        End Get
        Set
            Me.sOURCEDOCUMENTDETAILSField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("CHALLAN-NUMBER", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class CHALLANNUMBER
    
    ''' <summary>
    ''' Binds one CHALLAN-NUMBER entry as three single child elements. An element missing from the
    ''' input leaves its field Nothing instead of raising an error.
    ''' </summary>
    Private fORMONTHField As FORMONTH
    
    Private cHALNNUMBERField As String
    
    ''' <summary>
    ''' Kept as a String, so an amount like "1,250.00" passes through unchanged. Any parsing or
    ''' arithmetic must be done by the caller.
    ''' </summary>
    Private aMOUNTField As String
    
    ''' <summary>
    ''' The element name FOR-MONTH is set here because a hyphen cannot appear in a VB identifier.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("FOR-MONTH")>  _
    Public Property FORMONTH() As FORMONTH
        Get
            Return Me.fORMONTHField
        End Get
        Set
            Me.fORMONTHField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("CHALN-NUMBER")>  _
    Public Property CHALNNUMBER() As String
        Get
            Return Me.cHALNNUMBERField
        End Get
        Set
            Me.cHALNNUMBERField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Has no XmlElementAttribute, so the element name is the property name, AMOUNT.
    ''' </summary>
    Public Property AMOUNT() As String
        Get
            Return Me.aMOUNTField
        End Get
        Set
            Me.aMOUNTField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SOURCE-DOCUMENT-DETAIL", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class SOURCEDOCUMENTDETAIL
    
    ''' <summary>
    ''' Binds one SOURCE-DOCUMENT-DETAIL entry, with five single child elements of two object types
    ''' and three strings.
    ''' </summary>
    Private dESCPAYMENTTYPEField As T_PAYMENT_TYPE
    
    Private mONTH_QUARTERField As MONTH_QUARTER
    
    Private cHALLANNO_PERIODField As String
    
    Private dATEField As String
    
    Private aMOUNTField As String
    
    <System.Xml.Serialization.XmlElementAttribute("DESC-PAYMENT-TYPE")>  _
    Public Property DESCPAYMENTTYPE() As T_PAYMENT_TYPE
        Get
            Return Me.dESCPAYMENTTYPEField
        End Get
        Set
            Me.dESCPAYMENTTYPEField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This property shares its name with its type, MONTH_QUARTER, which VB allows. It also gives
    ''' the element name MONTH_QUARTER, with an underscore, because no attribute overrides it.
    ''' </summary>
    Public Property MONTH_QUARTER() As MONTH_QUARTER
        Get
            Return Me.mONTH_QUARTERField
        End Get
        Set
            Me.mONTH_QUARTERField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The XML name CHALLAN-NO_PERIOD mixes a hyphen and an underscore, and it must be matched
    ''' exactly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CHALLAN-NO_PERIOD")>  _
    Public Property CHALLANNO_PERIOD() As String
        Get
            Return Me.cHALLANNO_PERIODField
        End Get
        Set
            Me.cHALLANNO_PERIODField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The brackets escape the VB keyword Date so it can serve as a property name. The element is
    ''' DATE, and its text stays a String with no date format enforced.
    ''' </summary>
    Public Property [DATE]() As String
        Get
            Return Me.dATEField
        End Get
        Set
            Me.dATEField = value
        End Set
    End Property
    
    Public Property AMOUNT() As String
        Get
            Return Me.aMOUNTField
        End Get
        Set
            Me.aMOUNTField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false)>  _
Partial Public Class CENVAT
    
    ''' <summary>
    ''' Binds the CENVAT root. XmlRootAttribute sets no element name here, so the class name CENVAT
    ''' becomes the root element name. Each member is a single child element, not a list.
    ''' </summary>
    Private pROVIDINGEXEMPTEDNONTAXABLESERVICEField As AT_BOOLEAN
    
    Private mANUFACTURINGEXEMPTEDGOODSField As AT_BOOLEAN
    
    ''' <summary>
    ''' The first two flags use AT_BOOLEAN and the next four use AT_BOOLEAN_V4. Swapping the type of
    ''' either group changes how those elements are read and written.
    ''' </summary>
    Private mNTNGSEPRECPTCNSMPTNACCTField As AT_BOOLEAN_V4
    
    Private rULESIXTHREEONEField As AT_BOOLEAN_V4
    
    Private rULESIXTHREETWOField As AT_BOOLEAN_V4
    
    Private rULESIXTHREETHREEField As AT_BOOLEAN_V4
    
    ''' <summary>
    ''' Holds a single nested object. When it is Nothing, its element is left out on writing, and an
    ''' input without AMOUNT-PAYABLE-CENVAT-CREDIT-63A leaves it Nothing.
    ''' </summary>
    Private aMOUNTPAYABLECENVATCREDIT63AField As AMOUNTPAYABLECENVATCREDIT63A
    
    Private cENVATCRSTCEField As CENVATCRSTCE
    
    Private cENVATCREDUCESSField As CENVATCREDUCESS
    
    Private cENVATCRSHEEDUCESSField As CENVATCRSHEEDUCESS
    
    <System.Xml.Serialization.XmlElementAttribute("PROVIDING-EXEMPTED-NON-TAXABLE-SERVICE")>  _
    Public Property PROVIDINGEXEMPTEDNONTAXABLESERVICE() As AT_BOOLEAN
        Get
            Return Me.pROVIDINGEXEMPTEDNONTAXABLESERVICEField
        End Get
        Set
            Me.pROVIDINGEXEMPTEDNONTAXABLESERVICEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("MANUFACTURING-EXEMPTED-GOODS")>  _
    Public Property MANUFACTURINGEXEMPTEDGOODS() As AT_BOOLEAN
        Get
            Return Me.mANUFACTURINGEXEMPTEDGOODSField
        End Get
        Set
            Me.mANUFACTURINGEXEMPTEDGOODSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("MNTNG-SEP-RECPT-CNSMPTN-ACCT")>  _
    Public Property MNTNGSEPRECPTCNSMPTNACCT() As AT_BOOLEAN_V4
        Get
            Return Me.mNTNGSEPRECPTCNSMPTNACCTField
        End Get
        Set
            Me.mNTNGSEPRECPTCNSMPTNACCTField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("RULE-SIX-THREE-ONE")>  _
    Public Property RULESIXTHREEONE() As AT_BOOLEAN_V4
        Get
            Return Me.rULESIXTHREEONEField
        End Get
        Set
            Me.rULESIXTHREEONEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("RULE-SIX-THREE-TWO")>  _
    Public Property RULESIXTHREETWO() As AT_BOOLEAN_V4
        Get
            Return Me.rULESIXTHREETWOField
        End Get
        Set
            Me.rULESIXTHREETWOField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("RULE-SIX-THREE-THREE")>  _
    Public Property RULESIXTHREETHREE() As AT_BOOLEAN_V4
        Get
            Return Me.rULESIXTHREETHREEField
        End Get
        Set
            Me.rULESIXTHREETHREEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("AMOUNT-PAYABLE-CENVAT-CREDIT-63A")>  _
    Public Property AMOUNTPAYABLECENVATCREDIT63A() As AMOUNTPAYABLECENVATCREDIT63A
        Get
            Return Me.aMOUNTPAYABLECENVATCREDIT63AField
        End Get
        Set
            Me.aMOUNTPAYABLECENVATCREDIT63AField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("CENVAT-CR-ST-CE")>  _
    Public Property CENVATCRSTCE() As CENVATCRSTCE
        Get
            Return Me.cENVATCRSTCEField
        End Get
        Set
            Me.cENVATCRSTCEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("CENVAT-CR-EDU-CESS")>  _
    Public Property CENVATCREDUCESS() As CENVATCREDUCESS
        Get
            Return Me.cENVATCREDUCESSField
        End Get
        Set
            Me.cENVATCREDUCESSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("CENVAT-CR-SHE-EDU-CESS")>  _
    Public Property CENVATCRSHEEDUCESS() As CENVATCRSHEEDUCESS
        Get
            Return Me.cENVATCRSHEEDUCESSField
        End Get
        Set
            Me.cENVATCRSHEEDUCESSField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("AMOUNT-PAYABLE-CENVAT-CREDIT-63A", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class AMOUNTPAYABLECENVATCREDIT63A
    
    ''' <summary>
    ''' Binds AMOUNT-PAYABLE-CENVAT-CREDIT-63A. Four lists hold T_GENERAL_DATA_TWO items, and the
    ''' total list holds T_GENERAL_DATA_FOUR items. The total is not derived from the other four by
    ''' this code.
    ''' </summary>
    Private vALUEEXEMPTEDGOODSCLEAREDSField() As T_GENERAL_DATA_TWO
    
    Private vALUEEXEMPTEDSERVICESPROVIDEDSField() As T_GENERAL_DATA_TWO
    
    Private aMOUNTPAIDRULESIXCENVATCREDITSField() As T_GENERAL_DATA_TWO
    
    Private aMOUNTPAIDRULESIXCASHSField() As T_GENERAL_DATA_TWO
    
    Private tOTALAMOUNTRULECENVATSField() As T_GENERAL_DATA_FOUR
    
    <System.Xml.Serialization.XmlArrayAttribute("VALUE-EXEMPTED-GOODS-CLEAREDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("VALUE-EXEMPTED-GOODS-CLEARED", IsNullable:=false)>  _
    Public Property VALUEEXEMPTEDGOODSCLEAREDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.vALUEEXEMPTEDGOODSCLEAREDSField
        End Get
        Set
            Me.vALUEEXEMPTEDGOODSCLEAREDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("VALUE-EXEMPTED-SERVICES-PROVIDEDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("VALUE-EXEMPTED-SERVICES-PROVIDED", IsNullable:=false)>  _
    Public Property VALUEEXEMPTEDSERVICESPROVIDEDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.vALUEEXEMPTEDSERVICESPROVIDEDSField
        End Get
        Set
            Me.vALUEEXEMPTEDSERVICESPROVIDEDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("AMOUNT-PAID-RULE-SIX-CENVAT-CREDITS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("AMOUNT-PAID-RULE-SIX-CENVAT-CREDIT", IsNullable:=false)>  _
    Public Property AMOUNTPAIDRULESIXCENVATCREDITS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.aMOUNTPAIDRULESIXCENVATCREDITSField
        End Get
        Set
            Me.aMOUNTPAIDRULESIXCENVATCREDITSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("AMOUNT-PAID-RULE-SIX-CASHS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("AMOUNT-PAID-RULE-SIX-CASH", IsNullable:=false)>  _
    Public Property AMOUNTPAIDRULESIXCASHS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.aMOUNTPAIDRULESIXCASHSField
        End Get
        Set
            Me.aMOUNTPAIDRULESIXCASHSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Items are written as TOTAL-AMOUNT-RULE-CENVAT because the array item attribute overrides the
    ''' root name that T_GENERAL_DATA_FOUR declares for itself.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-AMOUNT-RULE-CENVATS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-AMOUNT-RULE-CENVAT", IsNullable:=false)>  _
    Public Property TOTALAMOUNTRULECENVATS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.tOTALAMOUNTRULECENVATSField
        End Get
        Set
            Me.tOTALAMOUNTRULECENVATSField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlRootAttribute("SHEC-CENVAT-CLO-BAL", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class T_GENERAL_DATA_FOUR
    
    ''' <summary>
    ''' Binds an element with an optional Duration attribute and a text value. Unlike the other
    ''' classes, it is not an anonymous type. Its root name, SHEC-CENVAT-CLO-BAL, applies only when
    ''' an instance is serialized on its own as the top-level object.
    ''' </summary>
    Private durationField As T_GENERAL_DATA_FOURDuration
    
    ''' <summary>
    ''' Follows the serializer's Specified convention: Duration is written only when this is True.
    ''' On reading, it becomes True only if the attribute was present.
    ''' </summary>
    Private durationFieldSpecified As Boolean
    
    Private valueField As String
    
    ''' <summary>
    ''' Serialized as an attribute, giving for example &lt;CENVAT-CLO-BAL
    ''' Duration="…"&gt;text&lt;/CENVAT-CLO-BAL&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Duration() As T_GENERAL_DATA_FOURDuration
        Get
            Return Me.durationField
        End Get
        Set
            ' Setting Duration alone does not emit it; callers must also set DurationSpecified to
            ' True.
            Me.durationField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML, so it only steers whether Duration is
    ''' written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DurationSpecified() As Boolean
        Get
            Return Me.durationFieldSpecified
        End Get
        Set
            Me.durationFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlText maps this string to the element's own text content rather than to a child element.
    ''' When it is Nothing, the element is written with no text.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("CENVAT-CR-ST-CE", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class CENVATCRSTCE
    
    ''' <summary>
    ''' Binds CENVAT-CR-ST-CE, mixing two lists with two single child elements. The code keeps no
    ''' balance rule between opening, taken, utilized and closing figures; each is stored as
    ''' supplied.
    ''' </summary>
    Private oPENINGBALANCESField() As T_GENERAL_DATA_TWO
    
    Private cREDITTAKENONField As CREDITTAKENON
    
    Private cREDITUTILIZEDField As CREDITUTILIZED
    
    ''' <summary>
    ''' Closing balances use T_GENERAL_DATA_FOUR, so each item can carry the optional Duration
    ''' attribute, unlike the T_GENERAL_DATA_TWO opening balances.
    ''' </summary>
    Private cENVATCLOBALSField() As T_GENERAL_DATA_FOUR
    
    <System.Xml.Serialization.XmlArrayAttribute("OPENING-BALANCES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("OPENING-BALANCE", IsNullable:=false)>  _
    Public Property OPENINGBALANCES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPENINGBALANCESField
        End Get
        Set
            Me.oPENINGBALANCESField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A single nested element, not a list. Only one CREDIT-TAKEN-ON per CENVAT-CR-ST-CE is bound
    ''' here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CREDIT-TAKEN-ON")>  _
    Public Property CREDITTAKENON() As CREDITTAKENON
        Get
            Return Me.cREDITTAKENONField
        End Get
        Set
            Me.cREDITTAKENONField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("CREDIT-UTILIZED")>  _
    Public Property CREDITUTILIZED() As CREDITUTILIZED
        Get
            Return Me.cREDITUTILIZEDField
        End Get
        Set
            Me.cREDITUTILIZEDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each item is named CENVAT-CLO-BAL by this attribute, not by the root name on
    ''' T_GENERAL_DATA_FOUR.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("CENVAT-CLO-BALS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CLO-BAL", IsNullable:=false)>  _
    Public Property CENVATCLOBALS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.cENVATCLOBALSField
        End Get
        Set
            Me.cENVATCLOBALSField = value
        End Set
    End Property
End Class

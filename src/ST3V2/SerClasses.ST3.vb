' Gives XmlSerializer an object shape for parts of an XML return. Each class stands for one
' element, and the attributes on its properties map them to child elements, attributes, wrapped
' lists or inner text. CENVAT is the deepest tree here: it nests flags, a rule-63A amount block,
' challan numbers and two credit ledgers (CENVATCRSTCE and CENVATCREDHIGHEDCESS), which reuse the
' same CREDITTAKENON and CREDITUTILIZED classes. DISTRIBUTOR holds two further blocks. Every leaf
' value shown here is a String, so no parsing or range checking happens in these classes. The
' Month and Duration attributes are written only when their matching Specified flag is True.
Imports EvsaTia.ST3V2

Namespace ST3V2

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SPECIFIED-AMOUNT-PAIDS", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class SPECIFIEDAMOUNTPAIDS
    
    ''' <summary>
    ''' The getter returns this array itself, so a caller that edits an element changes this object
    ''' too. After reading XML with no SPECIFIED-AMOUNT-PAID children it stays Nothing, so callers
    ''' looping over it must allow for that.
    ''' </summary>
    Private sPECIFIEDAMOUNTPAIDField() As T_GENERAL_DATA_ONE
    
    Private detailsField As String
    
    ''' <summary>
    ''' XmlElement on an array flattens it: each item becomes a SPECIFIED-AMOUNT-PAID element
    ''' directly under the root, with no wrapper. Nothing and an empty array therefore both give no
    ''' children, unlike the XmlArray lists further down, which keep a wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SPECIFIED-AMOUNT-PAID")>  _
    Public Property SPECIFIEDAMOUNTPAID() As T_GENERAL_DATA_ONE()
        Get
            Return Me.sPECIFIEDAMOUNTPAIDField
        End Get
        Set
            Me.sPECIFIEDAMOUNTPAIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps to a Details attribute on the root element rather than to a child element; a Nothing
    ''' value leaves the attribute out entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Details() As String
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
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
    ''' Holds the Month attribute. It reaches the XML only when monthFieldSpecified is True, so
    ''' assigning Month by itself has no visible effect on the output.
    ''' </summary>
    Private monthField As CHALLANNUMBERMonth
    
    ''' <summary>
    ''' The serializer sets this to True when it reads a Month attribute. When no attribute is
    ''' present it stays False, and Month keeps its default value, which should then be ignored.
    ''' </summary>
    Private monthFieldSpecified As Boolean
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Month() As CHALLANNUMBERMonth
        Get
            Return Me.monthField
        End Get
        Set
            Me.monthField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. The Month-plus-Specified naming lets the
    ''' serializer check it before writing Month, so code that builds a CHALLANNUMBER must set it to
    ''' True alongside Month.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MonthSpecified() As Boolean
        Get
            Return Me.monthFieldSpecified
        End Get
        Set
            Me.monthFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlText maps this string to the element's inner text, so one CHALLAN-NUMBER element carries
    ''' the number as text and the month as an attribute. No format check is made on the text.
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
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SOURCE-DOCUMENT-DETAIL", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class SOURCEDOCUMENTDETAIL
    
    Private pAYMENTTYPEField As T_PAYMENT_TYPE
    
    Private mONTH_QUARTERField As MONTH_QUARTER
    
    Private nO_PERIODField As String
    
    Private dATEField As String
    
    <System.Xml.Serialization.XmlElementAttribute("PAYMENT-TYPE")>  _
    Public Property PAYMENTTYPE() As T_PAYMENT_TYPE
        Get
            Return Me.pAYMENTTYPEField
        End Get
        Set
            Me.pAYMENTTYPEField = value
        End Set
    End Property
    
    ''' <summary>
    ''' With no XmlElement attribute, this property and the two after it are written as elements
    ''' named after the properties themselves (MONTH_QUARTER, NO_PERIOD and DATE). They keep the
    ''' underscores instead of the hyphenated style used elsewhere, and renaming any of these
    ''' properties renames its XML element.
    ''' </summary>
    Public Property MONTH_QUARTER() As MONTH_QUARTER
        Get
            Return Me.mONTH_QUARTERField
        End Get
        Set
            Me.mONTH_QUARTERField = value
        End Set
    End Property
    
    Public Property NO_PERIOD() As String
        Get
            Return Me.nO_PERIODField
        End Get
        Set
            Me.nO_PERIODField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The brackets escape the Visual Basic keyword Date, while the element name stays DATE.
    ''' Because the value is a String, the date is written exactly as supplied, with no parsing or
    ''' format rule applied here.
    ''' </summary>
    Public Property [DATE]() As String
        Get
            Return Me.dATEField
        End Get
        Set
            Me.dATEField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false)>  _
Partial Public Class CENVAT
    
    ''' <summary>
    ''' The XmlRoot on this class gives no element name, so the class name CENVAT becomes the root
    ''' element name, and renaming the class would rename the root. Each AT_BOOLEAN property below
    ''' maps to one hyphenated child element.
    ''' </summary>
    Private pROVIDINGEXEMPTEDNONTAXABLESERVICEField As AT_BOOLEAN
    
    Private mANUFACTURINGEXEMPTEDGOODSField As AT_BOOLEAN
    
    Private mNTNGSEPRECPTCNSMPTNACCTField As AT_BOOLEAN
    
    Private fIVEADONEField As AT_BOOLEAN
    
    Private fIVEADTWOField As AT_BOOLEAN
    
    ''' <summary>
    ''' This is a single nested block rather than a list; when it is Nothing, the
    ''' AMOUNT-PAYABLE-CENVAT-CREDIT-63A element is left out.
    ''' </summary>
    Private aMOUNTPAYABLECENVATCREDIT63AField As AMOUNTPAYABLECENVATCREDIT63A
    
    Private cENVATCHALLANNUMBERSField() As CHALLANNUMBERCENVAT
    
    Private cENVATCRSTCEField As CENVATCRSTCE
    
    Private cENVATCREDHIGHEDCESSField As CENVATCREDHIGHEDCESS
    
    ''' <summary>
    ''' Element names with hyphens cannot be Visual Basic identifiers, so each XmlElement attribute
    ''' supplies the real name while the property drops the hyphens. The XML name, not the property
    ''' name, is what must match the documents being read.
    ''' </summary>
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
    Public Property MNTNGSEPRECPTCNSMPTNACCT() As AT_BOOLEAN
        Get
            Return Me.mNTNGSEPRECPTCNSMPTNACCTField
        End Get
        Set
            Me.mNTNGSEPRECPTCNSMPTNACCTField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("FIVE-A-D-ONE")>  _
    Public Property FIVEADONE() As AT_BOOLEAN
        Get
            Return Me.fIVEADONEField
        End Get
        Set
            Me.fIVEADONEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("FIVE-A-D-TWO")>  _
    Public Property FIVEADTWO() As AT_BOOLEAN
        Get
            Return Me.fIVEADTWOField
        End Get
        Set
            Me.fIVEADTWOField = value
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
    
    ''' <summary>
    ''' XmlArray plus XmlArrayItem write a CENVAT-CHALLAN-NUMBERS wrapper holding one
    ''' CHALLAN-NUMBER-CENVAT element per entry. A Nothing array drops the wrapper, whereas an empty
    ''' array still writes it with no children.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("CENVAT-CHALLAN-NUMBERS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CHALLAN-NUMBER-CENVAT", IsNullable:=false)>  _
    Public Property CENVATCHALLANNUMBERS() As CHALLANNUMBERCENVAT()
        Get
            Return Me.cENVATCHALLANNUMBERSField
        End Get
        Set
            Me.cENVATCHALLANNUMBERSField = value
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
    
    ''' <summary>
    ''' CENVATCRSTCE and CENVATCREDHIGHEDCESS share one layout: opening balances, a CREDITTAKENON
    ''' block, a CREDITUTILIZED block and closing balances. Both reuse the very same two block
    ''' classes, so a change to either block class alters both ledgers.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CENVAT-CR-ED-HIGHED-CESS")>  _
    Public Property CENVATCREDHIGHEDCESS() As CENVATCREDHIGHEDCESS
        Get
            Return Me.cENVATCREDHIGHEDCESSField
        End Get
        Set
            Me.cENVATCREDHIGHEDCESSField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("AMOUNT-PAYABLE-CENVAT-CREDIT-63A", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class AMOUNTPAYABLECENVATCREDIT63A
    
    ''' <summary>
    ''' Four of the five lists here hold T_GENERAL_DATA_TWO entries, and the last holds
    ''' T_GENERAL_DATA_FOUR entries. Every entry is a text value with an optional Duration
    ''' attribute.
    ''' </summary>
    Private vALUEEXEMPTEDGOODSCLEAREDSField() As T_GENERAL_DATA_TWO
    
    Private vALUEEXEMPTEDSERVICESPROVIDEDSField() As T_GENERAL_DATA_TWO
    
    Private aMOUNTPAIDRULESIXCENVATCREDITSField() As T_GENERAL_DATA_TWO
    
    Private aMOUNTPAIDRULESIXCASHSField() As T_GENERAL_DATA_TWO
    
    Private tOTALAMOUNTRULECENVATSField() As T_GENERAL_DATA_FOUR
    
    ''' <summary>
    ''' The order of the two attributes makes no difference: XmlArray names the wrapper
    ''' VALUE-EXEMPTED-GOODS-CLEAREDS, and XmlArrayItem names each child
    ''' VALUE-EXEMPTED-GOODS-CLEARED. The same wrapper-and-item pattern holds for every list in this
    ''' class.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("VALUE-EXEMPTED-GOODS-CLEARED", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("VALUE-EXEMPTED-GOODS-CLEAREDS")>  _
    Public Property VALUEEXEMPTEDGOODSCLEAREDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.vALUEEXEMPTEDGOODSCLEAREDSField
        End Get
        Set
            Me.vALUEEXEMPTEDGOODSCLEAREDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("VALUE-EXEMPTED-SERVICES-PROVIDED", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("VALUE-EXEMPTED-SERVICES-PROVIDEDS")>  _
    Public Property VALUEEXEMPTEDSERVICESPROVIDEDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.vALUEEXEMPTEDSERVICESPROVIDEDSField
        End Get
        Set
            Me.vALUEEXEMPTEDSERVICESPROVIDEDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("AMOUNT-PAID-RULE-SIX-CENVAT-CREDIT", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("AMOUNT-PAID-RULE-SIX-CENVAT-CREDITS")>  _
    Public Property AMOUNTPAIDRULESIXCENVATCREDITS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.aMOUNTPAIDRULESIXCENVATCREDITSField
        End Get
        Set
            Me.aMOUNTPAIDRULESIXCENVATCREDITSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("AMOUNT-PAID-RULE-SIX-CASH", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("AMOUNT-PAID-RULE-SIX-CASHS")>  _
    Public Property AMOUNTPAIDRULESIXCASHS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.aMOUNTPAIDRULESIXCASHSField
        End Get
        Set
            Me.aMOUNTPAIDRULESIXCASHSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the one list here typed T_GENERAL_DATA_FOUR, whose Duration uses
    ''' T_GENERAL_DATA_FOURDuration rather than T_GENERAL_DATA_TWODuration. Entries therefore cannot
    ''' be moved between this list and the four above without conversion.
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
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlRootAttribute("AMOUNT-PAID-RULE-SIX-CASH", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class T_GENERAL_DATA_TWO
    
    ''' <summary>
    ''' Unlike most classes here, this one is not an anonymous type, so many lists reuse it by name.
    ''' Its XmlRoot name AMOUNT-PAID-RULE-SIX-CASH applies only when an instance is serialized as
    ''' the document root; inside a list, the XmlArrayItem name on the owning property is used
    ''' instead.
    ''' </summary>
    Private durationField As T_GENERAL_DATA_TWODuration
    
    ''' <summary>
    ''' Controls whether the Duration attribute is written. For example, an entry with Value set to
    ''' a number and DurationSpecified left False serializes as bare text with no Duration
    ''' attribute.
    ''' </summary>
    Private durationFieldSpecified As Boolean
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Duration() As T_GENERAL_DATA_TWODuration
        Get
            Return Me.durationField
        End Get
        Set
            Me.durationField = value
        End Set
    End Property
    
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
    ''' Inner text of the entry element. It is kept as a String, so amounts are written and read
    ''' exactly as given, with no numeric parsing or rounding here.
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
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlRootAttribute("CENVAT-CLO-BAL", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class T_GENERAL_DATA_FOUR
    
    ''' <summary>
    ''' Shaped exactly like T_GENERAL_DATA_TWO apart from its Duration type. The XmlRoot name
    ''' CENVAT-CLO-BAL is used only when an instance is the document root; list properties rename it
    ''' through XmlArrayItem, as with TOTAL or TOTAL-UT-CR.
    ''' </summary>
    Private durationField As T_GENERAL_DATA_FOURDuration
    
    Private durationFieldSpecified As Boolean
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Duration() As T_GENERAL_DATA_FOURDuration
        Get
            Return Me.durationField
        End Get
        Set
            Me.durationField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same Specified rule as the other entry class: Duration is emitted only when this
    ''' is True, and reading sets it only when the attribute is present.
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
    ''' Kept as text like the other Value properties, so a total is whatever string was read or
    ''' assigned, and it is never recomputed here.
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
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("CHALLAN-NUMBER-CENVAT", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class CHALLANNUMBERCENVAT
    
    ''' <summary>
    ''' Same shape as CHALLANNUMBER, but its Month uses CHALLANNUMBERCENVATMonth. The two classes'
    ''' month values are distinct types and cannot be assigned across without conversion.
    ''' </summary>
    Private monthField As CHALLANNUMBERCENVATMonth
    
    Private monthFieldSpecified As Boolean
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Month() As CHALLANNUMBERCENVATMonth
        Get
            Return Me.monthField
        End Get
        Set
            Me.monthField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set to True together with Month for the attribute to be written. It is False after
    ''' reading a CHALLAN-NUMBER-CENVAT element that has no Month attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MonthSpecified() As Boolean
        Get
            Return Me.monthFieldSpecified
        End Get
        Set
            Me.monthFieldSpecified = value
        End Set
    End Property
    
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
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("CENVAT-CR-ST-CE", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class CENVATCRSTCE
    
    ''' <summary>
    ''' Layout matches CENVATCREDHIGHEDCESS except for the closing-balance list, which is wrapped in
    ''' CENVAT-CLO-BALS here and in ED-HIGHED-CESS-CLO-BALS there.
    ''' </summary>
    Private oPENINGBALANCESField() As T_GENERAL_DATA_TWO
    
    Private cREDITTAKENONField As CREDITTAKENON
    
    Private cREDITUTILIZEDField As CREDITUTILIZED
    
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
    ''' A single nested block. When it is Nothing, the CREDIT-TAKEN-ON element is omitted on write,
    ''' and on read it stays Nothing if the element is absent.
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
    ''' Each closing-balance entry is a T_GENERAL_DATA_FOUR written as CENVAT-CLO-BAL, which matches
    ''' that class's own XmlRoot name.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("CREDIT-TAKEN-ON", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class CREDITTAKENON
    
    ''' <summary>
    ''' Five lists of T_GENERAL_DATA_TWO entries are followed by a list of totals; the totals list
    ''' alone uses the T_GENERAL_DATA_FOUR entry class.
    ''' </summary>
    Private iNPUTSField() As T_GENERAL_DATA_TWO
    
    Private cAPITALGOODSField() As T_GENERAL_DATA_TWO
    
    Private dIRECTINPUTSERVICESRECDSField() As T_GENERAL_DATA_TWO
    
    Private iNPUTSERVICEDISTRIBUTORRECDSField() As T_GENERAL_DATA_TWO
    
    Private lTUINTERUNITTRANSFERSField() As T_GENERAL_DATA_TWO
    
    Private tOTALSField() As T_GENERAL_DATA_FOUR
    
    ''' <summary>
    ''' Only XmlArrayItem is given, so the wrapper element takes the property name INPUTS and holds
    ''' INPUT children. TOTALS at the end of the class follows the same rule with TOTAL children.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("INPUT", IsNullable:=false)>  _
    Public Property INPUTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSField
        End Get
        Set
            Me.iNPUTSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("CAPITAL-GOOD", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("CAPITAL-GOODS")>  _
    Public Property CAPITALGOODS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cAPITALGOODSField
        End Get
        Set
            Me.cAPITALGOODSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("DIRECT-INPUT-SERVICES-RECDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("DIRECT-INPUT-SERVICES-RECD", IsNullable:=false)>  _
    Public Property DIRECTINPUTSERVICESRECDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.dIRECTINPUTSERVICESRECDSField
        End Get
        Set
            Me.dIRECTINPUTSERVICESRECDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("INPUT-SERVICE-DISTRIBUTOR-RECDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("INPUT-SERVICE-DISTRIBUTOR-RECD", IsNullable:=false)>  _
    Public Property INPUTSERVICEDISTRIBUTORRECDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICEDISTRIBUTORRECDSField
        End Get
        Set
            Me.iNPUTSERVICEDISTRIBUTORRECDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("LTU-INTER-UNIT-TRANSFER", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("LTU-INTER-UNIT-TRANSFERS")>  _
    Public Property LTUINTERUNITTRANSFERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.lTUINTERUNITTRANSFERSField
        End Get
        Set
            Me.lTUINTERUNITTRANSFERSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The wrapper is named TOTALS after the property, with TOTAL children. Any sum across the
    ''' lists above is left to the caller, since nothing here computes it.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("TOTAL", IsNullable:=false)>  _
    Public Property TOTALS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.tOTALSField
        End Get
        Set
            Me.tOTALSField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("CREDIT-UTILIZED", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class CREDITUTILIZED
    
    ''' <summary>
    ''' Eight lists of T_GENERAL_DATA_TWO entries are followed by a T_GENERAL_DATA_FOUR total list,
    ''' and every list has both a hyphenated wrapper name and a hyphenated item name.
    ''' </summary>
    Private sTPYMNTSField() As T_GENERAL_DATA_TWO
    
    Private eDCESSPYMNTSField() As T_GENERAL_DATA_TWO
    
    Private eXCISEPYMNTSField() As T_GENERAL_DATA_TWO
    
    Private pYMNTEDCESSSERVICESField() As T_GENERAL_DATA_TWO
    
    Private pYMNTEDCESSGOODSField() As T_GENERAL_DATA_TWO
    
    Private iPCAPITALGOODSREMCLEARANCESField() As T_GENERAL_DATA_TWO
    
    Private iNTERUNITTRANSFERLTUSField() As T_GENERAL_DATA_TWO
    
    Private fIVEBPAYMENTRULESIXSField() As T_GENERAL_DATA_TWO
    
    Private tOTALUTCRSField() As T_GENERAL_DATA_FOUR
    
    ''' <summary>
    ''' Abbreviated names such as ST-PYMNTS are the literal XML element names, so they must match
    ''' the documents being read character for character.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("ST-PYMNTS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ST-PYMNT", IsNullable:=false)>  _
    Public Property STPYMNTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sTPYMNTSField
        End Get
        Set
            Me.sTPYMNTSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("ED-CESS-PYMNTS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-PYMNT", IsNullable:=false)>  _
    Public Property EDCESSPYMNTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDCESSPYMNTSField
        End Get
        Set
            Me.eDCESSPYMNTSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("EXCISE-PYMNTS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EXCISE-PYMNT", IsNullable:=false)>  _
    Public Property EXCISEPYMNTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eXCISEPYMNTSField
        End Get
        Set
            Me.eXCISEPYMNTSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("PYMNT-ED-CESS-SERVICES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-ED-CESS-SERVICE", IsNullable:=false)>  _
    Public Property PYMNTEDCESSSERVICES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTEDCESSSERVICESField
        End Get
        Set
            Me.pYMNTEDCESSSERVICESField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("PYMNT-ED-CESS-GOODS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-ED-CESS-GOOD", IsNullable:=false)>  _
    Public Property PYMNTEDCESSGOODS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTEDCESSGOODSField
        End Get
        Set
            Me.pYMNTEDCESSGOODSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("IP-CAPITAL-GOODS-REM-CLEARANCE", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("IP-CAPITAL-GOODS-REM-CLEARANCES")>  _
    Public Property IPCAPITALGOODSREMCLEARANCES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iPCAPITALGOODSREMCLEARANCESField
        End Get
        Set
            Me.iPCAPITALGOODSREMCLEARANCESField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("INTER-UNIT-TRANSFER-LTU", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("INTER-UNIT-TRANSFER-LTUS")>  _
    Public Property INTERUNITTRANSFERLTUS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNTERUNITTRANSFERLTUSField
        End Get
        Set
            Me.iNTERUNITTRANSFERLTUSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("FIVE-B-PAYMENT-RULE-SIX", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("FIVE-B-PAYMENT-RULE-SIXS")>  _
    Public Property FIVEBPAYMENTRULESIXS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.fIVEBPAYMENTRULESIXSField
        End Get
        Set
            Me.fIVEBPAYMENTRULESIXSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The total list is written as TOTAL-UT-CRS with TOTAL-UT-CR children. Its values are stored
    ''' text and are not derived from the eight lists above.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-UT-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-UT-CR", IsNullable:=false)>  _
    Public Property TOTALUTCRS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.tOTALUTCRSField
        End Get
        Set
            Me.tOTALUTCRSField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("CENVAT-CR-ED-HIGHED-CESS", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class CENVATCREDHIGHEDCESS
    
    ''' <summary>
    ''' The OPENING-BALANCES names match those in CENVATCRSTCE, so an OPENING-BALANCES element is
    ''' read into whichever ledger class contains it.
    ''' </summary>
    Private oPENINGBALANCESField() As T_GENERAL_DATA_TWO
    
    Private cREDITTAKENONField As CREDITTAKENON
    
    Private cREDITUTILIZEDField As CREDITUTILIZED
    
    Private eDHIGHEDCESSCLOBALSField() As T_GENERAL_DATA_FOUR
    
    <System.Xml.Serialization.XmlArrayItemAttribute("OPENING-BALANCE", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("OPENING-BALANCES")>  _
    Public Property OPENINGBALANCES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPENINGBALANCESField
        End Get
        Set
            Me.oPENINGBALANCESField = value
        End Set
    End Property
    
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
    ''' This is the only part that differs from CENVATCRSTCE: closing balances sit under
    ''' ED-HIGHED-CESS-CLO-BALS with ED-HIGHED-CESS-CLO-BAL children.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("ED-HIGHED-CESS-CLO-BAL", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("ED-HIGHED-CESS-CLO-BALS")>  _
    Public Property EDHIGHEDCESSCLOBALS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.eDHIGHEDCESSCLOBALSField
        End Get
        Set
            Me.eDHIGHEDCESSCLOBALSField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DISTRIBUTOR
    
    ''' <summary>
    ''' The XmlRoot here also names no element, so DISTRIBUTOR, taken from the class name, is used
    ''' as the root element name.
    ''' </summary>
    Private sTCECENVATCRSField As STCECENVATCRS
    
    Private eDCESSHIGHEDCESSCENVATCRSField As EDCESSHIGHEDCESSCENVATCRS
    
    ''' <summary>
    ''' Each of the two blocks is a single child element, and a Nothing value leaves that element
    ''' out, so either block can be omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ST-CE-CENVAT-CRS")>  _
    Public Property STCECENVATCRS() As STCECENVATCRS
        Get
            Return Me.sTCECENVATCRSField
        End Get
        Set
            Me.sTCECENVATCRSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The XML name ED-CESS-HIGH-ED-CESS-CENVAT-CRS spells HIGH-ED with a hyphen, unlike HIGHED in
    ''' CENVAT-CR-ED-HIGHED-CESS. Each spelling is exact, and the two are not interchangeable.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-HIGH-ED-CESS-CENVAT-CRS")>  _
    Public Property EDCESSHIGHEDCESSCENVATCRS() As EDCESSHIGHEDCESSCENVATCRS
        Get
            Return Me.eDCESSHIGHEDCESSCENVATCRSField
        End Get
        Set
            Me.eDCESSHIGHEDCESSCENVATCRSField = value
        End Set
    End Property
End Class
End Namespace

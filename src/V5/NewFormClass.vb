' Maps a paid-service XML document onto objects for System.Xml.Serialization.XmlSerializer, so
' each class here is the in-memory form of one XML element and its properties are that element's
' children. PAIDSERVICE is the top of the tree: it holds one object for each paid item, and the
' STPAID, SBCCESSPAID and EDCESSPAID classes below fill three of those slots. The other classes
' each group repeated rows (arrays) under named wrapper elements. None of the code computes
' anything: the serializer reads and writes the public properties, the Order values fix the
' sequence of child elements, and the attribute names fix the element names. Every property is a
' plain get/set over its own private field, so there is no shared state and no required order of
' calls beyond assigning properties before serializing.
Namespace V5
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("PAID-SERVICE", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class PAIDSERVICE
    
    ''' <summary>
    ''' Private backing fields like this one are what Serializable-based formatters store, while
    ''' XmlSerializer only goes through the public properties. Renaming a field changes formatter
    ''' output but not the XML. Each field starts as Nothing, and the serializer omits the matching
    ''' child element until a value is assigned.
    ''' </summary>
    Private sTPAIDField As STPAID
    
    Private sBCCESSPAIDField As SBCCESSPAID
    
    Private eDCESSPAIDField As EDCESSPAID
    
    Private hIGHEREDCESSPAIDField As HIGHEREDCESSPAID
    
    Private oTHERAMTSPAIDField As OTHERAMTSPAID
    
    ''' <summary>
    ''' Every property in this class carries an explicit Order, and XmlSerializer rejects a type
    ''' where only some members have one. Any property added here therefore needs an Order too, or
    ''' the type can no longer be serialized. With Order 0, ST-PAID is written before SBC-CESS-PAID,
    ''' ED-CESS-PAID, HIGHER-ED-CESS-PAID and OTHER-AMTS-PAID, whatever order the properties are
    ''' declared in.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ST-PAID", Order:=0)>  _
    Public Property STPAID() As STPAID
        Get
            ' Returns the stored object itself, not a copy, so a caller that changes the returned
            ' STPAID changes what this PAIDSERVICE serializes.
            Return Me.sTPAIDField
        End Get
        Set
            ' Assigning Nothing makes the serializer leave out the ST-PAID element, because the
            ' element is not declared nullable.
            Me.sTPAIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' SBCCESSPAID is defined below with six arrays, fewer than STPAID and EDCESSPAID.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SBC-CESS-PAID", Order:=1)>  _
    Public Property SBCCESSPAID() As SBCCESSPAID
        Get
            Return Me.sBCCESSPAIDField
        End Get
        Set
            Me.sBCCESSPAIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-PAID", Order:=2)>  _
    Public Property EDCESSPAID() As EDCESSPAID
        Get
            Return Me.eDCESSPAIDField
        End Get
        Set
            Me.eDCESSPAIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name comes from the attribute string, so renaming the property in code leaves
    ''' the XML unchanged. Order 3 puts this element between ED-CESS-PAID and OTHER-AMTS-PAID.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("HIGHER-ED-CESS-PAID", Order:=3)>  _
    Public Property HIGHEREDCESSPAID() As HIGHEREDCESSPAID
        Get
            Return Me.hIGHEREDCESSPAIDField
        End Get
        Set
            Me.hIGHEREDCESSPAIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' OTHER-AMTS-PAID is the last child (Order 4), so a PAIDSERVICE with all five properties set
    ''' writes them in the sequence 0 through 4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("OTHER-AMTS-PAID", Order:=4)>  _
    Public Property OTHERAMTSPAID() As OTHERAMTSPAID
        Get
            Return Me.oTHERAMTSPAIDField
        End Get
        Set
            Me.oTHERAMTSPAIDField = value
        End Set
    End Property
    
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBER", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class ADVANCEPAYMENTCHALLANNUMBER
    
    ''' <summary>
    ''' The challan number is held as a String, so its text round-trips exactly, for example leading
    ''' zeros in "000123" are kept. A numeric type would drop them.
    ''' </summary>
    Private cHALNNUMBERField As String
    
    ''' <summary>
    ''' The amount is also kept as text and is never parsed or checked here. A value such as
    ''' "1500.00" is written back exactly as given, and a non-numeric string is not rejected by this
    ''' class.
    ''' </summary>
    Private aMOUNTField As String
    
    ''' <summary>
    ''' CHALN-NUMBER has Order 0, so inside each ADVANCE-PAYMENT-CHALLAN-NUMBER element it always
    ''' comes before AMOUNT.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CHALN-NUMBER", Order:=0)>  _
    Public Property CHALNNUMBER() As String
        Get
            Return Me.cHALNNUMBERField
        End Get
        Set
            Me.cHALNNUMBERField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No element name is given, so XmlSerializer uses the property name: the element is AMOUNT.
    ''' Renaming this property renames the XML element as well.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property AMOUNT() As String
        Get
            Return Me.aMOUNTField
        End Get
        Set
            Me.aMOUNTField = value
        End Set
    End Property
    
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ADVANCE-PAYMENT", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class ADVANCEPAYMENT
    
    ''' <summary>
    ''' The five arrays below each map to a wrapper element that contains repeated item elements.
    ''' When an array is Nothing, its wrapper is omitted. An empty array writes an empty wrapper,
    ''' and reading that back gives an empty array, not Nothing.
    ''' </summary>
    Private aDVANCEPAYMENTAMOUNTDEPOSITEDSField() As T_GENERAL_DATA_ONE
    
    Private aDVANCESBCCESSPAYMENTAMOUNTDEPOSITEDSField() As T_GENERAL_DATA_ONE
    
    Private aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDSField() As T_GENERAL_DATA_ONE
    
    Private aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDSField() As T_GENERAL_DATA_ONE
    
    Private aDVANCEPAYMENTCHALLANNUMBERSField() As ADVANCEPAYMENTCHALLANNUMBER
    
    ''' <summary>
    ''' XmlArray names the outer element and XmlArrayItem names each entry. For example, an array of
    ''' two T_GENERAL_DATA_ONE objects is written as ADVANCE-PAYMENT-AMOUNT-DEPOSITEDS containing
    ''' two ADVANCE-PAYMENT-AMOUNT-DEPOSITED elements, in array order. IsNullable false means a
    ''' Nothing entry gets no element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITED", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITEDS", Order:=0)>  _
    Public Property ADVANCEPAYMENTAMOUNTDEPOSITEDS() As T_GENERAL_DATA_ONE()
        Get
            ' Hands back the array itself, so writing to an element of the returned array changes
            ' this object's serialized content without calling the setter.
            Return Me.aDVANCEPAYMENTAMOUNTDEPOSITEDSField
        End Get
        Set
            Me.aDVANCEPAYMENTAMOUNTDEPOSITEDSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The two attributes are listed in the opposite order from the property above. Attribute order
    ''' in source has no effect; Order:=1 alone decides that this wrapper follows the
    ''' deposited-amounts wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("ADVANCE-SBC-CESS-PAYMENT-AMOUNT-DEPOSITEDS", Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-SBC-CESS-PAYMENT-AMOUNT-DEPOSITED", IsNullable:=false)>  _
    Public Property ADVANCESBCCESSPAYMENTAMOUNTDEPOSITEDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCESBCCESSPAYMENTAMOUNTDEPOSITEDSField
        End Get
        Set
            Me.aDVANCESBCCESSPAYMENTAMOUNTDEPOSITEDSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Holds the same item type as the two properties before it; only the wrapper and item names
    ''' and the Order tell these lists apart in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITED", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS", Order:=2)>  _
    Public Property ADVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDSField
        End Get
        Set
            Me.aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-SEC-EDU-CESS-PAYMENT-AMOUNT-DEPOSITED", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("ADVANCE-SEC-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS", Order:=3)>  _
    Public Property ADVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDSField
        End Get
        Set
            Me.aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Entries are ADVANCEPAYMENTCHALLANNUMBER objects, each written with its own CHALN-NUMBER and
    ''' AMOUNT children. That class's XmlRoot setting is ignored here, because the XmlArrayItem name
    ''' decides the element name when it is nested.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBERS", Order:=4),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBER", IsNullable:=false)>  _
    Public Property ADVANCEPAYMENTCHALLANNUMBERS() As ADVANCEPAYMENTCHALLANNUMBER()
        Get
            Return Me.aDVANCEPAYMENTCHALLANNUMBERSField
        End Get
        Set
            Me.aDVANCEPAYMENTCHALLANNUMBERSField = value
        End Set
    End Property
    
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("VAL-ST-EXEMPT-RECEPIENT", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class VALSTEXEMPTRECEPIENT
    
    ''' <summary>
    ''' The seven arrays in this class mix three item types. Five hold T_GENERAL_DATA_PAYABLE, one
    ''' holds T_GENERAL_DATA_SPEC and one holds T_GENERAL_DATA_TWO. Changing a field's item type
    ''' changes which child elements the serializer expects inside each item.
    ''' </summary>
    Private aMTRECDEXPSRVSField() As T_GENERAL_DATA_PAYABLE
    
    Private aMTRECDEXEMPTSRVSField() As T_GENERAL_DATA_PAYABLE
    
    Private aMTPAIDPUREAGENTSField() As T_GENERAL_DATA_PAYABLE
    
    Private aBTMTAMTCLAIMEDSField() As T_GENERAL_DATA_PAYABLE
    
    ''' <summary>
    ''' This is the only T_GENERAL_DATA_SPEC list in the file. Its entries sit at Order 4, between
    ''' the abatement claims and the specific claimed amounts.
    ''' </summary>
    Private sPECIFICCLAMDDETAILSField() As T_GENERAL_DATA_SPEC
    
    Private sPECIFICCLAMDAMOUNTSField() As T_GENERAL_DATA_PAYABLE
    
    Private tOTALAMOUNTCLAMDDEDUCTNSField() As T_GENERAL_DATA_TWO
    
    ''' <summary>
    ''' Order 0 makes AMT-RECD-EXP-SRVS the first child of VAL-ST-EXEMPT-RECEPIENT whenever it is
    ''' present. If it is Nothing, the next present wrapper comes first instead.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-EXP-SRV", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-EXP-SRVS", Order:=0)>  _
    Public Property AMTRECDEXPSRVS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTRECDEXPSRVSField
        End Get
        Set
            Me.aMTRECDEXPSRVSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-EXEMPT-SRV", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-EXEMPT-SRVS", Order:=1)>  _
    Public Property AMTRECDEXEMPTSRVS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTRECDEXEMPTSRVSField
        End Get
        Set
            Me.aMTRECDEXEMPTSRVSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("AMT-PAID-PURE-AGENT", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("AMT-PAID-PURE-AGENTS", Order:=2)>  _
    Public Property AMTPAIDPUREAGENTS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTPAIDPUREAGENTSField
        End Get
        Set
            Me.aMTPAIDPUREAGENTSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The item name ABTMT-AMT-CLAIMED drops the trailing S of the wrapper name. That pattern holds
    ''' for every list in this file, so a new list should follow it to stay consistent.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("ABTMT-AMT-CLAIMEDS", Order:=3),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ABTMT-AMT-CLAIMED", IsNullable:=false)>  _
    Public Property ABTMTAMTCLAIMEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aBTMTAMTCLAIMEDSField
        End Get
        Set
            Me.aBTMTAMTCLAIMEDSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' SPECIFIC-CLAMD-DETAILS and SPECIFIC-CLAMD-AMOUNTS are separate sibling lists (Orders 4 and
    ''' 5). Nothing in this class links the nth detail to the nth amount, so callers that need such
    ''' a pairing must keep both arrays aligned themselves.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("SPECIFIC-CLAMD-DETAILS", Order:=4),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SPECIFIC-CLAMD-DETAIL", IsNullable:=false)>  _
    Public Property SPECIFICCLAMDDETAILS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.sPECIFICCLAMDDETAILSField
        End Get
        Set
            Me.sPECIFICCLAMDDETAILSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("SPECIFIC-CLAMD-AMOUNT", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("SPECIFIC-CLAMD-AMOUNTS", Order:=5)>  _
    Public Property SPECIFICCLAMDAMOUNTS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sPECIFICCLAMDAMOUNTSField
        End Get
        Set
            Me.sPECIFICCLAMDAMOUNTSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' TOTAL-AMOUNT-CLAMD-DEDUCTNS is written last (Order 6) and uses T_GENERAL_DATA_TWO. The total
    ''' is a stored list like the others; this class never derives it from the lists above.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTN", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTNS", Order:=6)>  _
    Public Property TOTALAMOUNTCLAMDDEDUCTNS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.tOTALAMOUNTCLAMDDEDUCTNSField
        End Get
        Set
            Me.tOTALAMOUNTCLAMDDEDUCTNSField = value
        End Set
    End Property
    
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("GR-AMT-RECD-MNY-RECEPIENT", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class GRAMTRECDMNYRECEPIENT
    
    ''' <summary>
    ''' Eight arrays map to the children of GR-AMT-RECD-MNY-RECEPIENT with Orders 0 through 7. Seven
    ''' use T_GENERAL_DATA_PAYABLE and the final taxable-value list uses T_GENERAL_DATA_TWO.
    ''' </summary>
    Private sRVPROVIDEDSField() As T_GENERAL_DATA_PAYABLE
    
    Private sRVTOBEPROVIDEDSField() As T_GENERAL_DATA_PAYABLE
    
    Private aMTTAXPROVISORULESIXONESERVICESField() As T_GENERAL_DATA_PAYABLE
    
    Private mNYEQUIVCONSRECVDOTHTHANMNYSField() As T_GENERAL_DATA_PAYABLE
    
    Private aMTCHRDRECVDNONTAXTERITRYSField() As T_GENERAL_DATA_PAYABLE
    
    Private aMTCHRDRECVDNONTAXOTHRTERITRYSField() As T_GENERAL_DATA_PAYABLE
    
    Private aMTSTPAYBLPRCSField() As T_GENERAL_DATA_PAYABLE
    
    Private gRTAXABLEVALUESField() As T_GENERAL_DATA_TWO
    
    ''' <summary>
    ''' SRV-PROVIDEDS comes first (Order 0) and SRV-TOBE-PROVIDEDS second. Both hold the same item
    ''' type, so only the wrapper name tells the two lists apart when read back.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("SRV-PROVIDED", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("SRV-PROVIDEDS", Order:=0)>  _
    Public Property SRVPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sRVPROVIDEDSField
        End Get
        Set
            Me.sRVPROVIDEDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SRV-TOBE-PROVIDEDS", Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SRV-TOBE-PROVIDED", IsNullable:=false)>  _
    Public Property SRVTOBEPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sRVTOBEPROVIDEDSField
        End Get
        Set
            Me.sRVTOBEPROVIDEDSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name spells the rule out in words (SIX-ONE), while the STPAID rule lists use
    ''' digits (6-3, 6-4A). The XML names must be matched exactly as written, not normalised.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICE", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICES", Order:=2)>  _
    Public Property AMTTAXPROVISORULESIXONESERVICES() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTTAXPROVISORULESIXONESERVICESField
        End Get
        Set
            Me.aMTTAXPROVISORULESIXONESERVICESField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNYS", Order:=3),  _
     System.Xml.Serialization.XmlArrayItemAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNY", IsNullable:=false)>  _
    Public Property MNYEQUIVCONSRECVDOTHTHANMNYS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.mNYEQUIVCONSRECVDOTHTHANMNYSField
        End Get
        Set
            Me.mNYEQUIVCONSRECVDOTHTHANMNYSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This list and the next one (Orders 4 and 5) differ only by OTHR in their names, so an edit
    ''' to one name must be checked against the other to avoid swapping them.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("AMT-CHRD-RECVD-NON-TAX-TERITRYS", Order:=4),  _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-CHRD-RECVD-NON-TAX-TERITRY", IsNullable:=false)>  _
    Public Property AMTCHRDRECVDNONTAXTERITRYS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTCHRDRECVDNONTAXTERITRYSField
        End Get
        Set
            Me.aMTCHRDRECVDNONTAXTERITRYSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("AMT-CHRD-RECVD-NON-TAX-OTHR-TERITRYS", Order:=5),  _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-CHRD-RECVD-NON-TAX-OTHR-TERITRY", IsNullable:=false)>  _
    Public Property AMTCHRDRECVDNONTAXOTHRTERITRYS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTCHRDRECVDNONTAXOTHRTERITRYSField
        End Get
        Set
            Me.aMTCHRDRECVDNONTAXOTHRTERITRYSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' AMT-ST-PAYBL-PRCS is the seventh wrapper (Order 6), placed just before the gross taxable
    ''' values.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("AMT-ST-PAYBL-PRCS", Order:=6),  _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-ST-PAYBL-PRC", IsNullable:=false)>  _
    Public Property AMTSTPAYBLPRCS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTSTPAYBLPRCSField
        End Get
        Set
            Me.aMTSTPAYBLPRCSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Order 7 makes GR-TAXABLE-VALUES the final child. Like every other list here, it is stored as
    ''' given and not computed from the preceding arrays.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("GR-TAXABLE-VALUES", Order:=7),  _
     System.Xml.Serialization.XmlArrayItemAttribute("GR-TAXABLE-VALUE", IsNullable:=false)>  _
    Public Property GRTAXABLEVALUES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.gRTAXABLEVALUESField
        End Get
        Set
            Me.gRTAXABLEVALUESField = value
        End Set
    End Property
    
End Class

''' <summary>
''' STPAID holds eight arrays written in Orders 0 through 7. EDCESSPAID below uses the same element
''' names in the same sequence, and SBCCESSPAID uses a six-member subset. Unlike the classes above,
''' it is declared without Partial.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ST-PAID", [Namespace]:="", IsNullable:=false)>  _
Public Class STPAID
    
    ''' <summary>
    ''' Each field is Nothing until assigned, so a new STPAID serializes as an empty ST-PAID element
    ''' with no children.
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
    ''' XmlArray gives no name, so the wrapper is named after the property: CASHS, holding CASH
    ''' items. For example, two entries are written as a CASHS element with two CASH children,
    ''' placed first because of Order 0.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CASH", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
    Public Property CASHS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cASHSField
        End Get
        Set
            Me.cASHSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' CENVAT-CRS follows CASHS (Order 1). SBCCESSPAID has no such list, so moving data between the
    ''' two classes cannot carry this array across.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CR", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("CENVAT-CRS", Order:=1)>  _
    Public Property CENVATCRS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cENVATCRSField
        End Get
        Set
            Me.cENVATCRSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' TAX-RULE-SIX-ONE-AS is the plural wrapper and TAX-RULE-SIX-ONE-A is the single item,
    ''' following the same trailing-S pattern as the other lists.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TAX-RULE-SIX-ONE-AS", Order:=2),  _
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
    ''' Orders 3, 4 and 5 hold the three RULE-6 adjustment lists in the sequence 6-3, 6-4A, 6-4C.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS", Order:=3),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false)>  _
    Public Property RULE63EXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE63EXCESSPAIDEARLIERADJSField
        End Get
        Set
            Me.rULE63EXCESSPAIDEARLIERADJSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS", Order:=4)>  _
    Public Property RULE64AEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64AEXCESSPAIDEARLIERADJSField
        End Get
        Set
            Me.rULE64AEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The 6-4C list exists here and in EDCESSPAID but not in SBCCESSPAID, so code that fills all
    ''' three classes in the same way must skip it for SBCCESSPAID.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJS", Order:=5),  _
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
    ''' No wrapper name is given, so it is the property name BOOK_GOVT_DEPT_ADJS, with underscores
    ''' unlike the hyphenated names elsewhere. Renaming this property would change the XML element
    ''' name.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=6),  _
     System.Xml.Serialization.XmlArrayItemAttribute("BOOK_GOVT_DEPT_ADJ", IsNullable:=false)>  _
    Public Property BOOK_GOVT_DEPT_ADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.bOOK_GOVT_DEPT_ADJSField
        End Get
        Set
            Me.bOOK_GOVT_DEPT_ADJSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' TOTAL-TAX-PAIDS is the last child (Order 7) and the only list in this class of type
    ''' T_GENERAL_DATA_THREE. Its entries are stored as supplied, not summed from the other lists.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-TAX-PAIDS", Order:=7),  _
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

''' <summary>
''' SBCCESSPAID carries six of the eight STPAID lists, without CENVAT-CRS and RULE-6-4C. Its Orders
''' run 0 through 5, so the same element names get different Order numbers here than in STPAID. Only
''' the relative sequence within each class matters.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SBC-CESS-PAID", [Namespace]:="", IsNullable:=false)>  _
Public Class SBCCESSPAID
    
    ''' <summary>
    ''' An object created with New has every list set to Nothing, and each such list is left out of
    ''' the SBC-CESS-PAID element.
    ''' </summary>
    Private cASHSField() As T_GENERAL_DATA_ONE
    
    Private tAXRULESIXONEASField() As T_GENERAL_DATA_ONE
    
    Private rULE63EXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE
    
    Private rULE64AEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE
    
    Private bOOK_GOVT_DEPT_ADJSField() As T_GENERAL_DATA_ONE
    
    Private tOTALTAXPAIDSField() As T_GENERAL_DATA_THREE
    
    ''' <summary>
    ''' The unnamed XmlArray again yields a CASHS wrapper with CASH items. Here the attribute order
    ''' is reversed from STPAID, which changes nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CASH", IsNullable:=false)>  _
    Public Property CASHS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cASHSField
        End Get
        Set
            Me.cASHSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("TAX-RULE-SIX-ONE-AS", Order:=1),  _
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
    ''' Order 2 here corresponds to Order 3 in STPAID, because the CENVAT-CRS slot is missing from
    ''' this class.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS", Order:=2)>  _
    Public Property RULE63EXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE63EXCESSPAIDEARLIERADJSField
        End Get
        Set
            Me.rULE63EXCESSPAIDEARLIERADJSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS", Order:=3)>  _
    Public Property RULE64AEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64AEXCESSPAIDEARLIERADJSField
        End Get
        Set
            Me.rULE64AEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The wrapper is named from the property, BOOK_GOVT_DEPT_ADJS, and takes Order 4 here.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("BOOK_GOVT_DEPT_ADJ", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=4)>  _
    Public Property BOOK_GOVT_DEPT_ADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.bOOK_GOVT_DEPT_ADJSField
        End Get
        Set
            Me.bOOK_GOVT_DEPT_ADJSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Order 5 makes TOTAL-TAX-PAIDS the last child of SBC-CESS-PAID, matching its last position in
    ''' the other two paid classes.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-TAX-PAID", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("TOTAL-TAX-PAIDS", Order:=5)>  _
    Public Property TOTALTAXPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALTAXPAIDSField
        End Get
        Set
            Me.tOTALTAXPAIDSField = value
        End Set
    End Property
    
End Class

''' <summary>
''' EDCESSPAID has the same eight lists, element names and Order values as STPAID. Only its root
''' name, ED-CESS-PAID, differs, so data can be copied between the two property by property.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ED-CESS-PAID", [Namespace]:="", IsNullable:=false)>  _
Public Class EDCESSPAID
    
    ''' <summary>
    ''' These fields mirror STPAID's one for one, and each stays Nothing (and is omitted from the
    ''' XML) until assigned.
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
    ''' CASHS is the wrapper name taken from the property, with CASH items, and it is written first.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CASH", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
    Public Property CASHS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cASHSField
        End Get
        Set
            Me.cASHSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CR", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("CENVAT-CRS", Order:=1)>  _
    Public Property CENVATCRS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cENVATCRSField
        End Get
        Set
            Me.cENVATCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("TAX-RULE-SIX-ONE-AS", Order:=2),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TAX-RULE-SIX-ONE-A", IsNullable:=false)>  _
    Public Property TAXRULESIXONEAS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.tAXRULESIXONEASField
        End Get
        Set
            Me.tAXRULESIXONEASField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS", Order:=3)>  _
    Public Property RULE63EXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE63EXCESSPAIDEARLIERADJSField
        End Get
        Set
            Me.rULE63EXCESSPAIDEARLIERADJSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The 6-4A adjustments sit at Order 4, after the 6-3 list and before the 6-4C list, as in
    ''' STPAID.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS", Order:=4)>  _
    Public Property RULE64AEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64AEXCESSPAIDEARLIERADJSField
        End Get
        Set
            Me.rULE64AEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJS", Order:=5),  _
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
    ''' As in STPAID, the wrapper name BOOK_GOVT_DEPT_ADJS comes from the property name, so the
    ''' property cannot be renamed without changing the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=6),  _
     System.Xml.Serialization.XmlArrayItemAttribute("BOOK_GOVT_DEPT_ADJ", IsNullable:=false)>  _
    Public Property BOOK_GOVT_DEPT_ADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.bOOK_GOVT_DEPT_ADJSField
        End Get
        Set
            Me.bOOK_GOVT_DEPT_ADJSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' TOTAL-TAX-PAIDS closes the element at Order 7 and, as in the other paid classes, is the only
    ''' T_GENERAL_DATA_THREE list.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-TAX-PAID", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("TOTAL-TAX-PAIDS", Order:=7)>  _
    Public Property TOTALTAXPAIDS() As T_GENERAL_DATA_THREE()
        Get
            ' Returns the stored array reference, so edits through the returned array appear in
            ' later serialization of this object.
            Return Me.tOTALTAXPAIDSField
        End Get
        Set
            Me.tOTALTAXPAIDSField = value
        End Set
    End Property
    
End Class

End Namespace

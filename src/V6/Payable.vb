' Maps the PAYABLE-SERVICE XML element and everything nested under it onto plain classes that
' System.Xml.Serialization.XmlSerializer can read into and write out. PAYABLESERVICE is the root:
' it holds flags, two notification-number lists, an order-number block and a SERVICE-PROVIDER
' element. SERVICE-PROVIDER holds SERVICE-TAX-PAYABLE, which in turn holds the GR-AMT-RECD-MNY and
' VAL-ST-EXEMPT blocks plus fourteen wrapped lists of amount records. Every property here only
' stores and returns its private field, so element names, nesting, omission of empty parts and
' attribute-versus-text placement all come from the serialization attributes, not from any logic.
' No state is shared between instances, and no call order is needed beyond filling in the tree
' before serializing it.
Imports System.Xml.Serialization
Namespace V6
''' <summary>
''' Document root. XmlRoot fixes the top element as PAYABLE-SERVICE with an empty namespace, so a
''' serializer built for this type expects exactly that unqualified name, and Deserialize throws
''' InvalidOperationException when the root differs. IsNullable False means a Nothing root is never
''' written as an xsi:nil element. DebuggerStepThrough makes the debugger step over these accessors,
''' and Serializable only affects runtime field serialization, not XmlSerializer.
''' </summary>
<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategory("code"), _
System.Xml.Serialization.XmlType(AnonymousType:=True), _
System.Xml.Serialization.XmlRoot("PAYABLE-SERVICE", Namespace:="", IsNullable:=False)> _
Public Class PAYABLESERVICE

    ''' <summary>
    ''' Backing fields hold the only state; each public property below reads and writes exactly one
    ''' of them with no checks.
    ''' </summary>
    Private sUBCLAUSENUMBERField As String

    ''' <summary>
    ''' The provider flag, partial flag and percent here mirror the receiver set below; nothing in
    ''' this class checks that a percent is present only when a partial flag is.
    ''' </summary>
    Private sERVICEPROVIDERRULE68FLGField As AT_BOOLEAN

    Private sERVICEPROVIDERRULE68PARTIALFLGField As AT_BOOLEAN

    ''' <summary>
    ''' Kept as text: the serializer copies the element's content verbatim, so "12.5" stays "12.5"
    ''' and a non-numeric value is accepted with no numeric check at this level.
    ''' </summary>
    Private sERVICEPROVIDERRULE68PERCENTField As String

    Private sERVICERECIEVERRULE68FLGField As AT_BOOLEAN

    Private sERVICERECIEVERRULE68PARTIALFLGField As AT_BOOLEAN

    Private sERVICERECIEVERRULE68PERCENTField As String

    Private bENEFITEXEMPTIONNOTIFICATIONField As AT_BOOLEAN

    ''' <summary>
    ''' A Nothing array makes the serializer leave out the whole NOTIFICATION-NUMBERS wrapper when
    ''' writing; an absent wrapper on reading leaves this field Nothing.
    ''' </summary>
    Private nOTIFICATIONNUMBERSField() As ENOTIFICATIONNUMBERDET

    Private aBATEMENTCLAIMEDNOTIFICATIONField As AT_BOOLEAN

    Private nOTIFICATIONABTNUMBERSField() As ABTNOTIFICATIONNUMBERDET

    Private pROVISIONALLYASSESSEDField As AT_BOOLEAN

    Private pAORDERNOSField As PAORDERNOS

    Private sERVICEPROVIDERField As SERVICEPROVIDER

    Private sERVICERECEPIENTField As SERVICERECEPIENT

    ''' <summary>
    ''' XML element names are matched case-sensitively against the attribute string, not the
    ''' property name. A Nothing value is omitted from the output, while an empty string writes an
    ''' empty SUB-CLAUSE-NUMBER element, so the two read back differently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SUB-CLAUSE-NUMBER")> _
    Public Property SUBCLAUSENUMBER() As String
        Get
            Return Me.sUBCLAUSENUMBERField
        End Get
        Set(ByVal value As String)
            Me.sUBCLAUSENUMBERField = value
        End Set
    End Property

    ''' <summary>
    ''' The property name drops the hyphens of the element name; renaming the property leaves the
    ''' XML unchanged, but editing the string changes which element is read and written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SERVICE-PROVIDER-RULE-6-8-FLG")> _
    Public Property SERVICEPROVIDERRULE68FLG() As AT_BOOLEAN
        Get
            Return Me.sERVICEPROVIDERRULE68FLGField
        End Get
        Set(ByVal value As AT_BOOLEAN)
            Me.sERVICEPROVIDERRULE68FLGField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("SERVICE-PROVIDER-RULE-6-8-PARTIAL-FLG")> _
    Public Property SERVICEPROVIDERRULE68PARTIALFLG() As AT_BOOLEAN
        Get
            Return Me.sERVICEPROVIDERRULE68PARTIALFLGField
        End Get
        Set(ByVal value As AT_BOOLEAN)
            Me.sERVICEPROVIDERRULE68PARTIALFLGField = value
        End Set
    End Property

    ''' <summary>
    ''' Same text-only handling as the receiver percent: whatever characters appear in the element
    ''' come back unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SERVICE-PROVIDER-RULE-6-8-PERCENT")> _
    Public Property SERVICEPROVIDERRULE68PERCENT() As String
        Get
            Return Me.sERVICEPROVIDERRULE68PERCENTField
        End Get
        Set(ByVal value As String)
            Me.sERVICEPROVIDERRULE68PERCENTField = value
        End Set
    End Property

    ''' <summary>
    ''' The element strings for the receiver set must match incoming documents character for
    ''' character; an element whose name differs is treated as unknown, which XmlSerializer skips by
    ''' default, leaving this field at its default.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SERVICE-RECIEVER-RULE-6-8-FLG")> _
    Public Property SERVICERECIEVERRULE68FLG() As AT_BOOLEAN
        Get
            Return Me.sERVICERECIEVERRULE68FLGField
        End Get
        Set(ByVal value As AT_BOOLEAN)
            Me.sERVICERECIEVERRULE68FLGField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("SERVICE-RECIEVER-RULE-6-8-PARTIAL-FLG")> _
    Public Property SERVICERECIEVERRULE68PARTIALFLG() As AT_BOOLEAN
        Get
            Return Me.sERVICERECIEVERRULE68PARTIALFLGField
        End Get
        Set(ByVal value As AT_BOOLEAN)
            Me.sERVICERECIEVERRULE68PARTIALFLGField = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as a string for the same reason as the provider percent; no range check is made here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SERVICE-RECIEVER-RULE-6-8-PERCENT")> _
    Public Property SERVICERECIEVERRULE68PERCENT() As String
        Get
            Return Me.sERVICERECIEVERRULE68PERCENTField
        End Get
        Set(ByVal value As String)
            Me.sERVICERECIEVERRULE68PERCENTField = value
        End Set
    End Property

    ''' <summary>
    ''' Sits just before the NOTIFICATION-NUMBERS list it relates to; the class does not tie this
    ''' flag's value to whether that list is present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("BENEFIT-EXEMPTION-NOTIFICATION")> _
    Public Property BENEFITEXEMPTIONNOTIFICATION() As AT_BOOLEAN
        Get
            Return Me.bENEFITEXEMPTIONNOTIFICATIONField
        End Get
        Set(ByVal value As AT_BOOLEAN)
            Me.bENEFITEXEMPTIONNOTIFICATIONField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlArray names the wrapper and XmlArrayItem names each entry, giving NOTIFICATION-NUMBERS
    ''' containing repeated E-NOTIFICATION-NUMBER-DET elements. With IsNullable False, Nothing
    ''' entries are skipped when writing, so an array of three with a Nothing in the middle is
    ''' written as two items and reads back as a two-element array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("E-NOTIFICATION-NUMBER-DET", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("NOTIFICATION-NUMBERS")> _
    Public Property NOTIFICATIONNUMBERS() As ENOTIFICATIONNUMBERDET()
        Get
            Return Me.nOTIFICATIONNUMBERSField
        End Get
        Set(ByVal value As ENOTIFICATIONNUMBERDET())
            Me.nOTIFICATIONNUMBERSField = value
        End Set
    End Property

    ''' <summary>
    ''' Plays the same role for the NOTIFICATION-ABT-NUMBERS list as BENEFIT-EXEMPTION-NOTIFICATION
    ''' does for NOTIFICATION-NUMBERS; the list is kept separately and is not checked against this
    ''' flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ABATEMENT-CLAIMED-NOTIFICATION")> _
    Public Property ABATEMENTCLAIMEDNOTIFICATION() As AT_BOOLEAN
        Get
            Return Me.aBATEMENTCLAIMEDNOTIFICATIONField
        End Get
        Set(ByVal value As AT_BOOLEAN)
            Me.aBATEMENTCLAIMEDNOTIFICATIONField = value
        End Set
    End Property

    ''' <summary>
    ''' Wrapper NOTIFICATION-ABT-NUMBERS with ABT-NOTIFICATION-NUMBER-DET items; Nothing entries are
    ''' dropped on write, as with the list above.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("ABT-NOTIFICATION-NUMBER-DET", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("NOTIFICATION-ABT-NUMBERS")> _
    Public Property NOTIFICATIONABTNUMBERS() As ABTNOTIFICATIONNUMBERDET()
        Get
            Return Me.nOTIFICATIONABTNUMBERSField
        End Get
        Set(ByVal value As ABTNOTIFICATIONNUMBERDET())
            Me.nOTIFICATIONABTNUMBERSField = value
        End Set
    End Property

    ''' <summary>
    ''' Sits ahead of PA-ORDER-NOS in the member order; element order in the output follows the
    ''' order in which the serializer reflects these members, so reordering properties changes the
    ''' XML layout.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PROVISIONALLY-ASSESSED")> _
    Public Property PROVISIONALLYASSESSED() As AT_BOOLEAN
        Get
            Return Me.pROVISIONALLYASSESSEDField
        End Get
        Set(ByVal value As AT_BOOLEAN)
            Me.pROVISIONALLYASSESSEDField = value
        End Set
    End Property

    ''' <summary>
    ''' A single element, not an array: one PA-ORDER-NOS holding one order number and one date. The
    ''' property shares its type's name, which Visual Basic allows; the XML name comes only from the
    ''' attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PA-ORDER-NOS")> _
    Public Property PAORDERNOS() As PAORDERNOS
        Get
            Return Me.pAORDERNOSField
        End Get
        Set(ByVal value As PAORDERNOS)
            Me.pAORDERNOSField = value
        End Set
    End Property

    ''' <summary>
    ''' Entry point to the tax figures: SERVICE-PROVIDER wraps SERVICE-TAX-PAYABLE, which carries
    ''' the amount blocks and lists defined below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SERVICE-PROVIDER")> _
    Public Property SERVICEPROVIDER() As SERVICEPROVIDER
        Get
            Return Me.sERVICEPROVIDERField
        End Get
        Set(ByVal value As SERVICEPROVIDER)
            Me.sERVICEPROVIDERField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("SERVICE-RECEPIENT")> _
    Public Property SERVICERECEPIENT() As SERVICERECEPIENT
        Get
            Return Me.sERVICERECEPIENTField
        End Get
        Set(ByVal value As SERVICERECEPIENT)
            Me.sERVICERECEPIENTField = value
        End Set
    End Property
End Class

''' <summary>
''' Entry type for NOTIFICATION-NUMBERS. XmlRoot applies only when an instance is serialized on its
''' own; inside PAYABLESERVICE the element name comes from XmlArrayItem, which here uses the same
''' string.
''' </summary>
<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategory("code"), _
System.Xml.Serialization.XmlType(AnonymousType:=True), _
System.Xml.Serialization.XmlRoot("E-NOTIFICATION-NUMBER-DET", Namespace:="", IsNullable:=False)> _
Public Class ENOTIFICATIONNUMBERDET

    Private nOTIFICATIONNUMBERField As String

    ''' <summary>
    ''' A plain string like the number above; no format or uniqueness across entries is enforced, so
    ''' duplicate entries round-trip as duplicates.
    ''' </summary>
    Private nOTIFICATIONSNOField As String

    <System.Xml.Serialization.XmlElementAttribute("NOTIFICATION-NUMBER")> _
    Public Property NOTIFICATIONNUMBER() As String
        Get
            Return Me.nOTIFICATIONNUMBERField
        End Get
        Set(ByVal value As String)
            Me.nOTIFICATIONNUMBERField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("NOTIFICATION-SNO")> _
    Public Property NOTIFICATIONSNO() As String
        Get
            Return Me.nOTIFICATIONSNOField
        End Get
        Set(ByVal value As String)
            Me.nOTIFICATIONSNOField = value
        End Set
    End Property
End Class

''' <summary>
''' Entry type for NOTIFICATION-ABT-NUMBERS, shaped like ENOTIFICATIONNUMBERDET but with its own
''' element names, so the two types cannot be swapped without changing the XML.
''' </summary>
<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategory("code"), _
System.Xml.Serialization.XmlType(AnonymousType:=True), _
System.Xml.Serialization.XmlRoot("ABT-NOTIFICATION-NUMBER-DET", Namespace:="", IsNullable:=False)> _
Public Class ABTNOTIFICATIONNUMBERDET

    Private nOTIFICATIONABTNUMBERField As String

    Private nOTIFICATIONABTSNOField As String

    <System.Xml.Serialization.XmlElementAttribute("NOTIFICATION-ABT-NUMBER")> _
    Public Property NOTIFICATIONABTNUMBER() As String
        Get
            Return Me.nOTIFICATIONABTNUMBERField
        End Get
        Set(ByVal value As String)
            Me.nOTIFICATIONABTNUMBERField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("NOTIFICATION-ABT-SNO")> _
    Public Property NOTIFICATIONABTSNO() As String
        Get
            Return Me.nOTIFICATIONABTSNOField
        End Get
        Set(ByVal value As String)
            Me.nOTIFICATIONABTSNOField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds the single order number and date block referenced from PAYABLESERVICE.
''' </summary>
<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategory("code"), _
System.Xml.Serialization.XmlType(AnonymousType:=True), _
System.Xml.Serialization.XmlRoot("PA-ORDER-NOS", Namespace:="", IsNullable:=False)> _
Public Class PAORDERNOS

    Private pAORDERNOField As String

    ''' <summary>
    ''' The date is a string, so no date parsing or reformatting happens: the text in PA-ORDER-DATE
    ''' is returned exactly as read and written exactly as set.
    ''' </summary>
    Private pAORDERDATEField As String

    <System.Xml.Serialization.XmlElementAttribute("PA-ORDER-NO")> _
    Public Property PAORDERNO() As String
        Get
            Return Me.pAORDERNOField
        End Get
        Set(ByVal value As String)
            Me.pAORDERNOField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("PA-ORDER-DATE")> _
    Public Property PAORDERDATE() As String
        Get
            Return Me.pAORDERDATEField
        End Get
        Set(ByVal value As String)
            Me.pAORDERDATEField = value
        End Set
    End Property
End Class

''' <summary>
''' Has one child only. A non-Nothing SERVICEPROVIDER whose child is Nothing is written as an empty
''' SERVICE-PROVIDER element, whereas a Nothing SERVICEPROVIDER omits the element entirely.
''' </summary>
<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategory("code"), _
System.Xml.Serialization.XmlType(AnonymousType:=True), _
System.Xml.Serialization.XmlRoot("SERVICE-PROVIDER", Namespace:="", IsNullable:=False)> _
Public Class SERVICEPROVIDER

    Private sERVICETAXPAYABLEField As SERVICETAXPAYABLE

    <System.Xml.Serialization.XmlElementAttribute("SERVICE-TAX-PAYABLE")> _
    Public Property SERVICETAXPAYABLE() As SERVICETAXPAYABLE
        Get
            Return Me.sERVICETAXPAYABLEField
        End Get
        Set(ByVal value As SERVICETAXPAYABLE)
            Me.sERVICETAXPAYABLEField = value
        End Set
    End Property
End Class

''' <summary>
''' Groups the two amount blocks with fourteen separate lists. Ten of the lists share
''' T_GENERAL_DATA_FIVE and two share T_GENERAL_DATA_THREE, so entries of the same type are told
''' apart only by their wrapper and item element names; moving an object from one list to another
''' changes the element it is written as.
''' </summary>
<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategory("code"), _
System.Xml.Serialization.XmlType(AnonymousType:=True), _
System.Xml.Serialization.XmlRoot("SERVICE-TAX-PAYABLE", Namespace:="", IsNullable:=False)> _
Public Class SERVICETAXPAYABLE

    ''' <summary>
    ''' Nested blocks, each written as a single element; a Nothing block is left out of the output.
    ''' </summary>
    Private gRAMTRECDMNYField As GRAMTRECDMNY

    Private vALSTEXEMPTField As VALSTEXEMPT

    ''' <summary>
    ''' Each array field below becomes its own wrapper element; a Nothing array omits that wrapper,
    ''' while an empty array is written as an empty wrapper.
    ''' </summary>
    Private nETTAXABLEVALUESField() As T_GENERAL_DATA_FIVE

    Private sTADVLRMRATEWISEBREAKUPSField() As STADVLRMRATEWISEBREAKUP

    Private sTSPECRATEWISEBREAKUPSField() As STSPECRATEWISEBREAKUP

    Private tAXPAYABLESField() As T_GENERAL_DATA_THREE

    Private lESSRDCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    Private nETTAXPAYABLESField() As T_GENERAL_DATA_THREE

    Private eDCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    Private hIGHEREDCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    Private sBCSERCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    Private sBCSPECCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    Private sBCTOTLCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    Private kKSERCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    Private kKSPECCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    Private kKTOTLCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    <System.Xml.Serialization.XmlElementAttribute("GR-AMT-RECD-MNY")> _
    Public Property GRAMTRECDMNY() As GRAMTRECDMNY
        Get
            Return Me.gRAMTRECDMNYField
        End Get
        Set(ByVal value As GRAMTRECDMNY)
            Me.gRAMTRECDMNYField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("VAL-ST-EXEMPT")> _
    Public Property VALSTEXEMPT() As VALSTEXEMPT
        Get
            Return Me.vALSTEXEMPTField
        End Get
        Set(ByVal value As VALSTEXEMPT)
            Me.vALSTEXEMPTField = value
        End Set
    End Property

    ''' <summary>
    ''' Written as NET-TAXABLE-VALUES containing NET-TAXABLE-VALUE items; with two entries the
    ''' output has two item elements in array order, and reading preserves that order.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("NET-TAXABLE-VALUE", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("NET-TAXABLE-VALUES")> _
    Public Property NETTAXABLEVALUES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.nETTAXABLEVALUESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FIVE())
            Me.nETTAXABLEVALUESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("ST-ADVLRM-RATEWISE-BREAKUP", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("ST-ADVLRM-RATEWISE-BREAKUPS")> _
    Public Property STADVLRMRATEWISEBREAKUPS() As STADVLRMRATEWISEBREAKUP()
        Get
            Return Me.sTADVLRMRATEWISEBREAKUPSField
        End Get
        Set(ByVal value As STADVLRMRATEWISEBREAKUP())
            Me.sTADVLRMRATEWISEBREAKUPSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("ST-SPEC-RATEWISE-BREAKUP", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("ST-SPEC-RATEWISE-BREAKUPS")> _
    Public Property STSPECRATEWISEBREAKUPS() As STSPECRATEWISEBREAKUP()
        Get
            Return Me.sTSPECRATEWISEBREAKUPSField
        End Get
        Set(ByVal value As STSPECRATEWISEBREAKUP())
            Me.sTSPECRATEWISEBREAKUPSField = value
        End Set
    End Property

    ''' <summary>
    ''' Uses T_GENERAL_DATA_THREE, like NET-TAX-PAYABLES below; nothing here derives the net list
    ''' from this one or from LESS-RD-CESS-PAYABLES, since all three are stored as given.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("TAX-PAYABLE", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("TAX-PAYABLES")> _
    Public Property TAXPAYABLES() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tAXPAYABLESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.tAXPAYABLESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("LESS-RD-CESS-PAYABLE", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("LESS-RD-CESS-PAYABLES")> _
    Public Property LESSRDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.lESSRDCESSPAYABLESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FIVE())
            Me.lESSRDCESSPAYABLESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("NET-TAX-PAYABLE", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("NET-TAX-PAYABLES")> _
    Public Property NETTAXPAYABLES() As T_GENERAL_DATA_THREE()
        Get
            Return Me.nETTAXPAYABLESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.nETTAXPAYABLESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-PAYABLE", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("ED-CESS-PAYABLES")> _
    Public Property EDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.eDCESSPAYABLESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FIVE())
            Me.eDCESSPAYABLESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("HIGHER-ED-CESS-PAYABLE", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("HIGHER-ED-CESS-PAYABLES")> _
    Public Property HIGHEREDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.hIGHEREDCESSPAYABLESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FIVE())
            Me.hIGHEREDCESSPAYABLESField = value
        End Set
    End Property

    ''' <summary>
    ''' The SER, SPEC and TOTL lists are each stored as supplied; this class computes no total from
    ''' the other two, so the caller must keep them consistent.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("SBC-SER-CESS-PAYABLE", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("SBC-SER-CESS-PAYABLES")> _
    Public Property SBCSERCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.sBCSERCESSPAYABLESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FIVE())
            Me.sBCSERCESSPAYABLESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("SBC-SPEC-CESS-PAYABLE", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("SBC-SPEC-CESS-PAYABLES")> _
    Public Property SBCSPECCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.sBCSPECCESSPAYABLESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FIVE())
            Me.sBCSPECCESSPAYABLESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("SBC-TOTL-CESS-PAYABLE", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("SBC-TOTL-CESS-PAYABLES")> _
    Public Property SBCTOTLCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.sBCTOTLCESSPAYABLESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FIVE())
            Me.sBCTOTLCESSPAYABLESField = value
        End Set
    End Property

    ''' <summary>
    ''' Same three-way split as the SBC lists, again with no totals computed here.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("KK-SER-CESS-PAYABLE", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("KK-SER-CESS-PAYABLES")> _
    Public Property KKSERCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.kKSERCESSPAYABLESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FIVE())
            Me.kKSERCESSPAYABLESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("KK-SPEC-CESS-PAYABLE", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("KK-SPEC-CESS-PAYABLES")> _
    Public Property KKSPECCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.kKSPECCESSPAYABLESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FIVE())
            Me.kKSPECCESSPAYABLESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("KK-TOTL-CESS-PAYABLE", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("KK-TOTL-CESS-PAYABLES")> _
    Public Property KKTOTLCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.kKTOTLCESSPAYABLESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FIVE())
            Me.kKTOTLCESSPAYABLESField = value
        End Set
    End Property
End Class

''' <summary>
''' Six lists use T_GENERAL_DATA_PAYABLE and one, GR-TAXABLE-VALUES, uses T_GENERAL_DATA_TWO; every
''' list is optional and omitted on write when Nothing.
''' </summary>
<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategory("code"), _
System.Xml.Serialization.XmlType(AnonymousType:=True), _
System.Xml.Serialization.XmlRoot("GR-AMT-RECD-MNY", Namespace:="", IsNullable:=False)> _
Public Class GRAMTRECDMNY

    Private sRVPROVIDEDSField() As T_GENERAL_DATA_PAYABLE

    Private sRVTOBEPROVIDEDSField() As T_GENERAL_DATA_PAYABLE

    Private aMTTAXPROVISORULESIXONESERVICESField() As T_GENERAL_DATA_PAYABLE

    Private aMTTAXPROVIDEDSERVICESField() As T_GENERAL_DATA_PAYABLE

    Private mNYEQUIVCONSRECVDOTHTHANMNYSField() As T_GENERAL_DATA_PAYABLE

    Private aMTSTPAYBLPRCSField() As T_GENERAL_DATA_PAYABLE

    Private gRTAXABLEVALUESField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlArrayItemAttribute("SRV-PROVIDED", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("SRV-PROVIDEDS")> _
    Public Property SRVPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sRVPROVIDEDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.sRVPROVIDEDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("SRV-TOBE-PROVIDED", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("SRV-TOBE-PROVIDEDS")> _
    Public Property SRVTOBEPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sRVTOBEPROVIDEDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.sRVTOBEPROVIDEDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICE", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICES")> _
    Public Property AMTTAXPROVISORULESIXONESERVICES() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTTAXPROVISORULESIXONESERVICESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aMTTAXPROVISORULESIXONESERVICESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("AMT-TAX-PROVIDED-SERVICE", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("AMT-TAX-PROVIDED-SERVICES")> _
    Public Property AMTTAXPROVIDEDSERVICES() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTTAXPROVIDEDSERVICESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aMTTAXPROVIDEDSERVICESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNY", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNYS")> _
    Public Property MNYEQUIVCONSRECVDOTHTHANMNYS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.mNYEQUIVCONSRECVDOTHTHANMNYSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.mNYEQUIVCONSRECVDOTHTHANMNYSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("AMT-ST-PAYBL-PRC", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("AMT-ST-PAYBL-PRCS")> _
    Public Property AMTSTPAYBLPRCS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTSTPAYBLPRCSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aMTSTPAYBLPRCSField = value
        End Set
    End Property

    ''' <summary>
    ''' Shares T_GENERAL_DATA_TWO with TOTAL-AMOUNT-CLAMD-DEDUCTNS in VAL-ST-EXEMPT, so each entry
    ''' can carry optional Duration and Description attributes around its text value; no value here
    ''' is summed from the lists above.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("GR-TAXABLE-VALUE", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("GR-TAXABLE-VALUES")> _
    Public Property GRTAXABLEVALUES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.gRTAXABLEVALUESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.gRTAXABLEVALUESField = value
        End Set
    End Property
End Class

''' <summary>
''' Unlike the other types, this one has no AnonymousType XmlType, and its XmlRoot name,
''' AMOUNT-PAID-RULE-SIX-CASH, is used only when an instance is the top-level object. A
''' GR-TAXABLE-VALUE entry serialized alone would therefore come out as AMOUNT-PAID-RULE-SIX-CASH,
''' while inside a list it takes the XmlArrayItem name.
''' </summary>
<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategory("code"), _
System.Xml.Serialization.XmlRoot("AMOUNT-PAID-RULE-SIX-CASH", Namespace:="", IsNullable:=False)> _
Public Class T_GENERAL_DATA_TWO

    Private durationField As T_GENERAL_DATA_TWODuration

    ''' <summary>
    ''' Defaults to False, so assigning Duration alone changes nothing in the output; the attribute
    ''' is written only while this flag is True. On reading, the serializer sets the flag True when
    ''' the attribute is present and leaves it False otherwise.
    ''' </summary>
    Private durationFieldSpecified As Boolean

    Private descriptionField As T_GENERAL_DATA_TWODescription

    Private descriptionFieldSpecified As Boolean

    Private valueField As String

    ''' <summary>
    ''' XmlAttribute with no name uses the property name, so this is written as a Duration
    ''' attribute; renaming the property renames the attribute in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Duration() As T_GENERAL_DATA_TWODuration
        Get
            Return Me.durationField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWODuration)
            Me.durationField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with Duration purely
    ''' by the name Duration plus Specified, so renaming either property breaks that pairing and the
    ''' attribute is then always written.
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
    ''' Written as a Description attribute, governed by DescriptionSpecified in the same way that
    ''' DurationSpecified governs Duration.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Description() As T_GENERAL_DATA_TWODescription
        Get
            Return Me.descriptionField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWODescription)
            Me.descriptionField = value
        End Set
    End Property

    ''' <summary>
    ''' Must be set True for Description to appear; left False, the attribute is omitted even when
    ''' Description has been assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property DescriptionSpecified() As Boolean
        Get
            Return Me.descriptionFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.descriptionFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlText puts this string in the element's content next to any attributes. With
    ''' DurationSpecified True and Value "500", the result is a GR-TAXABLE-VALUE element with a
    ''' Duration attribute and text 500; with the flag False, it is just a GR-TAXABLE-VALUE element
    ''' containing 500.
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

''' <summary>
''' Seven optional lists: five of T_GENERAL_DATA_PAYABLE, one of T_GENERAL_DATA_SPEC and one of
''' T_GENERAL_DATA_TWO. Like the other blocks, it stores each list exactly as supplied.
''' </summary>
<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategory("code"), _
System.Xml.Serialization.XmlType(AnonymousType:=True), _
System.Xml.Serialization.XmlRoot("VAL-ST-EXEMPT", Namespace:="", IsNullable:=False)> _
Public Class VALSTEXEMPT

    Private aMTRECDEXPSRVSField() As T_GENERAL_DATA_PAYABLE

    Private aMTRECDEXEMPTSRVSField() As T_GENERAL_DATA_PAYABLE

    Private aMTRECDPUREAGENTSField() As T_GENERAL_DATA_PAYABLE

    Private aBTMTAMTCLAIMEDSField() As T_GENERAL_DATA_PAYABLE

    Private sPECIFICCLAMDDETAILSField() As T_GENERAL_DATA_SPEC

    Private sPECIFICCLAMDAMOUNTSField() As T_GENERAL_DATA_PAYABLE

    Private tOTALAMOUNTCLAMDDEDUCTNSField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-EXP-SRV", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-EXP-SRVS")> _
    Public Property AMTRECDEXPSRVS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTRECDEXPSRVSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aMTRECDEXPSRVSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-EXEMPT-SRV", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-EXEMPT-SRVS")> _
    Public Property AMTRECDEXEMPTSRVS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTRECDEXEMPTSRVSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aMTRECDEXEMPTSRVSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-PURE-AGENT", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-PURE-AGENTS")> _
    Public Property AMTRECDPUREAGENTS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTRECDPUREAGENTSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aMTRECDPUREAGENTSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("ABTMT-AMT-CLAIMED", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("ABTMT-AMT-CLAIMEDS")> _
    Public Property ABTMTAMTCLAIMEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aBTMTAMTCLAIMEDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aBTMTAMTCLAIMEDSField = value
        End Set
    End Property

    ''' <summary>
    ''' Detail and amount entries sit in two separate lists; no field here links the nth detail to
    ''' the nth amount, so any pairing depends only on the order in which the entries are placed.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("SPECIFIC-CLAMD-DETAIL", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("SPECIFIC-CLAMD-DETAILS")> _
    Public Property SPECIFICCLAMDDETAILS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.sPECIFICCLAMDDETAILSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_SPEC())
            Me.sPECIFICCLAMDDETAILSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("SPECIFIC-CLAMD-AMOUNT", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("SPECIFIC-CLAMD-AMOUNTS")> _
    Public Property SPECIFICCLAMDAMOUNTS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sPECIFICCLAMDAMOUNTSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.sPECIFICCLAMDAMOUNTSField = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given rather than computed from the amount lists above, and uses
    ''' T_GENERAL_DATA_TWO, so each total can carry optional Duration and Description attributes.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTN", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTNS")> _
    Public Property TOTALAMOUNTCLAMDDEDUCTNS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.tOTALAMOUNTCLAMDDEDUCTNSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.tOTALAMOUNTCLAMDDEDUCTNSField = value
        End Set
    End Property
End Class
End Namespace

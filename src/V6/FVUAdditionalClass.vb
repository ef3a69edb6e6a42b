' Defines data classes that XmlSerializer maps to and from the XML of a return form: other amounts
' paid, challan and source document details, and CENVAT credit figures with their 63A credit
' lists. The classes hold no logic and share no state. Each public property only reads or writes
' its own private backing field. The attributes fix the XML element names, so the hyphenated names
' in the XML can differ from the property names. Parent objects own child arrays and objects, and
' nesting them produces the document tree, so these classes must be built up before serializing.
' None of the classes requires calls in any particular order.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Xml

Namespace V6
''' <summary>
''' Root type for an OTHER-AMTS-PAID element, with no namespace. AnonymousType means the schema
''' nests this type inside that element instead of naming it separately. IsNullable False means a
''' root of Nothing is not written as a nil element. Every property is a list held in a wrapper
''' element, so a reader that loads this class back gets one array for each wrapper it finds.
''' </summary>
<System.Serializable(),
System.Diagnostics.DebuggerStepThrough(),
System.ComponentModel.DesignerCategory("code"),
System.Xml.Serialization.XmlType(AnonymousType:=True),
System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
System.Xml.Serialization.XmlRoot("OTHER-AMTS-PAID", [Namespace]:="", IsNullable:=False)>
Public Class OTHERAMTSPAID

    ''' <summary>
    ''' Each array field starts as Nothing. If it is still Nothing at write time, XmlSerializer
    ''' leaves out the whole wrapper element, so reading that XML back gives Nothing again, not an
    ''' empty array. Because the class is marked Serializable, runtime serializers work on these
    ''' private fields, so renaming a field changes that form but leaves the XML unchanged.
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
    ''' This is the only list in the class typed T_GENERAL_DATA_SPEC. Every other list here uses
    ''' T_GENERAL_DATA_ONE or T_GENERAL_DATA_THREE.
    ''' </summary>
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC

    Private sPECIFIEDAMOUNTPAIDSField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' From this field down, each list uses T_GENERAL_DATA_THREE instead of T_GENERAL_DATA_ONE.
    ''' Changing one of these types also changes the element layout written inside each item.
    ''' </summary>
    Private tOTALOTHPAIDSField() As T_GENERAL_DATA_THREE

    Private sBCCASHARREARSField() As T_GENERAL_DATA_THREE

    Private iNTERESTSBCPAIDSField() As T_GENERAL_DATA_THREE

    Private pENALTYSBCPAIDSField() As T_GENERAL_DATA_THREE

    Private tOTALSBCOTHPAIDSField() As T_GENERAL_DATA_THREE

    Private kKCCASHARREARSField() As T_GENERAL_DATA_THREE

    Private kKCCESSCRARREARSField() As T_GENERAL_DATA_THREE

    Private iNTERESTKKCPAIDSField() As T_GENERAL_DATA_THREE

    Private pENALTYKKCPAIDSField() As T_GENERAL_DATA_THREE

    Private tOTALKKCOTHPAIDSField() As T_GENERAL_DATA_THREE

    ''' <summary>
    ''' An array of two items is written as one REV-CASH-ARREARS element holding two REV-CASH-ARREAR
    ''' children, in array order. Because IsNullable is False on the item, a Nothing entry in the
    ''' array is skipped and no nil element is written for it.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("REV-CASH-ARREAR", IsNullable:=False), _
 System.Xml.Serialization.XmlArrayAttribute("REV-CASH-ARREARS")> _
    Public Property REVCASHARREARS() As T_GENERAL_DATA_ONE()
        Get
            ' The getter returns the stored array reference itself. A caller that changes an
            ' element of the returned array therefore changes what this object serializes.
            Return Me.rEVCASHARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            ' The setter keeps the reference it is given, so the caller and this object share one
            ' array after the assignment.
            Me.rEVCASHARREARSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("REV-CR-ARREAR", IsNullable:=False), _
    System.Xml.Serialization.XmlArrayAttribute("REV-CR-ARREARS")> _
    Public Property REVCRARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rEVCRARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rEVCRARREARSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-CASH-ARREAR", IsNullable:=False), _
    System.Xml.Serialization.XmlArrayAttribute("ED-CESS-CASH-ARREARS")> _
    Public Property EDCESSCASHARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.eDCESSCASHARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.eDCESSCASHARREARSField = value
        End Set
    End Property

    ''' <summary>
    ''' Here XmlArrayAttribute comes before XmlArrayItemAttribute, which is the reverse of the
    ''' properties above. Attribute order has no effect, because the serializer reads both
    ''' attributes from the property whatever their order.
    ''' </summary>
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

    <System.Xml.Serialization.XmlArrayItemAttribute("HIGHER-ED-CESS-CR-ARREAR", IsNullable:=False), _
    System.Xml.Serialization.XmlArrayAttribute("HIGHER-ED-CESS-CR-ARREARS")> _
    Public Property HIGHEREDCESSCRARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.hIGHEREDCESSCRARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.hIGHEREDCESSCRARREARSField = value
        End Set
    End Property

    ''' <summary>
    ''' The element names spell the figure as AMOUNT-73A-PAIDS and AMOUNT-73A-PAID. Any edit to
    ''' these strings must match the XML exactly, or reading will silently leave the property as
    ''' Nothing.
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

    <System.Xml.Serialization.XmlArrayItemAttribute("INTEREST-PAID", IsNullable:=False), _
    System.Xml.Serialization.XmlArrayAttribute("INTEREST-PAIDS")> _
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

    <System.Xml.Serialization.XmlArrayItemAttribute("AMOUNT-LATE-FEE-PAID", IsNullable:=False), _
    System.Xml.Serialization.XmlArrayAttribute("AMOUNT-LATE-FEE-PAIDS")> _
    Public Property AMOUNTLATEFEEPAIDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aMOUNTLATEFEEPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.aMOUNTLATEFEEPAIDSField = value
        End Set
    End Property

    ''' <summary>
    ''' The wrapper and item names come only from these attribute strings. If the property is
    ''' renamed, the XML keeps PLEASE-SPECIFYS and PLEASE-SPECIFY as long as the strings stay the
    ''' same.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=False), _
    System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS")> _
    Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.pLEASESPECIFYSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_SPEC())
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
    ''' This wrapper and the other total wrappers are ordinary lists. The class does not compute
    ''' them from the other arrays, so the caller must fill them.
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

    ''' <summary>
    ''' The SBC lists and the KKC lists below follow the same pattern: cash arrears, interest,
    ''' penalty and total, each with its own wrapper and item names.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("SBC-CASH-ARREARS"), _
    System.Xml.Serialization.XmlArrayItemAttribute("SBC-CASH-ARREAR", IsNullable:=False)> _
    Public Property SBCCASHARREARS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.sBCCASHARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.sBCCASHARREARSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("INTEREST-SBC-PAIDS"), _
    System.Xml.Serialization.XmlArrayItemAttribute("INTEREST-SBC-PAID", IsNullable:=False)> _
    Public Property INTERESTSBCPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.iNTERESTSBCPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.iNTERESTSBCPAIDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("PENALTY-SBC-PAIDS"), _
        System.Xml.Serialization.XmlArrayItemAttribute("PENALTY-SBC-PAID", IsNullable:=False)> _
    Public Property PENALTYSBCPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.pENALTYSBCPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.pENALTYSBCPAIDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-SBC-OTH-PAID", IsNullable:=False), _
        System.Xml.Serialization.XmlArrayAttribute("TOTAL-SBC-OTH-PAIDS")> _
    Public Property TOTALSBCOTHPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALSBCOTHPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.tOTALSBCOTHPAIDSField = value
        End Set
    End Property

    ''' <summary>
    ''' This is the same cash-arrears wrapper pattern as SBC-CASH-ARREARS, using the KKC prefix.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("KKC-CASH-ARREARS"), _
    System.Xml.Serialization.XmlArrayItemAttribute("KKC-CASH-ARREAR", IsNullable:=False)> _
    Public Property KKCCASHARREARS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.kKCCASHARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.kKCCASHARREARSField = value
        End Set
    End Property

    ''' <summary>
    ''' The wrapper name here reads KKC-CESS-CR-ARREARS, while the cash list above reads
    ''' KKC-CASH-ARREARS. Only these exact strings are recognised when reading.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("KKC-CESS-CR-ARREARS"), _
    System.Xml.Serialization.XmlArrayItemAttribute("KKC-CESS-CR-ARREAR", IsNullable:=False)> _
    Public Property KKCCESSCRARREARS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.kKCCESSCRARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.kKCCESSCRARREARSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("INTEREST-KKC-PAID", IsNullable:=False), _
    System.Xml.Serialization.XmlArrayAttribute("INTEREST-KKC-PAIDS")> _
    Public Property INTERESTKKCPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.iNTERESTKKCPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.iNTERESTKKCPAIDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("PENALTY-KKC-PAID", IsNullable:=False), _
    System.Xml.Serialization.XmlArrayAttribute("PENALTY-KKC-PAIDS")> _
    Public Property PENALTYKKCPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.pENALTYKKCPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.pENALTYKKCPAIDSField = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last property in the class. When no Order is set, XmlSerializer writes elements
    ''' in member order, so moving properties around in this class can change the sequence of
    ''' wrappers written.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-KKC-OTH-PAIDS"), _
        System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-KKC-OTH-PAID", IsNullable:=False)> _
    Public Property TOTALKKCOTHPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALKKCOTHPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.tOTALKKCOTHPAIDSField = value
        End Set
    End Property
End Class

''' <summary>
''' Root type for CHALLAN-SERVICE. It holds two independent lists, challan numbers and source
''' document details, and each list sits in its own wrapper element.
''' </summary>
<System.Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlRootAttribute("CHALLAN-SERVICE", [Namespace]:="", IsNullable:=False), _
 System.ComponentModel.DesignerCategory("code"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class CHALLANSERVICE

    ''' <summary>
    ''' This field and the next start as Nothing. A list left as Nothing is omitted from the output,
    ''' and each list is serialized separately from the other.
    ''' </summary>
    Private cHALLANNUMBERSField() As CHALLANNUMBER

    Private sOURCEDOCUMENTDETAILSField() As SOURCEDOCUMENTDETAIL

    ''' <summary>
    ''' Three CHALLANNUMBER objects produce one CHALLAN-NUMBERS element holding three CHALLAN-NUMBER
    ''' children. The item name matches this type's XmlRoot name, so a single item read on its own
    ''' has the same element name.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CHALLAN-NUMBER", IsNullable:=False), System.Xml.Serialization.XmlArrayAttribute("CHALLAN-NUMBERS")> _
    Public Property CHALLANNUMBERS() As CHALLANNUMBER()
        Get
            Return Me.cHALLANNUMBERSField
        End Get
        Set(ByVal value As CHALLANNUMBER())
            Me.cHALLANNUMBERSField = value
        End Set
    End Property

    ''' <summary>
    ''' Items are written as SOURCE-DOCUMENT-DETAIL children inside a SOURCE-DOCUMENT-DETAILS
    ''' wrapper, in the order they appear in the array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("SOURCE-DOCUMENT-DETAIL", IsNullable:=False), System.Xml.Serialization.XmlArrayAttribute("SOURCE-DOCUMENT-DETAILS")> _
    Public Property SOURCEDOCUMENTDETAILS() As SOURCEDOCUMENTDETAIL()
        Get
            Return Me.sOURCEDOCUMENTDETAILSField
        End Get
        Set(ByVal value As SOURCEDOCUMENTDETAIL())
            Me.sOURCEDOCUMENTDETAILSField = value
        End Set
    End Property
End Class

''' <summary>
''' One challan entry, made of a month, a challan number and an amount. The class holds the amount
''' as text and never parses it, so the serializer writes whatever text the caller stores,
''' unchanged.
''' </summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.Xml.Serialization.XmlType(AnonymousType:=True), _
 System.ComponentModel.DesignerCategory("code"), _
 System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlRoot("CHALLAN-NUMBER", [Namespace]:="", IsNullable:=False)> _
Public Class CHALLANNUMBER

    ''' <summary>
    ''' The FORMONTH type is declared elsewhere in the namespace. This field only stores a reference
    ''' to it and does no work of its own.
    ''' </summary>
    Private fORMONTHField As FORMONTH

    Private cHALNNUMBERField As String

    Private aMOUNTField As String

    ''' <summary>
    ''' The property shares its name with its type FORMONTH. Inside the property, the type name
    ''' still resolves to the type, and XmlElement gives the element the name FOR-MONTH.
    ''' </summary>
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
    ''' A CHALN-NUMBER of Nothing leaves the element out of the output. An empty string is written
    ''' as an empty CHALN-NUMBER element, so the two cases look different to the reader of the XML.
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
    ''' This property has no XmlElement attribute, so its element name is the property name, AMOUNT.
    ''' Renaming the property would rename the element and break existing XML.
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

''' <summary>
''' One source document row, made of a payment type, a month or quarter, a challan number or period,
''' a date and an amount. The date and amount are held as plain strings, so no format is checked
''' here.
''' </summary>
<System.Serializable(), _
 System.ComponentModel.DesignerCategory("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlRoot("SOURCE-DOCUMENT-DETAIL", [Namespace]:="", IsNullable:=False), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Class SOURCEDOCUMENTDETAIL

    ''' <summary>
    ''' The payment type and the month or quarter are types declared elsewhere in this namespace.
    ''' The row only holds them and passes them through to the serializer.
    ''' </summary>
    Private dESCPAYMENTTYPEField As T_PAYMENT_TYPE

    Private mONTH_QUARTERField As MONTH_QUARTER

    Private cHALLANNO_PERIODField As String

    Private dATEField As String

    Private aMOUNTField As String

    ''' <summary>
    ''' The XML element is named DESC-PAYMENT-TYPE, not the property name, so this attribute string
    ''' is what must match the input.
    ''' </summary>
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
    ''' This property has no attribute, so its element is named MONTH_QUARTER, with the underscore,
    ''' after the property. The property shares its name with its type, in the same way as FORMONTH.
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
    ''' The element name mixes a hyphen with an underscore, CHALLAN-NO_PERIOD. It must be kept
    ''' exactly as written for reading to find the element.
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
    ''' DATE is bracketed because Date is a Visual Basic keyword. The XML element is still named
    ''' DATE, because no attribute overrides the property name.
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
    ''' This property also has no attribute, so it maps to an element named AMOUNT, like
    ''' CHALLANNUMBER.AMOUNT. It is held as an unparsed string.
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

''' <summary>
''' XmlRoot gives no element name here, so the root element takes the class name CENVAT, in no
''' namespace. Unlike the classes above, each member here is a single element and not a wrapped
''' list.
''' </summary>
<System.Serializable(), _
System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
System.Xml.Serialization.XmlRoot([Namespace]:="", IsNullable:=False), _
System.Diagnostics.DebuggerStepThrough(), _
System.ComponentModel.DesignerCategory("code"), _
System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Class CENVAT

    ''' <summary>
    ''' These four fields hold flag values. The first two are typed AT_BOOLEAN and the two rule
    ''' fields are typed AT_BOOLEAN_V5, so the two pairs may allow different values.
    ''' </summary>
    Private pROVIDINGEXEMPTEDNONTAXABLESERVICEField As AT_BOOLEAN

    Private mANUFACTURINGEXEMPTEDGOODSField As AT_BOOLEAN

    Private rULESIXTHREETWOField As AT_BOOLEAN_V5

    Private rULESIXTHREETHREEField As AT_BOOLEAN_V5

    ''' <summary>
    ''' The seven T_GENERAL_DATA_ONE fields split figures between financial-year and
    ''' non-financial-year amounts, plus totals. The class does not add the parts up into the
    ''' totals, so the caller must set every total.
    ''' </summary>
    Private mANUFACTURINGEXEMPTEDGOODSFINANCIALYEARField As T_GENERAL_DATA_ONE

    Private eXEMPTEDTAXABLESERVICEFINANCIALYEARField As T_GENERAL_DATA_ONE

    Private tOTALAMOUNTFINANCIALYEARField As T_GENERAL_DATA_ONE

    Private mANUFACTURINGEXEMPTEDGOODSNONFINANCIALYEARField As T_GENERAL_DATA_ONE

    Private eXEMPTEDTAXABLESERVICENONFINANCIALYEARField As T_GENERAL_DATA_ONE

    Private tOTALAMOUNTNONFINANCIALYEARField As T_GENERAL_DATA_ONE

    Private tOTALFINANCIALYEARField As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' The last five fields hold nested objects. Each one is written as a single child element,
    ''' whose contents are decided by its own class.
    ''' </summary>
    Private aMOUNTPAYABLECENVATCREDITField As AMOUNTPAYABLECENVATCREDIT

    Private aMOUNTPAYABLECENVATCREDIT63AField As AMOUNTPAYABLECENVATCREDIT63A

    Private cENVATCRSTCEField As CENVATCRSTCE

    Private cENVATCREDUCESSField As CENVATCREDUCESS

    Private cENVATCRSHEEDUCESSField As CENVATCRSHEEDUCESS

    Private cENVATCRKKCESSField As CENVATCRKKCESS

    ''' <summary>
    ''' A property left as Nothing is omitted when written, and an element missing on read leaves
    ''' the property as Nothing. Code using a read CENVAT must allow for any member being unset.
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
    ''' The XML names spell the rule numbers out in words, RULE-SIX-THREE-TWO and
    ''' RULE-SIX-THREE-THREE.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("RULE-SIX-THREE-TWO")> _
    Public Property RULESIXTHREETWO() As AT_BOOLEAN_V5
        Get
            Return Me.rULESIXTHREETWOField
        End Get
        Set(ByVal value As AT_BOOLEAN_V5)
            Me.rULESIXTHREETWOField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("RULE-SIX-THREE-THREE")> _
    Public Property RULESIXTHREETHREE() As AT_BOOLEAN_V5
        Get
            Return Me.rULESIXTHREETHREEField
        End Get
        Set(ByVal value As AT_BOOLEAN_V5)
            Me.rULESIXTHREETHREEField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("MANUFACTURING-EXEMPTED-GOODS-FINANCIAL-YEAR")> _
    Public Property MANUFACTURINGEXEMPTEDGOODSFINANCIALYEAR() As T_GENERAL_DATA_ONE
        Get
            Return Me.mANUFACTURINGEXEMPTEDGOODSFINANCIALYEARField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE)
            Me.mANUFACTURINGEXEMPTEDGOODSFINANCIALYEARField = value
        End Set
    End Property

    ''' <summary>
    ''' This element name appears once for the financial year here and once with NON-FINANCIAL-YEAR
    ''' further down. The two must be kept distinct, or both properties would map to one element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("EXEMPTED-TAXABLE-SERVICE-FINANCIAL-YEAR")> _
  Public Property EXEMPTEDTAXABLESERVICEFINANCIALYEAR() As T_GENERAL_DATA_ONE
        Get
            Return Me.eXEMPTEDTAXABLESERVICEFINANCIALYEARField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE)
            Me.eXEMPTEDTAXABLESERVICEFINANCIALYEARField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("TOTAL-AMOUNT-FINANCIAL-YEAR")> _
    Public Property TOTALAMOUNTFINANCIALYEAR() As T_GENERAL_DATA_ONE
        Get
            Return Me.tOTALAMOUNTFINANCIALYEARField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE)
            Me.tOTALAMOUNTFINANCIALYEARField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("MANUFACTURING-EXEMPTED-GOODS-NON-FINANCIAL-YEAR")> _
    Public Property MANUFACTURINGEXEMPTEDGOODSNONFINANCIALYEAR() As T_GENERAL_DATA_ONE
        Get
            Return Me.mANUFACTURINGEXEMPTEDGOODSNONFINANCIALYEARField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE)
            Me.mANUFACTURINGEXEMPTEDGOODSNONFINANCIALYEARField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("EXEMPTED-TAXABLE-SERVICE-NON-FINANCIAL-YEAR")> _
      Public Property EXEMPTEDTAXABLESERVICENONFINANCIALYEAR() As T_GENERAL_DATA_ONE
        Get
            Return Me.eXEMPTEDTAXABLESERVICENONFINANCIALYEARField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE)
            Me.eXEMPTEDTAXABLESERVICENONFINANCIALYEARField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("TOTAL-AMOUNT-NON-FINANCIAL-YEAR")> _
    Public Property TOTALAMOUNTNONFINANCIALYEAR() As T_GENERAL_DATA_ONE
        Get
            Return Me.tOTALAMOUNTNONFINANCIALYEARField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE)
            Me.tOTALAMOUNTNONFINANCIALYEARField = value
        End Set
    End Property

    ''' <summary>
    ''' TOTAL-FINANCIAL-YEAR is separate from the two TOTAL-AMOUNT elements above. It is stored as
    ''' its own value, not derived from them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("TOTAL-FINANCIAL-YEAR")> _
    Public Property TOTALFINANCIALYEAR() As T_GENERAL_DATA_ONE
        Get
            Return Me.tOTALFINANCIALYEARField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE)
            Me.tOTALFINANCIALYEARField = value
        End Set
    End Property

    ''' <summary>
    ''' This property's type is the AMOUNTPAYABLECENVATCREDIT class defined below in this file. It
    ''' becomes one AMOUNT-PAYABLE-CENVAT-CREDIT child containing that class's wrapped lists.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AMOUNT-PAYABLE-CENVAT-CREDIT")> _
    Public Property AMOUNTPAYABLECENVATCREDIT() As AMOUNTPAYABLECENVATCREDIT
        Get
            Return Me.aMOUNTPAYABLECENVATCREDITField
        End Get
        Set(ByVal value As AMOUNTPAYABLECENVATCREDIT)
            Me.aMOUNTPAYABLECENVATCREDITField = value
        End Set
    End Property

    ''' <summary>
    ''' The 63A variant is a separate type from AMOUNTPAYABLECENVATCREDIT and uses its own element
    ''' name, AMOUNT-PAYABLE-CENVAT-CREDIT-63A.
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

    ''' <summary>
    ''' This property and the next three each hold one credit object per duty or cess: ST-CE,
    ''' EDU-CESS, SHE-EDU-CESS and KK-CESS. Their element names carry the CENVAT-CR prefix.
    ''' </summary>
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

    <System.Xml.Serialization.XmlElementAttribute("CENVAT-CR-KK-CESS")> _
  Public Property CENVATCRKKCESS() As CENVATCRKKCESS
        Get
            Return Me.cENVATCRKKCESSField
        End Get
        Set(ByVal value As CENVATCRKKCESS)
            Me.cENVATCRKKCESSField = value
        End Set
    End Property
End Class

''' <summary>
''' Lists of 63A credit amounts written under an AMOUNT-PAYABLE-CENVAT-CREDIT element. Every list
''' uses T_GENERAL_DATA_TWO items in its own wrapper.
''' </summary>
<System.Serializable(), _
 System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.Xml.Serialization.XmlRoot("AMOUNT-PAYABLE-CENVAT-CREDIT", [Namespace]:="", IsNullable:=False), _
 System.Xml.Serialization.XmlType(AnonymousType:=True), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class AMOUNTPAYABLECENVATCREDIT

    ''' <summary>
    ''' These seven array fields start as Nothing. Each one is written only if it has been set, and
    ''' each is filled independently of the others.
    ''' </summary>
    Private iNPUTCREDIT63ASField() As T_GENERAL_DATA_TWO

    Private iNELIGIBLECREDIT63ASField() As T_GENERAL_DATA_TWO

    Private eLIGIBLECREDIT63ASField() As T_GENERAL_DATA_TWO

    Private cOMMONCREDIT63ASField() As T_GENERAL_DATA_TWO

    Private iNELIGIBLECOMMONCREDIT63ASField() As T_GENERAL_DATA_TWO

    Private eLIGIBLECOMMONCREDIT63ASField() As T_GENERAL_DATA_TWO

    Private aMOUNTRESERVEDSField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' Two items give an INPUT-CREDIT-63AS element holding two INPUT-CREDIT-63A children, and any
    ''' Nothing entries in the array are skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("INPUT-CREDIT-63A", IsNullable:=False), System.Xml.Serialization.XmlArrayAttribute("INPUT-CREDIT-63AS")> _
    Public Property INPUTCREDIT63AS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTCREDIT63ASField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.iNPUTCREDIT63ASField = value
        End Set
    End Property

    ''' <summary>
    ''' The class keeps no rule linking the ineligible, eligible and input lists. The caller chooses
    ''' what goes into each list and how many entries it has.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("INELIGIBLE-CREDIT-63A", IsNullable:=False), System.Xml.Serialization.XmlArrayAttribute("INELIGIBLE-CREDIT-63AS")> _
    Public Property INELIGIBLECREDIT63AS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNELIGIBLECREDIT63ASField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.iNELIGIBLECREDIT63ASField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("ELIGIBLE-CREDIT-63A", IsNullable:=False), System.Xml.Serialization.XmlArrayAttribute("ELIGIBLE-CREDIT-63AS")> _
    Public Property ELIGIBLECREDIT63AS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eLIGIBLECREDIT63ASField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eLIGIBLECREDIT63ASField = value
        End Set
    End Property

    ''' <summary>
    ''' The common-credit lists follow the same plan as the direct-credit lists: total, ineligible
    ''' and eligible, each with its own wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("COMMON-CREDIT-63A", IsNullable:=False), System.Xml.Serialization.XmlArrayAttribute("COMMON-CREDIT-63AS")> _
    Public Property COMMONCREDIT63AS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cOMMONCREDIT63ASField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.cOMMONCREDIT63ASField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("INELIGIBLE-COMMON-CREDIT-63A", IsNullable:=False), System.Xml.Serialization.XmlArrayAttribute("INELIGIBLE-COMMON-CREDIT-63AS")> _
  Public Property INELIGIBLECOMMONCREDIT63AS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNELIGIBLECOMMONCREDIT63ASField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.iNELIGIBLECOMMONCREDIT63ASField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("ELIGIBLE-COMMON-CREDIT-63A", IsNullable:=False), System.Xml.Serialization.XmlArrayAttribute("ELIGIBLE-COMMON-CREDIT-63AS")> _
   Public Property ELIGIBLECOMMONCREDIT63AS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eLIGIBLECOMMONCREDIT63ASField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eLIGIBLECOMMONCREDIT63ASField = value
        End Set
    End Property

    ''' <summary>
    ''' AMOUNT-RESERVEDS is the only list here without 63A in its name. Its item element is
    ''' AMOUNT-RESERVED.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("AMOUNT-RESERVEDS"), System.Xml.Serialization.XmlArrayItemAttribute("AMOUNT-RESERVED", IsNullable:=False)> _
    Public Property AMOUNTRESERVEDS() As T_GENERAL_DATA_TWO()
        Get
            ' As with the other getters, the stored array itself is returned, so changes made
            ' through it show up in this object's output.
            Return Me.aMOUNTRESERVEDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.aMOUNTRESERVEDSField = value
        End Set
    End Property
End Class

End Namespace

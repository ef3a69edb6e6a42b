' Maps a service tax return document to objects for XmlSerializer. [RETURN] is the root element
' and holds a header, a list of taxable services and several payment, credit and distributor
' sections; each nested class maps one child element using the names given in its attributes. Data
' moves only through property getters and setters over private backing fields, and nothing is
' checked or converted beyond what the serializer does, so whatever a caller assigns is written
' and whatever the XML holds is read back. Order values fix the sequence of sibling elements. A
' null reference property or array leaves its element out of the output.
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.Xml

Namespace V5

    ''' <summary>
    ''' Root type of the document. The brackets escape the Visual Basic keyword so the class can
    ''' carry that name. XmlRoot gives no element name, so the root element is written as RETURN in
    ''' no namespace. IsNullable false means a null root is not written as an xsi:nil element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false)>  _
    Public Class [RETURN]

        ''' <summary>
        ''' Stays Nothing until it is assigned; while it is Nothing, no HEADER-DATA element is
        ''' written.
        ''' </summary>
        Private hEADERDATAField As HEADERDATA

        ''' <summary>
        ''' Holds the TAXABLE-SERVICE entries. Nothing omits the TAXABLE-SERVICES wrapper entirely,
        ''' while a zero-length array writes an empty wrapper element.
        ''' </summary>
        Private tAXABLESERVICESField() As TAXABLESERVICE

        Private aDVANCEPAYMENTField As ADVANCEPAYMENT

        Private pAIDSERVICEField As PAIDSERVICE

        Private cHALLANSERVICEField As CHALLANSERVICE

        ''' <summary>
        ''' Kept as plain text, so no numeric or boolean conversion is applied to this element on
        ''' read or write.
        ''' </summary>
        Private sTPAYABLENOTPAIDField As String

        Private cENVATField As CENVAT

        Private dISTRIBUTORField As DISTRIBUTOR

        ''' <summary>
        ''' A Decimal value type, so it defaults to 0 and is always written as an attribute even
        ''' when never assigned. No companion Specified member exists to suppress it.
        ''' </summary>
        Private toolVerField As Decimal

        ''' <summary>
        ''' Written as an XML attribute using the enum's mapped names; an attribute value that
        ''' matches no member makes deserialization fail.
        ''' </summary>
        Private returnTypeField As RETURNReturnType

        ''' <summary>
        ''' Order values 0 through 7 on this class fix the write sequence: HEADER-DATA first, then
        ''' TAXABLE-SERVICES, ADVANCE-PAYMENT, PAID-SERVICE, CHALLAN-SERVICE, ST-PAYABLE-NOT-PAID,
        ''' CENVAT, and DISTRIBUTOR last. Every element member carries an Order, which XmlSerializer
        ''' requires once any member of a class uses one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("HEADER-DATA", Order:=0)>  _
        Public Property HEADERDATA() As HEADERDATA
            Get
                Return Me.hEADERDATAField
            End Get
            Set(value As HEADERDATA)
                Me.hEADERDATAField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArray names the wrapper element and XmlArrayItem names each child. An array of two
        ''' services becomes one TAXABLE-SERVICES element holding two TAXABLE-SERVICE elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("TAXABLE-SERVICES", Order:=1), _
         System.Xml.Serialization.XmlArrayItemAttribute("TAXABLE-SERVICE", IsNullable:=false)>  _
        Public Property TAXABLESERVICES() As TAXABLESERVICE()
            Get
                ' Returns the stored array itself, not a copy, so edits to its items change what
                ' is later serialized.
                Return Me.tAXABLESERVICESField
            End Get
            Set(value As TAXABLESERVICE())
                ' Keeps the caller's array reference, so later changes the caller makes to that
                ' array are seen here too.
                Me.tAXABLESERVICESField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ADVANCE-PAYMENT", Order:=2)>  _
        Public Property ADVANCEPAYMENT() As ADVANCEPAYMENT
            Get
                Return Me.aDVANCEPAYMENTField
            End Get
            Set(value As ADVANCEPAYMENT)
                Me.aDVANCEPAYMENTField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("PAID-SERVICE", Order:=3)>  _
        Public Property PAIDSERVICE() As PAIDSERVICE
            Get
                Return Me.pAIDSERVICEField
            End Get
            Set(value As PAIDSERVICE)
                Me.pAIDSERVICEField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("CHALLAN-SERVICE", Order:=4)>  _
        Public Property CHALLANSERVICE() As CHALLANSERVICE
            Get
                Return Me.cHALLANSERVICEField
            End Get
            Set(value As CHALLANSERVICE)
                Me.cHALLANSERVICEField = value
            End Set
        End Property

        ''' <summary>
        ''' The hyphenated element name must be given explicitly because it cannot be a Visual Basic
        ''' identifier; the property name simply drops the hyphens.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ST-PAYABLE-NOT-PAID", Order:=5)>  _
        Public Property STPAYABLENOTPAID() As String
            Get
                Return Me.sTPAYABLENOTPAIDField
            End Get
            Set(value As String)
                Me.sTPAYABLENOTPAIDField = value
            End Set
        End Property

        ''' <summary>
        ''' No name is given, so the element name defaults to the property name, CENVAT.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property CENVAT() As CENVAT
            Get
                Return Me.cENVATField
            End Get
            Set(value As CENVAT)
                Me.cENVATField = value
            End Set
        End Property

        ''' <summary>
        ''' Likewise written as a DISTRIBUTOR element, the last element child of RETURN.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property DISTRIBUTOR() As DISTRIBUTOR
            Get
                Return Me.dISTRIBUTORField
            End Get
            Set(value As DISTRIBUTOR)
                Me.dISTRIBUTORField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as an attribute of the root rather than as a child element. The Decimal is
        ''' formatted culture-invariantly, so 1.5 is written as ToolVer="1.5" whatever the machine's
        ''' decimal separator.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ToolVer() As Decimal
            Get
                Return Me.toolVerField
            End Get
            Set(value As Decimal)
                Me.toolVerField = value
            End Set
        End Property

        ''' <summary>
        ''' Also an attribute of the root, so it takes no part in the element Order sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnType() As RETURNReturnType
            Get
                Return Me.returnTypeField
            End Get
            Set(value As RETURNReturnType)
                Me.returnTypeField = value
            End Set
        End Property
    End Class

''' <summary>
''' Header section of the return. XmlRoot applies only when this class is serialized on its own; as
''' a child of RETURN, the element name comes from the HEADER-DATA attribute on the owning property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("HEADER-DATA", [Namespace]:="", IsNullable:=False)> _
Public Class HEADERDATA

        ''' <summary>
        ''' The original and revised indicators are separate types. This class only holds references
        ''' to them and enforces nothing about which one is set.
        ''' </summary>
        Private oRIGINALRETINDField As ORIGINALRETIND

        Private rEVISEDRETINDField As REVISEDRETIND

        ''' <summary>
        ''' Identifiers and names are kept as strings, so leading zeros and letters survive a round
        ''' trip unchanged.
        ''' </summary>
        Private sTCNUMBERField As String

        Private aSSESSEENAMEField As String

        Private fINANCIALYEARField As FINANCIALYEAR

        Private rETURNPERIODField As RETURNPERIOD

        Private lARGETAXPAYERField As LARGETAXPAYER

        Private lTUCITYField As String

        Private pREMISESCODEField As String

        Private aSSESSEECONSTITUTIONField As T_ASSESSEECONSTITUTION

        ''' <summary>
        ''' Ten elements carry Order 0 to 9: ORIGINAL-RET-IND is written first and
        ''' ASSESSEE-CONSTITUTION last.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ORIGINAL-RET-IND", Order:=0)> _
        Public Property ORIGINALRETIND() As ORIGINALRETIND
            Get
                Return Me.oRIGINALRETINDField
            End Get
            Set(value As ORIGINALRETIND)
                Me.oRIGINALRETINDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("REVISED-RET-IND", Order:=1)> _
        Public Property REVISEDRETIND() As REVISEDRETIND
            Get
                Return Me.rEVISEDRETINDField
            End Get
            Set(value As REVISEDRETIND)
                Me.rEVISEDRETINDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("STC-NUMBER", Order:=2)> _
        Public Property STCNUMBER() As String
            Get
                Return Me.sTCNUMBERField
            End Get
            Set(value As String)
                Me.sTCNUMBERField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ASSESSEE-NAME", Order:=3)> _
        Public Property ASSESSEENAME() As String
            Get
                Return Me.aSSESSEENAMEField
            End Get
            Set(value As String)
                Me.aSSESSEENAMEField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("FINANCIAL-YEAR", Order:=4)> _
        Public Property FINANCIALYEAR() As FINANCIALYEAR
            Get
                Return Me.fINANCIALYEARField
            End Get
            Set(value As FINANCIALYEAR)
                Me.fINANCIALYEARField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("RETURN-PERIOD", Order:=5)> _
        Public Property RETURNPERIOD() As RETURNPERIOD
            Get
                Return Me.rETURNPERIODField
            End Get
            Set(value As RETURNPERIOD)
                Me.rETURNPERIODField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("LARGE-TAXPAYER", Order:=6)> _
        Public Property LARGETAXPAYER() As LARGETAXPAYER
            Get
                Return Me.lARGETAXPAYERField
            End Get
            Set(value As LARGETAXPAYER)
                Me.lARGETAXPAYERField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing in this class ties LTU-CITY to LARGE-TAXPAYER; each one is set and written
        ''' independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("LTU-CITY", Order:=7)> _
        Public Property LTUCITY() As String
            Get
                Return Me.lTUCITYField
            End Get
            Set(value As String)
                Me.lTUCITYField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("PREMISES-CODE", Order:=8)> _
        Public Property PREMISESCODE() As String
            Get
                Return Me.pREMISESCODEField
            End Get
            Set(value As String)
                Me.pREMISESCODEField = value
            End Set
        End Property

        ''' <summary>
        ''' Typed as T_ASSESSEECONSTITUTION rather than string, so the serializer converts the text
        ''' through that type on read and write.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ASSESSEE-CONSTITUTION", Order:=9)> _
        Public Property ASSESSEECONSTITUTION() As T_ASSESSEECONSTITUTION
            Get
                Return Me.aSSESSEECONSTITUTIONField
            End Get
            Set(value As T_ASSESSEECONSTITUTION)
                Me.aSSESSEECONSTITUTIONField = value
            End Set
        End Property
    End Class

''' <summary>
''' Wraps a single string as the text content of FINANCIAL-YEAR, so the element carries no child
''' elements or attributes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("FINANCIAL-YEAR", [Namespace]:="", IsNullable:=False)> _
Public Class FINANCIALYEAR

        Private valueField As String

        ''' <summary>
        ''' XmlText places Value directly inside the element, so a Value of "X" becomes
        ''' &lt;FINANCIAL-YEAR&gt;X&lt;/FINANCIAL-YEAR&gt;. When the object exists but Value is
        ''' Nothing, the element is written with no text.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

''' <summary>
''' Uses the same text-wrapper pattern as FINANCIAL-YEAR, but the text is converted to and from
''' ST_RETURNPERIOD instead of being kept as a raw string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("RETURN-PERIOD", [Namespace]:="", IsNullable:=False)> _
Public Class RETURNPERIOD

        Private valueField As ST_RETURNPERIOD

        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As ST_RETURNPERIOD
            Get
                Return Me.valueField
            End Get
            Set(value As ST_RETURNPERIOD)
                Me.valueField = value
            End Set
        End Property
    End Class

''' <summary>
''' One entry of the TAXABLE-SERVICES list: a single PAYABLE-SERVICE child plus a ServiceProvided
''' attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("TAXABLE-SERVICE", [Namespace]:="", IsNullable:=False)> _
Public Class TAXABLESERVICE

        Private pAYABLESERVICEField As PAYABLESERVICE

        ''' <summary>
        ''' A string attribute, so its value is written exactly as set, with no mapping or check.
        ''' </summary>
        Private serviceProvidedField As String

        <System.Xml.Serialization.XmlElementAttribute("PAYABLE-SERVICE", Order:=0)> _
        Public Property PAYABLESERVICE() As PAYABLESERVICE
            Get
                Return Me.pAYABLESERVICEField
            End Get
            Set(value As PAYABLESERVICE)
                Me.pAYABLESERVICEField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as an attribute of TAXABLE-SERVICE; Nothing omits the attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ServiceProvided() As String
            Get
                Return Me.serviceProvidedField
            End Get
            Set(value As String)
                Me.serviceProvidedField = value
            End Set
        End Property
    End Class

''' <summary>
''' Per-service detail block with fifteen elements, Order 0 to 14: clause number, provider and
''' receiver rule flags and percentages, notification lists, provisional assessment orders, and the
''' provider and recipient tax sections.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("PAYABLE-SERVICE", [Namespace]:="", IsNullable:=False)> _
Public Class PAYABLESERVICE

        Private sUBCLAUSENUMBERField As String

        Private sERVICEPROVIDERRULE68FLGField As AT_BOOLEAN

        Private sERVICEPROVIDERRULE68PARTIALFLGField As AT_BOOLEAN

        ''' <summary>
        ''' Percentages are strings, so the text is copied as-is; any numeric parsing or range check
        ''' has to happen outside this class.
        ''' </summary>
        Private sERVICEPROVIDERRULE68PERCENTField As String

        ''' <summary>
        ''' The RECIEVER spelling belongs to the element name strings below. The XML must match it
        ''' exactly on read, so changing that text breaks round trips with existing documents.
        ''' </summary>
        Private sERVICERECIEVERRULE68FLGField As AT_BOOLEAN

        Private sERVICERECIEVERRULE68PARTIALFLGField As AT_BOOLEAN

        Private sERVICERECIEVERRULE68PERCENTField As String

        Private bENEFITEXEMPTIONNOTIFICATIONField As AT_BOOLEAN

        ''' <summary>
        ''' Sits next to BENEFIT-EXEMPTION-NOTIFICATION only by position. The class neither requires
        ''' this list when the flag is set nor clears it when the flag is cleared.
        ''' </summary>
        Private nOTIFICATIONNUMBERSField() As ENOTIFICATIONNUMBERDET

        Private aBATEMENTCLAIMEDNOTIFICATIONField As AT_BOOLEAN

        ''' <summary>
        ''' The same loose pairing holds between ABATEMENT-CLAIMED-NOTIFICATION and this list.
        ''' </summary>
        Private nOTIFICATIONABTNUMBERSField() As ABTNOTIFICATIONNUMBERDET

        Private pROVISIONALLYASSESSEDField As AT_BOOLEAN

        ''' <summary>
        ''' A single PA-ORDER-NOS element rather than an array, so only one order number and date
        ''' pair can be held per service.
        ''' </summary>
        Private pAORDERNOSField As PAORDERNOS

        Private sERVICEPROVIDERField As SERVICEPROVIDER

        Private sERVICERECEPIENTField As SERVICERECEPIENT

        ''' <summary>
        ''' Written first in PAYABLE-SERVICE. It is kept as text, so a clause number such as "(a)"
        ''' round-trips unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SUB-CLAUSE-NUMBER", Order:=0)> _
        Public Property SUBCLAUSENUMBER() As String
            Get
                Return Me.sUBCLAUSENUMBERField
            End Get
            Set(value As String)
                Me.sUBCLAUSENUMBERField = value
            End Set
        End Property

        ''' <summary>
        ''' The provider flag, partial flag and percent are written as three consecutive elements,
        ''' Order 1 to 3; nothing here derives one from another.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SERVICE-PROVIDER-RULE-6-8-FLG", Order:=1)> _
        Public Property SERVICEPROVIDERRULE68FLG() As AT_BOOLEAN
            Get
                Return Me.sERVICEPROVIDERRULE68FLGField
            End Get
            Set(value As AT_BOOLEAN)
                Me.sERVICEPROVIDERRULE68FLGField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SERVICE-PROVIDER-RULE-6-8-PARTIAL-FLG", Order:=2)> _
        Public Property SERVICEPROVIDERRULE68PARTIALFLG() As AT_BOOLEAN
            Get
                Return Me.sERVICEPROVIDERRULE68PARTIALFLGField
            End Get
            Set(value As AT_BOOLEAN)
                Me.sERVICEPROVIDERRULE68PARTIALFLGField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SERVICE-PROVIDER-RULE-6-8-PERCENT", Order:=3)> _
        Public Property SERVICEPROVIDERRULE68PERCENT() As String
            Get
                Return Me.sERVICEPROVIDERRULE68PERCENTField
            End Get
            Set(value As String)
                Me.sERVICEPROVIDERRULE68PERCENTField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SERVICE-RECIEVER-RULE-6-8-FLG", Order:=4)> _
        Public Property SERVICERECIEVERRULE68FLG() As AT_BOOLEAN
            Get
                Return Me.sERVICERECIEVERRULE68FLGField
            End Get
            Set(value As AT_BOOLEAN)
                Me.sERVICERECIEVERRULE68FLGField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SERVICE-RECIEVER-RULE-6-8-PARTIAL-FLG", Order:=5)> _
        Public Property SERVICERECIEVERRULE68PARTIALFLG() As AT_BOOLEAN
            Get
                Return Me.sERVICERECIEVERRULE68PARTIALFLGField
            End Get
            Set(value As AT_BOOLEAN)
                Me.sERVICERECIEVERRULE68PARTIALFLGField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SERVICE-RECIEVER-RULE-6-8-PERCENT", Order:=6)> _
        Public Property SERVICERECIEVERRULE68PERCENT() As String
            Get
                Return Me.sERVICERECIEVERRULE68PERCENTField
            End Get
            Set(value As String)
                Me.sERVICERECIEVERRULE68PERCENTField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("BENEFIT-EXEMPTION-NOTIFICATION", Order:=7)> _
        Public Property BENEFITEXEMPTIONNOTIFICATION() As AT_BOOLEAN
            Get
                Return Me.bENEFITEXEMPTIONNOTIFICATIONField
            End Get
            Set(value As AT_BOOLEAN)
                Me.bENEFITEXEMPTIONNOTIFICATIONField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as a NOTIFICATION-NUMBERS wrapper with E-NOTIFICATION-NUMBER-DET children.
        ''' IsNullable false means a null entry in the array is not written as an xsi:nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("NOTIFICATION-NUMBERS", Order:=8), _
         System.Xml.Serialization.XmlArrayItemAttribute("E-NOTIFICATION-NUMBER-DET", IsNullable:=False)> _
        Public Property NOTIFICATIONNUMBERS() As ENOTIFICATIONNUMBERDET()
            Get
                Return Me.nOTIFICATIONNUMBERSField
            End Get
            Set(value As ENOTIFICATIONNUMBERDET())
                Me.nOTIFICATIONNUMBERSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ABATEMENT-CLAIMED-NOTIFICATION", Order:=9)> _
        Public Property ABATEMENTCLAIMEDNOTIFICATION() As AT_BOOLEAN
            Get
                Return Me.aBATEMENTCLAIMEDNOTIFICATIONField
            End Get
            Set(value As AT_BOOLEAN)
                Me.aBATEMENTCLAIMEDNOTIFICATIONField = value
            End Set
        End Property

        ''' <summary>
        ''' Uses the same wrapper pattern with ABT-NOTIFICATION-NUMBER-DET children. It sits at
        ''' position 10, between the abatement flag and PROVISIONALLY-ASSESSED.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("NOTIFICATION-ABT-NUMBERS", Order:=10), _
         System.Xml.Serialization.XmlArrayItemAttribute("ABT-NOTIFICATION-NUMBER-DET", IsNullable:=False)> _
        Public Property NOTIFICATIONABTNUMBERS() As ABTNOTIFICATIONNUMBERDET()
            Get
                Return Me.nOTIFICATIONABTNUMBERSField
            End Get
            Set(value As ABTNOTIFICATIONNUMBERDET())
                Me.nOTIFICATIONABTNUMBERSField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing here requires PA-ORDER-NOS when this flag is set; the two are written
        ''' independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PROVISIONALLY-ASSESSED", Order:=11)> _
        Public Property PROVISIONALLYASSESSED() As AT_BOOLEAN
            Get
                Return Me.pROVISIONALLYASSESSEDField
            End Get
            Set(value As AT_BOOLEAN)
                Me.pROVISIONALLYASSESSEDField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("PA-ORDER-NOS", Order:=12)> _
        Public Property PAORDERNOS() As PAORDERNOS
            Get
                Return Me.pAORDERNOSField
            End Get
            Set(value As PAORDERNOS)
                Me.pAORDERNOSField = value
            End Set
        End Property

        ''' <summary>
        ''' The provider side of the service. It is written before the recipient element because of
        ''' Order 13 versus 14.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SERVICE-PROVIDER", Order:=13)> _
        Public Property SERVICEPROVIDER() As SERVICEPROVIDER
            Get
                Return Me.sERVICEPROVIDERField
            End Get
            Set(value As SERVICEPROVIDER)
                Me.sERVICEPROVIDERField = value
            End Set
        End Property

        ''' <summary>
        ''' The element name uses the RECEPIENT spelling, which the XML must match exactly.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SERVICE-RECEPIENT", Order:=14)> _
        Public Property SERVICERECEPIENT() As SERVICERECEPIENT
            Get
                Return Me.sERVICERECEPIENTField
            End Get
            Set(value As SERVICERECEPIENT)
                Me.sERVICERECEPIENTField = value
            End Set
        End Property
    End Class

''' <summary>
''' One exemption notification entry: a number and a serial number, both strings, written in that
''' order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("E-NOTIFICATION-NUMBER-DET", [Namespace]:="", IsNullable:=False)> _
Public Class ENOTIFICATIONNUMBERDET

        Private nOTIFICATIONNUMBERField As String

        Private nOTIFICATIONSNOField As String

        ''' <summary>
        ''' A serial number kept as text, so values such as "01" keep their leading zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("NOTIFICATION-NUMBER", Order:=0)> _
        Public Property NOTIFICATIONNUMBER() As String
            Get
                Return Me.nOTIFICATIONNUMBERField
            End Get
            Set(value As String)
                Me.nOTIFICATIONNUMBERField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("NOTIFICATION-SNO", Order:=1)> _
        Public Property NOTIFICATIONSNO() As String
            Get
                Return Me.nOTIFICATIONSNOField
            End Get
            Set(value As String)
                Me.nOTIFICATIONSNOField = value
            End Set
        End Property
    End Class

''' <summary>
''' The abatement counterpart of ENOTIFICATIONNUMBERDET, with its own element names. It is a
''' separate type, so an entry cannot be placed in the exemption list without converting it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ABT-NOTIFICATION-NUMBER-DET", [Namespace]:="", IsNullable:=False)> _
Public Class ABTNOTIFICATIONNUMBERDET

        Private nOTIFICATIONABTNUMBERField As String

        Private nOTIFICATIONABTSNOField As String

        <System.Xml.Serialization.XmlElementAttribute("NOTIFICATION-ABT-NUMBER", Order:=0)> _
        Public Property NOTIFICATIONABTNUMBER() As String
            Get
                Return Me.nOTIFICATIONABTNUMBERField
            End Get
            Set(value As String)
                Me.nOTIFICATIONABTNUMBERField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("NOTIFICATION-ABT-SNO", Order:=1)> _
        Public Property NOTIFICATIONABTSNO() As String
            Get
                Return Me.nOTIFICATIONABTSNOField
            End Get
            Set(value As String)
                Me.nOTIFICATIONABTSNOField = value
            End Set
        End Property
    End Class

''' <summary>
''' Provisional assessment order reference.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("PA-ORDER-NOS", [Namespace]:="", IsNullable:=False)> _
Public Class PAORDERNOS

        Private pAORDERNOField As String

        Private pAORDERDATEField As String

        <System.Xml.Serialization.XmlElementAttribute("PA-ORDER-NO", Order:=0)> _
        Public Property PAORDERNO() As String
            Get
                Return Me.pAORDERNOField
            End Get
            Set(value As String)
                Me.pAORDERNOField = value
            End Set
        End Property

        ''' <summary>
        ''' The date is a string, so it is neither parsed nor reformatted; whatever text is assigned
        ''' is what appears in PA-ORDER-DATE.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PA-ORDER-DATE", Order:=1)> _
        Public Property PAORDERDATE() As String
            Get
                Return Me.pAORDERDATEField
            End Get
            Set(value As String)
                Me.pAORDERDATEField = value
            End Set
        End Property
    End Class

''' <summary>
''' Provider-side wrapper holding only a SERVICE-TAX-PAYABLE child. A Nothing child yields an empty
''' SERVICE-PROVIDER element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SERVICE-PROVIDER", [Namespace]:="", IsNullable:=False)> _
Public Class SERVICEPROVIDER

        Private sERVICETAXPAYABLEField As SERVICETAXPAYABLE

        <System.Xml.Serialization.XmlElementAttribute("SERVICE-TAX-PAYABLE", Order:=0)> _
        Public Property SERVICETAXPAYABLE() As SERVICETAXPAYABLE
            Get
                Return Me.sERVICETAXPAYABLEField
            End Get
            Set(value As SERVICETAXPAYABLE)
                Me.sERVICETAXPAYABLEField = value
            End Set
        End Property
    End Class

''' <summary>
''' Tax payable breakdown: two single elements, then eleven wrapped lists, with Order 0 to 12. The
''' item types T_GENERAL_DATA_FIVE and T_GENERAL_DATA_THREE are shared across several lists, so the
''' element name, not the type, tells which amount a row holds.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SERVICE-TAX-PAYABLE", [Namespace]:="", IsNullable:=False)> _
Public Class SERVICETAXPAYABLE

        ''' <summary>
        ''' The first two children are single objects, so each appears at most once; the rest are
        ''' lists.
        ''' </summary>
        Private gRAMTRECDMNYField As GRAMTRECDMNY

        Private vALSTEXEMPTField As VALSTEXEMPT

        Private nETTAXABLEVALUESField() As T_GENERAL_DATA_FIVE

        Private sTADVLRMRATEWISEBREAKUPSField() As STADVLRMRATEWISEBREAKUP

        Private sTSPECRATEWISEBREAKUPSField() As STSPECRATEWISEBREAKUP

        ''' <summary>
        ''' TAX-PAYABLES and NET-TAX-PAYABLES use T_GENERAL_DATA_THREE, while the other amount lists
        ''' use T_GENERAL_DATA_FIVE. Changing either shared type changes every list that uses it.
        ''' </summary>
        Private tAXPAYABLESField() As T_GENERAL_DATA_THREE

        Private lESSRDCESSPAYABLESField() As T_GENERAL_DATA_FIVE

        Private nETTAXPAYABLESField() As T_GENERAL_DATA_THREE

        Private eDCESSPAYABLESField() As T_GENERAL_DATA_FIVE

        Private hIGHEREDCESSPAYABLESField() As T_GENERAL_DATA_FIVE

        Private sBCSERCESSPAYABLESField() As T_GENERAL_DATA_FIVE

        Private sBCSPECCESSPAYABLESField() As T_GENERAL_DATA_FIVE

        Private sBCTOTLCESSPAYABLESField() As T_GENERAL_DATA_FIVE

        <System.Xml.Serialization.XmlElementAttribute("GR-AMT-RECD-MNY", Order:=0)> _
        Public Property GRAMTRECDMNY() As GRAMTRECDMNY
            Get
                Return Me.gRAMTRECDMNYField
            End Get
            Set(value As GRAMTRECDMNY)
                Me.gRAMTRECDMNYField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("VAL-ST-EXEMPT", Order:=1)> _
        Public Property VALSTEXEMPT() As VALSTEXEMPT
            Get
                Return Me.vALSTEXEMPTField
            End Get
            Set(value As VALSTEXEMPT)
                Me.vALSTEXEMPTField = value
            End Set
        End Property

        ''' <summary>
        ''' Each list is written as a plural wrapper with singular children. For example, three
        ''' values give one NET-TAXABLE-VALUES element containing three NET-TAXABLE-VALUE elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("NET-TAXABLE-VALUES", Order:=2), _
         System.Xml.Serialization.XmlArrayItemAttribute("NET-TAXABLE-VALUE", IsNullable:=False)> _
        Public Property NETTAXABLEVALUES() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.nETTAXABLEVALUESField
            End Get
            Set(value As T_GENERAL_DATA_FIVE())
                Me.nETTAXABLEVALUESField = value
            End Set
        End Property

        ''' <summary>
        ''' Ad valorem and specific rate breakups have their own item types, unlike the amount lists
        ''' that share the general data types.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("ST-ADVLRM-RATEWISE-BREAKUPS", Order:=3), _
         System.Xml.Serialization.XmlArrayItemAttribute("ST-ADVLRM-RATEWISE-BREAKUP", IsNullable:=False)> _
        Public Property STADVLRMRATEWISEBREAKUPS() As STADVLRMRATEWISEBREAKUP()
            Get
                Return Me.sTADVLRMRATEWISEBREAKUPSField
            End Get
            Set(value As STADVLRMRATEWISEBREAKUP())
                Me.sTADVLRMRATEWISEBREAKUPSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("ST-SPEC-RATEWISE-BREAKUPS", Order:=4), _
         System.Xml.Serialization.XmlArrayItemAttribute("ST-SPEC-RATEWISE-BREAKUP", IsNullable:=False)> _
        Public Property STSPECRATEWISEBREAKUPS() As STSPECRATEWISEBREAKUP()
            Get
                Return Me.sTSPECRATEWISEBREAKUPSField
            End Get
            Set(value As STSPECRATEWISEBREAKUP())
                Me.sTSPECRATEWISEBREAKUPSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("TAX-PAYABLES", Order:=5), _
         System.Xml.Serialization.XmlArrayItemAttribute("TAX-PAYABLE", IsNullable:=False)> _
        Public Property TAXPAYABLES() As T_GENERAL_DATA_THREE()
            Get
                Return Me.tAXPAYABLESField
            End Get
            Set(value As T_GENERAL_DATA_THREE())
                Me.tAXPAYABLESField = value
            End Set
        End Property

        ''' <summary>
        ''' No arithmetic links these lists. The net payable figures are not computed from
        ''' TAX-PAYABLES minus this list; callers set each list themselves.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("LESS-RD-CESS-PAYABLES", Order:=6), _
         System.Xml.Serialization.XmlArrayItemAttribute("LESS-RD-CESS-PAYABLE", IsNullable:=False)> _
        Public Property LESSRDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.lESSRDCESSPAYABLESField
            End Get
            Set(value As T_GENERAL_DATA_FIVE())
                Me.lESSRDCESSPAYABLESField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("NET-TAX-PAYABLES", Order:=7), _
         System.Xml.Serialization.XmlArrayItemAttribute("NET-TAX-PAYABLE", IsNullable:=False)> _
        Public Property NETTAXPAYABLES() As T_GENERAL_DATA_THREE()
            Get
                Return Me.nETTAXPAYABLESField
            End Get
            Set(value As T_GENERAL_DATA_THREE())
                Me.nETTAXPAYABLESField = value
            End Set
        End Property

        ''' <summary>
        ''' The education cess and higher education cess lists are separate wrappers, Order 8 and 9,
        ''' each holding its own rows.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("ED-CESS-PAYABLES", Order:=8), _
         System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-PAYABLE", IsNullable:=False)> _
        Public Property EDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.eDCESSPAYABLESField
            End Get
            Set(value As T_GENERAL_DATA_FIVE())
                Me.eDCESSPAYABLESField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("HIGHER-ED-CESS-PAYABLES", Order:=9), _
         System.Xml.Serialization.XmlArrayItemAttribute("HIGHER-ED-CESS-PAYABLE", IsNullable:=False)> _
        Public Property HIGHEREDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.hIGHEREDCESSPAYABLESField
            End Get
            Set(value As T_GENERAL_DATA_FIVE())
                Me.hIGHEREDCESSPAYABLESField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("SBC-SER-CESS-PAYABLES", Order:=10), _
         System.Xml.Serialization.XmlArrayItemAttribute("SBC-SER-CESS-PAYABLE", IsNullable:=False)> _
        Public Property SBCSERCESSPAYABLES() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.sBCSERCESSPAYABLESField
            End Get
            Set(value As T_GENERAL_DATA_FIVE())
                Me.sBCSERCESSPAYABLESField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("SBC-SPEC-CESS-PAYABLES", Order:=11), _
         System.Xml.Serialization.XmlArrayItemAttribute("SBC-SPEC-CESS-PAYABLE", IsNullable:=False)> _
        Public Property SBCSPECCESSPAYABLES() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.sBCSPECCESSPAYABLESField
            End Get
            Set(value As T_GENERAL_DATA_FIVE())
                Me.sBCSPECCESSPAYABLESField = value
            End Set
        End Property

        ''' <summary>
        ''' SBC-TOTL-CESS-PAYABLES is the last child, at Order 12. Nothing here totals it from the
        ''' SER and SPEC lists, so all three are set independently.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("SBC-TOTL-CESS-PAYABLES", Order:=12), _
         System.Xml.Serialization.XmlArrayItemAttribute("SBC-TOTL-CESS-PAYABLE", IsNullable:=False)> _
        Public Property SBCTOTLCESSPAYABLES() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.sBCTOTLCESSPAYABLESField
            End Get
            Set(value As T_GENERAL_DATA_FIVE())
                Me.sBCTOTLCESSPAYABLESField = value
            End Set
        End Property
    End Class


End Namespace

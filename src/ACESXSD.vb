' Defines more XML-mapped classes for the parts of a return: the TAXABLE-SERVICE entry with its
' PAYABLE-SERVICE details, notification and order records, SERVICE-PROVIDER, text wrappers for
' FINANCIAL-YEAR and RETURN-PERIOD, and an amount-like element that carries optional Duration and
' Description attributes. HEADERDATA and RETURN point to several of these through typed
' properties. XmlSerializer walks them recursively whenever ACES.Serialize or ACES.Deserialize
' runs. The classes hold state only: percentages, dates and notification numbers are strings, so
' reading and writing do no parsing or range checks.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute("ABTMT-AMT-CLAIMED", [Namespace]:="", IsNullable:=False)> _
Partial Public Class T_GENERAL_DATA_PAYABLE

    ''' <summary>
    ''' Used only when DurationSpecified is True. Without that flag the serializer ignores whatever
    ''' value is stored here.
    ''' </summary>
    Private durationField As T_GENERAL_DATA_PAYABLEDuration

    ''' <summary>
    ''' Follows the XmlSerializer convention of an ignored Boolean named after a member plus
    ''' Specified. On write it decides whether Duration is emitted, and on read the serializer sets
    ''' it True when the attribute is present.
    ''' </summary>
    Private durationFieldSpecified As Boolean

    Private descriptionField As T_GENERAL_DATA_PAYABLEDescription

    Private descriptionFieldSpecified As Boolean

    Private valueField As String

    ''' <summary>
    ''' Example: setting Duration while leaving DurationSpecified False writes no Duration attribute
    ''' at all, so a writer must set both.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Duration() As T_GENERAL_DATA_PAYABLEDuration
        Get
            Return Me.durationField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLEDuration)
            Me.durationField = value
        End Set
    End Property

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
    ''' Works the same way as Duration: it is emitted only when DescriptionSpecified is True, and it
    ''' is flagged on read when present.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Description() As T_GENERAL_DATA_PAYABLEDescription
        Get
            Return Me.descriptionField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLEDescription)
            Me.descriptionField = value
        End Set
    End Property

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
    ''' Holds the element's text content. Reading an element whose attributes carry Duration and
    ''' whose text is 1000 gives the string "1000" here, with no numeric conversion.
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
 System.Xml.Serialization.XmlRootAttribute("ABTMT-AMT-CLAIMEDS", [Namespace]:="", IsNullable:=False)> _
Partial Public Class ABTMTAMTCLAIMEDS

    ''' <summary>
    ''' Marked with XmlElement rather than XmlArray, so each item appears as a repeated
    ''' ABTMT-AMT-CLAIMED element directly inside the parent with no wrapper. With no such children
    ''' the property stays Nothing after reading.
    ''' </summary>
    Private aBTMTAMTCLAIMEDField() As T_GENERAL_DATA_PAYABLE

    ''' <summary>
    ''' The XmlRoot name on T_GENERAL_DATA_PAYABLE applies only when that class is a document root.
    ''' Nested here, each item's name comes from this attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ABTMT-AMT-CLAIMED")> _
    Public Property ABTMTAMTCLAIMED() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aBTMTAMTCLAIMEDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aBTMTAMTCLAIMEDField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("FINANCIAL-YEAR", [Namespace]:="", IsNullable:=False)> _
Partial Public Class FINANCIALYEAR

    Private valueField As String

    ''' <summary>
    ''' The FINANCIAL-YEAR element's text is taken as is. Any string, including an empty one, is
    ''' accepted and written back unchanged.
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
 System.Xml.Serialization.XmlRootAttribute("RETURN-PERIOD", [Namespace]:="", IsNullable:=False)> _
Partial Public Class RETURNPERIOD

    Private valueField As ST_RETURNPERIOD

    ''' <summary>
    ''' The element text must convert to ST_RETURNPERIOD. Text that does not fit makes the whole
    ''' Deserialize call fail and return Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()> _
    Public Property Value() As ST_RETURNPERIOD
        Get
            Return Me.valueField
        End Get
        Set(ByVal value As ST_RETURNPERIOD)
            Me.valueField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("TAXABLE-SERVICE", [Namespace]:="", IsNullable:=False)> _
Partial Public Class TAXABLESERVICE

    ''' <summary>
    ''' When TAXABLE-SERVICE is nested in RETURN, its element name comes from the XmlArrayItem
    ''' attribute there, not from this class's XmlRoot.
    ''' </summary>
    Private pAYABLESERVICEField As PAYABLESERVICE

    Private serviceProvidedField As String

    <System.Xml.Serialization.XmlElementAttribute("PAYABLE-SERVICE")> _
    Public Property PAYABLESERVICE() As PAYABLESERVICE
        Get
            Return Me.pAYABLESERVICEField
        End Get
        Set(ByVal value As PAYABLESERVICE)
            Me.pAYABLESERVICEField = value
        End Set
    End Property

    ''' <summary>
    ''' Written as an attribute on TAXABLE-SERVICE and left out when Nothing, so a reader cannot
    ''' tell a missing value from one that was never set.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ServiceProvided() As String
        Get
            Return Me.serviceProvidedField
        End Get
        Set(ByVal value As String)
            Me.serviceProvidedField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("PAYABLE-SERVICE", [Namespace]:="", IsNullable:=False)> _
Partial Public Class PAYABLESERVICE

    ''' <summary>
    ''' SUB-CLAUSE-NUMBER is plain text. Its content is neither validated nor normalised by these
    ''' classes.
    ''' </summary>
    Private sUBCLAUSENUMBERField As String

    Private sERVICEPROVIDERRULE68FLGField As AT_BOOLEAN

    Private sERVICEPROVIDERRULE68PARTIALFLGField As AT_BOOLEAN

    ''' <summary>
    ''' Held as a string such as "50". No check that it is numeric or within 0 to 100, and nothing
    ''' ties it to the matching FLG or PARTIAL-FLG values.
    ''' </summary>
    Private sERVICEPROVIDERRULE68PERCENTField As String

    Private sERVICERECIEVERRULE68FLGField As AT_BOOLEAN

    Private sERVICERECIEVERRULE68PARTIALFLGField As AT_BOOLEAN

    Private sERVICERECIEVERRULE68PERCENTField As String

    Private bENEFITEXEMPTIONNOTIFICATIONField As AT_BOOLEAN

    Private nOTIFICATIONNUMBERSField() As ENOTIFICATIONNUMBERDET

    Private aBATEMENTCLAIMEDNOTIFICATIONField As AT_BOOLEAN

    Private nOTIFICATIONABTNUMBERSField() As ABTNOTIFICATIONNUMBERDET

    Private pROVISIONALLYASSESSEDField As AT_BOOLEAN

    Private pAORDERNOSField As PAORDERNOS

    Private sERVICEPROVIDERField As SERVICEPROVIDER

    Private sERVICERECEPIENTField As SERVICERECEPIENT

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
    ''' XML names are matched character for character, including the RULE-6-8 parts, so editing any
    ''' of these strings changes which elements are read and written.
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
    ''' The element name uses the spelling RECIEVER exactly as written. Documents are matched
    ''' against this string, so it must be kept as it stands.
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

    <System.Xml.Serialization.XmlElementAttribute("SERVICE-RECIEVER-RULE-6-8-PERCENT")> _
    Public Property SERVICERECIEVERRULE68PERCENT() As String
        Get
            Return Me.sERVICERECIEVERRULE68PERCENTField
        End Get
        Set(ByVal value As String)
            Me.sERVICERECIEVERRULE68PERCENTField = value
        End Set
    End Property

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
    ''' Items are written as E-NOTIFICATION-NUMBER-DET inside a NOTIFICATION-NUMBERS wrapper. A
    ''' Nothing array omits the wrapper, and a missing wrapper reads back as Nothing rather than an
    ''' empty array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("NOTIFICATION-NUMBERS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("E-NOTIFICATION-NUMBER-DET", IsNullable:=False)> _
    Public Property NOTIFICATIONNUMBERS() As ENOTIFICATIONNUMBERDET()
        Get
            Return Me.nOTIFICATIONNUMBERSField
        End Get
        Set(ByVal value As ENOTIFICATIONNUMBERDET())
            Me.nOTIFICATIONNUMBERSField = value
        End Set
    End Property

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
    ''' Follows the same wrapper-and-item layout as NOTIFICATION-NUMBERS, with
    ''' NOTIFICATION-ABT-NUMBERS holding ABT-NOTIFICATION-NUMBER-DET items.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("NOTIFICATION-ABT-NUMBERS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("ABT-NOTIFICATION-NUMBER-DET", IsNullable:=False)> _
    Public Property NOTIFICATIONABTNUMBERS() As ABTNOTIFICATIONNUMBERDET()
        Get
            Return Me.nOTIFICATIONABTNUMBERSField
        End Get
        Set(ByVal value As ABTNOTIFICATIONNUMBERDET())
            Me.nOTIFICATIONABTNUMBERSField = value
        End Set
    End Property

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
    ''' A single PA-ORDER-NOS element holding one order number and date. A repeated element in the
    ''' XML is not gathered into a list here.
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

    <System.Xml.Serialization.XmlElementAttribute("SERVICE-PROVIDER")> _
    Public Property SERVICEPROVIDER() As SERVICEPROVIDER
        Get
            Return Me.sERVICEPROVIDERField
        End Get
        Set(ByVal value As SERVICEPROVIDER)
            Me.sERVICEPROVIDERField = value
        End Set
    End Property

    ''' <summary>
    ''' The element name keeps the spelling RECEPIENT exactly as written, so it must stay unchanged
    ''' to match the documents.
    ''' </summary>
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("E-NOTIFICATION-NUMBER-DET", [Namespace]:="", IsNullable:=False)> _
Partial Public Class ENOTIFICATIONNUMBERDET

    Private nOTIFICATIONNUMBERField As String

    ''' <summary>
    ''' Stored as a string, so a value like "01" keeps its leading zero on the round trip.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ABT-NOTIFICATION-NUMBER-DET", [Namespace]:="", IsNullable:=False)> _
Partial Public Class ABTNOTIFICATIONNUMBERDET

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

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("PA-ORDER-NOS", [Namespace]:="", IsNullable:=False)> _
Partial Public Class PAORDERNOS

    Private pAORDERNOField As String

    ''' <summary>
    ''' Dates are kept as raw text. No format is parsed or enforced, so the written date is exactly
    ''' the string assigned.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SERVICE-PROVIDER", [Namespace]:="", IsNullable:=False)> _
Partial Public Class SERVICEPROVIDER

    ''' <summary>
    ''' The provider side holds only one SERVICE-TAX-PAYABLE element. When it is Nothing,
    ''' SERVICE-PROVIDER is written as an empty element.
    ''' </summary>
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

Imports System.CodeDom.Compiler

Namespace ST3V2

    ''' <summary>
    ''' Brackets are needed because Return is a keyword. Under ACES the element is named RETURN
    ''' after the property. The XmlRoot name applies only when a RETURN is serialized as the
    ''' document root.
    ''' </summary>
    <GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
    Public Class [RETURN]

        ''' <summary>
        ''' Elements are written in the order the properties are declared, so reordering them
        ''' changes the element order in saved files. A property left Nothing is omitted, and an
        ''' absent element loads as Nothing.
        ''' </summary>
        Private hEADERDATAField As HEADERDATA

        ''' <summary>
        ''' Each taxable service entry, in array order. Arrays have a fixed length, so adding a
        ''' service means assigning a new, longer array through TAXABLESERVICES. The getter returns
        ''' this same reference, so changing an element of the returned array changes what is later
        ''' saved.
        ''' </summary>
        Private tAXABLESERVICESField() As TAXABLESERVICE

        ''' <summary>
        ''' Holds a single ADVANCE-PAYMENT child as one object rather than a list. Because of where
        ''' its property is declared, it is written after TAXABLE-SERVICES and before PAID-SERVICE.
        ''' </summary>
        Private aDVANCEPAYMENTField As ADVANCEPAYMENT

        ''' <summary>
        ''' A single PAID-SERVICE child. After a load it is Nothing when the element was absent, so
        ''' code reading a loaded return must test it before using its members.
        ''' </summary>
        Private pAIDSERVICEField As PAIDSERVICE

        ''' <summary>
        ''' CHALLAN-NUMBER items are stored in array order and written in that order inside the
        ''' CHALLAN-NUMBERS wrapper. A Nothing array leaves the wrapper out entirely.
        ''' </summary>
        Private cHALLANNUMBERSField() As CHALLANNUMBER

        ''' <summary>
        ''' Source document entries, written after CHALLAN-NUMBERS and before ST-PAYABLE-NOT-PAID,
        ''' following the order of the property declarations.
        ''' </summary>
        Private sOURCEDOCUMENTDETAILSField() As SOURCEDOCUMENTDETAIL

        ''' <summary>
        ''' Stored as text, so any string set here is written unchanged. Nothing in this class
        ''' enforces a number or flag format, and characters such as &amp; or &lt; are escaped on
        ''' output.
        ''' </summary>
        Private sTPAYABLENOTPAIDField As String

        ''' <summary>
        ''' Child objects like this one are built by the serializer during a load only when their
        ''' element is present. Otherwise the field stays Nothing.
        ''' </summary>
        Private cENVATField As CENVAT

        ''' <summary>
        ''' Written after CENVAT and before SELF-ASSESSMENT-MEMORANDUM, following the order of the
        ''' property declarations.
        ''' </summary>
        Private dISTRIBUTORField As DISTRIBUTOR

        Private sELFASSESSMENTMEMORANDUMField As SELFASSESSMENTMEMORANDUM

        ''' <summary>
        ''' XmlSerializer writes this Decimal with invariant formatting. A value of 1.5 is written
        ''' as 1.5 whatever the machine's culture, and attribute text that is not a valid decimal
        ''' makes the load fail.
        ''' </summary>
        Private toolVerField As Decimal

        Private returnTypeField As RETURNReturnType

        ''' <summary>
        ''' HEADER-DATA is the first child of RETURN because its property is declared first. The
        ''' hyphenated element name comes from this attribute, not from the property name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("HEADER-DATA")> _
        Public Property HEADERDATA() As HEADERDATA
            Get
                Return Me.hEADERDATAField
            End Get
            Set(ByVal value As HEADERDATA)
                ' Visual Basic names ignore case, and the setter's parameter is in the innermost
                ' scope. So Value here is the incoming argument, and the line stores it in the
                ' field rather than reading a property.
                Me.hEADERDATAField = Value
            End Set
        End Property

        ''' <summary>
        ''' XmlArray writes a TAXABLE-SERVICES wrapper holding one TAXABLE-SERVICE per item. A
        ''' Nothing array omits the wrapper, while an empty array writes an empty one. Because
        ''' IsNullable is False, Nothing items are skipped rather than written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("TAXABLE-SERVICES"), _
         System.Xml.Serialization.XmlArrayItemAttribute("TAXABLE-SERVICE", IsNullable:=False)> _
        Public Property TAXABLESERVICES() As TAXABLESERVICE()
            Get
                Return Me.tAXABLESERVICESField
            End Get
            Set(ByVal value As TAXABLESERVICE())
                Me.tAXABLESERVICESField = Value
            End Set
        End Property

        ''' <summary>
        ''' The hyphenated element name is set here. Renaming the property in code leaves the XML
        ''' unchanged, but changing this string changes what is written and read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ADVANCE-PAYMENT")> _
        Public Property ADVANCEPAYMENT() As ADVANCEPAYMENT
            Get
                Return Me.aDVANCEPAYMENTField
            End Get
            Set(ByVal value As ADVANCEPAYMENT)
                Me.aDVANCEPAYMENTField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("PAID-SERVICE")> _
        Public Property PAIDSERVICE() As PAIDSERVICE
            Get
                Return Me.pAIDSERVICEField
            End Get
            Set(ByVal value As PAIDSERVICE)
                Me.pAIDSERVICEField = Value
            End Set
        End Property

        ''' <summary>
        ''' With two items this writes one CHALLAN-NUMBERS element that contains two CHALLAN-NUMBER
        ''' elements in array order. A Nothing entry inside the array is skipped, so the written
        ''' count can be lower than the array's Length.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("CHALLAN-NUMBERS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("CHALLAN-NUMBER", IsNullable:=False)> _
        Public Property CHALLANNUMBERS() As CHALLANNUMBER()
            Get
                Return Me.cHALLANNUMBERSField
            End Get
            Set(ByVal value As CHALLANNUMBER())
                Me.cHALLANNUMBERSField = Value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same wrapper rule as CHALLANNUMBERS, with SOURCE-DOCUMENT-DETAIL as the name
        ''' of each item element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("SOURCE-DOCUMENT-DETAILS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("SOURCE-DOCUMENT-DETAIL", IsNullable:=False)> _
        Public Property SOURCEDOCUMENTDETAILS() As SOURCEDOCUMENTDETAIL()
            Get
                Return Me.sOURCEDOCUMENTDETAILSField
            End Get
            Set(ByVal value As SOURCEDOCUMENTDETAIL())
                Me.sOURCEDOCUMENTDETAILSField = Value
            End Set
        End Property

        ''' <summary>
        ''' Plain text element. Nothing omits it, and an empty string writes an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ST-PAYABLE-NOT-PAID")> _
        Public Property STPAYABLENOTPAID() As String
            Get
                Return Me.sTPAYABLENOTPAIDField
            End Get
            Set(ByVal value As String)
                Me.sTPAYABLENOTPAIDField = Value
            End Set
        End Property

        ''' <summary>
        ''' CENVAT and DISTRIBUTOR have no XmlElement attribute, so their element names are the
        ''' property names. Renaming either property renames the element and stops existing files
        ''' from loading it.
        ''' </summary>
        Public Property CENVAT() As CENVAT
            Get
                Return Me.cENVATField
            End Get
            Set(ByVal value As CENVAT)
                Me.cENVATField = Value
            End Set
        End Property

        ''' <summary>
        ''' DISTRIBUTOR follows CENVAT in the output. An element in a loaded file whose name matches
        ''' no property is skipped silently unless the caller handles the serializer's
        ''' UnknownElement event.
        ''' </summary>
        Public Property DISTRIBUTOR() As DISTRIBUTOR
            Get
                Return Me.dISTRIBUTORField
            End Get
            Set(ByVal value As DISTRIBUTOR)
                Me.dISTRIBUTORField = Value
            End Set
        End Property

        ''' <summary>
        ''' The last child element of RETURN. ToolVer and ReturnType are attributes, so they appear
        ''' on the RETURN start tag and not after this element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SELF-ASSESSMENT-MEMORANDUM")> _
        Public Property SELFASSESSMENTMEMORANDUM() As SELFASSESSMENTMEMORANDUM
            Get
                Return Me.sELFASSESSMENTMEMORANDUMField
            End Get
            Set(ByVal value As SELFASSESSMENTMEMORANDUM)
                Me.sELFASSESSMENTMEMORANDUMField = Value
            End Set
        End Property

        ''' <summary>
        ''' There is no ToolVerSpecified flag, so the attribute is always written. If it was never
        ''' set, it is written as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ToolVer() As Decimal
            Get
                Return Me.toolVerField
            End Get
            Set(ByVal value As Decimal)
                Me.toolVerField = Value
            End Set
        End Property

        ''' <summary>
        ''' Also always written. An unset value is the enum's zero value. Attribute text that
        ''' matches no member makes the whole load fail.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ReturnType() As RETURNReturnType
            Get
                Return Me.returnTypeField
            End Get
            Set(ByVal value As RETURNReturnType)
                Me.returnTypeField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Element names here are matched exactly, case included, when loading. Changing any XmlElement
    ''' name stops existing files from loading that field.
    ''' </summary>
    <GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <System.Xml.Serialization.XmlRootAttribute("HEADER-DATA", [Namespace]:="", IsNullable:=False)> _
    Public Class HEADERDATA

        ''' <summary>
        ''' The STC-NUMBER text is stored as given, with no format or length check in this class.
        ''' Any validation has to happen before values are set or after a load.
        ''' </summary>
        Private sTCNUMBERField As String

        Private aSSESSEENAMEField As String

        ''' <summary>
        ''' FINANCIALYEAR is a wrapper object, so reading the year means going through
        ''' FINANCIALYEAR.Value. Both the wrapper and its Value can be Nothing and need checks.
        ''' </summary>
        Private fINANCIALYEARField As FINANCIALYEAR

        ''' <summary>
        ''' RETURNPERIOD wraps an ST_RETURNPERIOD enum that is held as element text, so the period
        ''' is read as RETURNPERIOD.Value.
        ''' </summary>
        Private rETURNPERIODField As RETURNPERIOD

        ''' <summary>
        ''' SINGLRETIND and LARGETAXPAYER are separate types, written as the SINGL-RET-IND and
        ''' LARGE-TAXPAYER child elements in that order.
        ''' </summary>
        Private sINGLRETINDField As SINGLRETIND

        Private lARGETAXPAYERField As LARGETAXPAYER

        ''' <summary>
        ''' LTU-CITY and PREMISES-CODE are free text, written exactly as set. A Nothing string omits
        ''' the element, and an empty string writes an empty one.
        ''' </summary>
        Private lTUCITYField As String

        Private pREMISESCODEField As String

        ''' <summary>
        ''' Its property is declared last, so ASSESSEE-CONSTITUTION is the final child element
        ''' written inside HEADER-DATA.
        ''' </summary>
        Private aSSESSEECONSTITUTIONField As T_ASSESSEECONSTITUTION

        <System.Xml.Serialization.XmlElementAttribute("STC-NUMBER")> _
        Public Property STCNUMBER() As String
            Get
                Return Me.sTCNUMBERField
            End Get
            Set(ByVal value As String)
                Me.sTCNUMBERField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ASSESSEE-NAME")> _
        Public Property ASSESSEENAME() As String
            Get
                Return Me.aSSESSEENAMEField
            End Get
            Set(ByVal value As String)
                Me.aSSESSEENAMEField = Value
            End Set
        End Property

        ''' <summary>
        ''' FINANCIALYEAR is a wrapper class. Nothing omits the element, while a wrapper whose Value
        ''' is Nothing still writes an empty FINANCIAL-YEAR element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("FINANCIAL-YEAR")> _
        Public Property FINANCIALYEAR() As FINANCIALYEAR
            Get
                Return Me.fINANCIALYEARField
            End Get
            Set(ByVal value As FINANCIALYEAR)
                Me.fINANCIALYEARField = Value
            End Set
        End Property

        ''' <summary>
        ''' An unset RETURNPERIOD omits the whole RETURN-PERIOD element. A set wrapper always writes
        ''' text, because its Value is an enum and not a reference.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RETURN-PERIOD")> _
        Public Property RETURNPERIOD() As RETURNPERIOD
            Get
                Return Me.rETURNPERIODField
            End Get
            Set(ByVal value As RETURNPERIOD)
                Me.rETURNPERIODField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SINGL-RET-IND")> _
        Public Property SINGLRETIND() As SINGLRETIND
            Get
                Return Me.sINGLRETINDField
            End Get
            Set(ByVal value As SINGLRETIND)
                Me.sINGLRETINDField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("LARGE-TAXPAYER")> _
        Public Property LARGETAXPAYER() As LARGETAXPAYER
            Get
                Return Me.lARGETAXPAYERField
            End Get
            Set(ByVal value As LARGETAXPAYER)
                Me.lARGETAXPAYERField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("LTU-CITY")> _
        Public Property LTUCITY() As String
            Get
                Return Me.lTUCITYField
            End Get
            Set(ByVal value As String)
                Me.lTUCITYField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("PREMISES-CODE")> _
        Public Property PREMISESCODE() As String
            Get
                Return Me.pREMISESCODEField
            End Get
            Set(ByVal value As String)
                Me.pREMISESCODEField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ASSESSEE-CONSTITUTION")> _
        Public Property ASSESSEECONSTITUTION() As T_ASSESSEECONSTITUTION
            Get
                Return Me.aSSESSEECONSTITUTIONField
            End Get
            Set(ByVal value As T_ASSESSEECONSTITUTION)
                Me.aSSESSEECONSTITUTIONField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The element's text is the whole content. A Value of "A" serializes as
    ''' &lt;FINANCIAL-YEAR&gt;A&lt;/FINANCIAL-YEAR&gt;.
    ''' </summary>
    <GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <System.Xml.Serialization.XmlRootAttribute("FINANCIAL-YEAR", [Namespace]:="", IsNullable:=False)> _
    Public Class FINANCIALYEAR

        ''' <summary>
        ''' The year is held as text and its format is not checked. Whatever string is set becomes
        ''' the element's content, with XML special characters escaped.
        ''' </summary>
        Private valueField As String

        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As String)
                ' Both the property and its parameter are named Value. Inside the setter the
                ' parameter takes precedence, so this stores the new text and does not call the
                ' property again.
                Me.valueField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps a RETURN-PERIOD element whose whole content is one ST_RETURNPERIOD name. The empty
    ''' Namespace keeps element names unqualified, so a file that puts these elements under a
    ''' default xmlns does not match them on load.
    ''' </summary>
    <GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <System.Xml.Serialization.XmlRootAttribute("RETURN-PERIOD", [Namespace]:="", IsNullable:=False)> _
    Public Class RETURNPERIOD

        ''' <summary>
        ''' Unlike FINANCIALYEAR's string, this enum field always has a value. A new RETURNPERIOD
        ''' therefore writes the enum's zero member as its text and never an empty element.
        ''' </summary>
        Private valueField As ST_RETURNPERIOD

        ''' <summary>
        ''' The text is the XML name of an ST_RETURNPERIOD member. Any other text fails the load.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As ST_RETURNPERIOD
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As ST_RETURNPERIOD)
                Me.valueField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One item of RETURN.TAXABLESERVICES. It carries an optional ServiceProvided attribute on its
    ''' start tag and one PAYABLE-SERVICE child element.
    ''' </summary>
    <GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <System.Xml.Serialization.XmlRootAttribute("TAXABLE-SERVICE", [Namespace]:="", IsNullable:=False)> _
    Public Class TAXABLESERVICE

        ''' <summary>
        ''' The PAYABLE-SERVICE child holds the flags, the notification data and the provider or
        ''' recipient amounts for this single service.
        ''' </summary>
        Private pAYABLESERVICEField As PAYABLESERVICE

        ''' <summary>
        ''' Because it is an attribute, ServiceProvided is written on the TAXABLE-SERVICE start tag,
        ''' ahead of any child element. Its value is free text.
        ''' </summary>
        Private serviceProvidedField As String

        <System.Xml.Serialization.XmlElementAttribute("PAYABLE-SERVICE")> _
        Public Property PAYABLESERVICE() As PAYABLESERVICE
            Get
                Return Me.pAYABLESERVICEField
            End Get
            Set(ByVal value As PAYABLESERVICE)
                Me.pAYABLESERVICEField = Value
            End Set
        End Property

        ''' <summary>
        ''' An attribute on TAXABLE-SERVICE. Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property ServiceProvided() As String
            Get
                Return Me.serviceProvidedField
            End Get
            Set(ByVal value As String)
                Me.serviceProvidedField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The contents of PAYABLE-SERVICE. The flags come first, then the sub-clause and notification
    ''' data, then the order numbers, and last the SERVICE-PROVIDER and SERVICE-RECEPIENT blocks,
    ''' all in property declaration order.
    ''' </summary>
    <GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <System.Xml.Serialization.XmlRootAttribute("PAYABLE-SERVICE", [Namespace]:="", IsNullable:=False)> _
    Public Class PAYABLESERVICE

        ''' <summary>
        ''' SERVICE-PROVIDER-FLG and SERVICE-RECIEVER-FLG are the first two children of
        ''' PAYABLE-SERVICE, in that order, because their properties are declared first.
        ''' </summary>
        Private sERVICEPROVIDERFLGField As AT_BOOLEAN

        Private sERVICERECIEVERFLGField As AT_BOOLEAN

        ''' <summary>
        ''' The sub-clause number is held as text. No lookup or format check happens in this class.
        ''' </summary>
        Private sUBCLAUSENUMBERField As String

        Private bENEFITEXEMPTIONNOTIFICATIONField As AT_BOOLEAN

        ''' <summary>
        ''' The value {"N1","N2"} writes NOTIFICATION-NUMBERS containing NOTIFICATION-NUMBER N1
        ''' followed by NOTIFICATION-NUMBER N2. A Nothing string inside the array is skipped.
        ''' </summary>
        Private nOTIFICATIONNUMBERSField() As String

        ''' <summary>
        ''' NOTIFICATION-SNO is a single text element, separate from the numbers list. Nothing in
        ''' this class ties it to any particular entry of NOTIFICATIONNUMBERS.
        ''' </summary>
        Private nOTIFICATIONSNOField As String

        Private pROVISIONALLYASSESSEDField As AT_BOOLEAN

        ''' <summary>
        ''' On load, every PA-ORDER-NO element directly under PAYABLE-SERVICE is collected into this
        ''' array in document order, even if other elements appear between them.
        ''' </summary>
        Private pAORDERNOField() As String

        ''' <summary>
        ''' SERVICE-PROVIDER and SERVICE-RECEPIENT can both be set at once. This class neither makes
        ''' them exclusive nor links them to the two flag fields above.
        ''' </summary>
        Private sERVICEPROVIDERField As SERVICEPROVIDER

        Private sERVICERECEPIENTField As SERVICERECEPIENT

        <System.Xml.Serialization.XmlElementAttribute("SERVICE-PROVIDER-FLG")> _
        Public Property SERVICEPROVIDERFLG() As AT_BOOLEAN
            Get
                Return Me.sERVICEPROVIDERFLGField
            End Get
            Set(ByVal value As AT_BOOLEAN)
                Me.sERVICEPROVIDERFLGField = Value
            End Set
        End Property

        ''' <summary>
        ''' This element name and SERVICE-RECEPIENT below must stay exactly as written, because
        ''' loading matches names character for character.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SERVICE-RECIEVER-FLG")> _
        Public Property SERVICERECIEVERFLG() As AT_BOOLEAN
            Get
                Return Me.sERVICERECIEVERFLGField
            End Get
            Set(ByVal value As AT_BOOLEAN)
                Me.sERVICERECIEVERFLGField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SUB-CLAUSE-NUMBER")> _
        Public Property SUBCLAUSENUMBER() As String
            Get
                Return Me.sUBCLAUSENUMBERField
            End Get
            Set(ByVal value As String)
                Me.sUBCLAUSENUMBERField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("BENEFIT-EXEMPTION-NOTIFICATION")> _
        Public Property BENEFITEXEMPTIONNOTIFICATION() As AT_BOOLEAN
            Get
                Return Me.bENEFITEXEMPTIONNOTIFICATIONField
            End Get
            Set(ByVal value As AT_BOOLEAN)
                Me.bENEFITEXEMPTIONNOTIFICATIONField = Value
            End Set
        End Property

        ''' <summary>
        ''' A wrapped list: one NOTIFICATION-NUMBERS element holding a NOTIFICATION-NUMBER per
        ''' string.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("NOTIFICATION-NUMBERS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("NOTIFICATION-NUMBER", IsNullable:=False)> _
        Public Property NOTIFICATIONNUMBERS() As String()
            Get
                Return Me.nOTIFICATIONNUMBERSField
            End Get
            Set(ByVal value As String())
                Me.nOTIFICATIONNUMBERSField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("NOTIFICATION-SNO")> _
        Public Property NOTIFICATIONSNO() As String
            Get
                Return Me.nOTIFICATIONSNOField
            End Get
            Set(ByVal value As String)
                Me.nOTIFICATIONSNOField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("PROVISIONALLY-ASSESSED")> _
        Public Property PROVISIONALLYASSESSED() As AT_BOOLEAN
            Get
                Return Me.pROVISIONALLYASSESSEDField
            End Get
            Set(ByVal value As AT_BOOLEAN)
                Me.pROVISIONALLYASSESSEDField = Value
            End Set
        End Property

        ''' <summary>
        ''' Unlike NOTIFICATIONNUMBERS, XmlElement on an array writes no wrapper. Two entries give
        ''' two PA-ORDER-NO elements directly inside PAYABLE-SERVICE, and Nothing or an empty array
        ''' writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PA-ORDER-NO")> _
        Public Property PAORDERNO() As String()
            Get
                Return Me.pAORDERNOField
            End Get
            Set(ByVal value As String())
                Me.pAORDERNOField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SERVICE-PROVIDER")> _
        Public Property SERVICEPROVIDER() As SERVICEPROVIDER
            Get
                Return Me.sERVICEPROVIDERField
            End Get
            Set(ByVal value As SERVICEPROVIDER)
                Me.sERVICEPROVIDERField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("SERVICE-RECEPIENT")> _
        Public Property SERVICERECEPIENT() As SERVICERECEPIENT
            Get
                Return Me.sERVICERECEPIENTField
            End Get
            Set(ByVal value As SERVICERECEPIENT)
                Me.sERVICERECEPIENTField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The provider-side block, with SERVICE-TAX-PAYABLE followed by TAX-AMT-CHGD.
    ''' DebuggerStepThrough on these classes makes stepping in the debugger pass over their trivial
    ''' accessors.
    ''' </summary>
    <GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <System.Xml.Serialization.XmlRootAttribute("SERVICE-PROVIDER", [Namespace]:="", IsNullable:=False)> _
    Public Class SERVICEPROVIDER

        ''' <summary>
        ''' Holds the SERVICE-TAX-PAYABLE block, whose lists are defined in the SERVICETAXPAYABLE
        ''' class that follows.
        ''' </summary>
        Private sERVICETAXPAYABLEField As SERVICETAXPAYABLE

        ''' <summary>
        ''' Written after SERVICE-TAX-PAYABLE. TAXAMTCHGD is its own class, serialized as the
        ''' TAX-AMT-CHGD child element.
        ''' </summary>
        Private tAXAMTCHGDField As TAXAMTCHGD

        <System.Xml.Serialization.XmlElementAttribute("SERVICE-TAX-PAYABLE")> _
        Public Property SERVICETAXPAYABLE() As SERVICETAXPAYABLE
            Get
                Return Me.sERVICETAXPAYABLEField
            End Get
            Set(ByVal value As SERVICETAXPAYABLE)
                Me.sERVICETAXPAYABLEField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("TAX-AMT-CHGD")> _
        Public Property TAXAMTCHGD() As TAXAMTCHGD
            Get
                Return Me.tAXAMTCHGDField
            End Get
            Set(ByVal value As TAXAMTCHGD)
                Me.tAXAMTCHGDField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Every list in this class is wrapped: a plural container holds singular items. The item
    ''' element name comes from XmlArrayItem, not from the item's type, so one type appears under
    ''' many names.
    ''' </summary>
    <GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <System.Xml.Serialization.XmlRootAttribute("SERVICE-TAX-PAYABLE", [Namespace]:="", IsNullable:=False)> _
    Public Class SERVICETAXPAYABLE

        ''' <summary>
        ''' GR-AMT-RECD-MNY is a single object that holds two wrapped lists. It is not a list
        ''' itself, so its items sit one level deeper than the lists that follow.
        ''' </summary>
        Private gRAMTRECDMNYField As GRAMTRECDMNY

        ''' <summary>
        ''' Two item types are used across these lists. Changing a list's declared type changes
        ''' which attributes its items carry.
        ''' </summary>
        Private mNYEQUIVCONSRECVDOTHTHANMNYSField() As T_GENERAL_DATA_PAYABLE

        ''' <summary>
        ''' VAL-ST-EXEMPT is likewise a single object. It groups five wrapped lists, which are
        ''' defined in the VALSTEXEMPT class.
        ''' </summary>
        Private vALSTEXEMPTField As VALSTEXEMPT

        Private aBTMTAMTCLAIMEDSField() As T_GENERAL_DATA_PAYABLE

        ''' <summary>
        ''' Lists typed T_GENERAL_DATA_ONE give each item an amount as text plus optional Duration
        ''' and Description attributes, as that class defines.
        ''' </summary>
        Private tAXABLEVALUESField() As T_GENERAL_DATA_ONE

        ''' <summary>
        ''' STRATEWISEBREAKUP is a separate item type, so its items follow that class's layout
        ''' rather than the layout of the general data types.
        ''' </summary>
        Private sTRATEWISEBREAKUPSField() As STRATEWISEBREAKUP

        Private tAXPAYABLESField() As T_GENERAL_DATA_ONE

        Private eDCESSPAYABLESField() As T_GENERAL_DATA_ONE

        Private hIGHEREDCESSPAYABLESField() As T_GENERAL_DATA_ONE

        ''' <summary>
        ''' The order of elements inside SERVICE-TAX-PAYABLE follows these properties:
        ''' GR-AMT-RECD-MNY, MNY-EQUIV-CONS-RECVD-OTH-THAN-MNYS, VAL-ST-EXEMPT, ABTMT-AMT-CLAIMEDS,
        ''' TAXABLE-VALUES, ST-RATEWISE-BREAKUPS, TAX-PAYABLES, ED-CESS-PAYABLES and finally
        ''' HIGHER-ED-CESS-PAYABLES.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("GR-AMT-RECD-MNY")> _
        Public Property GRAMTRECDMNY() As GRAMTRECDMNY
            Get
                Return Me.gRAMTRECDMNYField
            End Get
            Set(ByVal value As GRAMTRECDMNY)
                Me.gRAMTRECDMNYField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNYS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNY", IsNullable:=False)> _
        Public Property MNYEQUIVCONSRECVDOTHTHANMNYS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.mNYEQUIVCONSRECVDOTHTHANMNYSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.mNYEQUIVCONSRECVDOTHTHANMNYSField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("VAL-ST-EXEMPT")> _
        Public Property VALSTEXEMPT() As VALSTEXEMPT
            Get
                Return Me.vALSTEXEMPTField
            End Get
            Set(ByVal value As VALSTEXEMPT)
                Me.vALSTEXEMPTField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("ABTMT-AMT-CLAIMEDS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("ABTMT-AMT-CLAIMED", IsNullable:=False)> _
        Public Property ABTMTAMTCLAIMEDS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aBTMTAMTCLAIMEDSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aBTMTAMTCLAIMEDSField = Value
            End Set
        End Property

        ''' <summary>
        ''' Two items with values "100" and "200" write a TAXABLE-VALUES element containing two
        ''' TAXABLE-VALUE elements with those texts. A Nothing array writes no TAXABLE-VALUES
        ''' element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("TAXABLE-VALUES"), _
         System.Xml.Serialization.XmlArrayItemAttribute("TAXABLE-VALUE", IsNullable:=False)> _
        Public Property TAXABLEVALUES() As T_GENERAL_DATA_ONE()
            Get
                Return Me.tAXABLEVALUESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.tAXABLEVALUESField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("ST-RATEWISE-BREAKUPS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("ST-RATEWISE-BREAKUP", IsNullable:=False)> _
        Public Property STRATEWISEBREAKUPS() As STRATEWISEBREAKUP()
            Get
                Return Me.sTRATEWISEBREAKUPSField
            End Get
            Set(ByVal value As STRATEWISEBREAKUP())
                Me.sTRATEWISEBREAKUPSField = Value
            End Set
        End Property

        ''' <summary>
        ''' TAX-PAYABLES, ED-CESS-PAYABLES and HIGHER-ED-CESS-PAYABLES share one item type and hold
        ''' references. The same T_GENERAL_DATA_ONE object placed in two of these arrays is written
        ''' in each of them.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("TAX-PAYABLES"), _
         System.Xml.Serialization.XmlArrayItemAttribute("TAX-PAYABLE", IsNullable:=False)> _
        Public Property TAXPAYABLES() As T_GENERAL_DATA_ONE()
            Get
                Return Me.tAXPAYABLESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.tAXPAYABLESField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("ED-CESS-PAYABLES"), _
         System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-PAYABLE", IsNullable:=False)> _
        Public Property EDCESSPAYABLES() As T_GENERAL_DATA_ONE()
            Get
                Return Me.eDCESSPAYABLESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.eDCESSPAYABLESField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("HIGHER-ED-CESS-PAYABLES"), _
         System.Xml.Serialization.XmlArrayItemAttribute("HIGHER-ED-CESS-PAYABLE", IsNullable:=False)> _
        Public Property HIGHEREDCESSPAYABLES() As T_GENERAL_DATA_ONE()
            Get
                Return Me.hIGHEREDCESSPAYABLESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.hIGHEREDCESSPAYABLESField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A GR-AMT-RECD-MNY block made of two wrapped lists of T_GENERAL_DATA_PAYABLE items. Either
    ''' list, or both, may be Nothing.
    ''' </summary>
    <GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <System.Xml.Serialization.XmlRootAttribute("GR-AMT-RECD-MNY", [Namespace]:="", IsNullable:=False)> _
    Public Class GRAMTRECDMNY

        ''' <summary>
        ''' Parentheses on the type rather than the name declare the same array type as the next
        ''' field.
        ''' </summary>
        Private sRVPROVIDEDSField As T_GENERAL_DATA_PAYABLE()

        ''' <summary>
        ''' Items for SRV-TOBE-PROVIDEDS are kept apart from SRV-PROVIDEDS. Both lists may be filled
        ''' at the same time.
        ''' </summary>
        Private sRVTOBEPROVIDEDSField() As T_GENERAL_DATA_PAYABLE

        ''' <summary>
        ''' With one item in each list, GR-AMT-RECD-MNY contains SRV-PROVIDEDS and then
        ''' SRV-TOBE-PROVIDEDS, each wrapping one item element named by its XmlArrayItem.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("SRV-PROVIDEDS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("SRV-PROVIDED", IsNullable:=False)> _
        Public Property SRVPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.sRVPROVIDEDSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.sRVPROVIDEDSField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("SRV-TOBE-PROVIDEDS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("SRV-TOBE-PROVIDED", IsNullable:=False)> _
        Public Property SRVTOBEPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.sRVTOBEPROVIDEDSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.sRVTOBEPROVIDEDSField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A VAL-ST-EXEMPT block made of five wrapped lists. Each list writes its own plural wrapper
    ''' only when its array is not Nothing.
    ''' </summary>
    <GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <System.Xml.Serialization.XmlRootAttribute("VAL-ST-EXEMPT", [Namespace]:="", IsNullable:=False)> _
    Public Class VALSTEXEMPT

        ''' <summary>
        ''' Each of these five arrays becomes a separate wrapper element, written in the order in
        ''' which the properties below are declared.
        ''' </summary>
        Private aMTRECDEXPSRVSField() As T_GENERAL_DATA_PAYABLE

        Private aMTRECDEXEMPTSRVSField() As T_GENERAL_DATA_PAYABLE

        Private aMTRECDPUREAGENTSField() As T_GENERAL_DATA_PAYABLE

        ''' <summary>
        ''' This list uses T_GENERAL_DATA_ONE while its neighbours use T_GENERAL_DATA_PAYABLE, so
        ''' its items have the Duration and Description attributes defined below.
        ''' </summary>
        Private aMTPAIDEXEMPTSRVSField() As T_GENERAL_DATA_ONE

        Private aMTPAIDPUREAGENTSField() As T_GENERAL_DATA_PAYABLE

        <System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-EXP-SRVS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-EXP-SRV", IsNullable:=False)> _
        Public Property AMTRECDEXPSRVS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTRECDEXPSRVSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aMTRECDEXPSRVSField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-EXEMPT-SRVS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-EXEMPT-SRV", IsNullable:=False)> _
        Public Property AMTRECDEXEMPTSRVS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTRECDEXEMPTSRVSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aMTRECDEXEMPTSRVSField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-PURE-AGENTS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-PURE-AGENT", IsNullable:=False)> _
        Public Property AMTRECDPUREAGENTS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTRECDPUREAGENTSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aMTRECDPUREAGENTSField = Value
            End Set
        End Property

        ''' <summary>
        ''' Items here are written as AMT-PAID-EXEMPT-SRV. They carry Duration and Description
        ''' attributes only when the matching Specified flags are set on each item.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("AMT-PAID-EXEMPT-SRVS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("AMT-PAID-EXEMPT-SRV", IsNullable:=False)> _
        Public Property AMTPAIDEXEMPTSRVS() As T_GENERAL_DATA_ONE()
            Get
                Return Me.aMTPAIDEXEMPTSRVSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.aMTPAIDEXEMPTSRVSField = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("AMT-PAID-PURE-AGENTS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("AMT-PAID-PURE-AGENT", IsNullable:=False)> _
        Public Property AMTPAIDPUREAGENTS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTPAIDPUREAGENTSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aMTPAIDPUREAGENTSField = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A named type, with no AnonymousType, reused by many lists. Its XmlRoot name applies only
    ''' when it is serialized as the document root. Inside a list, the element name comes from that
    ''' list's XmlArrayItem.
    ''' </summary>
    <GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlRootAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITED", [Namespace]:="", IsNullable:=False)> _
    Public Class T_GENERAL_DATA_ONE

        ''' <summary>
        ''' This field always holds a value, which by default is its enum's zero member. It reaches
        ''' the file only when DurationSpecified is True.
        ''' </summary>
        Private durationField As T_GENERAL_DATA_ONEDuration

        ''' <summary>
        ''' XmlSerializer pairs DurationSpecified with Duration by name. Duration is written only
        ''' when the flag is True, and loading sets the flag True only when the attribute is
        ''' present. Setting Duration alone leaves it out of the file.
        ''' </summary>
        Private durationFieldSpecified As Boolean

        ''' <summary>
        ''' The Description enum value, paired with descriptionFieldSpecified by the same naming
        ''' rule that pairs Duration with its flag.
        ''' </summary>
        Private descriptionField As T_GENERAL_DATA_ONEDescription

        Private descriptionFieldSpecified As Boolean

        ''' <summary>
        ''' Because XmlText is used alongside the attributes, each item is one element. The
        ''' attributes sit on its start tag and this text forms its content.
        ''' </summary>
        Private valueField As String

        ''' <summary>
        ''' The attribute text is the XML name of an enum member. On load, a value that matches no
        ''' member makes the whole load fail.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Duration() As T_GENERAL_DATA_ONEDuration
            Get
                Return Me.durationField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONEDuration)
                ' Assigning Duration does not set DurationSpecified. Callers must set both, in
                ' either order, before serializing, or the attribute is left out.
                Me.durationField = Value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DurationSpecified() As Boolean
            Get
                Return Me.durationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.durationFieldSpecified = Value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Description() As T_GENERAL_DATA_ONEDescription
            Get
                ' Written only when DescriptionSpecified is True. With both flags True, the
                ' Duration and Description attributes appear together on the item's start tag.
                Return Me.descriptionField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONEDescription)
                Me.descriptionField = Value
            End Set
        End Property

        ''' <summary>
        ''' Description follows the same rule through DescriptionSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DescriptionSpecified() As Boolean
            Get
                Return Me.descriptionFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.descriptionFieldSpecified = Value
            End Set
        End Property

        ''' <summary>
        ''' The amount is kept as text and is neither parsed nor checked. A Value of "1500.00" with
        ''' both flags False writes &lt;TAX-PAYABLE&gt;1500.00&lt;/TAX-PAYABLE&gt; inside
        ''' TAX-PAYABLES.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As String)
                Me.valueField = Value
            End Set
        End Property
    End Class

End Namespace

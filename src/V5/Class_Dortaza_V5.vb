' Defines data classes that XmlSerializer maps to and from an XML document whose elements carry
' tax figures; the classes only store what is assigned and compute nothing. SERVICERECEPIENT holds
' one SERVICETAXPAYABLERECEPIENT, which holds two nested sections followed by eleven wrapped
' lists, while GRAMTRECDMNY and VALSTEXEMPT are separate list containers of the same kind. The
' leaf classes T_GENERAL_DATA_ONE, TWO, THREE, FIVE and SPEC each carry text content plus optional
' Duration and Description attributes. Element order in the output comes from the Order values,
' whether an optional attribute is written comes from its paired Specified flag, and whether a
' list is written comes from whether its array is Nothing. Instances share no state and need no
' call order, but each Specified flag must be set before serializing.
Namespace V5

    ''' <summary>
    ''' Root element &lt;GR-AMT-RECD-MNY&gt; in no namespace when this class is serialized on its
    ''' own. It holds seven wrapped lists, written in Order 0 to 6: six of T_GENERAL_DATA_PAYABLE
    ''' and a last one of T_GENERAL_DATA_TWO. Every element member carries an Order, so
    ''' XmlSerializer requires any element property added here to carry one too, and it refuses to
    ''' build a serializer for the type otherwise.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("GR-AMT-RECD-MNY", Namespace:="", IsNullable:=False)> _
    Public Class GRAMTRECDMNY

        ''' <summary>
        ''' Like the other array fields in this file, this one stays Nothing until something assigns
        ''' it. A Nothing array makes XmlSerializer skip the whole &lt;SRV-PROVIDEDS&gt; wrapper,
        ''' while a zero-length array writes an empty wrapper.
        ''' </summary>
        Private sRVPROVIDEDSField() As T_GENERAL_DATA_PAYABLE

        Private sRVTOBEPROVIDEDSField() As T_GENERAL_DATA_PAYABLE

        Private aMTTAXPROVISORULESIXONESERVICESField() As T_GENERAL_DATA_PAYABLE

        Private aMTTAXPROVIDEDSERVICESField() As T_GENERAL_DATA_PAYABLE

        Private mNYEQUIVCONSRECVDOTHTHANMNYSField() As T_GENERAL_DATA_PAYABLE

        Private aMTSTPAYBLPRCSField() As T_GENERAL_DATA_PAYABLE

        Private gRTAXABLEVALUESField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' XmlArray names the wrapper element and XmlArrayItem names each child. A two-item array
        ''' is written as
        ''' &lt;SRV-PROVIDEDS&gt;&lt;SRV-PROVIDED&gt;…&lt;/SRV-PROVIDED&gt;&lt;SRV-PROVIDED&gt;…&lt;/SRV-PROVIDED&gt;&lt;/SRV-PROVIDEDS&gt;.
        ''' The order in which the attributes are listed in source makes no difference; Order:=0 is
        ''' what puts this list first.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("SRV-PROVIDED", IsNullable:=False), _
         System.Xml.Serialization.XmlArrayAttribute("SRV-PROVIDEDS", Order:=0)> _
        Public Property SRVPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
            Get
                ' The stored array itself is returned, not a copy, so writing to its elements
                ' changes this object's data directly.
                Return Me.sRVPROVIDEDSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                ' The caller's array reference is kept as it is. Null entries are allowed in the
                ' array, and IsNullable:=False means they are not written as nil elements.
                Me.sRVPROVIDEDSField = value
            End Set
        End Property

        ''' <summary>
        ''' Second list. On reading, XmlSerializer ignores unknown elements, so a name that differs
        ''' from the incoming XML leaves this property Nothing without raising an error. Any change
        ''' to the wrapper or item name must therefore match both the producers and the consumers of
        ''' the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("SRV-TOBE-PROVIDEDS", Order:=1), _
         System.Xml.Serialization.XmlArrayItemAttribute("SRV-TOBE-PROVIDED", IsNullable:=False)> _
        Public Property SRVTOBEPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.sRVTOBEPROVIDEDSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.sRVTOBEPROVIDEDSField = value
            End Set
        End Property

        ''' <summary>
        ''' Third list, written after SRV-TOBE-PROVIDEDS. Its item type is the same
        ''' T_GENERAL_DATA_PAYABLE as its neighbours, so only the element names tell the lists apart
        ''' in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICES", Order:=2), _
         System.Xml.Serialization.XmlArrayItemAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICE", IsNullable:=False)> _
        Public Property AMTTAXPROVISORULESIXONESERVICES() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTTAXPROVISORULESIXONESERVICESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aMTTAXPROVISORULESIXONESERVICESField = value
            End Set
        End Property

        ''' <summary>
        ''' Fourth list. Its items are written in array order, and reading fills the array in
        ''' document order, so item positions survive a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("AMT-TAX-PROVIDED-SERVICES", Order:=3), _
         System.Xml.Serialization.XmlArrayItemAttribute("AMT-TAX-PROVIDED-SERVICE", IsNullable:=False)> _
        Public Property AMTTAXPROVIDEDSERVICES() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTTAXPROVIDEDSERVICESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aMTTAXPROVIDEDSERVICESField = value
            End Set
        End Property

        ''' <summary>
        ''' Fifth list. The wrapper and item names differ only by a trailing S, and both are matched
        ''' exactly, including case.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNY", IsNullable:=False), _
         System.Xml.Serialization.XmlArrayAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNYS", Order:=4)> _
        Public Property MNYEQUIVCONSRECVDOTHTHANMNYS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.mNYEQUIVCONSRECVDOTHTHANMNYSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.mNYEQUIVCONSRECVDOTHTHANMNYSField = value
            End Set
        End Property

        ''' <summary>
        ''' Sixth list. Moving a member to a different Order value changes the element order in the
        ''' output, which a reader that expects a fixed order would then reject.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("AMT-ST-PAYBL-PRCS", Order:=5), _
         System.Xml.Serialization.XmlArrayItemAttribute("AMT-ST-PAYBL-PRC", IsNullable:=False)> _
        Public Property AMTSTPAYBLPRCS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTSTPAYBLPRCSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aMTSTPAYBLPRCSField = value
            End Set
        End Property

        ''' <summary>
        ''' Last list. Its items are T_GENERAL_DATA_TWO, and each one is written as
        ''' &lt;GR-TAXABLE-VALUE&gt; because the XmlArrayItem name replaces the class's own XmlRoot
        ''' name, AMOUNT-PAID-RULE-SIX-CASH, which is used only when that class is serialized alone.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("GR-TAXABLE-VALUES", Order:=6), _
         System.Xml.Serialization.XmlArrayItemAttribute("GR-TAXABLE-VALUE", IsNullable:=False)> _
        Public Property GRTAXABLEVALUES() As T_GENERAL_DATA_TWO()
            Get
                ' Returns Nothing when no list was assigned or when the wrapper element was
                ' missing from the parsed XML, so callers need to test for Nothing before
                ' indexing.
                Return Me.gRTAXABLEVALUESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_TWO())
                Me.gRTAXABLEVALUESField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Leaf value element made of text content plus two optional attributes. Its XmlRoot name
    ''' applies only when the class is serialized on its own; inside GRAMTRECDMNY and VALSTEXEMPT
    ''' the list item name is used instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlRootAttribute("AMOUNT-PAID-RULE-SIX-CASH", Namespace:="", IsNullable:=False)> _
    Public Class T_GENERAL_DATA_TWO

        ''' <summary>
        ''' Holds the Duration attribute's value. It is meaningful only when durationFieldSpecified
        ''' is True.
        ''' </summary>
        Private durationField As T_GENERAL_DATA_TWODuration

        ''' <summary>
        ''' Presence flag for Duration. False means the attribute was missing from the XML or should
        ''' be left out when writing.
        ''' </summary>
        Private durationFieldSpecified As Boolean

        Private descriptionField As T_GENERAL_DATA_TWODescription

        Private descriptionFieldSpecified As Boolean

        Private valueField As String

        ''' <summary>
        ''' Written as an attribute named Duration, taken from the property name because no name is
        ''' given. XmlSerializer writes it only when DurationSpecified is True.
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
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with Duration by
        ''' name: it reads the flag when writing and sets it True when reading finds the attribute.
        ''' Example: with Duration assigned and the flag left False, the element is written without
        ''' Duration, and after reading it back Duration holds its type's default.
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
        ''' Independent of Duration, so an element may carry both attributes, either one, or
        ''' neither.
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
        ''' Assigning Description alone is not enough to write it. This flag must also be set True,
        ''' because XmlSerializer pairs the two by name.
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
        ''' XmlText makes this string the element's character content. Value "1500" on a list item
        ''' gives &lt;GR-TAXABLE-VALUE&gt;1500&lt;/GR-TAXABLE-VALUE&gt;. The class stores it as text
        ''' only, so no numeric parsing or range check happens here.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As String)
                ' Inside this setter, value is the incoming String parameter. Visual Basic names
                ' ignore case, so the parameter hides the property Value within the setter's body.
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Root element &lt;VAL-ST-EXEMPT&gt;. It holds seven wrapped lists in Order 0 to 6, mixing
    ''' three item types: T_GENERAL_DATA_PAYABLE for five of them, T_GENERAL_DATA_SPEC at Order 4
    ''' and T_GENERAL_DATA_TWO at Order 6.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("VAL-ST-EXEMPT", Namespace:="", IsNullable:=False)> _
    Public Class VALSTEXEMPT

        Private aMTRECDEXPSRVSField() As T_GENERAL_DATA_PAYABLE

        Private aMTRECDEXEMPTSRVSField() As T_GENERAL_DATA_PAYABLE

        Private aMTRECDPUREAGENTSField() As T_GENERAL_DATA_PAYABLE

        Private aBTMTAMTCLAIMEDSField() As T_GENERAL_DATA_PAYABLE

        ''' <summary>
        ''' This is the only list in this class whose item type is T_GENERAL_DATA_SPEC.
        ''' </summary>
        Private sPECIFICCLAMDDETAILSField() As T_GENERAL_DATA_SPEC

        Private sPECIFICCLAMDAMOUNTSField() As T_GENERAL_DATA_PAYABLE

        Private tOTALAMOUNTCLAMDDEDUCTNSField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' First list. Like the others, its wrapper is written only when the array is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-EXP-SRV", IsNullable:=False), _
         System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-EXP-SRVS", Order:=0)> _
        Public Property AMTRECDEXPSRVS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTRECDEXPSRVSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aMTRECDEXPSRVSField = value
            End Set
        End Property

        ''' <summary>
        ''' Second list. When an AMT-RECD-EXEMPT-SRVS wrapper is present in the XML, it is read into
        ''' a new array that replaces whatever was assigned before.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-EXEMPT-SRV", IsNullable:=False), _
         System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-EXEMPT-SRVS", Order:=1)> _
        Public Property AMTRECDEXEMPTSRVS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTRECDEXEMPTSRVSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aMTRECDEXEMPTSRVSField = value
            End Set
        End Property

        ''' <summary>
        ''' Third list. Its wrapper and item names differ only by the trailing S.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-PURE-AGENT", IsNullable:=False), _
         System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-PURE-AGENTS", Order:=2)> _
        Public Property AMTRECDPUREAGENTS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTRECDPUREAGENTSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aMTRECDPUREAGENTSField = value
            End Set
        End Property

        ''' <summary>
        ''' Fourth list, written after the pure-agent list and before the specific-claim details.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ABTMT-AMT-CLAIMED", IsNullable:=False), _
         System.Xml.Serialization.XmlArrayAttribute("ABTMT-AMT-CLAIMEDS", Order:=3)> _
        Public Property ABTMTAMTCLAIMEDS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aBTMTAMTCLAIMEDSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aBTMTAMTCLAIMEDSField = value
            End Set
        End Property

        ''' <summary>
        ''' Items are T_GENERAL_DATA_SPEC, whose XmlRoot name is also SPECIFIC-CLAMD-DETAIL, so an
        ''' item has the same element name whether it is written inside this list or on its own.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("SPECIFIC-CLAMD-DETAIL", IsNullable:=False), _
         System.Xml.Serialization.XmlArrayAttribute("SPECIFIC-CLAMD-DETAILS", Order:=4)> _
        Public Property SPECIFICCLAMDDETAILS() As T_GENERAL_DATA_SPEC()
            Get
                Return Me.sPECIFICCLAMDDETAILSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_SPEC())
                Me.sPECIFICCLAMDDETAILSField = value
            End Set
        End Property

        ''' <summary>
        ''' Written after the details list. This class does not tie the two arrays together: their
        ''' lengths and their pairing by position are left to whoever fills them.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("SPECIFIC-CLAMD-AMOUNTS", Order:=5), _
         System.Xml.Serialization.XmlArrayItemAttribute("SPECIFIC-CLAMD-AMOUNT", IsNullable:=False)> _
        Public Property SPECIFICCLAMDAMOUNTS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.sPECIFICCLAMDAMOUNTSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.sPECIFICCLAMDAMOUNTSField = value
            End Set
        End Property

        ''' <summary>
        ''' Last list, made of T_GENERAL_DATA_TWO items. No total is computed from the other lists,
        ''' so it holds only what the caller assigns.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTN", IsNullable:=False), _
         System.Xml.Serialization.XmlArrayAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTNS", Order:=6)> _
        Public Property TOTALAMOUNTCLAMDDEDUCTNS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.tOTALAMOUNTCLAMDDEDUCTNSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_TWO())
                Me.tOTALAMOUNTCLAMDDEDUCTNSField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Has the same shape as T_GENERAL_DATA_TWO, but its Duration and Description properties use
    ''' their own types, T_GENERAL_DATA_SPECDuration and T_GENERAL_DATA_SPECDescription, so the two
    ''' leaf classes are not interchangeable in typed code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlRootAttribute("SPECIFIC-CLAMD-DETAIL", Namespace:="", IsNullable:=False)> _
    Public Class T_GENERAL_DATA_SPEC

        Private durationField As T_GENERAL_DATA_SPECDuration

        ''' <summary>
        ''' Paired by name with Duration, in the same way as the flags in T_GENERAL_DATA_TWO.
        ''' </summary>
        Private durationFieldSpecified As Boolean

        Private descriptionField As T_GENERAL_DATA_SPECDescription

        Private descriptionFieldSpecified As Boolean

        Private valueField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Duration() As T_GENERAL_DATA_SPECDuration
            Get
                Return Me.durationField
            End Get
            Set(ByVal value As T_GENERAL_DATA_SPECDuration)
                Me.durationField = value
            End Set
        End Property

        ''' <summary>
        ''' Must be True for Duration to be written, and it is set True on reading when the
        ''' attribute is present.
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

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Description() As T_GENERAL_DATA_SPECDescription
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As T_GENERAL_DATA_SPECDescription)
                Me.descriptionField = value
            End Set
        End Property

        ''' <summary>
        ''' Controls whether Description is written and reports whether it was read. It is kept out
        ''' of the XML itself.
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
        ''' Carries the element text as an unvalidated string. When it is Nothing, the element is
        ''' written with no text content.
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
    ''' Leaf value class whose root name is NET-TAXABLE-VALUE. SERVICETAXPAYABLERECEPIENT uses it
    ''' for seven lists under different item names, such as ED-CESS-PAYABLE and
    ''' SBC-TOTL-CESS-PAYABLE, so the same class is written under whichever name the referencing
    ''' list assigns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlRootAttribute("NET-TAXABLE-VALUE", Namespace:="", IsNullable:=False)> _
    Public Class T_GENERAL_DATA_FIVE

        Private durationField As T_GENERAL_DATA_FIVEDuration

        Private durationFieldSpecified As Boolean

        Private descriptionField As T_GENERAL_DATA_FIVEDescription

        Private descriptionFieldSpecified As Boolean

        Private valueField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Duration() As T_GENERAL_DATA_FIVEDuration
            Get
                Return Me.durationField
            End Get
            Set(ByVal value As T_GENERAL_DATA_FIVEDuration)
                Me.durationField = value
            End Set
        End Property

        ''' <summary>
        ''' Leaving this False drops Duration from the output, even when Duration has been assigned.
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

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Description() As T_GENERAL_DATA_FIVEDescription
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As T_GENERAL_DATA_FIVEDescription)
                Me.descriptionField = value
            End Set
        End Property

        ''' <summary>
        ''' Paired with Description. It is set True by reading only when the attribute is present in
        ''' the parsed element.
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
        ''' The element text, such as an amount written as a string. No formatting or rounding is
        ''' applied.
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
    ''' Breakup group made of repeated VALUE child elements and five attributes. Rate, SbcCess,
    ''' EduCess and SecEduCess are plain strings, and the last attribute, Specified, is optional and
    ''' has its own presence flag. It appears as the item type of the ST-ADVLRM-RATEWISE-BREAKUPS
    ''' list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("ST-ADVLRM-RATEWISE-BREAKUP", Namespace:="", IsNullable:=False)> _
    Public Class STADVLRMRATEWISEBREAKUP

        ''' <summary>
        ''' Its items are T_GENERAL_DATA_ONE, each written as a &lt;VALUE&gt; element under this
        ''' group's element.
        ''' </summary>
        Private vALUEField() As T_GENERAL_DATA_ONE

        ''' <summary>
        ''' A string attribute needs no Specified partner, because Nothing already means absent:
        ''' XmlSerializer leaves out a string attribute whose value is Nothing.
        ''' </summary>
        Private rateField As String

        ''' <summary>
        ''' Stored as text, just as it appears in the XML. No numeric meaning is checked here.
        ''' </summary>
        Private sbcCessField As String

        Private eduCessField As String

        Private secEduCessField As String

        ''' <summary>
        ''' Holds the value of the XML attribute named Specified. Only specified1FieldSpecified
        ''' decides whether it is written.
        ''' </summary>
        Private specified1Field As STADVLRMRATEWISEBREAKUPSpecified

        Private specified1FieldSpecified As Boolean

        ''' <summary>
        ''' XmlElement, unlike XmlArray, writes each item directly as a sibling &lt;VALUE&gt;
        ''' element with no wrapper. A Nothing or empty array writes no VALUE element at all, and
        ''' three items give three consecutive VALUE children, all placed before any later content.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("VALUE", Order:=0)> _
        Public Property VALUE() As T_GENERAL_DATA_ONE()
            Get
                Return Me.vALUEField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                ' Here value is the setter's parameter. Because Visual Basic is case-insensitive,
                ' it hides the property VALUE within the setter, so the line stores the incoming
                ' array.
                Me.vALUEField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as a Rate="…" attribute on the breakup element. Its text is passed through
        ''' unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Rate() As String
            Get
                Return Me.rateField
            End Get
            Set(ByVal value As String)
                Me.rateField = value
            End Set
        End Property

        ''' <summary>
        ''' Becomes the SbcCess attribute. Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SbcCess() As String
            Get
                Return Me.sbcCessField
            End Get
            Set(ByVal value As String)
                Me.sbcCessField = value
            End Set
        End Property

        ''' <summary>
        ''' Becomes the EduCess attribute. It is independent of the other cess attributes, and
        ''' nothing here checks them against each other.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property EduCess() As String
            Get
                Return Me.eduCessField
            End Get
            Set(ByVal value As String)
                Me.eduCessField = value
            End Set
        End Property

        ''' <summary>
        ''' Becomes the SecEduCess attribute. It is omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SecEduCess() As String
            Get
                Return Me.secEduCessField
            End Get
            Set(ByVal value As String)
                Me.secEduCessField = value
            End Set
        End Property

        ''' <summary>
        ''' The XML attribute is called Specified, while the property is named Specified1.
        ''' XmlSerializer finds the presence flag by appending Specified to the property name, so
        ''' renaming this property requires renaming Specified1Specified as well, or the flag stops
        ''' controlling the attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute("Specified")> _
        Public Property Specified1() As STADVLRMRATEWISEBREAKUPSpecified
            Get
                Return Me.specified1Field
            End Get
            Set(ByVal value As STADVLRMRATEWISEBREAKUPSpecified)
                Me.specified1Field = value
            End Set
        End Property

        ''' <summary>
        ''' Must be True for the Specified attribute to be written. Reading sets it True when that
        ''' attribute is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property Specified1Specified() As Boolean
            Get
                Return Me.specified1FieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.specified1FieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Leaf value class whose root name is ADVANCE-PAYMENT-AMOUNT-DEPOSITED. Both rate-wise breakup
    ''' classes write it as &lt;VALUE&gt;, because their XmlElement name overrides the root name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlRootAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITED", Namespace:="", IsNullable:=False)> _
    Public Class T_GENERAL_DATA_ONE

        Private durationField As T_GENERAL_DATA_ONEDuration

        Private durationFieldSpecified As Boolean

        Private descriptionField As T_GENERAL_DATA_ONEDescription

        Private descriptionFieldSpecified As Boolean

        Private valueField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Duration() As T_GENERAL_DATA_ONEDuration
            Get
                Return Me.durationField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONEDuration)
                Me.durationField = value
            End Set
        End Property

        ''' <summary>
        ''' Controls whether Duration is written, using the same name-based pairing as the other
        ''' leaf classes.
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

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Description() As T_GENERAL_DATA_ONEDescription
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONEDescription)
                Me.descriptionField = value
            End Set
        End Property

        ''' <summary>
        ''' Paired with Description. While it stays False, Description is not written.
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
        ''' The &lt;VALUE&gt; element's text, kept as a string.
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
    ''' Same layout as STADVLRMRATEWISEBREAKUP, with its own type for the Specified attribute. It
    ''' uses the same T_GENERAL_DATA_ONE items, so a VALUE entry can be placed in either kind of
    ''' breakup.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("ST-SPEC-RATEWISE-BREAKUP", Namespace:="", IsNullable:=False)> _
    Public Class STSPECRATEWISEBREAKUP

        ''' <summary>
        ''' Written as repeated, unwrapped &lt;VALUE&gt; elements, as in the other breakup class.
        ''' </summary>
        Private vALUEField() As T_GENERAL_DATA_ONE

        Private rateField As String

        Private sbcCessField As String

        Private eduCessField As String

        Private secEduCessField As String

        ''' <summary>
        ''' Value of the Specified attribute. It is written only while specified1FieldSpecified is
        ''' True.
        ''' </summary>
        Private specified1Field As STSPECRATEWISEBREAKUPSpecified

        Private specified1FieldSpecified As Boolean

        ''' <summary>
        ''' A Nothing array and an empty array give the same output here: no VALUE children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("VALUE", Order:=0)> _
        Public Property VALUE() As T_GENERAL_DATA_ONE()
            Get
                Return Me.vALUEField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.vALUEField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Rate() As String
            Get
                Return Me.rateField
            End Get
            Set(ByVal value As String)
                Me.rateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SbcCess() As String
            Get
                Return Me.sbcCessField
            End Get
            Set(ByVal value As String)
                Me.sbcCessField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property EduCess() As String
            Get
                Return Me.eduCessField
            End Get
            Set(ByVal value As String)
                Me.eduCessField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SecEduCess() As String
            Get
                Return Me.secEduCessField
            End Get
            Set(ByVal value As String)
                Me.secEduCessField = value
            End Set
        End Property

        ''' <summary>
        ''' Renaming this property must be matched by Specified1Specified, because the flag is
        ''' paired by name.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute("Specified")> _
        Public Property Specified1() As STSPECRATEWISEBREAKUPSpecified
            Get
                Return Me.specified1Field
            End Get
            Set(ByVal value As STSPECRATEWISEBREAKUPSpecified)
                Me.specified1Field = value
            End Set
        End Property

        ''' <summary>
        ''' Kept out of the XML. It is set True by reading when the Specified attribute appears.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property Specified1Specified() As Boolean
            Get
                Return Me.specified1FieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.specified1FieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Leaf value class whose root name is NET-TAX-PAYABLE. SERVICETAXPAYABLERECEPIENT uses it for
    ''' both the TAX-PAYABLES list and the NET-TAX-PAYABLES list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlRootAttribute("NET-TAX-PAYABLE", Namespace:="", IsNullable:=False)> _
    Public Class T_GENERAL_DATA_THREE

        Private durationField As T_GENERAL_DATA_THREEDuration

        Private durationFieldSpecified As Boolean

        Private descriptionField As T_GENERAL_DATA_THREEDescription

        Private descriptionFieldSpecified As Boolean

        Private valueField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Duration() As T_GENERAL_DATA_THREEDuration
            Get
                Return Me.durationField
            End Get
            Set(ByVal value As T_GENERAL_DATA_THREEDuration)
                Me.durationField = value
            End Set
        End Property

        ''' <summary>
        ''' Without this flag set, Duration is dropped when writing.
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

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Description() As T_GENERAL_DATA_THREEDescription
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As T_GENERAL_DATA_THREEDescription)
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
        ''' Text content of the tax-payable element. It is not derived from other fields; the caller
        ''' sets it.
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
    ''' Root element &lt;SERVICE-RECEPIENT&gt; holding a single nested element, not a list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("SERVICE-RECEPIENT", Namespace:="", IsNullable:=False)> _
    Public Class SERVICERECEPIENT

        ''' <summary>
        ''' A single reference, not an array. When it is Nothing, no SERVICE-TAX-PAYABLE-RECEPIENT
        ''' child is written, and reading XML without that child leaves it Nothing.
        ''' </summary>
        Private sERVICETAXPAYABLERECEPIENTField As SERVICETAXPAYABLERECEPIENT

        ''' <summary>
        ''' Order:=0 is the only position in use, but it is still needed because XmlSerializer
        ''' expects consistent use of Order on element members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SERVICE-TAX-PAYABLE-RECEPIENT", Order:=0)> _
        Public Property SERVICETAXPAYABLERECEPIENT() As SERVICETAXPAYABLERECEPIENT
            Get
                Return Me.sERVICETAXPAYABLERECEPIENTField
            End Get
            Set(ByVal value As SERVICETAXPAYABLERECEPIENT)
                Me.sERVICETAXPAYABLERECEPIENTField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Root element &lt;SERVICE-TAX-PAYABLE-RECEPIENT&gt;. It holds thirteen members in Order 0 to
    ''' 12: two single nested sections, then eleven wrapped lists of breakups and leaf values. No
    ''' member is computed from another, so any totals are kept only as the caller assigns them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("SERVICE-TAX-PAYABLE-RECEPIENT", Namespace:="", IsNullable:=False)> _
    Public Class SERVICETAXPAYABLERECEPIENT

        ''' <summary>
        ''' A single nested section; Nothing omits it.
        ''' </summary>
        Private gRAMTRECDMNYRECEPIENTField As GRAMTRECDMNYRECEPIENT

        Private vALSTEXEMPTRECEPIENTField As VALSTEXEMPTRECEPIENT

        ''' <summary>
        ''' Like the other arrays in this class, this one is Nothing until assigned, and a Nothing
        ''' array suppresses its wrapper element.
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

        ''' <summary>
        ''' Written first, as one element rather than a list.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("GR-AMT-RECD-MNY-RECEPIENT", Order:=0)> _
        Public Property GRAMTRECDMNYRECEPIENT() As GRAMTRECDMNYRECEPIENT
            Get
                Return Me.gRAMTRECDMNYRECEPIENTField
            End Get
            Set(ByVal value As GRAMTRECDMNYRECEPIENT)
                Me.gRAMTRECDMNYRECEPIENTField = value
            End Set
        End Property

        ''' <summary>
        ''' Written second. Its element name matches its type name, but the XmlElement name is what
        ''' controls the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("VAL-ST-EXEMPT-RECEPIENT", Order:=1)> _
        Public Property VALSTEXEMPTRECEPIENT() As VALSTEXEMPTRECEPIENT
            Get
                Return Me.vALSTEXEMPTRECEPIENTField
            End Get
            Set(ByVal value As VALSTEXEMPTRECEPIENT)
                Me.vALSTEXEMPTRECEPIENTField = value
            End Set
        End Property

        ''' <summary>
        ''' The first wrapped list, made of T_GENERAL_DATA_FIVE items under item name
        ''' NET-TAXABLE-VALUE.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("NET-TAXABLE-VALUE", IsNullable:=False), _
         System.Xml.Serialization.XmlArrayAttribute("NET-TAXABLE-VALUES", Order:=2)> _
        Public Property NETTAXABLEVALUES() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.nETTAXABLEVALUESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_FIVE())
                Me.nETTAXABLEVALUESField = value
            End Set
        End Property

        ''' <summary>
        ''' Each breakup item is written with its Rate and cess attributes and its VALUE children.
        ''' The item element name comes from XmlArrayItem here.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("ST-ADVLRM-RATEWISE-BREAKUPS", Order:=3), _
         System.Xml.Serialization.XmlArrayItemAttribute("ST-ADVLRM-RATEWISE-BREAKUP", IsNullable:=False)> _
        Public Property STADVLRMRATEWISEBREAKUPS() As STADVLRMRATEWISEBREAKUP()
            Get
                Return Me.sTADVLRMRATEWISEBREAKUPSField
            End Get
            Set(ByVal value As STADVLRMRATEWISEBREAKUP())
                Me.sTADVLRMRATEWISEBREAKUPSField = value
            End Set
        End Property

        ''' <summary>
        ''' Placed after the ad-valorem breakups and before TAX-PAYABLES. Both breakup lists may be
        ''' present at once.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("ST-SPEC-RATEWISE-BREAKUPS", Order:=4), _
         System.Xml.Serialization.XmlArrayItemAttribute("ST-SPEC-RATEWISE-BREAKUP", IsNullable:=False)> _
        Public Property STSPECRATEWISEBREAKUPS() As STSPECRATEWISEBREAKUP()
            Get
                Return Me.sTSPECRATEWISEBREAKUPSField
            End Get
            Set(ByVal value As STSPECRATEWISEBREAKUP())
                Me.sTSPECRATEWISEBREAKUPSField = value
            End Set
        End Property

        ''' <summary>
        ''' Items are T_GENERAL_DATA_THREE, written as &lt;TAX-PAYABLE&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("TAX-PAYABLE", IsNullable:=False), _
         System.Xml.Serialization.XmlArrayAttribute("TAX-PAYABLES", Order:=5)> _
        Public Property TAXPAYABLES() As T_GENERAL_DATA_THREE()
            Get
                Return Me.tAXPAYABLESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_THREE())
                Me.tAXPAYABLESField = value
            End Set
        End Property

        ''' <summary>
        ''' A T_GENERAL_DATA_FIVE list. No subtraction is performed here, so the values are stored
        ''' exactly as assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("LESS-RD-CESS-PAYABLE", IsNullable:=False), _
         System.Xml.Serialization.XmlArrayAttribute("LESS-RD-CESS-PAYABLES", Order:=6)> _
        Public Property LESSRDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.lESSRDCESSPAYABLESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_FIVE())
                Me.lESSRDCESSPAYABLESField = value
            End Set
        End Property

        ''' <summary>
        ''' A second T_GENERAL_DATA_THREE list, whose item name NET-TAX-PAYABLE matches that class's
        ''' own root name.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("NET-TAX-PAYABLES", Order:=7), _
         System.Xml.Serialization.XmlArrayItemAttribute("NET-TAX-PAYABLE", IsNullable:=False)> _
        Public Property NETTAXPAYABLES() As T_GENERAL_DATA_THREE()
            Get
                Return Me.nETTAXPAYABLESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_THREE())
                Me.nETTAXPAYABLESField = value
            End Set
        End Property

        ''' <summary>
        ''' The first of the cess lists, Order 8.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-PAYABLE", IsNullable:=False), _
         System.Xml.Serialization.XmlArrayAttribute("ED-CESS-PAYABLES", Order:=8)> _
        Public Property EDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.eDCESSPAYABLESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_FIVE())
                Me.eDCESSPAYABLESField = value
            End Set
        End Property

        ''' <summary>
        ''' Higher education cess list at Order 9. Its wrapper and item names end in S and PAYABLE,
        ''' exactly as written.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("HIGHER-ED-CESS-PAYABLES", Order:=9), _
         System.Xml.Serialization.XmlArrayItemAttribute("HIGHER-ED-CESS-PAYABLE", IsNullable:=False)> _
        Public Property HIGHEREDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.hIGHEREDCESSPAYABLESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_FIVE())
                Me.hIGHEREDCESSPAYABLESField = value
            End Set
        End Property

        ''' <summary>
        ''' SBC-SER list at Order 10, made of T_GENERAL_DATA_FIVE items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("SBC-SER-CESS-PAYABLE", IsNullable:=False), _
         System.Xml.Serialization.XmlArrayAttribute("SBC-SER-CESS-PAYABLES", Order:=10)> _
        Public Property SBCSERCESSPAYABLES() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.sBCSERCESSPAYABLESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_FIVE())
                Me.sBCSERCESSPAYABLESField = value
            End Set
        End Property

        ''' <summary>
        ''' SBC-SPEC list at Order 11, written just before the total list.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("SBC-SPEC-CESS-PAYABLE", IsNullable:=False), _
         System.Xml.Serialization.XmlArrayAttribute("SBC-SPEC-CESS-PAYABLES", Order:=11)> _
        Public Property SBCSPECCESSPAYABLES() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.sBCSPECCESSPAYABLESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_FIVE())
                Me.sBCSPECCESSPAYABLESField = value
            End Set
        End Property

        ''' <summary>
        ''' Last member, at Order 12. No code here adds the two lists before it, so this list holds
        ''' only what the caller assigns.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("SBC-TOTL-CESS-PAYABLES", Order:=12), _
         System.Xml.Serialization.XmlArrayItemAttribute("SBC-TOTL-CESS-PAYABLE", IsNullable:=False)> _
        Public Property SBCTOTLCESSPAYABLES() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.sBCTOTLCESSPAYABLESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_FIVE())
                Me.sBCTOTLCESSPAYABLESField = value
            End Set
        End Property
    End Class

End Namespace

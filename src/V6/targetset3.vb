' Maps a tree of XML elements onto plain classes for XmlSerializer. SERVICERECEPIENT wraps one
' SERVICETAXPAYABLERECEPIENT, which holds the GRAMTRECDMNYRECEPIENT and VALSTEXEMPTRECEPIENT
' sections and then a series of wrapped lists of leaf records. Leaf records such as
' T_GENERAL_DATA_FIVE carry optional Duration and Description attributes and their text in Value,
' and each optional attribute is paired with a Boolean flag that decides whether it is written.
' The two rate-wise breakup classes hold rate and cess attributes as strings, plus repeated VALUE
' children of type T_GENERAL_DATA_ONE. No property computes anything: each one stores or returns
' its backing field, so every rule about names, nesting and omission comes from the serialization
' attributes, and callers must set the paired flags themselves.
Imports System.Xml.Serialization

Namespace V6

'''<remarks/>
<System.SerializableAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlRootAttribute("NET-TAXABLE-VALUE", [Namespace]:="", IsNullable:=False),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>
Public Class T_GENERAL_DATA_FIVE

    ''' <summary>
    ''' One leaf record. Its root name, NET-TAXABLE-VALUE in no namespace, applies only when an
    ''' instance is serialized on its own. Inside SERVICETAXPAYABLERECEPIENT the XmlArrayItem names
    ''' take over, which lets this one class stand for the items of ten different lists, from
    ''' NET-TAXABLE-VALUE to KK-TOTL-CESS-PAYABLE.
    ''' </summary>
    Private durationField As T_GENERAL_DATA_FIVEDuration

    ''' <summary>
    ''' XmlSerializer reads this flag through DurationSpecified. When it is False, the Duration
    ''' attribute is left out on write, whatever durationField holds. On read it is set True only
    ''' when the attribute is present. It starts False, so a new object writes no Duration until a
    ''' caller sets the flag.
    ''' </summary>
    Private durationFieldSpecified As Boolean

    Private descriptionField As T_GENERAL_DATA_FIVEDescription

    ''' <summary>
    ''' Works like durationFieldSpecified, but for Description. The two flags are independent, so a
    ''' record may carry either attribute, both, or neither.
    ''' </summary>
    Private descriptionFieldSpecified As Boolean

    ''' <summary>
    ''' Holds the element's text content through XmlText, not a child element or attribute. Because
    ''' it is a string, nothing here parses or formats numbers, so a value such as "1500.00" comes
    ''' back exactly as it was read.
    ''' </summary>
    Private valueField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Duration() As T_GENERAL_DATA_FIVEDuration
        Get
            ' DebuggerStepThrough on the class makes the debugger step over these accessors
            ' instead of into them.
            Return Me.durationField
        End Get
        Set(value As T_GENERAL_DATA_FIVEDuration)
            ' Assigning Duration does not set DurationSpecified. A caller that fills in Duration
            ' but forgets the flag gets no Duration attribute in the output, and no error is
            ' raised.
            Me.durationField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property DurationSpecified() As Boolean
        Get
            Return Me.durationFieldSpecified
        End Get
        Set(value As Boolean)
            ' XmlIgnore stops the flag from becoming an XML attribute of its own. The serializer
            ' still links it to Duration by the name Duration plus Specified, so renaming either
            ' property quietly breaks that link.
            Me.durationFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Description() As T_GENERAL_DATA_FIVEDescription
        Get
            Return Me.descriptionField
        End Get
        Set(value As T_GENERAL_DATA_FIVEDescription)
            ' Like the Duration setter, this leaves DescriptionSpecified unchanged, so set both
            ' together when adding a description.
            Me.descriptionField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property DescriptionSpecified() As Boolean
        Get
            Return Me.descriptionFieldSpecified
        End Get
        Set(value As Boolean)
            ' After a read, this is True only if the input carried a Description attribute, so
            ' check it before relying on Description.
            Me.descriptionFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set(value As String)
            ' Nothing here means no text node is written, so the element appears with attributes
            ' only.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), 
 System.Diagnostics.DebuggerStepThroughAttribute(), 
 System.ComponentModel.DesignerCategoryAttribute("code"), 
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
 System.Xml.Serialization.XmlRootAttribute("ST-ADVLRM-RATEWISE-BREAKUP", [Namespace]:="", IsNullable:=False)> _
Public Class [STADVLRMRATEWISEBREAKUP]
    
    ''' <summary>
    ''' XmlElement on an array, without XmlArray, writes each entry as its own VALUE element
    ''' directly under ST-ADVLRM-RATEWISE-BREAKUP, with no wrapping element. The entries' own root
    ''' name is replaced by VALUE. An array of three writes three VALUE elements in index order, and
    ''' Nothing writes none.
    ''' </summary>
    Private vALUEField() As T_GENERAL_DATA_ONE
    
    ''' <summary>
    ''' Rate and the four cess fields that follow are plain strings with no Specified companion.
    ''' Nothing omits the attribute, while any other string, even an empty one, is written as given,
    ''' with no check that it holds a number.
    ''' </summary>
    Private rateField As String
    
    Private sbcCessField As String
    
    Private kkCessField As String
    
    Private eduCessField As String
    
    Private secEduCessField As String
    
    ''' <summary>
    ''' Backing field for the XML attribute literally named Specified. Its companion flag follows
    ''' the same Name plus Specified rule, keyed on the property name Specified1 rather than on the
    ''' XML name.
    ''' </summary>
    Private specified1Field As STADVLRMRATEWISEBREAKUPSpecified
    
    ''' <summary>
    ''' Defaults to False, so Specified1 is dropped from the output until a caller sets
    ''' Specified1Specified.
    ''' </summary>
    Private specified1FieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("VALUE")>  _
    Public Property VALUE() As T_GENERAL_DATA_ONE()
        Get
            ' Returns the stored array itself, so changing its elements through the returned
            ' reference changes what the next serialization writes.
            Return Me.vALUEField
        End Get
        Set
            ' The Set block has no parameter list, so VB supplies the implicit value parameter.
            ' The array reference is stored as given, not copied.
            Me.vALUEField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Rate() As String
        Get
            Return Me.rateField
        End Get
        Set
            ' Stored as text, so "12.36" and "12.360" stay different strings. Any comparison or
            ' arithmetic on a rate must parse it first.
            Me.rateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property SbcCess() As String
        Get
            Return Me.sbcCessField
        End Get
        Set
            ' Like the other cess strings, SbcCess is independent of Rate; nothing here keeps the
            ' two consistent.
            Me.sbcCessField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property KkCess() As String
        Get
            Return Me.kkCessField
        End Get
        Set
            Me.kkCessField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property EduCess() As String
        Get
            Return Me.eduCessField
        End Get
        Set
            Me.eduCessField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property SecEduCess() As String
        Get
            Return Me.secEduCessField
        End Get
        Set
            Me.secEduCessField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute("Specified")>  _
    Public Property Specified1() As STADVLRMRATEWISEBREAKUPSpecified
        Get
            ' In the XML this attribute is called Specified, not Specified1, so code that reads
            ' the document by hand must look for that name.
            Return Me.specified1Field
        End Get
        Set
            Me.specified1Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Specified1Specified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML. True makes the serializer write
            ' Specified1; False drops it, whatever Specified1 holds.
            Return Me.specified1FieldSpecified
        End Get
        Set
            Me.specified1FieldSpecified = value
        End Set
    End Property
End Class
'''<remarks/>
<System.SerializableAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlRootAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITED", [Namespace]:="", IsNullable:=False),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>
Public Class T_GENERAL_DATA_ONE

    ''' <summary>
    ''' Same shape as T_GENERAL_DATA_FIVE, but with its own distinct Duration and Description types.
    ''' The root name ADVANCE-PAYMENT-AMOUNT-DEPOSITED applies only when an instance is serialized
    ''' alone; within both rate-wise breakup classes the same objects are written as VALUE.
    ''' </summary>
    Private durationField As T_GENERAL_DATA_ONEDuration

    ''' <summary>
    ''' Must be True for Duration to reach the output. A fresh object has it False.
    ''' </summary>
    Private durationFieldSpecified As Boolean

    Private descriptionField As T_GENERAL_DATA_ONEDescription

    ''' <summary>
    ''' Governs the Description attribute separately from durationFieldSpecified.
    ''' </summary>
    Private descriptionFieldSpecified As Boolean

    ''' <summary>
    ''' Element text via XmlText. A null value writes an element with attributes only.
    ''' </summary>
    Private valueField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Duration() As T_GENERAL_DATA_ONEDuration
        Get
            Return Me.durationField
        End Get
        Set(value As T_GENERAL_DATA_ONEDuration)
            ' Does not set DurationSpecified, so a caller must set both properties to get the
            ' attribute written.
            Me.durationField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property DurationSpecified() As Boolean
        Get
            Return Me.durationFieldSpecified
        End Get
        Set(value As Boolean)
            ' The deserializer sets this to True when it meets a Duration attribute, so after a
            ' read it reports whether the input had one.
            Me.durationFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Description() As T_GENERAL_DATA_ONEDescription
        Get
            Return Me.descriptionField
        End Get
        Set(value As T_GENERAL_DATA_ONEDescription)
            Me.descriptionField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property DescriptionSpecified() As Boolean
        Get
            Return Me.descriptionFieldSpecified
        End Get
        Set(value As Boolean)
            Me.descriptionFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set(value As String)
            ' Text is kept exactly as given, including any surrounding spaces.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlRootAttribute("SPECIFIC-CLAMD-DETAIL", [Namespace]:="", IsNullable:=False),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>
Public Class T_GENERAL_DATA_SPEC

    ''' <summary>
    ''' Appears here only as the SPECIFIC-CLAMD-DETAIL items of
    ''' VALSTEXEMPTRECEPIENT.SPECIFICCLAMDDETAILS. That item name equals this class's root name, so
    ''' the element looks the same whether serialized alone or inside that list.
    ''' </summary>
    Private durationField As T_GENERAL_DATA_SPECDuration

    ''' <summary>
    ''' Gate for the Duration attribute; it is False until set, so Duration is omitted by default.
    ''' </summary>
    Private durationFieldSpecified As Boolean

    Private descriptionField As T_GENERAL_DATA_SPECDescription

    Private descriptionFieldSpecified As Boolean

    ''' <summary>
    ''' Element text via XmlText, stored and returned unchanged.
    ''' </summary>
    Private valueField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Duration() As T_GENERAL_DATA_SPECDuration
        Get
            Return Me.durationField
        End Get
        Set(value As T_GENERAL_DATA_SPECDuration)
            ' Setting Duration alone does not make it appear; DurationSpecified must also be True.
            Me.durationField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property DurationSpecified() As Boolean
        Get
            Return Me.durationFieldSpecified
        End Get
        Set(value As Boolean)
            Me.durationFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Description() As T_GENERAL_DATA_SPECDescription
        Get
            Return Me.descriptionField
        End Get
        Set(value As T_GENERAL_DATA_SPECDescription)
            ' Setting Description alone leaves DescriptionSpecified False, so the attribute stays
            ' out of the output.
            Me.descriptionField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property DescriptionSpecified() As Boolean
        Get
            Return Me.descriptionFieldSpecified
        End Get
        Set(value As Boolean)
            Me.descriptionFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set(value As String)
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), 
 System.Diagnostics.DebuggerStepThroughAttribute(), 
 System.ComponentModel.DesignerCategoryAttribute("code"), 
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
 System.Xml.Serialization.XmlRootAttribute("ST-SPEC-RATEWISE-BREAKUP", [Namespace]:="", IsNullable:=False)> _
Public Class [STSPECRATEWISEBREAKUP]
    
    ''' <summary>
    ''' Mirrors STADVLRMRATEWISEBREAKUP member for member, except for the root name and the type of
    ''' Specified1. Both keep their VALUE entries as T_GENERAL_DATA_ONE, so the same record objects
    ''' fit either list.
    ''' </summary>
    Private vALUEField() As T_GENERAL_DATA_ONE
    
    ''' <summary>
    ''' Rate and the cess strings are written whenever they are not Nothing, with no companion flag
    ''' and no numeric check.
    ''' </summary>
    Private rateField As String
    
    Private sbcCessField As String
    
    Private kkCessField As String
    
    Private eduCessField As String
    
    Private secEduCessField As String
    
    ''' <summary>
    ''' Written as the attribute Specified. Its type, STSPECRATEWISEBREAKUPSpecified, differs from
    ''' the Specified1 type of the ad valorem breakup.
    ''' </summary>
    Private specified1Field As STSPECRATEWISEBREAKUPSpecified
    
    ''' <summary>
    ''' Starts False, so Specified1 stays out of the output until Specified1Specified is set.
    ''' </summary>
    Private specified1FieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("VALUE")>  _
    Public Property VALUE() As T_GENERAL_DATA_ONE()
        Get
            Return Me.vALUEField
        End Get
        Set
            ' Stores the caller's array reference through the implicit value parameter; later
            ' edits to that array affect the output.
            Me.vALUEField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Rate() As String
        Get
            Return Me.rateField
        End Get
        Set
            Me.rateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property SbcCess() As String
        Get
            Return Me.sbcCessField
        End Get
        Set
            Me.sbcCessField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property KkCess() As String
        Get
            Return Me.kkCessField
        End Get
        Set
            Me.kkCessField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property EduCess() As String
        Get
            Return Me.eduCessField
        End Get
        Set
            Me.eduCessField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property SecEduCess() As String
        Get
            Return Me.secEduCessField
        End Get
        Set
            Me.secEduCessField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute("Specified")>  _
    Public Property Specified1() As STSPECRATEWISEBREAKUPSpecified
        Get
            Return Me.specified1Field
        End Get
        Set
            ' Does not change Specified1Specified, so assigning a value here is not enough to emit
            ' it.
            Me.specified1Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Specified1Specified() As Boolean
        Get
            ' True after a read only if the Specified attribute was present in the input.
            Return Me.specified1FieldSpecified
        End Get
        Set
            Me.specified1FieldSpecified = value
        End Set
    End Property
End Class
'''<remarks/>
<System.SerializableAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlRootAttribute("NET-TAX-PAYABLE", [Namespace]:="", IsNullable:=False),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>
Public Class T_GENERAL_DATA_THREE

    ''' <summary>
    ''' Used only for the TAX-PAYABLE and NET-TAX-PAYABLE items of SERVICETAXPAYABLERECEPIENT. Those
    ''' item names replace the NET-TAX-PAYABLE root name for the first list and repeat it for the
    ''' second.
    ''' </summary>
    Private durationField As T_GENERAL_DATA_THREEDuration

    ''' <summary>
    ''' Gate for Duration; it defaults to False.
    ''' </summary>
    Private durationFieldSpecified As Boolean

    Private descriptionField As T_GENERAL_DATA_THREEDescription

    Private descriptionFieldSpecified As Boolean

    ''' <summary>
    ''' Element text via XmlText, stored as a string with no conversion.
    ''' </summary>
    Private valueField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Duration() As T_GENERAL_DATA_THREEDuration
        Get
            Return Me.durationField
        End Get
        Set(value As T_GENERAL_DATA_THREEDuration)
            ' Does not set DurationSpecified; set that as well or Duration is omitted.
            Me.durationField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property DurationSpecified() As Boolean
        Get
            Return Me.durationFieldSpecified
        End Get
        Set(value As Boolean)
            Me.durationFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Description() As T_GENERAL_DATA_THREEDescription
        Get
            Return Me.descriptionField
        End Get
        Set(value As T_GENERAL_DATA_THREEDescription)
            Me.descriptionField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property DescriptionSpecified() As Boolean
        Get
            Return Me.descriptionFieldSpecified
        End Get
        Set(value As Boolean)
            Me.descriptionFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set(value As String)
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
 System.Xml.Serialization.XmlRootAttribute("SERVICE-RECEPIENT", [Namespace]:="", IsNullable:=False)>
Public Class SERVICERECEPIENT

    ''' <summary>
    ''' A single child, not an array. XmlElement writes one SERVICE-TAX-PAYABLE-RECEPIENT element,
    ''' and Nothing writes no child, leaving SERVICE-RECEPIENT empty.
    ''' </summary>
    Private sERVICETAXPAYABLERECEPIENTField As SERVICETAXPAYABLERECEPIENT

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SERVICE-TAX-PAYABLE-RECEPIENT")>
    Public Property SERVICETAXPAYABLERECEPIENT() As SERVICETAXPAYABLERECEPIENT
        Get
            Return Me.sERVICETAXPAYABLERECEPIENTField
        End Get
        Set(value As SERVICETAXPAYABLERECEPIENT)
            ' Stores the reference as given, so later changes to that object show up when this
            ' wrapper is serialized.
            Me.sERVICETAXPAYABLERECEPIENTField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
 System.Xml.Serialization.XmlRootAttribute("SERVICE-TAX-PAYABLE-RECEPIENT", [Namespace]:="", IsNullable:=False)>
Public Class SERVICETAXPAYABLERECEPIENT

    ''' <summary>
    ''' Holds one of each section object, then fourteen wrapped lists. The serializer writes child
    ''' elements following the property declaration order, so moving properties changes the layout
    ''' of the output.
    ''' </summary>
    Private gRAMTRECDMNYRECEPIENTField As GRAMTRECDMNYRECEPIENT

    Private vALSTEXEMPTRECEPIENTField As VALSTEXEMPTRECEPIENT

    ''' <summary>
    ''' XmlArray plus XmlArrayItem gives a wrapper element NET-TAXABLE-VALUES with one
    ''' NET-TAXABLE-VALUE child per entry. For example, two entries give one wrapper holding two
    ''' children. A Nothing array omits the wrapper entirely, while an empty array writes an empty
    ''' wrapper.
    ''' </summary>
    Private nETTAXABLEVALUESField() As T_GENERAL_DATA_FIVE

    ''' <summary>
    ''' Here the item name equals the class's own root name.
    ''' </summary>
    Private sTADVLRMRATEWISEBREAKUPSField() As STADVLRMRATEWISEBREAKUP

    Private sTSPECRATEWISEBREAKUPSField() As STSPECRATEWISEBREAKUP

    ''' <summary>
    ''' On read, an absent TAX-PAYABLES wrapper leaves this field Nothing, so code that loops over
    ''' it needs a null check first.
    ''' </summary>
    Private tAXPAYABLESField() As T_GENERAL_DATA_THREE

    ''' <summary>
    ''' Reuses T_GENERAL_DATA_FIVE. The list an object appears in is decided by the property holding
    ''' it, not by the object, so one object placed in two arrays is written twice under two names.
    ''' </summary>
    Private lESSRDCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    Private nETTAXPAYABLESField() As T_GENERAL_DATA_THREE

    Private eDCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    Private hIGHEREDCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    ''' <summary>
    ''' The six SBC and KK cess lists below all share T_GENERAL_DATA_FIVE and differ only in their
    ''' wrapper and item names.
    ''' </summary>
    Private sBCSERCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    Private sBCSPECCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    Private sBCTOTLCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    Private kKSERCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    Private kKSPECCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    Private kKTOTLCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("GR-AMT-RECD-MNY-RECEPIENT")>
    Public Property GRAMTRECDMNYRECEPIENT() As GRAMTRECDMNYRECEPIENT
        Get
            Return Me.gRAMTRECDMNYRECEPIENTField
        End Get
        Set(value As GRAMTRECDMNYRECEPIENT)
            ' A Nothing section writes no GR-AMT-RECD-MNY-RECEPIENT element at all.
            Me.gRAMTRECDMNYRECEPIENTField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("VAL-ST-EXEMPT-RECEPIENT")>
    Public Property VALSTEXEMPTRECEPIENT() As VALSTEXEMPTRECEPIENT
        Get
            Return Me.vALSTEXEMPTRECEPIENTField
        End Get
        Set(value As VALSTEXEMPTRECEPIENT)
            ' Same rule for VAL-ST-EXEMPT-RECEPIENT: Nothing omits it.
            Me.vALSTEXEMPTRECEPIENTField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("NET-TAXABLE-VALUES"),
     System.Xml.Serialization.XmlArrayItemAttribute("NET-TAXABLE-VALUE", IsNullable:=False)>
    Public Property NETTAXABLEVALUES() As T_GENERAL_DATA_FIVE()
        Get
            ' Returns the stored array, not a copy.
            Return Me.nETTAXABLEVALUESField
        End Get
        Set(value As T_GENERAL_DATA_FIVE())
            Me.nETTAXABLEVALUESField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("ST-ADVLRM-RATEWISE-BREAKUP", IsNullable:=False),
     System.Xml.Serialization.XmlArrayAttribute("ST-ADVLRM-RATEWISE-BREAKUPS")>
    Public Property STADVLRMRATEWISEBREAKUPS() As STADVLRMRATEWISEBREAKUP()
        Get
            ' On this property XmlArrayItem is listed before XmlArray. Attribute order has no
            ' effect in VB, so the wrapper and item names pair up exactly as on the other lists.
            Return Me.sTADVLRMRATEWISEBREAKUPSField
        End Get
        Set(value As STADVLRMRATEWISEBREAKUP())
            Me.sTADVLRMRATEWISEBREAKUPSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("ST-SPEC-RATEWISE-BREAKUP", IsNullable:=False),
     System.Xml.Serialization.XmlArrayAttribute("ST-SPEC-RATEWISE-BREAKUPS")>
    Public Property STSPECRATEWISEBREAKUPS() As STSPECRATEWISEBREAKUP()
        Get
            Return Me.sTSPECRATEWISEBREAKUPSField
        End Get
        Set(value As STSPECRATEWISEBREAKUP())
            Me.sTSPECRATEWISEBREAKUPSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("TAX-PAYABLES"),
     System.Xml.Serialization.XmlArrayItemAttribute("TAX-PAYABLE", IsNullable:=False)>
    Public Property TAXPAYABLES() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tAXPAYABLESField
        End Get
        Set(value As T_GENERAL_DATA_THREE())
            ' Stores the caller's array reference; entries must not be Nothing, as the item
            ' attribute declares them non-nillable.
            Me.tAXPAYABLESField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("LESS-RD-CESS-PAYABLE", IsNullable:=False),
     System.Xml.Serialization.XmlArrayAttribute("LESS-RD-CESS-PAYABLES")>
    Public Property LESSRDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.lESSRDCESSPAYABLESField
        End Get
        Set(value As T_GENERAL_DATA_FIVE())
            Me.lESSRDCESSPAYABLESField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("NET-TAX-PAYABLES"),
     System.Xml.Serialization.XmlArrayItemAttribute("NET-TAX-PAYABLE", IsNullable:=False)>
    Public Property NETTAXPAYABLES() As T_GENERAL_DATA_THREE()
        Get
            Return Me.nETTAXPAYABLESField
        End Get
        Set(value As T_GENERAL_DATA_THREE())
            ' NET-TAX-PAYABLES comes after LESS-RD-CESS-PAYABLES and before ED-CESS-PAYABLES in
            ' the output, following declaration order.
            Me.nETTAXPAYABLESField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-PAYABLE", IsNullable:=False),
     System.Xml.Serialization.XmlArrayAttribute("ED-CESS-PAYABLES")>
    Public Property EDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.eDCESSPAYABLESField
        End Get
        Set(value As T_GENERAL_DATA_FIVE())
            Me.eDCESSPAYABLESField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("HIGHER-ED-CESS-PAYABLES"),
     System.Xml.Serialization.XmlArrayItemAttribute("HIGHER-ED-CESS-PAYABLE", IsNullable:=False)>
    Public Property HIGHEREDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.hIGHEREDCESSPAYABLESField
        End Get
        Set(value As T_GENERAL_DATA_FIVE())
            Me.hIGHEREDCESSPAYABLESField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("SBC-SER-CESS-PAYABLE", IsNullable:=False),
     System.Xml.Serialization.XmlArrayAttribute("SBC-SER-CESS-PAYABLES")>
    Public Property SBCSERCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.sBCSERCESSPAYABLESField
        End Get
        Set(value As T_GENERAL_DATA_FIVE())
            Me.sBCSERCESSPAYABLESField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("SBC-SPEC-CESS-PAYABLE", IsNullable:=False),
     System.Xml.Serialization.XmlArrayAttribute("SBC-SPEC-CESS-PAYABLES")>
    Public Property SBCSPECCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.sBCSPECCESSPAYABLESField
        End Get
        Set(value As T_GENERAL_DATA_FIVE())
            Me.sBCSPECCESSPAYABLESField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("SBC-TOTL-CESS-PAYABLES"),
     System.Xml.Serialization.XmlArrayItemAttribute("SBC-TOTL-CESS-PAYABLE", IsNullable:=False)>
    Public Property SBCTOTLCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.sBCTOTLCESSPAYABLESField
        End Get
        Set(value As T_GENERAL_DATA_FIVE())
            ' Totals are stored as given; nothing here derives SBC-TOTL-CESS-PAYABLE from the SER
            ' and SPEC lists.
            Me.sBCTOTLCESSPAYABLESField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("KK-SER-CESS-PAYABLES"),
     System.Xml.Serialization.XmlArrayItemAttribute("KK-SER-CESS-PAYABLE", IsNullable:=False)>
    Public Property KKSERCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.kKSERCESSPAYABLESField
        End Get
        Set(value As T_GENERAL_DATA_FIVE())
            Me.kKSERCESSPAYABLESField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("KK-SPEC-CESS-PAYABLES"),
     System.Xml.Serialization.XmlArrayItemAttribute("KK-SPEC-CESS-PAYABLE", IsNullable:=False)>
    Public Property KKSPECCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.kKSPECCESSPAYABLESField
        End Get
        Set(value As T_GENERAL_DATA_FIVE())
            Me.kKSPECCESSPAYABLESField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("KK-TOTL-CESS-PAYABLES"),
     System.Xml.Serialization.XmlArrayItemAttribute("KK-TOTL-CESS-PAYABLE", IsNullable:=False)>
    Public Property KKTOTLCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.kKTOTLCESSPAYABLESField
        End Get
        Set(value As T_GENERAL_DATA_FIVE())
            ' Likewise, KK-TOTL-CESS-PAYABLE is not computed from the other KK lists; callers
            ' supply it.
            Me.kKTOTLCESSPAYABLESField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
 System.Xml.Serialization.XmlRootAttribute("GR-AMT-RECD-MNY-RECEPIENT", [Namespace]:="", IsNullable:=False)>
Public Class GRAMTRECDMNYRECEPIENT

    ''' <summary>
    ''' Holds seven lists of T_GENERAL_DATA_PAYABLE and one of T_GENERAL_DATA_TWO. Each list has its
    ''' own wrapper and item names, and the entries carry nothing that marks which list they belong
    ''' to.
    ''' </summary>
    Private sRVPROVIDEDSField() As T_GENERAL_DATA_PAYABLE

    Private sRVTOBEPROVIDEDSField() As T_GENERAL_DATA_PAYABLE

    Private aMTTAXPROVISORULESIXONESERVICESField() As T_GENERAL_DATA_PAYABLE

    Private mNYEQUIVCONSRECVDOTHTHANMNYSField() As T_GENERAL_DATA_PAYABLE

    Private aMTCHRDRECVDNONTAXTERITRYSField() As T_GENERAL_DATA_PAYABLE

    Private aMTCHRDRECVDNONTAXOTHRTERITRYSField() As T_GENERAL_DATA_PAYABLE

    Private aMTSTPAYBLPRCSField() As T_GENERAL_DATA_PAYABLE

    ''' <summary>
    ''' GR-TAXABLE-VALUES is the only list here with a different item type, and it is written last.
    ''' </summary>
    Private gRTAXABLEVALUESField() As T_GENERAL_DATA_TWO

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("SRV-PROVIDEDS"),
     System.Xml.Serialization.XmlArrayItemAttribute("SRV-PROVIDED", IsNullable:=False)>
    Public Property SRVPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sRVPROVIDEDSField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            ' Stored without copying; a Nothing value omits the SRV-PROVIDEDS wrapper on write.
            Me.sRVPROVIDEDSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("SRV-TOBE-PROVIDEDS"),
     System.Xml.Serialization.XmlArrayItemAttribute("SRV-TOBE-PROVIDED", IsNullable:=False)>
    Public Property SRVTOBEPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sRVTOBEPROVIDEDSField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.sRVTOBEPROVIDEDSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICE", IsNullable:=False),
     System.Xml.Serialization.XmlArrayAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICES")>
    Public Property AMTTAXPROVISORULESIXONESERVICES() As T_GENERAL_DATA_PAYABLE()
        Get
            ' Attribute order in this declaration is irrelevant; the wrapper is
            ' AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICES and each item is
            ' AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICE.
            Return Me.aMTTAXPROVISORULESIXONESERVICESField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.aMTTAXPROVISORULESIXONESERVICESField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNYS"),
     System.Xml.Serialization.XmlArrayItemAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNY", IsNullable:=False)>
    Public Property MNYEQUIVCONSRECVDOTHTHANMNYS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.mNYEQUIVCONSRECVDOTHTHANMNYSField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.mNYEQUIVCONSRECVDOTHTHANMNYSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("AMT-CHRD-RECVD-NON-TAX-TERITRY", IsNullable:=False),
     System.Xml.Serialization.XmlArrayAttribute("AMT-CHRD-RECVD-NON-TAX-TERITRYS")>
    Public Property AMTCHRDRECVDNONTAXTERITRYS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTCHRDRECVDNONTAXTERITRYSField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.aMTCHRDRECVDNONTAXTERITRYSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("AMT-CHRD-RECVD-NON-TAX-OTHR-TERITRYS"),
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-CHRD-RECVD-NON-TAX-OTHR-TERITRY", IsNullable:=False)>
    Public Property AMTCHRDRECVDNONTAXOTHRTERITRYS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTCHRDRECVDNONTAXOTHRTERITRYSField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.aMTCHRDRECVDNONTAXOTHRTERITRYSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("AMT-ST-PAYBL-PRCS"),
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-ST-PAYBL-PRC", IsNullable:=False)>
    Public Property AMTSTPAYBLPRCS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTSTPAYBLPRCSField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.aMTSTPAYBLPRCSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("GR-TAXABLE-VALUE", IsNullable:=False),
     System.Xml.Serialization.XmlArrayAttribute("GR-TAXABLE-VALUES")>
    Public Property GRTAXABLEVALUES() As T_GENERAL_DATA_TWO()
        Get
            ' Returns the stored array, which after a read is Nothing if the wrapper was absent.
            Return Me.gRTAXABLEVALUESField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.gRTAXABLEVALUESField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlRootAttribute("VAL-ST-EXEMPT-RECEPIENT", [Namespace]:="", IsNullable:=False),
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>
Public Class VALSTEXEMPTRECEPIENT

    ''' <summary>
    ''' Holds five lists of T_GENERAL_DATA_PAYABLE, one of T_GENERAL_DATA_SPEC and one of
    ''' T_GENERAL_DATA_TWO, written in the order declared.
    ''' </summary>
    Private aMTRECDEXPSRVSField() As T_GENERAL_DATA_PAYABLE

    Private aMTRECDEXEMPTSRVSField() As T_GENERAL_DATA_PAYABLE

    Private aMTPAIDPUREAGENTSField() As T_GENERAL_DATA_PAYABLE

    Private aBTMTAMTCLAIMEDSField() As T_GENERAL_DATA_PAYABLE

    ''' <summary>
    ''' The one list here whose items are T_GENERAL_DATA_SPEC; it sits between ABTMT-AMT-CLAIMEDS
    ''' and SPECIFIC-CLAMD-AMOUNTS in the output.
    ''' </summary>
    Private sPECIFICCLAMDDETAILSField() As T_GENERAL_DATA_SPEC

    Private sPECIFICCLAMDAMOUNTSField() As T_GENERAL_DATA_PAYABLE

    ''' <summary>
    ''' TOTAL-AMOUNT-CLAMD-DEDUCTNS is stored as supplied; nothing in this class sums the other
    ''' lists into it.
    ''' </summary>
    Private tOTALAMOUNTCLAMDDEDUCTNSField() As T_GENERAL_DATA_TWO

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-EXP-SRV", IsNullable:=False),
     System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-EXP-SRVS")>
    Public Property AMTRECDEXPSRVS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTRECDEXPSRVSField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.aMTRECDEXPSRVSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-EXEMPT-SRVS"),
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-EXEMPT-SRV", IsNullable:=False)>
    Public Property AMTRECDEXEMPTSRVS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTRECDEXEMPTSRVSField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.aMTRECDEXEMPTSRVSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("AMT-PAID-PURE-AGENT", IsNullable:=False),
     System.Xml.Serialization.XmlArrayAttribute("AMT-PAID-PURE-AGENTS")>
    Public Property AMTPAIDPUREAGENTS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTPAIDPUREAGENTSField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.aMTPAIDPUREAGENTSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("ABTMT-AMT-CLAIMEDS"),
     System.Xml.Serialization.XmlArrayItemAttribute("ABTMT-AMT-CLAIMED", IsNullable:=False)>
    Public Property ABTMTAMTCLAIMEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aBTMTAMTCLAIMEDSField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.aBTMTAMTCLAIMEDSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("SPECIFIC-CLAMD-DETAIL", IsNullable:=False),
     System.Xml.Serialization.XmlArrayAttribute("SPECIFIC-CLAMD-DETAILS")>
    Public Property SPECIFICCLAMDDETAILS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.sPECIFICCLAMDDETAILSField
        End Get
        Set(value As T_GENERAL_DATA_SPEC())
            Me.sPECIFICCLAMDDETAILSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("SPECIFIC-CLAMD-AMOUNTS"),
     System.Xml.Serialization.XmlArrayItemAttribute("SPECIFIC-CLAMD-AMOUNT", IsNullable:=False)>
    Public Property SPECIFICCLAMDAMOUNTS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sPECIFICCLAMDAMOUNTSField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            ' Assigning an empty array still writes an empty SPECIFIC-CLAMD-AMOUNTS wrapper,
            ' unlike Nothing, which omits it.
            Me.sPECIFICCLAMDAMOUNTSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTNS"),
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTN", IsNullable:=False)>
    Public Property TOTALAMOUNTCLAMDDEDUCTNS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.tOTALAMOUNTCLAMDDEDUCTNSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            ' Stores the reference as given; the last element this section writes comes from this
            ' array.
            Me.tOTALAMOUNTCLAMDDEDUCTNSField = value
        End Set
    End Property
End Class

End Namespace

' Defines the V4 XML container classes, each mapping one plural root element such as TAX-PAYABLES
' to a flat array of repeated child items. XmlSerializer drives them: on read it fills each array
' property from consecutive child elements named in that property's XmlElement attribute, and on
' write it emits one child element per array entry with no extra wrapper. The per-row data lives
' in the item types T_GENERAL_DATA_PAYABLE, T_GENERAL_DATA_ONE, TWO, THREE, FOUR and
' STRATEWISEBREAKUP; STRATEWISEBREAKUPS nests STRATEWISEBREAKUP, the one class here that adds
' attributes of its own. The accessors only store and return references, so a caller shares any
' array it passes in. Option Strict On forbids implicit narrowing, so values assigned here must
' already have the declared type.
Option Explicit On
Option Strict On
Namespace V4
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMT-TAX-PROVIDED-SERVICES", [Namespace]:="", IsNullable:=False)> _
Partial Public Class AMTTAXPROVIDEDSERVICES

    ''' <summary>
    ''' Backing array for the AMT-TAX-PROVIDED-SERVICE children; when it is Nothing or empty, the
    ''' AMT-TAX-PROVIDED-SERVICES element is written with no children at all.
    ''' </summary>
    Private aMTTAXPROVIDEDSERVICEField() As T_GENERAL_DATA_PAYABLE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AMT-TAX-PROVIDED-SERVICE")> _
    Public Property AMTTAXPROVIDEDSERVICE() As T_GENERAL_DATA_PAYABLE()
        Get
            ' Hands back the stored array itself rather than a copy, so changing an entry through
            ' this reference changes what the next serialization writes.
            Return Me.aMTTAXPROVIDEDSERVICEField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            ' Keeps the caller's array reference with no copy or check; XmlSerializer also assigns
            ' through this setter once it has collected all matching children during a read.
            Me.aMTTAXPROVIDEDSERVICEField = value
        End Set
    End Property
End Class

    '''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICES", [Namespace]:="", IsNullable:=False)> _
Partial Public Class AMTTAXPROVISORULESIXONESERVICES
    ''' <summary>
    ''' Holds the AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICE rows in document order, so three such
    ''' children read in give an array of length 3 whose index 0 is the first.
    ''' </summary>
    Private aMTTAXPROVISORULESIXONESERVICEField() As T_GENERAL_DATA_PAYABLE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICE")> _
    Public Property AMTTAXPROVISORULESIXONESERVICE() As T_GENERAL_DATA_PAYABLE()
        Get
            ' Can be Nothing when the object was built in code and never assigned, so callers
            ' should check before reading Length.
            Return Me.aMTTAXPROVISORULESIXONESERVICEField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.aMTTAXPROVISORULESIXONESERVICEField = value
        End Set
    End Property
End Class

    '''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute("AMT-ST-PAYBL-PRCS", [Namespace]:="", IsNullable:=False)> _
Partial Public Class AMTSTPAYBLPRCS
    ''' <summary>
    ''' Same row type as the provided-service lists above, so one T_GENERAL_DATA_PAYABLE instance
    ''' can be placed in several of these containers; it is shared, not duplicated.
    ''' </summary>
    Private aMTSTPAYBLPRCField() As T_GENERAL_DATA_PAYABLE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AMT-ST-PAYBL-PRC")> _
    Public Property AMTSTPAYBLPRC() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTSTPAYBLPRCField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            ' Replacing the array discards the previous rows for the next write; to add a row,
            ' build a longer array that includes the old entries.
            Me.aMTSTPAYBLPRCField = value
        End Set
    End Property
End Class

    '''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("GR-TAXABLE-VALUES", [Namespace]:="", IsNullable:=false)>  _
Partial Public Class GRTAXABLEVALUES
    
    ''' <summary>
    ''' Each GR-TAXABLE-VALUE child maps to one T_GENERAL_DATA_TWO entry rather than the payable
    ''' type used by the classes above.
    ''' </summary>
    Private gRTAXABLEVALUEField() As T_GENERAL_DATA_TWO
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("GR-TAXABLE-VALUE")>  _
    Public Property GRTAXABLEVALUE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.gRTAXABLEVALUEField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            ' Stores the reference as given, so a later ReDim Preserve by the caller on its own
            ' variable creates a new array that this field does not see.
            Me.gRTAXABLEVALUEField = value
        End Set
    End Property
End Class

    '''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute("ST-PYMNTS", [Namespace]:="", IsNullable:=False)> _
Partial Public Class STPYMNTS
    ''' <summary>
    ''' ST-PYMNT rows share the T_GENERAL_DATA_TWO shape with GR-TAXABLE-VALUE, so the same
    ''' row-building code can fill both lists.
    ''' </summary>
    Private sTPYMNTField() As T_GENERAL_DATA_TWO

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ST-PYMNT")> _
    Public Property STPYMNT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sTPYMNTField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.sTPYMNTField = value
        End Set
    End Property
End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ST-RATEWISE-BREAKUP", [Namespace]:="", IsNullable:=False)> _
Partial Public Class STRATEWISEBREAKUP

    ''' <summary>
    ''' Repeated VALUE children sit directly inside ST-RATEWISE-BREAKUP, before or among which the
    ''' XML carries the rate and cess figures as attributes on the same element.
    ''' </summary>
    Private vALUEField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' Kept as text, with no numeric parsing here, so a value such as "12.36" round-trips exactly;
    ''' Nothing leaves the Rate attribute out of the written XML.
    ''' </summary>
    Private rateField As String

    ''' <summary>
    ''' Written as the EduCess attribute only while it is not Nothing; an empty string still writes
    ''' the attribute with no value.
    ''' </summary>
    Private eduCessField As String

    ''' <summary>
    ''' Like EduCess, this string becomes the SecEduCess attribute and is omitted on write when
    ''' Nothing.
    ''' </summary>
    Private secEduCessField As String

    ''' <summary>
    ''' Maps to an XML attribute literally named Specified; the member name Specified1 pairs with
    ''' Specified1Specified under the XmlSerializer rule that a member X plus a Boolean XSpecified
    ''' decides whether X is written.
    ''' </summary>
    Private specified1Field As STRATEWISEBREAKUPSpecified

    ''' <summary>
    ''' Starts as False, so a new object omits the Specified attribute until this flag is set True;
    ''' reading XML that carries the attribute sets it True.
    ''' </summary>
    Private specified1FieldSpecified As Boolean

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("VALUE")> _
    Public Property VALUE() As T_GENERAL_DATA_ONE()
        Get
            ' Returns the VALUE rows for this one rate; each ST-RATEWISE-BREAKUP has its own
            ' independent array.
            Return Me.vALUEField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.vALUEField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Rate() As String
        Get
            Return Me.rateField
        End Get
        Set(value As String)
            Me.rateField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property EduCess() As String
        Get
            Return Me.eduCessField
        End Get
        Set(value As String)
            Me.eduCessField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property SecEduCess() As String
        Get
            Return Me.secEduCessField
        End Get
        Set(value As String)
            Me.secEduCessField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute("Specified")>
    Public Property Specified1() As STRATEWISEBREAKUPSpecified
        Get
            ' Reading this is only meaningful when Specified1Specified is True; otherwise it holds
            ' the type's default and nothing about it came from or goes to the XML.
            Return Me.specified1Field
        End Get
        Set(value As STRATEWISEBREAKUPSpecified)
            ' Assigning a value does not raise the companion flag, so Specified1Specified must
            ' also be set True or the attribute is still left out on write.
            Me.specified1Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property Specified1Specified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML itself; it only steers whether the
            ' Specified attribute is emitted.
            Return Me.specified1FieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting True while Specified1 still holds its default writes that default out as the
            ' Specified attribute.
            Me.specified1FieldSpecified = value
        End Set
    End Property
End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ST-RATEWISE-BREAKUPS", [Namespace]:="", IsNullable:=False)> _
Partial Public Class STRATEWISEBREAKUPS
    ''' <summary>
    ''' Each ST-RATEWISE-BREAKUP child becomes one STRATEWISEBREAKUP object with its own attributes
    ''' and VALUE list, giving a two-level nesting under ST-RATEWISE-BREAKUPS.
    ''' </summary>
    Private sTRATEWISEBREAKUPField() As STRATEWISEBREAKUP

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ST-RATEWISE-BREAKUP")> _
    Public Property STRATEWISEBREAKUP() As STRATEWISEBREAKUP()
        Get
            ' The property and its element type share one name, so inside this class the bare name
            ' STRATEWISEBREAKUP in member context refers to this property.
            Return Me.sTRATEWISEBREAKUPField
        End Get
        Set(value As STRATEWISEBREAKUP())
            Me.sTRATEWISEBREAKUPField = value
        End Set
    End Property
End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ST-ADVLRM-RATEWISE-BREAKUPS", [Namespace]:="", IsNullable:=False)> _
Partial Public Class STADVLRMRATEWISEBREAKUPS
    ''' <summary>
    ''' Rows are ST-ADVLRM-RATEWISE-BREAKUP objects of their own class rather than a shared
    ''' general-data type.
    ''' </summary>
    Private sTADVLRMRATEWISEBREAKUPField() As STADVLRMRATEWISEBREAKUP

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ST-ADVLRM-RATEWISE-BREAKUP")> _
    Public Property STADVLRMRATEWISEBREAKUP() As STADVLRMRATEWISEBREAKUP()
        Get
            Return Me.sTADVLRMRATEWISEBREAKUPField
        End Get
        Set(value As STADVLRMRATEWISEBREAKUP())
            Me.sTADVLRMRATEWISEBREAKUPField = value
        End Set
    End Property
End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ST-SPEC-RATEWISE-BREAKUPS", [Namespace]:="", IsNullable:=False)> _
Partial Public Class STSPECRATEWISEBREAKUPS
    ''' <summary>
    ''' ST-SPEC-RATEWISE-BREAKUP rows, each deserialized as one STSPECRATEWISEBREAKUP object in
    ''' document order.
    ''' </summary>
    Private sTSPECRATEWISEBREAKUPField() As STSPECRATEWISEBREAKUP

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ST-SPEC-RATEWISE-BREAKUP")> _
    Public Property STSPECRATEWISEBREAKUP() As STSPECRATEWISEBREAKUP()
        Get
            Return Me.sTSPECRATEWISEBREAKUPField
        End Get
        Set(value As STSPECRATEWISEBREAKUP())
            Me.sTSPECRATEWISEBREAKUPField = value
        End Set
    End Property
End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("TAX-PAYABLES", [Namespace]:="", IsNullable:=False)> _
Partial Public Class TAXPAYABLES
    ''' <summary>
    ''' The only list here built from T_GENERAL_DATA_THREE; each TAX-PAYABLE child maps to one
    ''' entry.
    ''' </summary>
    Private tAXPAYABLEField() As T_GENERAL_DATA_THREE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("TAX-PAYABLE")> _
    Public Property TAXPAYABLE() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tAXPAYABLEField
        End Get
        Set(value As T_GENERAL_DATA_THREE())
            Me.tAXPAYABLEField = value
        End Set
    End Property
End Class

    '''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SRV-PROVIDEDS", [Namespace]:="", IsNullable:=False)> _
Partial Public Class SRVPROVIDEDS
    ''' <summary>
    ''' SRV-PROVIDED and SRV-TOBE-PROVIDED use the same payable row type, so rows can be moved
    ''' between these two lists without conversion.
    ''' </summary>
    Private sRVPROVIDEDField() As T_GENERAL_DATA_PAYABLE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SRV-PROVIDED")> _
    Public Property SRVPROVIDED() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sRVPROVIDEDField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.sRVPROVIDEDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SRV-TOBE-PROVIDEDS", [Namespace]:="", IsNullable:=False)> _
Partial Public Class SRVTOBEPROVIDEDS
    ''' <summary>
    ''' Independent of the SRV-PROVIDED array; putting a row in one list does not remove it from the
    ''' other.
    ''' </summary>
    Private sRVTOBEPROVIDEDField() As T_GENERAL_DATA_PAYABLE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SRV-TOBE-PROVIDED")> _
    Public Property SRVTOBEPROVIDED() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sRVTOBEPROVIDEDField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.sRVTOBEPROVIDEDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SHEC-TOTAL-UT-CRS", [Namespace]:="", IsNullable:=False)> _
Partial Public Class SHECTOTALUTCRS

    ''' <summary>
    ''' First of the lists built from T_GENERAL_DATA_FOUR; SHEC, EDU and plain TOTAL-UT-CR rows all
    ''' share this row shape.
    ''' </summary>
    Private sHECTOTALUTCRField() As T_GENERAL_DATA_FOUR

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SHEC-TOTAL-UT-CR")> _
    Public Property SHECTOTALUTCR() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.sHECTOTALUTCRField
        End Get
        Set(value As T_GENERAL_DATA_FOUR())
            Me.sHECTOTALUTCRField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EDU-TOTAL-UT-CRS", [Namespace]:="", IsNullable:=False)> _
Partial Public Class EDUTOTALUTCRS

    ''' <summary>
    ''' Each EDU-TOTAL-UT-CR child becomes one T_GENERAL_DATA_FOUR entry, in the same order as in
    ''' the file.
    ''' </summary>
    Private eDUTOTALUTCRField() As T_GENERAL_DATA_FOUR

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("EDU-TOTAL-UT-CR")> _
    Public Property EDUTOTALUTCR() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.eDUTOTALUTCRField
        End Get
        Set(value As T_GENERAL_DATA_FOUR())
            Me.eDUTOTALUTCRField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute("TOTAL-UT-CRS", [Namespace]:="", IsNullable:=False)> _
Partial Public Class TOTALUTCRS

    ''' <summary>
    ''' TOTAL-UT-CR rows, held apart from the SHEC and EDU lists though of the same type.
    ''' </summary>
    Private tOTALUTCRField() As T_GENERAL_DATA_FOUR

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("TOTAL-UT-CR")> _
    Public Property TOTALUTCR() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.tOTALUTCRField
        End Get
        Set(value As T_GENERAL_DATA_FOUR())
            Me.tOTALUTCRField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Partial Public Class [TOTALS]

    ''' <summary>
    ''' XmlRoot names no element here, so the root element takes the class name and is written as
    ''' TOTALS; each entry becomes a TOTAL child.
    ''' </summary>
    Private tOTALField() As T_GENERAL_DATA_FOUR

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("TOTAL")> _
    Public Property [TOTAL]() As T_GENERAL_DATA_FOUR()
        Get
            ' Square brackets around TOTAL and TOTALS only escape the identifier and do not change
            ' the XML names used.
            Return Me.tOTALField
        End Get
        Set(value As T_GENERAL_DATA_FOUR())
            Me.tOTALField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute("VALUE-EXEMPTED-SERVICES-PROVIDEDS", [Namespace]:="", IsNullable:=False)> _
Partial Public Class VALUEEXEMPTEDSERVICESPROVIDEDS

    ''' <summary>
    ''' VALUE-EXEMPTED-SERVICES-PROVIDED rows, using the same T_GENERAL_DATA_TWO shape as ST-PYMNT.
    ''' </summary>
    Private vALUEEXEMPTEDSERVICESPROVIDEDField() As T_GENERAL_DATA_TWO

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("VALUE-EXEMPTED-SERVICES-PROVIDED")> _
    Public Property VALUEEXEMPTEDSERVICESPROVIDED() As T_GENERAL_DATA_TWO()
        Get
            Return Me.vALUEEXEMPTEDSERVICESPROVIDEDField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.vALUEEXEMPTEDSERVICESPROVIDEDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SPECIFIED-AMOUNT-PAIDS", [Namespace]:="", IsNullable:=False)> _
Partial Public Class SPECIFIEDAMOUNTPAIDS
    ''' <summary>
    ''' SPECIFIED-AMOUNT-PAID rows use T_GENERAL_DATA_ONE, the same item type as the VALUE list of
    ''' ST-RATEWISE-BREAKUP.
    ''' </summary>
    Private sPECIFIEDAMOUNTPAIDField() As T_GENERAL_DATA_ONE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SPECIFIED-AMOUNT-PAID")> _
    Public Property SPECIFIEDAMOUNTPAID() As T_GENERAL_DATA_ONE()
        Get
            Return Me.sPECIFIEDAMOUNTPAIDField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.sPECIFIEDAMOUNTPAIDField = value
        End Set
    End Property
End Class

'<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute("VALUE-EXEMPTED-GOODS-CLEAREDS", [Namespace]:="", IsNullable:=False)> _
Partial Public Class VALUEEXEMPTEDGOODSCLEAREDS

    ''' <summary>
    ''' VALUE-EXEMPTED-GOODS-CLEARED rows of T_GENERAL_DATA_TWO, kept apart from the
    ''' exempted-services list.
    ''' </summary>
    Private vALUEEXEMPTEDGOODSCLEAREDField() As T_GENERAL_DATA_TWO

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("VALUE-EXEMPTED-GOODS-CLEARED")> _
    Public Property VALUEEXEMPTEDGOODSCLEARED() As T_GENERAL_DATA_TWO()
        Get
            Return Me.vALUEEXEMPTEDGOODSCLEAREDField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.vALUEEXEMPTEDGOODSCLEAREDField = value
        End Set
    End Property
End Class

    '''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("TAXABLE-VALUES", [Namespace]:="", IsNullable:=False)> _
Partial Public Class TAXABLEVALUES
    ''' <summary>
    ''' TAXABLE-VALUE rows of T_GENERAL_DATA_ONE; a document with no TAXABLE-VALUE children yields
    ''' no entries.
    ''' </summary>
    Private tAXABLEVALUEField() As T_GENERAL_DATA_ONE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("TAXABLE-VALUE")> _
    Public Property TAXABLEVALUE() As T_GENERAL_DATA_ONE()
        Get
            Return Me.tAXABLEVALUEField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.tAXABLEVALUEField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("TOTAL-AMOUNT-RULE-CENVATS", [Namespace]:="", IsNullable:=False)> _
Partial Public Class TOTALAMOUNTRULECENVATS

    ''' <summary>
    ''' TOTAL-AMOUNT-RULE-CENVAT rows, another list of T_GENERAL_DATA_FOUR entries.
    ''' </summary>
    Private tOTALAMOUNTRULECENVATField() As T_GENERAL_DATA_FOUR

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("TOTAL-AMOUNT-RULE-CENVAT")> _
    Public Property TOTALAMOUNTRULECENVAT() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.tOTALAMOUNTRULECENVATField
        End Get
        Set(value As T_GENERAL_DATA_FOUR())
            Me.tOTALAMOUNTRULECENVATField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute("TAX-RULE-SIX-ONE-AS", [Namespace]:="", IsNullable:=False)> _
Partial Public Class TAXRULESIXONEAS

    ''' <summary>
    ''' TAX-RULE-SIX-ONE-A rows of T_GENERAL_DATA_ONE, read in document order.
    ''' </summary>
    Private tAXRULESIXONEAField() As T_GENERAL_DATA_ONE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("TAX-RULE-SIX-ONE-A")> _
    Public Property TAXRULESIXONEA() As T_GENERAL_DATA_ONE()
        Get
            Return Me.tAXRULESIXONEAField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.tAXRULESIXONEAField = value
        End Set
    End Property
End Class

'<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute("TAXABLE-SERVICES", [Namespace]:="", IsNullable:=False)> _
Partial Public Class TAXABLESERVICES

    ''' <summary>
    ''' Each TAXABLE-SERVICE child is deserialized into a TAXABLESERVICE object; as with
    ''' STRATEWISEBREAKUP, the property shares its element type's name.
    ''' </summary>
    Private tAXABLESERVICEField() As TAXABLESERVICE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("TAXABLE-SERVICE")> _
    Public Property TAXABLESERVICE() As TAXABLESERVICE()
        Get
            Return Me.tAXABLESERVICEField
        End Get
        Set(value As TAXABLESERVICE())
            Me.tAXABLESERVICEField = value
        End Set
    End Property
End Class

End Namespace

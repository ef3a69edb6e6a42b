' Maps fixed-shape XML fragments onto plain objects for System.Xml.Serialization.XmlSerializer,
' which reads and writes them through the public properties. Every class except STRATEWISEBREAKUP
' holds exactly one array property whose entries become repeated child elements of that class's
' root element, so array order is document order both ways. The entry types come from the
' T_GENERAL_DATA_* classes, STRATEWISEBREAKUP and a few other row classes, and several containers
' share an entry type. No class validates, copies or computes anything: accessors only store and
' return what they are given.
Option Explicit On

''' <summary>
''' The root element name carries hyphens that a VB identifier cannot, so XmlRoot supplies it.
''' Namespace "" keeps the element unqualified, and IsNullable False means a Nothing root is never
''' written as an xsi:nil element. AnonymousType True keeps this class from appearing as a named
''' type when a schema is exported, and Serializable lets the runtime's binary formatters copy the
''' private fields.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SPECIFIED-AMOUNT-PAIDS", [Namespace]:="", IsNullable:=False)> _
Public Class SPECIFIEDAMOUNTPAIDS

    ''' <summary>
    ''' Stays Nothing until assigned, and a Nothing array writes no SPECIFIED-AMOUNT-PAID children
    ''' at all, leaving an empty root element.
    ''' </summary>
    Private sPECIFIEDAMOUNTPAIDField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' XmlElement on an array drops the usual wrapper element, so entries appear directly under the
    ''' root; a two-entry array produces two sibling SPECIFIED-AMOUNT-PAID elements in index order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SPECIFIED-AMOUNT-PAID")> _
    Public Property SPECIFIEDAMOUNTPAID() As T_GENERAL_DATA_ONE()
        Get
            Return Me.sPECIFIEDAMOUNTPAIDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            ' Keeps the caller's array reference rather than a copy, so later edits to that array
            ' show up in the next serialization.
            Me.sPECIFIEDAMOUNTPAIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Same shape as the class above, but the entries are T_GENERAL_DATA_PAYABLE, the entry type also
''' used by the next four containers; only the root and child element names tell these documents
''' apart.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SRV-PROVIDEDS", [Namespace]:="", IsNullable:=False)> _
Public Class SRVPROVIDEDS

    ''' <summary>
    ''' Holds the SRV-PROVIDED rows in document order; Nothing means none are written.
    ''' </summary>
    Private sRVPROVIDEDField() As T_GENERAL_DATA_PAYABLE

    <System.Xml.Serialization.XmlElementAttribute("SRV-PROVIDED")> _
    Public Property SRVPROVIDED() As T_GENERAL_DATA_PAYABLE()
        Get
            ' Returns the stored array itself, so assigning SRVPROVIDED(0) through this getter
            ' changes this object's content directly.
            Return Me.sRVPROVIDEDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.sRVPROVIDEDField = value
        End Set
    End Property
End Class

''' <summary>
''' Differs from SRVPROVIDEDS only in its element names, so a T_GENERAL_DATA_PAYABLE array can be
''' moved between the two by plain assignment.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SRV-TOBE-PROVIDEDS", [Namespace]:="", IsNullable:=False)> _
Public Class SRVTOBEPROVIDEDS

    ''' <summary>
    ''' Backing array for SRV-TOBE-PROVIDED entries; shared by reference with whoever set it.
    ''' </summary>
    Private sRVTOBEPROVIDEDField() As T_GENERAL_DATA_PAYABLE

    <System.Xml.Serialization.XmlElementAttribute("SRV-TOBE-PROVIDED")> _
    Public Property SRVTOBEPROVIDED() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sRVTOBEPROVIDEDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.sRVTOBEPROVIDEDField = value
        End Set
    End Property
End Class

''' <summary>
''' Container for AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICE rows, again using the payable entry type.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICES", [Namespace]:="", IsNullable:=False)> _
Public Class AMTTAXPROVISORULESIXONESERVICES

    ''' <summary>
    ''' Nothing here produces an element with no children; the serializer never substitutes an empty
    ''' array on write.
    ''' </summary>
    Private aMTTAXPROVISORULESIXONESERVICEField() As T_GENERAL_DATA_PAYABLE

    <System.Xml.Serialization.XmlElementAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICE")> _
    Public Property AMTTAXPROVISORULESIXONESERVICE() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTTAXPROVISORULESIXONESERVICEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aMTTAXPROVISORULESIXONESERVICEField = value
        End Set
    End Property
End Class

''' <summary>
''' Container for AMT-TAX-PROVIDED-SERVICE rows with the payable entry type.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMT-TAX-PROVIDED-SERVICES", [Namespace]:="", IsNullable:=False)> _
Public Class AMTTAXPROVIDEDSERVICES

    Private aMTTAXPROVIDEDSERVICEField() As T_GENERAL_DATA_PAYABLE

    <System.Xml.Serialization.XmlElementAttribute("AMT-TAX-PROVIDED-SERVICE")> _
    Public Property AMTTAXPROVIDEDSERVICE() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTTAXPROVIDEDSERVICEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aMTTAXPROVIDEDSERVICEField = value
        End Set
    End Property
End Class

''' <summary>
''' Last of the five payable containers; its child element is AMT-ST-PAYBL-PRC.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMT-ST-PAYBL-PRCS", [Namespace]:="", IsNullable:=False)> _
Public Class AMTSTPAYBLPRCS

    Private aMTSTPAYBLPRCField() As T_GENERAL_DATA_PAYABLE

    ''' <summary>
    ''' Renaming this element string changes which child elements are read, so input using the old
    ''' name would be skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AMT-ST-PAYBL-PRC")> _
    Public Property AMTSTPAYBLPRC() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTSTPAYBLPRCField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aMTSTPAYBLPRCField = value
        End Set
    End Property
End Class

''' <summary>
''' Switches to T_GENERAL_DATA_TWO entries, the type also used by STPYMNTS and the two
''' VALUE-EXEMPTED containers near the end.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("GR-TAXABLE-VALUES", [Namespace]:="", IsNullable:=False)> _
Public Class GRTAXABLEVALUES

    Private gRTAXABLEVALUEField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("GR-TAXABLE-VALUE")> _
    Public Property GRTAXABLEVALUE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.gRTAXABLEVALUEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.gRTAXABLEVALUEField = value
        End Set
    End Property
End Class

''' <summary>
''' Container for ST-PYMNT rows of T_GENERAL_DATA_TWO.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ST-PYMNTS", [Namespace]:="", IsNullable:=False)> _
Public Class STPYMNTS

    ''' <summary>
    ''' Array order is the order of ST-PYMNT elements in the input.
    ''' </summary>
    Private sTPYMNTField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("ST-PYMNT")> _
    Public Property STPYMNT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sTPYMNTField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sTPYMNTField = value
        End Set
    End Property
End Class

''' <summary>
''' The one class here that mixes child elements with attributes: VALUE rows become child elements,
''' while Rate, EduCess, SecEduCess and Specified are written as attributes on the same
''' ST-RATEWISE-BREAKUP element.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ST-RATEWISE-BREAKUP", [Namespace]:="", IsNullable:=False)> _
Public Class STRATEWISEBREAKUP

    ''' <summary>
    ''' T_GENERAL_DATA_ONE rows written as repeated VALUE children; Nothing writes none.
    ''' </summary>
    Private vALUEField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' Kept as text, so no numeric format is checked or normalised here; Nothing omits the Rate
    ''' attribute entirely.
    ''' </summary>
    Private rateField As String

    ''' <summary>
    ''' Same handling as rate: raw attribute text, omitted when Nothing.
    ''' </summary>
    Private eduCessField As String

    Private secEduCessField As String

    ''' <summary>
    ''' An enum field defaults to its zero member, Yes, so this value alone cannot show whether the
    ''' attribute was present; the flag below decides.
    ''' </summary>
    Private specified1Field As STRATEWISEBREAKUPSpecified

    ''' <summary>
    ''' Presence flag paired with specified1Field; False by default, so a new instance writes no
    ''' Specified attribute.
    ''' </summary>
    Private specified1FieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("VALUE")> _
    Public Property VALUE() As T_GENERAL_DATA_ONE()
        Get
            Return Me.vALUEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.vALUEField = value
        End Set
    End Property

    ''' <summary>
    ''' No name is given, so the attribute name is the property name, Rate.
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
    ''' The XML attribute is named Specified while the property is Specified1, so code must use
    ''' Specified1 even though documents show Specified.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute("Specified")> _
    Public Property Specified1() As STRATEWISEBREAKUPSpecified
        Get
            Return Me.specified1Field
        End Get
        Set(ByVal value As STRATEWISEBREAKUPSpecified)
            Me.specified1Field = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer treats a Boolean named after a property plus Specified as its presence switch:
    ''' with this False, Specified1 is skipped on write even when set to No; with it True,
    ''' Specified="No" is written. On read the serializer sets it True when the attribute appears.
    ''' XmlIgnore keeps the flag itself out of the XML.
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
''' Wraps ST-RATEWISE-BREAKUP entries, each carrying the attributes described on STRATEWISEBREAKUP.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ST-RATEWISE-BREAKUPS", [Namespace]:="", IsNullable:=False)> _
Public Class STRATEWISEBREAKUPS

    ''' <summary>
    ''' Typed with the class of the same name, which VB resolves correctly because the field type is
    ''' a type, not this property.
    ''' </summary>
    Private sTRATEWISEBREAKUPField() As STRATEWISEBREAKUP

    <System.Xml.Serialization.XmlElementAttribute("ST-RATEWISE-BREAKUP")> _
    Public Property STRATEWISEBREAKUP() As STRATEWISEBREAKUP()
        Get
            Return Me.sTRATEWISEBREAKUPField
        End Get
        Set(ByVal value As STRATEWISEBREAKUP())
            Me.sTRATEWISEBREAKUPField = value
        End Set
    End Property
End Class

''' <summary>
''' Same wrapper pattern for ST-ADVLRM-RATEWISE-BREAKUP entries of their own row class.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ST-ADVLRM-RATEWISE-BREAKUPS", [Namespace]:="", IsNullable:=False)> _
Public Class STADVLRMRATEWISEBREAKUPS

    Private sTADVLRMRATEWISEBREAKUPField() As STADVLRMRATEWISEBREAKUP

    <System.Xml.Serialization.XmlElementAttribute("ST-ADVLRM-RATEWISE-BREAKUP")> _
    Public Property STADVLRMRATEWISEBREAKUP() As STADVLRMRATEWISEBREAKUP()
        Get
            Return Me.sTADVLRMRATEWISEBREAKUPField
        End Get
        Set(ByVal value As STADVLRMRATEWISEBREAKUP())
            Me.sTADVLRMRATEWISEBREAKUPField = value
        End Set
    End Property
End Class

''' <summary>
''' Wrapper for ST-SPEC-RATEWISE-BREAKUP entries.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ST-SPEC-RATEWISE-BREAKUPS", [Namespace]:="", IsNullable:=False)> _
Public Class STSPECRATEWISEBREAKUPS

    Private sTSPECRATEWISEBREAKUPField() As STSPECRATEWISEBREAKUP

    <System.Xml.Serialization.XmlElementAttribute("ST-SPEC-RATEWISE-BREAKUP")> _
    Public Property STSPECRATEWISEBREAKUP() As STSPECRATEWISEBREAKUP()
        Get
            Return Me.sTSPECRATEWISEBREAKUPField
        End Get
        Set(ByVal value As STSPECRATEWISEBREAKUP())
            Me.sTSPECRATEWISEBREAKUPField = value
        End Set
    End Property
End Class

''' <summary>
''' Uses T_GENERAL_DATA_THREE entries for its TAX-PAYABLE children.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("TAX-PAYABLES", [Namespace]:="", IsNullable:=False)> _
Public Class TAXPAYABLES

    Private tAXPAYABLEField() As T_GENERAL_DATA_THREE

    <System.Xml.Serialization.XmlElementAttribute("TAX-PAYABLE")> _
    Public Property TAXPAYABLE() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tAXPAYABLEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.tAXPAYABLEField = value
        End Set
    End Property
End Class

''' <summary>
''' T_GENERAL_DATA_ONE entries again, the same entry type as SPECIFIEDAMOUNTPAIDS, TAXABLEVALUES and
''' STRATEWISEBREAKUP.VALUE.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("TAX-RULE-SIX-ONE-AS", [Namespace]:="", IsNullable:=False)> _
Public Class TAXRULESIXONEAS

    Private tAXRULESIXONEAField() As T_GENERAL_DATA_ONE

    <System.Xml.Serialization.XmlElementAttribute("TAX-RULE-SIX-ONE-A")> _
    Public Property TAXRULESIXONEA() As T_GENERAL_DATA_ONE()
        Get
            Return Me.tAXRULESIXONEAField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.tAXRULESIXONEAField = value
        End Set
    End Property
End Class

''' <summary>
''' Entries are TAXABLESERVICE objects rather than a T_GENERAL_DATA type.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("TAXABLE-SERVICES", [Namespace]:="", IsNullable:=False)> _
Public Class TAXABLESERVICES

    Private tAXABLESERVICEField() As TAXABLESERVICE

    <System.Xml.Serialization.XmlElementAttribute("TAXABLE-SERVICE")> _
    Public Property TAXABLESERVICE() As TAXABLESERVICE()
        Get
            Return Me.tAXABLESERVICEField
        End Get
        Set(ByVal value As TAXABLESERVICE())
            Me.tAXABLESERVICEField = value
        End Set
    End Property
End Class

''' <summary>
''' Container for TAXABLE-VALUE rows of T_GENERAL_DATA_ONE.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("TAXABLE-VALUES", [Namespace]:="", IsNullable:=False)> _
Public Class TAXABLEVALUES

    Private tAXABLEVALUEField() As T_GENERAL_DATA_ONE

    <System.Xml.Serialization.XmlElementAttribute("TAXABLE-VALUE")> _
    Public Property TAXABLEVALUE() As T_GENERAL_DATA_ONE()
        Get
            Return Me.tAXABLEVALUEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.tAXABLEVALUEField = value
        End Set
    End Property
End Class

''' <summary>
''' First of five containers whose entries are T_GENERAL_DATA_FOUR; they differ only in root and
''' child element names.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("TOTAL-AMOUNT-RULE-CENVATS", [Namespace]:="", IsNullable:=False)> _
Public Class TOTALAMOUNTRULECENVATS

    Private tOTALAMOUNTRULECENVATField() As T_GENERAL_DATA_FOUR

    <System.Xml.Serialization.XmlElementAttribute("TOTAL-AMOUNT-RULE-CENVAT")> _
    Public Property TOTALAMOUNTRULECENVAT() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.tOTALAMOUNTRULECENVATField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.tOTALAMOUNTRULECENVATField = value
        End Set
    End Property
End Class

''' <summary>
''' T_GENERAL_DATA_FOUR container for SHEC-TOTAL-UT-CR rows.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SHEC-TOTAL-UT-CRS", [Namespace]:="", IsNullable:=False)> _
Public Class SHECTOTALUTCRS

    Private sHECTOTALUTCRField() As T_GENERAL_DATA_FOUR

    <System.Xml.Serialization.XmlElementAttribute("SHEC-TOTAL-UT-CR")> _
    Public Property SHECTOTALUTCR() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.sHECTOTALUTCRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.sHECTOTALUTCRField = value
        End Set
    End Property
End Class

''' <summary>
''' T_GENERAL_DATA_FOUR container for EDU-TOTAL-UT-CR rows.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EDU-TOTAL-UT-CRS", [Namespace]:="", IsNullable:=False)> _
Public Class EDUTOTALUTCRS

    Private eDUTOTALUTCRField() As T_GENERAL_DATA_FOUR

    <System.Xml.Serialization.XmlElementAttribute("EDU-TOTAL-UT-CR")> _
    Public Property EDUTOTALUTCR() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.eDUTOTALUTCRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.eDUTOTALUTCRField = value
        End Set
    End Property
End Class

''' <summary>
''' T_GENERAL_DATA_FOUR container for TOTAL-UT-CR rows.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("TOTAL-UT-CRS", [Namespace]:="", IsNullable:=False)> _
Public Class TOTALUTCRS

    Private tOTALUTCRField() As T_GENERAL_DATA_FOUR

    <System.Xml.Serialization.XmlElementAttribute("TOTAL-UT-CR")> _
    Public Property TOTALUTCR() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.tOTALUTCRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.tOTALUTCRField = value
        End Set
    End Property
End Class

''' <summary>
''' XmlRoot gives no element name here, so the root element takes the class name, TOTALS, which
''' needs no hyphen mapping.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class TOTALS

    ''' <summary>
    ''' Each entry is written as a TOTAL child element.
    ''' </summary>
    Private tOTALField() As T_GENERAL_DATA_FOUR

    <System.Xml.Serialization.XmlElementAttribute("TOTAL")> _
    Public Property TOTAL() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.tOTALField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.tOTALField = value
        End Set
    End Property
End Class

''' <summary>
''' T_GENERAL_DATA_TWO container for VALUE-EXEMPTED-GOODS-CLEARED rows.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("VALUE-EXEMPTED-GOODS-CLEAREDS", [Namespace]:="", IsNullable:=False)> _
Public Class VALUEEXEMPTEDGOODSCLEAREDS

    Private vALUEEXEMPTEDGOODSCLEAREDField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("VALUE-EXEMPTED-GOODS-CLEARED")> _
    Public Property VALUEEXEMPTEDGOODSCLEARED() As T_GENERAL_DATA_TWO()
        Get
            Return Me.vALUEEXEMPTEDGOODSCLEAREDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.vALUEEXEMPTEDGOODSCLEAREDField = value
        End Set
    End Property
End Class

''' <summary>
''' T_GENERAL_DATA_TWO container for VALUE-EXEMPTED-SERVICES-PROVIDED rows, the last of its kind.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("VALUE-EXEMPTED-SERVICES-PROVIDEDS", [Namespace]:="", IsNullable:=False)> _
Public Class VALUEEXEMPTEDSERVICESPROVIDEDS

    Private vALUEEXEMPTEDSERVICESPROVIDEDField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("VALUE-EXEMPTED-SERVICES-PROVIDED")> _
    Public Property VALUEEXEMPTEDSERVICESPROVIDED() As T_GENERAL_DATA_TWO()
        Get
            Return Me.vALUEEXEMPTEDSERVICESPROVIDEDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            ' Stores the reference as given; assigning Nothing clears every
            ' VALUE-EXEMPTED-SERVICES-PROVIDED child from later output.
            Me.vALUEEXEMPTEDSERVICESPROVIDEDField = value
        End Set
    End Property
End Class

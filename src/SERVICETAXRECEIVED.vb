' Maps two hyphen-named XML documents to classes for System.Xml.Serialization.XmlSerializer.
' SERVICETAXPAYABLE is one root: it holds a GRAMTRECDMNY object and a VALSTEXEMPT object plus
' wrapped arrays of value records. SERVICERECEPIENT is a second root that holds one
' SERVICETAXPAYABLERECEPIENT. Data moves only through the serializer, which reads each property's
' attributes to choose element, wrapper, attribute or text names, so the CLR names never appear in
' the XML. The leaf records share one shape: optional Duration and Description attributes gated by
' paired Specified flags, plus a string Value written as element text. No method here parses,
' checks or totals the amounts, which stay plain strings.
Imports System.Xml.Serialization
Imports System.ComponentModel


''' <summary>
''' DebuggerStepThrough makes the debugger step over these accessors. Serializable lets runtime
''' serializers copy the private fields, the Specified flags included. XmlRoot supplies the element
''' name only when a SERVICETAXPAYABLE is the document root. AnonymousType means the class maps to
''' an unnamed schema type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SERVICE-TAX-PAYABLE", Namespace:="", IsNullable:=false)>  _
Public Class SERVICETAXPAYABLE
    
    ''' <summary>
    ''' Written as one GR-AMT-RECD-MNY child element directly under the root. When this is Nothing,
    ''' no element is written, and reading a document without that element leaves it Nothing.
    ''' </summary>
    Private gRAMTRECDMNYField As GRAMTRECDMNY
    
    ''' <summary>
    ''' Written the same way as the field above, under the name VAL-ST-EXEMPT. It is independent of
    ''' it, so either may be present without the other.
    ''' </summary>
    Private vALSTEXEMPTField As VALSTEXEMPT
    
    ''' <summary>
    ''' Each array field is written inside a wrapper element named by XmlArray, with one child per
    ''' entry named by XmlArrayItem. A Nothing array omits the wrapper, while a zero-length array
    ''' writes an empty wrapper. Reading keeps that distinction: a missing wrapper gives Nothing and
    ''' an empty wrapper gives a zero-length array.
    ''' </summary>
    Private nETTAXABLEVALUESField() As T_GENERAL_DATA_FIVE
    
    ''' <summary>
    ''' Unlike the leaf-record arrays, each entry here is a composite that carries its own rate
    ''' attributes and its own list of VALUE elements.
    ''' </summary>
    Private sTADVLRMRATEWISEBREAKUPSField() As STADVLRMRATEWISEBREAKUP
    
    ''' <summary>
    ''' Has the same shape as the array above but uses a separate class, so its entries cannot be
    ''' assigned into STADVLRMRATEWISEBREAKUPS without copying member by member.
    ''' </summary>
    Private sTSPECRATEWISEBREAKUPSField() As STSPECRATEWISEBREAKUP
    
    ''' <summary>
    ''' Entries are T_GENERAL_DATA_THREE, while most neighbouring arrays use T_GENERAL_DATA_FIVE.
    ''' The two classes have identical members but distinct enum types for Duration and Description,
    ''' so moving entries between those arrays needs the enums converted.
    ''' </summary>
    Private tAXPAYABLESField() As T_GENERAL_DATA_THREE
    
    Private lESSRDCESSPAYABLESField() As T_GENERAL_DATA_FIVE
    
    ''' <summary>
    ''' Shares the T_GENERAL_DATA_THREE entry type with TAXPAYABLES. Only the wrapper and item
    ''' element names tell the two apart in the XML.
    ''' </summary>
    Private nETTAXPAYABLESField() As T_GENERAL_DATA_THREE
    
    Private eDCESSPAYABLESField() As T_GENERAL_DATA_FIVE
    
    ''' <summary>
    ''' This is the last member of the class. Element order in the output follows the order of the
    ''' properties, so moving these declarations changes where the elements appear.
    ''' </summary>
    Private hIGHEREDCESSPAYABLESField() As T_GENERAL_DATA_FIVE
    
    ''' <summary>
    ''' The element name comes from this attribute and not from the XmlRoot on the GRAMTRECDMNY
    ''' class, although the two happen to match.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("GR-AMT-RECD-MNY")>  _
    Public Property GRAMTRECDMNY() As GRAMTRECDMNY
        Get
            Return Me.gRAMTRECDMNYField
        End Get
        Set
            Me.gRAMTRECDMNYField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("VAL-ST-EXEMPT")>  _
    Public Property VALSTEXEMPT() As VALSTEXEMPT
        Get
            Return Me.vALSTEXEMPTField
        End Get
        Set
            Me.vALSTEXEMPTField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable:=false makes the serializer skip a Nothing entry inside the array instead of
    ''' writing an xsi:nil element. For example, three entries with the middle one Nothing produce
    ''' two NET-TAXABLE-VALUE children, which read back as a two-element array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("NET-TAXABLE-VALUE", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("NET-TAXABLE-VALUES")>  _
    Public Property NETTAXABLEVALUES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.nETTAXABLEVALUESField
        End Get
        Set
            Me.nETTAXABLEVALUESField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each entry becomes an ST-ADVLRM-RATEWISE-BREAKUP element. Its own VALUE children sit
    ''' directly inside it, with no further wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("ST-ADVLRM-RATEWISE-BREAKUP", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("ST-ADVLRM-RATEWISE-BREAKUPS")>  _
    Public Property STADVLRMRATEWISEBREAKUPS() As STADVLRMRATEWISEBREAKUP()
        Get
            Return Me.sTADVLRMRATEWISEBREAKUPSField
        End Get
        Set
            Me.sTADVLRMRATEWISEBREAKUPSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray and XmlArrayItem appear here in the reverse order from their neighbours. The order
    ''' of attributes on a property has no effect on the XML produced.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("ST-SPEC-RATEWISE-BREAKUPS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ST-SPEC-RATEWISE-BREAKUP", IsNullable:=false)>  _
    Public Property STSPECRATEWISEBREAKUPS() As STSPECRATEWISEBREAKUP()
        Get
            Return Me.sTSPECRATEWISEBREAKUPSField
        End Get
        Set
            Me.sTSPECRATEWISEBREAKUPSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The XmlRoot on T_GENERAL_DATA_THREE names NET-TAX-PAYABLE, but entries here are written as
    ''' TAX-PAYABLE because the item name set on this property wins.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TAX-PAYABLES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TAX-PAYABLE", IsNullable:=false)>  _
    Public Property TAXPAYABLES() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tAXPAYABLESField
        End Get
        Set
            Me.tAXPAYABLESField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same wrapper-and-item pattern, with T_GENERAL_DATA_FIVE entries. A Nothing entry is dropped
    ''' on write, as described for NETTAXABLEVALUES.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("LESS-RD-CESS-PAYABLE", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("LESS-RD-CESS-PAYABLES")>  _
    Public Property LESSRDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.lESSRDCESSPAYABLESField
        End Get
        Set
            Me.lESSRDCESSPAYABLESField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Entry names match the XmlRoot name of T_GENERAL_DATA_THREE. That match does not matter when
    ''' the class is nested, since the item name here decides.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("NET-TAX-PAYABLE", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("NET-TAX-PAYABLES")>  _
    Public Property NETTAXPAYABLES() As T_GENERAL_DATA_THREE()
        Get
            Return Me.nETTAXPAYABLESField
        End Get
        Set
            Me.nETTAXPAYABLESField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Entries are T_GENERAL_DATA_FIVE, so their Duration and Description values use that class's
    ''' own enum types.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-PAYABLE", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("ED-CESS-PAYABLES")>  _
    Public Property EDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.eDCESSPAYABLESField
        End Get
        Set
            Me.eDCESSPAYABLESField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other array properties, the getter returns the stored array itself. Changing an
    ''' element of the returned array changes what is serialized next.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("HIGHER-ED-CESS-PAYABLE", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("HIGHER-ED-CESS-PAYABLES")>  _
    Public Property HIGHEREDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.hIGHEREDCESSPAYABLESField
        End Get
        Set
            Me.hIGHEREDCESSPAYABLESField = value
        End Set
    End Property
End Class

''' <summary>
''' Groups seven wrapped arrays under the GR-AMT-RECD-MNY element. It holds no totals, and no
''' relation between the arrays is enforced.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("GR-AMT-RECD-MNY", Namespace:="", IsNullable:=false)>  _
Public Class GRAMTRECDMNY
    
    ''' <summary>
    ''' The first six arrays all hold T_GENERAL_DATA_PAYABLE entries and differ only in their
    ''' XmlArray and XmlArrayItem names. Those names are therefore the only thing that separates
    ''' them in the XML.
    ''' </summary>
    Private sRVPROVIDEDSField() As T_GENERAL_DATA_PAYABLE
    
    Private sRVTOBEPROVIDEDSField() As T_GENERAL_DATA_PAYABLE
    
    Private aMTTAXPROVISORULESIXONESERVICESField() As T_GENERAL_DATA_PAYABLE
    
    Private aMTTAXPROVIDEDSERVICESField() As T_GENERAL_DATA_PAYABLE
    
    Private mNYEQUIVCONSRECVDOTHTHANMNYSField() As T_GENERAL_DATA_PAYABLE
    
    Private aMTSTPAYBLPRCSField() As T_GENERAL_DATA_PAYABLE
    
    ''' <summary>
    ''' This array alone in the class holds T_GENERAL_DATA_TWO entries, so its Duration and
    ''' Description use that class's enum types.
    ''' </summary>
    Private gRTAXABLEVALUESField() As T_GENERAL_DATA_TWO
    
    ''' <summary>
    ''' Writes an SRV-PROVIDEDS wrapper containing SRV-PROVIDED children. The wrapper is omitted
    ''' when the array is Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("SRV-PROVIDED", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("SRV-PROVIDEDS")>  _
    Public Property SRVPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sRVPROVIDEDSField
        End Get
        Set
            Me.sRVPROVIDEDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("SRV-TOBE-PROVIDED", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("SRV-TOBE-PROVIDEDS")>  _
    Public Property SRVTOBEPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sRVTOBEPROVIDEDSField
        End Get
        Set
            Me.sRVTOBEPROVIDEDSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element names here are long and are matched exactly and case-sensitively on read. An
    ''' element spelled differently is ignored rather than bound to this property.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICE", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICES")>  _
    Public Property AMTTAXPROVISORULESIXONESERVICES() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTTAXPROVISORULESIXONESERVICESField
        End Get
        Set
            Me.aMTTAXPROVISORULESIXONESERVICESField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("AMT-TAX-PROVIDED-SERVICE", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("AMT-TAX-PROVIDED-SERVICES")>  _
    Public Property AMTTAXPROVIDEDSERVICES() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTTAXPROVIDEDSERVICESField
        End Get
        Set
            Me.aMTTAXPROVIDEDSERVICESField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The XmlArray and XmlArrayItem order is reversed here too, with no effect on the output.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNYS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNY", IsNullable:=false)>  _
    Public Property MNYEQUIVCONSRECVDOTHTHANMNYS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.mNYEQUIVCONSRECVDOTHTHANMNYSField
        End Get
        Set
            Me.mNYEQUIVCONSRECVDOTHTHANMNYSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("AMT-ST-PAYBL-PRC", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("AMT-ST-PAYBL-PRCS")>  _
    Public Property AMTSTPAYBLPRCS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTSTPAYBLPRCSField
        End Get
        Set
            Me.aMTSTPAYBLPRCSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' T_GENERAL_DATA_TWO declares the root name AMOUNT-PAID-RULE-SIX-CASH, but entries here are
    ''' written as GR-TAXABLE-VALUE. A class's XmlRoot name applies only when an instance is
    ''' serialized on its own.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("GR-TAXABLE-VALUE", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("GR-TAXABLE-VALUES")>  _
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
''' Leaf record: one element carrying two optional enum attributes and text content. Without
''' AnonymousType it maps to a named schema type, unlike the container classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlRootAttribute("AMOUNT-PAID-RULE-SIX-CASH", Namespace:="", IsNullable:=false)>  _
Public Class T_GENERAL_DATA_TWO
    
    ''' <summary>
    ''' Holds an enum value. A field of that type always holds some member, so by itself it cannot
    ''' express "no attribute".
    ''' </summary>
    Private durationField As T_GENERAL_DATA_TWODuration
    
    ''' <summary>
    ''' Paired with durationField by name. XmlSerializer writes the Duration attribute only while
    ''' this flag is True, and sets it True when it reads that attribute.
    ''' </summary>
    Private durationFieldSpecified As Boolean
    
    Private descriptionField As T_GENERAL_DATA_TWODescription
    
    Private descriptionFieldSpecified As Boolean
    
    ''' <summary>
    ''' Kept as a raw string. Any number or date in the element text passes through unparsed and
    ''' unchecked.
    ''' </summary>
    Private valueField As String
    
    ''' <summary>
    ''' Setting Duration alone does not put it in the output. With Duration set and
    ''' DurationSpecified left False, the attribute is simply not written.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Duration() As T_GENERAL_DATA_TWODuration
        Get
            Return Me.durationField
        End Get
        Set
            Me.durationField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer finds it by the "Specified"
    ''' suffix convention, so renaming either property breaks the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DurationSpecified() As Boolean
        Get
            Return Me.durationFieldSpecified
        End Get
        Set
            Me.durationFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Works like Duration: it is written only when DescriptionSpecified is True, and it is
    ''' independent of the Duration flag.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Description() As T_GENERAL_DATA_TWODescription
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DescriptionSpecified() As Boolean
        Get
            Return Me.descriptionFieldSpecified
        End Get
        Set
            Me.descriptionFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlText makes Value the element's character content. For example, Value "1500" with both
    ''' flags False writes the element with that text and no attributes.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' Groups seven wrapped arrays under the VAL-ST-EXEMPT element. It stores values only and computes
''' no totals.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("VAL-ST-EXEMPT", Namespace:="", IsNullable:=false)>  _
Public Class VALSTEXEMPT
    
    Private aMTRECDEXPSRVSField() As T_GENERAL_DATA_PAYABLE
    
    Private aMTRECDEXEMPTSRVSField() As T_GENERAL_DATA_PAYABLE
    
    Private aMTRECDPUREAGENTSField() As T_GENERAL_DATA_PAYABLE
    
    Private aBTMTAMTCLAIMEDSField() As T_GENERAL_DATA_PAYABLE
    
    ''' <summary>
    ''' This is the only array whose entries are T_GENERAL_DATA_SPEC. That class differs from the
    ''' other leaf records only in its enum types.
    ''' </summary>
    Private sPECIFICCLAMDDETAILSField() As T_GENERAL_DATA_SPEC
    
    Private sPECIFICCLAMDAMOUNTSField() As T_GENERAL_DATA_PAYABLE
    
    ''' <summary>
    ''' Uses T_GENERAL_DATA_TWO, the same entry type as GRTAXABLEVALUES, so entries share its enums.
    ''' </summary>
    Private tOTALAMOUNTCLAMDDEDUCTNSField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-EXP-SRV", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-EXP-SRVS")>  _
    Public Property AMTRECDEXPSRVS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTRECDEXPSRVSField
        End Get
        Set
            Me.aMTRECDEXPSRVSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-EXEMPT-SRVS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-EXEMPT-SRV", IsNullable:=false)>  _
    Public Property AMTRECDEXEMPTSRVS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTRECDEXEMPTSRVSField
        End Get
        Set
            Me.aMTRECDEXEMPTSRVSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-PURE-AGENT", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-PURE-AGENTS")>  _
    Public Property AMTRECDPUREAGENTS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTRECDPUREAGENTSField
        End Get
        Set
            Me.aMTRECDPUREAGENTSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("ABTMT-AMT-CLAIMEDS"),  _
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
    ''' Item names match the XmlRoot name of T_GENERAL_DATA_SPEC, but the name used comes from this
    ''' attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("SPECIFIC-CLAMD-DETAIL", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("SPECIFIC-CLAMD-DETAILS")>  _
    Public Property SPECIFICCLAMDDETAILS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.sPECIFICCLAMDDETAILSField
        End Get
        Set
            Me.sPECIFICCLAMDDETAILSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("SPECIFIC-CLAMD-AMOUNT", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("SPECIFIC-CLAMD-AMOUNTS")>  _
    Public Property SPECIFICCLAMDAMOUNTS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sPECIFICCLAMDAMOUNTSField
        End Get
        Set
            Me.sPECIFICCLAMDAMOUNTSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Holds leaf records like the other arrays. It is not derived from SPECIFICCLAMDAMOUNTS or any
    ''' other array here.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTNS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTN", IsNullable:=false)>  _
    Public Property TOTALAMOUNTCLAMDDEDUCTNS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.tOTALAMOUNTCLAMDDEDUCTNSField
        End Get
        Set
            Me.tOTALAMOUNTCLAMDDEDUCTNSField = value
        End Set
    End Property
End Class

''' <summary>
''' Has the same leaf shape as T_GENERAL_DATA_TWO. Its own Duration and Description enum types keep
''' it a distinct class for the serializer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlRootAttribute("SPECIFIC-CLAMD-DETAIL", Namespace:="", IsNullable:=false)>  _
Public Class T_GENERAL_DATA_SPEC
    
    ''' <summary>
    ''' An enum field, so it needs the flag below to mark whether the attribute is present.
    ''' </summary>
    Private durationField As T_GENERAL_DATA_SPECDuration
    
    Private durationFieldSpecified As Boolean
    
    Private descriptionField As T_GENERAL_DATA_SPECDescription
    
    Private descriptionFieldSpecified As Boolean
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Duration() As T_GENERAL_DATA_SPECDuration
        Get
            Return Me.durationField
        End Get
        Set
            Me.durationField = value
        End Set
    End Property
    
    ''' <summary>
    ''' If this is True, Duration is written even when it holds the enum's default member.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DurationSpecified() As Boolean
        Get
            Return Me.durationFieldSpecified
        End Get
        Set
            Me.durationFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Description() As T_GENERAL_DATA_SPECDescription
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DescriptionSpecified() As Boolean
        Get
            Return Me.descriptionFieldSpecified
        End Get
        Set
            Me.descriptionFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Text content, kept as an unparsed string.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' Leaf record shared by five arrays in SERVICETAXPAYABLE. Its XmlRoot name NET-TAXABLE-VALUE
''' applies only when an instance is serialized at top level.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlRootAttribute("NET-TAXABLE-VALUE", Namespace:="", IsNullable:=false)>  _
Public Class T_GENERAL_DATA_FIVE
    
    ''' <summary>
    ''' Uses the FIVE-specific enum type, which cannot be assigned from another leaf class's
    ''' Duration enum without conversion.
    ''' </summary>
    Private durationField As T_GENERAL_DATA_FIVEDuration
    
    Private durationFieldSpecified As Boolean
    
    Private descriptionField As T_GENERAL_DATA_FIVEDescription
    
    Private descriptionFieldSpecified As Boolean
    
    Private valueField As String
    
    ''' <summary>
    ''' Written as a Duration attribute on whichever element name the containing array assigns.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Duration() As T_GENERAL_DATA_FIVEDuration
        Get
            Return Me.durationField
        End Get
        Set
            Me.durationField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Works the same way as in the other leaf classes: it is set on read when the attribute exists
    ''' and checked on write.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DurationSpecified() As Boolean
        Get
            Return Me.durationFieldSpecified
        End Get
        Set
            Me.durationFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Description() As T_GENERAL_DATA_FIVEDescription
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DescriptionSpecified() As Boolean
        Get
            Return Me.descriptionFieldSpecified
        End Get
        Set
            Me.descriptionFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' When Value is Nothing, no text is written inside the element.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' One rate row. Attributes carry the rate figures, and the repeated VALUE children carry the
''' amounts for that rate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ST-ADVLRM-RATEWISE-BREAKUP", Namespace:="", IsNullable:=false)>  _
Public Class STADVLRMRATEWISEBREAKUP
    
    ''' <summary>
    ''' With XmlElement and no XmlArray, each entry becomes a VALUE child placed directly in this
    ''' element, not inside a wrapper. Reading collects every VALUE child into this array.
    ''' </summary>
    Private vALUEField() As T_GENERAL_DATA_ONE
    
    ''' <summary>
    ''' Rate and both cess attributes are plain strings with no Specified flag. Each is written when
    ''' it is not Nothing and omitted when it is Nothing.
    ''' </summary>
    Private rateField As String
    
    Private eduCessField As String
    
    Private secEduCessField As String
    
    ''' <summary>
    ''' The XML attribute is named "Specified". It is held in a property named Specified1, with its
    ''' own presence flag.
    ''' </summary>
    Private specified1Field As STADVLRMRATEWISEBREAKUPSpecified
    
    ''' <summary>
    ''' Gates writing of the "Specified" attribute in the same way as the Duration flags.
    ''' </summary>
    Private specified1FieldSpecified As Boolean
    
    ''' <summary>
    ''' The property type is T_GENERAL_DATA_ONE, so each VALUE element has that class's optional
    ''' attributes and text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("VALUE")>  _
    Public Property VALUE() As T_GENERAL_DATA_ONE()
        Get
            Return Me.vALUEField
        End Get
        Set
            Me.vALUEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Rate() As String
        Get
            Return Me.rateField
        End Get
        Set
            Me.rateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property EduCess() As String
        Get
            Return Me.eduCessField
        End Get
        Set
            Me.eduCessField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property SecEduCess() As String
        Get
            Return Me.secEduCessField
        End Get
        Set
            Me.secEduCessField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Maps the XML attribute "Specified" onto Specified1. The serializer pairs this property with
    ''' Specified1Specified, not with a flag named after the XML attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute("Specified")>  _
    Public Property Specified1() As STADVLRMRATEWISEBREAKUPSpecified
        Get
            Return Me.specified1Field
        End Get
        Set
            Me.specified1Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The attribute is written only while this flag is True. Reading a document that contains
    ''' "Specified" sets it True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Specified1Specified() As Boolean
        Get
            Return Me.specified1FieldSpecified
        End Get
        Set
            Me.specified1FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Leaf record used here as the VALUE rows. Its XmlRoot name ADVANCE-PAYMENT-AMOUNT-DEPOSITED
''' applies only when an instance is serialized at top level.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlRootAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITED", Namespace:="", IsNullable:=false)>  _
Public Class T_GENERAL_DATA_ONE
    
    ''' <summary>
    ''' This enum type is specific to T_GENERAL_DATA_ONE.
    ''' </summary>
    Private durationField As T_GENERAL_DATA_ONEDuration
    
    Private durationFieldSpecified As Boolean
    
    Private descriptionField As T_GENERAL_DATA_ONEDescription
    
    Private descriptionFieldSpecified As Boolean
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Duration() As T_GENERAL_DATA_ONEDuration
        Get
            Return Me.durationField
        End Get
        Set
            Me.durationField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer sets this on read and checks it on write. It is never written as an
    ''' attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DurationSpecified() As Boolean
        Get
            Return Me.durationFieldSpecified
        End Get
        Set
            Me.durationFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Description() As T_GENERAL_DATA_ONEDescription
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DescriptionSpecified() As Boolean
        Get
            Return Me.descriptionFieldSpecified
        End Get
        Set
            Me.descriptionFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Holds the amount text of a VALUE element, unparsed.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' Mirrors STADVLRMRATEWISEBREAKUP member for member, but uses its own class and its own enum type
''' for the Specified attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ST-SPEC-RATEWISE-BREAKUP", Namespace:="", IsNullable:=false)>  _
Public Class STSPECRATEWISEBREAKUP
    
    ''' <summary>
    ''' VALUE children are stored directly in the element, with no wrapper, exactly as in the ad
    ''' valorem breakup class.
    ''' </summary>
    Private vALUEField() As T_GENERAL_DATA_ONE
    
    Private rateField As String
    
    Private eduCessField As String
    
    Private secEduCessField As String
    
    Private specified1Field As STSPECRATEWISEBREAKUPSpecified
    
    Private specified1FieldSpecified As Boolean
    
    ''' <summary>
    ''' Repeated VALUE elements bind to this array in document order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("VALUE")>  _
    Public Property VALUE() As T_GENERAL_DATA_ONE()
        Get
            Return Me.vALUEField
        End Get
        Set
            Me.vALUEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Rate() As String
        Get
            Return Me.rateField
        End Get
        Set
            Me.rateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property EduCess() As String
        Get
            Return Me.eduCessField
        End Get
        Set
            Me.eduCessField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property SecEduCess() As String
        Get
            Return Me.secEduCessField
        End Get
        Set
            Me.secEduCessField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The XML attribute "Specified" is bound to Specified1 and gated by Specified1Specified.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute("Specified")>  _
    Public Property Specified1() As STSPECRATEWISEBREAKUPSpecified
        Get
            Return Me.specified1Field
        End Get
        Set
            Me.specified1Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' When False, the "Specified" attribute is left out of the output, whatever Specified1 holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property Specified1Specified() As Boolean
        Get
            Return Me.specified1FieldSpecified
        End Get
        Set
            Me.specified1FieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Leaf record used by TAXPAYABLES and NETTAXPAYABLES. It has the same members as the other
''' T_GENERAL_DATA classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlRootAttribute("NET-TAX-PAYABLE", Namespace:="", IsNullable:=false)>  _
Public Class T_GENERAL_DATA_THREE
    
    ''' <summary>
    ''' The THREE-specific enum type, unrelated to the FIVE and TWO enums.
    ''' </summary>
    Private durationField As T_GENERAL_DATA_THREEDuration
    
    Private durationFieldSpecified As Boolean
    
    Private descriptionField As T_GENERAL_DATA_THREEDescription
    
    Private descriptionFieldSpecified As Boolean
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Duration() As T_GENERAL_DATA_THREEDuration
        Get
            Return Me.durationField
        End Get
        Set
            Me.durationField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set True together with Duration for the attribute to appear in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DurationSpecified() As Boolean
        Get
            Return Me.durationFieldSpecified
        End Get
        Set
            Me.durationFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Description() As T_GENERAL_DATA_THREEDescription
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DescriptionSpecified() As Boolean
        Get
            Return Me.descriptionFieldSpecified
        End Get
        Set
            Me.descriptionFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element text, stored as a string with no numeric parsing.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' A separate document root, SERVICE-RECEPIENT. It holds a single nested object, and no link to
''' SERVICETAXPAYABLE is expressed in code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SERVICE-RECEPIENT", Namespace:="", IsNullable:=false)>  _
Public Class SERVICERECEPIENT
  
  ''' <summary>
  ''' Written as a SERVICE-TAX-PAYABLE-RECEPIENT child element. It is omitted when Nothing.
  ''' </summary>
  Private sERVICETAXPAYABLERECEPIENTField As SERVICETAXPAYABLERECEPIENT
  
  ''' <summary>
  ''' Gives the class the public parameterless constructor that XmlSerializer calls when it creates
  ''' an instance during reading. It initializes nothing else.
  ''' </summary>
  Public Sub New()
    MyBase.New
  End Sub
  
''' <summary>
''' The element name comes from this attribute. The nested object is created and filled only when
''' that element is present in the input.
''' </summary>
<System.Xml.Serialization.XmlElementAttribute("SERVICE-TAX-PAYABLE-RECEPIENT")>  _
  Public Property SERVICETAXPAYABLERECEPIENT() As SERVICETAXPAYABLERECEPIENT
    Get
      Return Me.sERVICETAXPAYABLERECEPIENTField
    End Get
    Set
      Me.sERVICETAXPAYABLERECEPIENTField = value
    End Set
  End Property
End Class

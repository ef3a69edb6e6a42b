' Maps a SERVICE-TAX-PAYABLE-RECEPIENT section onto XmlSerializer classes. The root holds two
' nested objects, GR-AMT-RECD-MNY-RECEPIENT and VAL-ST-EXEMPT-RECEPIENT, followed by eight wrapped
' lists of breakups and payables. The two nested classes are themselves only collections of
' wrapped lists. No member computes anything: each property stores and returns its backing field,
' so a value such as NET-TAX-PAYABLES is whatever the caller set, and nothing ties it to the lists
' before it.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

''' <summary>
''' When this class is the root object, XmlRoot writes SERVICE-TAX-PAYABLE-RECEPIENT in no
''' namespace. Element names are matched exactly on reading, so the spelling here must match the
''' input character for character.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", ElementName:="SERVICE-TAX-PAYABLE-RECEPIENT", IsNullable:=False)> _
Public Class SERVICETAXPAYABLERECEPIENT

    Private gRAMTRECDMNYRECEPIENTField As GRAMTRECDMNYRECEPIENT

    Private vALSTEXEMPTRECEPIENTField As VALSTEXEMPTRECEPIENT

    ''' <summary>
    ''' The lists mix T_GENERAL_DATA_FIVE and T_GENERAL_DATA_THREE items, so entries cannot be moved
    ''' between lists of different item types without conversion.
    ''' </summary>
    Private nETTAXABLEVALUESField() As T_GENERAL_DATA_FIVE

    Private sTADVLRMRATEWISEBREAKUPSField() As STADVLRMRATEWISEBREAKUP

    Private sTSPECRATEWISEBREAKUPSField() As STSPECRATEWISEBREAKUP

    Private tAXPAYABLESField() As T_GENERAL_DATA_THREE

    Private lESSRDCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    Private nETTAXPAYABLESField() As T_GENERAL_DATA_THREE

    Private eDCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    Private hIGHEREDCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    ''' <summary>
    ''' An input element whose name differs from this one is skipped during reading. The property
    ''' then stays Nothing rather than causing an error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("GR-AMT-RECD-MNY-RECEPIENT")> _
    Public Property GRAMTRECDMNYRECEPIENT() As GRAMTRECDMNYRECEPIENT
        Get
            Return Me.gRAMTRECDMNYRECEPIENTField
        End Get
        Set(value As GRAMTRECDMNYRECEPIENT)
            ' Stores the caller's object reference, so later changes to that object appear in the
            ' next serialization.
            Me.gRAMTRECDMNYRECEPIENTField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("VAL-ST-EXEMPT-RECEPIENT")> _
    Public Property VALSTEXEMPTRECEPIENT() As VALSTEXEMPTRECEPIENT
        Get
            Return Me.vALSTEXEMPTRECEPIENTField
        End Get
        Set(value As VALSTEXEMPTRECEPIENT)
            Me.vALSTEXEMPTRECEPIENTField = value
        End Set
    End Property

    ''' <summary>
    ''' The array is written as a NET-TAXABLE-VALUES wrapper with one NET-TAXABLE-VALUE child per
    ''' entry. A Nothing array omits the wrapper. Nothing entries are skipped because IsNullable is
    ''' False, so indexes may shift after a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("NET-TAXABLE-VALUES"), _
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
    ''' The rate-wise breakups use their own item classes rather than the shared T_GENERAL_DATA
    ''' types, so these two lists cannot exchange entries with the others.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("ST-ADVLRM-RATEWISE-BREAKUPS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("ST-ADVLRM-RATEWISE-BREAKUP", IsNullable:=False)> _
    Public Property STADVLRMRATEWISEBREAKUPS() As STADVLRMRATEWISEBREAKUP()
        Get
            Return Me.sTADVLRMRATEWISEBREAKUPSField
        End Get
        Set(value As STADVLRMRATEWISEBREAKUP())
            Me.sTADVLRMRATEWISEBREAKUPSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("ST-SPEC-RATEWISE-BREAKUPS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("ST-SPEC-RATEWISE-BREAKUP", IsNullable:=False)> _
    Public Property STSPECRATEWISEBREAKUPS() As STSPECRATEWISEBREAKUP()
        Get
            Return Me.sTSPECRATEWISEBREAKUPSField
        End Get
        Set(value As STSPECRATEWISEBREAKUP())
            Me.sTSPECRATEWISEBREAKUPSField = value
        End Set
    End Property

    ''' <summary>
    ''' TAX-PAYABLES and NET-TAX-PAYABLES hold T_GENERAL_DATA_THREE items, while
    ''' LESS-RD-CESS-PAYABLES between them holds T_GENERAL_DATA_FIVE. Nothing here derives the net
    ''' list from the other two.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TAX-PAYABLES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("TAX-PAYABLE", IsNullable:=False)> _
    Public Property TAXPAYABLES() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tAXPAYABLESField
        End Get
        Set(value As T_GENERAL_DATA_THREE())
            Me.tAXPAYABLESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("LESS-RD-CESS-PAYABLES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("LESS-RD-CESS-PAYABLE", IsNullable:=False)> _
    Public Property LESSRDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.lESSRDCESSPAYABLESField
        End Get
        Set(value As T_GENERAL_DATA_FIVE())
            Me.lESSRDCESSPAYABLESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("NET-TAX-PAYABLES"), _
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
    ''' The two cess payable lists share the T_GENERAL_DATA_FIVE item type and are written
    ''' independently. Either can be Nothing without affecting the other.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("ED-CESS-PAYABLES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-PAYABLE", IsNullable:=False)> _
    Public Property EDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.eDCESSPAYABLESField
        End Get
        Set(value As T_GENERAL_DATA_FIVE())
            Me.eDCESSPAYABLESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("HIGHER-ED-CESS-PAYABLES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("HIGHER-ED-CESS-PAYABLE", IsNullable:=False)> _
    Public Property HIGHEREDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.hIGHEREDCESSPAYABLESField
        End Get
        Set(value As T_GENERAL_DATA_FIVE())
            Me.hIGHEREDCESSPAYABLESField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds eight wrapped lists: seven use T_GENERAL_DATA_PAYABLE items, and GR-TAXABLE-VALUES uses
''' T_GENERAL_DATA_TWO. No code here sums the seven into that last list.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", ElementName:="GR-AMT-RECD-MNY-RECEPIENT", IsNullable:=False)> _
Public Class GRAMTRECDMNYRECEPIENT

    Private sRVPROVIDEDSField() As T_GENERAL_DATA_PAYABLE

    Private sRVTOBEPROVIDEDSField() As T_GENERAL_DATA_PAYABLE

    Private aMTTAXPROVISORULESIXONESERVICESField() As T_GENERAL_DATA_PAYABLE

    Private mNYEQUIVCONSRECVDOTHTHANMNYSField() As T_GENERAL_DATA_PAYABLE

    Private aMTCHRDRECVDNONTAXTERITRYSField() As T_GENERAL_DATA_PAYABLE

    Private aMTCHRDRECVDNONTAXOTHRTERITRYSField() As T_GENERAL_DATA_PAYABLE

    Private aMTSTPAYBLPRCSField() As T_GENERAL_DATA_PAYABLE

    Private gRTAXABLEVALUESField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' Each list follows the same pattern. An explicit wrapper name is paired with its singular
    ''' item name, an empty array writes an empty wrapper, and a Nothing array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("SRV-PROVIDEDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SRV-PROVIDED", IsNullable:=False)> _
    Public Property SRVPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sRVPROVIDEDSField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.sRVPROVIDEDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("SRV-TOBE-PROVIDEDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SRV-TOBE-PROVIDED", IsNullable:=False)> _
    Public Property SRVTOBEPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sRVTOBEPROVIDEDSField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.sRVTOBEPROVIDEDSField = value
        End Set
    End Property

    ''' <summary>
    ''' The long hyphenated names have to be spelled out here, because the property identifier alone
    ''' would produce AMTTAXPROVISORULESIXONESERVICES as the element name.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICE", IsNullable:=False)> _
    Public Property AMTTAXPROVISORULESIXONESERVICES() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTTAXPROVISORULESIXONESERVICESField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.aMTTAXPROVISORULESIXONESERVICESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNYS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNY", IsNullable:=False)> _
    Public Property MNYEQUIVCONSRECVDOTHTHANMNYS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.mNYEQUIVCONSRECVDOTHTHANMNYSField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.mNYEQUIVCONSRECVDOTHTHANMNYSField = value
        End Set
    End Property

    ''' <summary>
    ''' This name differs from the next list's only by OTHR. Swapping the two attribute strings
    ''' would silently swap which property each element is read into.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("AMT-CHRD-RECVD-NON-TAX-TERITRYS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-CHRD-RECVD-NON-TAX-TERITRY", IsNullable:=False)> _
    Public Property AMTCHRDRECVDNONTAXTERITRYS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTCHRDRECVDNONTAXTERITRYSField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.aMTCHRDRECVDNONTAXTERITRYSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("AMT-CHRD-RECVD-NON-TAX-OTHR-TERITRYS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-CHRD-RECVD-NON-TAX-OTHR-TERITRY", IsNullable:=False)> _
    Public Property AMTCHRDRECVDNONTAXOTHRTERITRYS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTCHRDRECVDNONTAXOTHRTERITRYSField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.aMTCHRDRECVDNONTAXOTHRTERITRYSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("AMT-ST-PAYBL-PRCS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-ST-PAYBL-PRC", IsNullable:=False)> _
    Public Property AMTSTPAYBLPRCS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTSTPAYBLPRCSField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.aMTSTPAYBLPRCSField = value
        End Set
    End Property

    ''' <summary>
    ''' This is the only list in the class with T_GENERAL_DATA_TWO items, so the other lists cannot
    ''' feed it without conversion.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("GR-TAXABLE-VALUES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("GR-TAXABLE-VALUE", IsNullable:=False)> _
    Public Property GRTAXABLEVALUES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.gRTAXABLEVALUESField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.gRTAXABLEVALUESField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds seven wrapped lists, and SPECIFIC-CLAMD-DETAILS is the only one with T_GENERAL_DATA_SPEC
''' items. Nothing here checks TOTAL-AMOUNT-CLAMD-DEDUCTNS against the other lists.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", ElementName:="VAL-ST-EXEMPT-RECEPIENT", IsNullable:=False)> _
Public Class VALSTEXEMPTRECEPIENT

    Private aMTRECDEXPSRVSField() As T_GENERAL_DATA_PAYABLE

    Private aMTRECDEXEMPTSRVSField() As T_GENERAL_DATA_PAYABLE

    Private aMTPAIDPUREAGENTSField() As T_GENERAL_DATA_PAYABLE

    Private aBTMTAMTCLAIMEDSField() As T_GENERAL_DATA_PAYABLE

    Private sPECIFICCLAMDDETAILSField() As T_GENERAL_DATA_SPEC

    Private sPECIFICCLAMDAMOUNTSField() As T_GENERAL_DATA_PAYABLE

    Private tOTALAMOUNTCLAMDDEDUCTNSField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-EXP-SRVS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-EXP-SRV", IsNullable:=False)> _
    Public Property AMTRECDEXPSRVS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTRECDEXPSRVSField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.aMTRECDEXPSRVSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-EXEMPT-SRVS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-EXEMPT-SRV", IsNullable:=False)> _
    Public Property AMTRECDEXEMPTSRVS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTRECDEXEMPTSRVSField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.aMTRECDEXEMPTSRVSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("AMT-PAID-PURE-AGENTS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-PAID-PURE-AGENT", IsNullable:=False)> _
    Public Property AMTPAIDPUREAGENTS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTPAIDPUREAGENTSField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.aMTPAIDPUREAGENTSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("ABTMT-AMT-CLAIMEDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("ABTMT-AMT-CLAIMED", IsNullable:=False)> _
    Public Property ABTMTAMTCLAIMEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aBTMTAMTCLAIMEDSField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.aBTMTAMTCLAIMEDSField = value
        End Set
    End Property

    ''' <summary>
    ''' Details and amounts are kept in two separate arrays with no link between them. If callers
    ''' pair them by index, a Nothing entry skipped in either array shifts that pairing after a
    ''' round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("SPECIFIC-CLAMD-DETAILS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SPECIFIC-CLAMD-DETAIL", IsNullable:=False)> _
    Public Property SPECIFICCLAMDDETAILS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.sPECIFICCLAMDDETAILSField
        End Get
        Set(value As T_GENERAL_DATA_SPEC())
            Me.sPECIFICCLAMDDETAILSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("SPECIFIC-CLAMD-AMOUNTS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SPECIFIC-CLAMD-AMOUNT", IsNullable:=False)> _
    Public Property SPECIFICCLAMDAMOUNTS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sPECIFICCLAMDAMOUNTSField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.sPECIFICCLAMDAMOUNTSField = value
        End Set
    End Property

    ''' <summary>
    ''' The total uses T_GENERAL_DATA_TWO items, unlike the six lists above it, and is stored
    ''' exactly as given.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTNS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTN", IsNullable:=False)> _
    Public Property TOTALAMOUNTCLAMDDEDUCTNS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.tOTALAMOUNTCLAMDDEDUCTNSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.tOTALAMOUNTCLAMDDEDUCTNSField = value
        End Set
    End Property
End Class

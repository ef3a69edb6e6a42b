Namespace ST3V3
<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False, ElementName:="VAL-ST-EXEMPT"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class VALSTEXEMPT

    Private aMTRECDEXPSRVSField() As T_GENERAL_DATA_PAYABLE

    Private aMTRECDEXEMPTSRVSField() As T_GENERAL_DATA_PAYABLE

    Private aMTRECDPUREAGENTSField() As T_GENERAL_DATA_PAYABLE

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
        Set(ByVal value() As T_GENERAL_DATA_PAYABLE)
            Me.aMTRECDEXPSRVSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-EXEMPT-SRVS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-EXEMPT-SRV", IsNullable:=False)> _
    Public Property AMTRECDEXEMPTSRVS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTRECDEXEMPTSRVSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_PAYABLE)
            Me.aMTRECDEXEMPTSRVSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-PURE-AGENTS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-PURE-AGENT", IsNullable:=False)> _
    Public Property AMTRECDPUREAGENTS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTRECDPUREAGENTSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_PAYABLE)
            Me.aMTRECDPUREAGENTSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("ABTMT-AMT-CLAIMEDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("ABTMT-AMT-CLAIMED", IsNullable:=False)> _
    Public Property ABTMTAMTCLAIMEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aBTMTAMTCLAIMEDSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_PAYABLE)
            Me.aBTMTAMTCLAIMEDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("SPECIFIC-CLAMD-DETAILS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SPECIFIC-CLAMD-DETAIL", IsNullable:=False)> _
    Public Property SPECIFICCLAMDDETAILS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.sPECIFICCLAMDDETAILSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_SPEC)
            Me.sPECIFICCLAMDDETAILSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("SPECIFIC-CLAMD-AMOUNTS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SPECIFIC-CLAMD-AMOUNT", IsNullable:=False)> _
    Public Property SPECIFICCLAMDAMOUNTS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sPECIFICCLAMDAMOUNTSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_PAYABLE)
            Me.sPECIFICCLAMDAMOUNTSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTNS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTN", IsNullable:=False)> _
    Public Property TOTALAMOUNTCLAMDDEDUCTNS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.tOTALAMOUNTCLAMDDEDUCTNSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_TWO)
            Me.tOTALAMOUNTCLAMDDEDUCTNSField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False, ElementName:="SPECIFIC-CLAMD-DETAIL")> _
Public Class T_GENERAL_DATA_SPEC

    Private durationField As T_GENERAL_DATA_SPECDuration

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

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property DescriptionSpecified() As Boolean
        Get
            Return Me.descriptionFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.descriptionFieldSpecified = value
        End Set
    End Property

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

<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False, ElementName:="NET-TAXABLE-VALUE")> _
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

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property DescriptionSpecified() As Boolean
        Get
            Return Me.descriptionFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.descriptionFieldSpecified = value
        End Set
    End Property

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

<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False, ElementName:="ST-ADVLRM-RATEWISE-BREAKUP")> _
Public Class STADVLRMRATEWISEBREAKUP

    Private vALUEField() As T_GENERAL_DATA_ONE

    Private rateField As String

    Private eduCessField As String

    Private secEduCessField As String

    Private specified1Field As STADVLRMRATEWISEBREAKUPSpecified

    Private specified1FieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("VALUE")> _
    Public Property VALUE() As T_GENERAL_DATA_ONE()
        Get
            Return Me.vALUEField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_ONE)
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

    <System.Xml.Serialization.XmlAttributeAttribute("Specified")> _
    Public Property Specified1() As STADVLRMRATEWISEBREAKUPSpecified
        Get
            Return Me.specified1Field
        End Get
        Set(ByVal value As STADVLRMRATEWISEBREAKUPSpecified)
            Me.specified1Field = value
        End Set
    End Property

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

<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False, ElementName:="ADVANCE-PAYMENT-AMOUNT-DEPOSITED")> _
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

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property DescriptionSpecified() As Boolean
        Get
            Return Me.descriptionFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.descriptionFieldSpecified = value
        End Set
    End Property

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

<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False, ElementName:="ST-SPEC-RATEWISE-BREAKUP")> _
Public Class STSPECRATEWISEBREAKUP

    Private vALUEField() As T_GENERAL_DATA_ONE

    Private rateField As String

    Private eduCessField As String

    Private secEduCessField As String

    Private specified1Field As STSPECRATEWISEBREAKUPSpecified

    Private specified1FieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute("VALUE")> _
    Public Property VALUE() As T_GENERAL_DATA_ONE()
        Get
            Return Me.vALUEField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_ONE)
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

    <System.Xml.Serialization.XmlAttributeAttribute("Specified")> _
    Public Property Specified1() As STSPECRATEWISEBREAKUPSpecified
        Get
            Return Me.specified1Field
        End Get
        Set(ByVal value As STSPECRATEWISEBREAKUPSpecified)
            Me.specified1Field = value
        End Set
    End Property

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

<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False, ElementName:="NET-TAX-PAYABLE")> _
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

<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False, ElementName:="SERVICE-RECEPIENT")> _
Public Class SERVICERECEPIENT

    Private sERVICETAXPAYABLERECEPIENTField As SERVICETAXPAYABLERECEPIENT

    <System.Xml.Serialization.XmlElementAttribute("SERVICE-TAX-PAYABLE-RECEPIENT")> _
    Public Property SERVICETAXPAYABLERECEPIENT() As SERVICETAXPAYABLERECEPIENT
        Get
            Return Me.sERVICETAXPAYABLERECEPIENTField
        End Get
        Set(ByVal value As SERVICETAXPAYABLERECEPIENT)
            Me.sERVICETAXPAYABLERECEPIENTField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False, ElementName:="SERVICE-TAX-PAYABLE-RECEPIENT")> _
Public Class SERVICETAXPAYABLERECEPIENT

    Private gRAMTRECDMNYRECEPIENTField As GRAMTRECDMNYRECEPIENT

    Private vALSTEXEMPTRECEPIENTField As VALSTEXEMPTRECEPIENT

    Private nETTAXABLEVALUESField() As T_GENERAL_DATA_FIVE

    Private sTADVLRMRATEWISEBREAKUPSField() As STADVLRMRATEWISEBREAKUP

    Private sTSPECRATEWISEBREAKUPSField() As STSPECRATEWISEBREAKUP

    Private tAXPAYABLESField() As T_GENERAL_DATA_THREE

    Private lESSRDCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    Private nETTAXPAYABLESField() As T_GENERAL_DATA_THREE

    Private eDCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    Private hIGHEREDCESSPAYABLESField() As T_GENERAL_DATA_FIVE

    <System.Xml.Serialization.XmlElementAttribute("GR-AMT-RECD-MNY-RECEPIENT")> _
    Public Property GRAMTRECDMNYRECEPIENT() As GRAMTRECDMNYRECEPIENT
        Get
            Return Me.gRAMTRECDMNYRECEPIENTField
        End Get
        Set(ByVal value As GRAMTRECDMNYRECEPIENT)
            Me.gRAMTRECDMNYRECEPIENTField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("VAL-ST-EXEMPT-RECEPIENT")> _
    Public Property VALSTEXEMPTRECEPIENT() As VALSTEXEMPTRECEPIENT
        Get
            Return Me.vALSTEXEMPTRECEPIENTField
        End Get
        Set(ByVal value As VALSTEXEMPTRECEPIENT)
            Me.vALSTEXEMPTRECEPIENTField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("NET-TAXABLE-VALUES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("NET-TAXABLE-VALUE", IsNullable:=False)> _
    Public Property NETTAXABLEVALUES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.nETTAXABLEVALUESField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_FIVE)
            Me.nETTAXABLEVALUESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("ST-ADVLRM-RATEWISE-BREAKUPS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("ST-ADVLRM-RATEWISE-BREAKUP", IsNullable:=False)> _
    Public Property STADVLRMRATEWISEBREAKUPS() As STADVLRMRATEWISEBREAKUP()
        Get
            Return Me.sTADVLRMRATEWISEBREAKUPSField
        End Get
        Set(ByVal value() As STADVLRMRATEWISEBREAKUP)
            Me.sTADVLRMRATEWISEBREAKUPSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("ST-SPEC-RATEWISE-BREAKUPS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("ST-SPEC-RATEWISE-BREAKUP", IsNullable:=False)> _
    Public Property STSPECRATEWISEBREAKUPS() As STSPECRATEWISEBREAKUP()
        Get
            Return Me.sTSPECRATEWISEBREAKUPSField
        End Get
        Set(ByVal value() As STSPECRATEWISEBREAKUP)
            Me.sTSPECRATEWISEBREAKUPSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("TAX-PAYABLES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("TAX-PAYABLE", IsNullable:=False)> _
    Public Property TAXPAYABLES() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tAXPAYABLESField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_THREE)
            Me.tAXPAYABLESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("LESS-RD-CESS-PAYABLES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("LESS-RD-CESS-PAYABLE", IsNullable:=False)> _
    Public Property LESSRDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.lESSRDCESSPAYABLESField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_FIVE)
            Me.lESSRDCESSPAYABLESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("NET-TAX-PAYABLES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("NET-TAX-PAYABLE", IsNullable:=False)> _
    Public Property NETTAXPAYABLES() As T_GENERAL_DATA_THREE()
        Get
            Return Me.nETTAXPAYABLESField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_THREE)
            Me.nETTAXPAYABLESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("ED-CESS-PAYABLES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-PAYABLE", IsNullable:=False)> _
    Public Property EDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.eDCESSPAYABLESField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_FIVE)
            Me.eDCESSPAYABLESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("HIGHER-ED-CESS-PAYABLES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("HIGHER-ED-CESS-PAYABLE", IsNullable:=False)> _
    Public Property HIGHEREDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.hIGHEREDCESSPAYABLESField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_FIVE)
            Me.hIGHEREDCESSPAYABLESField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False, ElementName:="GR-AMT-RECD-MNY-RECEPIENT")> _
Public Class GRAMTRECDMNYRECEPIENT

    Private sRVPROVIDEDSField() As T_GENERAL_DATA_PAYABLE

    Private sRVTOBEPROVIDEDSField() As T_GENERAL_DATA_PAYABLE

    Private aMTTAXPROVISORULESIXONESERVICESField() As T_GENERAL_DATA_PAYABLE

    Private mNYEQUIVCONSRECVDOTHTHANMNYSField() As T_GENERAL_DATA_PAYABLE

    Private aMTCHRDRECVDNONTAXTERITRYSField() As T_GENERAL_DATA_PAYABLE

    Private aMTCHRDRECVDNONTAXOTHRTERITRYSField() As T_GENERAL_DATA_PAYABLE

    Private aMTSTPAYBLPRCSField() As T_GENERAL_DATA_PAYABLE

    Private gRTAXABLEVALUESField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlArrayAttribute("SRV-PROVIDEDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SRV-PROVIDED", IsNullable:=False)> _
    Public Property SRVPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sRVPROVIDEDSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_PAYABLE)
            Me.sRVPROVIDEDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("SRV-TOBE-PROVIDEDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SRV-TOBE-PROVIDED", IsNullable:=False)> _
    Public Property SRVTOBEPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sRVTOBEPROVIDEDSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_PAYABLE)
            Me.sRVTOBEPROVIDEDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICE", IsNullable:=False)> _
    Public Property AMTTAXPROVISORULESIXONESERVICES() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTTAXPROVISORULESIXONESERVICESField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_PAYABLE)
            Me.aMTTAXPROVISORULESIXONESERVICESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNYS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNY", IsNullable:=False)> _
    Public Property MNYEQUIVCONSRECVDOTHTHANMNYS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.mNYEQUIVCONSRECVDOTHTHANMNYSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_PAYABLE)
            Me.mNYEQUIVCONSRECVDOTHTHANMNYSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("AMT-CHRD-RECVD-NON-TAX-TERITRYS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-CHRD-RECVD-NON-TAX-TERITRY", IsNullable:=False)> _
    Public Property AMTCHRDRECVDNONTAXTERITRYS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTCHRDRECVDNONTAXTERITRYSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_PAYABLE)
            Me.aMTCHRDRECVDNONTAXTERITRYSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("AMT-CHRD-RECVD-NON-TAX-OTHR-TERITRYS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-CHRD-RECVD-NON-TAX-OTHR-TERITRY", IsNullable:=False)> _
    Public Property AMTCHRDRECVDNONTAXOTHRTERITRYS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTCHRDRECVDNONTAXOTHRTERITRYSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_PAYABLE)
            Me.aMTCHRDRECVDNONTAXOTHRTERITRYSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("AMT-ST-PAYBL-PRCS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-ST-PAYBL-PRC", IsNullable:=False)> _
    Public Property AMTSTPAYBLPRCS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTSTPAYBLPRCSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_PAYABLE)
            Me.aMTSTPAYBLPRCSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("GR-TAXABLE-VALUES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("GR-TAXABLE-VALUE", IsNullable:=False)> _
    Public Property GRTAXABLEVALUES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.gRTAXABLEVALUESField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_TWO)
            Me.gRTAXABLEVALUESField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False, ElementName:="VAL-ST-EXEMPT-RECEPIENT")> _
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
        Set(ByVal value() As T_GENERAL_DATA_PAYABLE)
            Me.aMTRECDEXPSRVSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-EXEMPT-SRVS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-EXEMPT-SRV", IsNullable:=False)> _
    Public Property AMTRECDEXEMPTSRVS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTRECDEXEMPTSRVSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_PAYABLE)
            Me.aMTRECDEXEMPTSRVSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("AMT-PAID-PURE-AGENTS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-PAID-PURE-AGENT", IsNullable:=False)> _
    Public Property AMTPAIDPUREAGENTS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTPAIDPUREAGENTSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_PAYABLE)
            Me.aMTPAIDPUREAGENTSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("ABTMT-AMT-CLAIMEDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("ABTMT-AMT-CLAIMED", IsNullable:=False)> _
    Public Property ABTMTAMTCLAIMEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aBTMTAMTCLAIMEDSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_PAYABLE)
            Me.aBTMTAMTCLAIMEDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("SPECIFIC-CLAMD-DETAILS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SPECIFIC-CLAMD-DETAIL", IsNullable:=False)> _
    Public Property SPECIFICCLAMDDETAILS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.sPECIFICCLAMDDETAILSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_SPEC)
            Me.sPECIFICCLAMDDETAILSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("SPECIFIC-CLAMD-AMOUNTS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SPECIFIC-CLAMD-AMOUNT", IsNullable:=False)> _
    Public Property SPECIFICCLAMDAMOUNTS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sPECIFICCLAMDAMOUNTSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_PAYABLE)
            Me.sPECIFICCLAMDAMOUNTSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTNS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTN", IsNullable:=False)> _
    Public Property TOTALAMOUNTCLAMDDEDUCTNS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.tOTALAMOUNTCLAMDDEDUCTNSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_TWO)
            Me.tOTALAMOUNTCLAMDDEDUCTNSField = value
        End Set
    End Property
End Class
End Namespace

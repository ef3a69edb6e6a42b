Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ST-RATEWISE-BREAKUP", Namespace:="", IsNullable:=false)>  _
Partial Public Class STRATEWISEBREAKUP
    
    Private vALUEField() As T_GENERAL_DATA_ONE
    
    Private rateField As String
    
    Private eduCessField As String
    
    Private secEduCessField As String
    
    Private specified1Field As STRATEWISEBREAKUPSpecified
    
    Private specified1FieldSpecified As Boolean
    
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
    
    <System.Xml.Serialization.XmlAttributeAttribute("Specified")>  _
    Public Property Specified1() As STRATEWISEBREAKUPSpecified
        Get
            Return Me.specified1Field
        End Get
        Set
            Me.specified1Field = value
        End Set
    End Property
    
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("TAX-AMT-CHGD", Namespace:="", IsNullable:=false)>  _
Partial Public Class TAXAMTCHGD
    
    Private gRAMTSRVPROVIDEDSField() As T_GENERAL_DATA_PAYABLE
    
    Private mONEYEQUIVCHGDASOTHRMONEYSField() As T_GENERAL_DATA_PAYABLE
    
    Private aMTCHGDEXPSRVCSPROVIDEDSField() As T_GENERAL_DATA_PAYABLE
    
    Private aMTCHGDEXMPTDSRVCSPROVIDEDSField() As T_GENERAL_DATA_PAYABLE
    
    Private aMTCHGDPUREAGENTSField() As T_GENERAL_DATA_PAYABLE
    
    Private aMTCLMDABTMNTSField() As T_GENERAL_DATA_PAYABLE
    
    Private nETTAXAMTCHGDSField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlArrayAttribute("GR-AMT-SRV-PROVIDEDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("GR-AMT-SRV-PROVIDED", IsNullable:=false)>  _
    Public Property GRAMTSRVPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.gRAMTSRVPROVIDEDSField
        End Get
        Set
            Me.gRAMTSRVPROVIDEDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("MONEY-EQUIV-CHGD-AS-OTHR-MONEYS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("MONEY-EQUIV-CHGD-AS-OTHR-MONEY", IsNullable:=false)>  _
    Public Property MONEYEQUIVCHGDASOTHRMONEYS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.mONEYEQUIVCHGDASOTHRMONEYSField
        End Get
        Set
            Me.mONEYEQUIVCHGDASOTHRMONEYSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("AMT-CHGD-EXP-SRVCS-PROVIDEDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-CHGD-EXP-SRVCS-PROVIDED", IsNullable:=false)>  _
    Public Property AMTCHGDEXPSRVCSPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTCHGDEXPSRVCSPROVIDEDSField
        End Get
        Set
            Me.aMTCHGDEXPSRVCSPROVIDEDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("AMT-CHGD-EXMPTD-SRVCS-PROVIDEDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-CHGD-EXMPTD-SRVCS-PROVIDED", IsNullable:=false)>  _
    Public Property AMTCHGDEXMPTDSRVCSPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTCHGDEXMPTDSRVCSPROVIDEDSField
        End Get
        Set
            Me.aMTCHGDEXMPTDSRVCSPROVIDEDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("AMT-CHGD-PURE-AGENTS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-CHGD-PURE-AGENT", IsNullable:=false)>  _
    Public Property AMTCHGDPUREAGENTS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTCHGDPUREAGENTSField
        End Get
        Set
            Me.aMTCHGDPUREAGENTSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("AMT-CLMD-ABTMNTS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-CLMD-ABTMNT", IsNullable:=false)>  _
    Public Property AMTCLMDABTMNTS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTCLMDABTMNTSField
        End Get
        Set
            Me.aMTCLMDABTMNTSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("NET-TAX-AMT-CHGDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("NET-TAX-AMT-CHGD", IsNullable:=false)>  _
    Public Property NETTAXAMTCHGDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.nETTAXAMTCHGDSField
        End Get
        Set
            Me.nETTAXAMTCHGDSField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SERVICE-RECEPIENT", Namespace:="", IsNullable:=false)>  _
Partial Public Class SERVICERECEPIENT
    
    Private sERVICETAXPAYABLEField As SERVICETAXPAYABLE
    
    Private tAXAMTPAIDField As TAXAMTPAID
    
    <System.Xml.Serialization.XmlElementAttribute("SERVICE-TAX-PAYABLE")>  _
    Public Property SERVICETAXPAYABLE() As SERVICETAXPAYABLE
        Get
            Return Me.sERVICETAXPAYABLEField
        End Get
        Set
            Me.sERVICETAXPAYABLEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("TAX-AMT-PAID")>  _
    Public Property TAXAMTPAID() As TAXAMTPAID
        Get
            Return Me.tAXAMTPAIDField
        End Get
        Set
            Me.tAXAMTPAIDField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("TAX-AMT-PAID", Namespace:="", IsNullable:=false)>  _
Partial Public Class TAXAMTPAID
    
    Private gRAMTSRVRECEIVEDSField() As T_GENERAL_DATA_PAYABLE
    
    Private mONEYEQUIVPAIDASOTHRMONEYSField() As T_GENERAL_DATA_PAYABLE
    
    Private aMTPAIDEXMPTDSRVCSRECEIVEDSField() As T_GENERAL_DATA_PAYABLE
    
    Private aMTPAIDPUREAGENTSField() As T_GENERAL_DATA_PAYABLE
    
    Private aMTCLMDABTMNTSField() As T_GENERAL_DATA_PAYABLE
    
    Private nETTAXAMTPAIDSField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlArrayAttribute("GR-AMT-SRV-RECEIVEDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("GR-AMT-SRV-RECEIVED", IsNullable:=false)>  _
    Public Property GRAMTSRVRECEIVEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.gRAMTSRVRECEIVEDSField
        End Get
        Set
            Me.gRAMTSRVRECEIVEDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("MONEY-EQUIV-PAID-AS-OTHR-MONEYS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("MONEY-EQUIV-PAID-AS-OTHR-MONEY", IsNullable:=false)>  _
    Public Property MONEYEQUIVPAIDASOTHRMONEYS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.mONEYEQUIVPAIDASOTHRMONEYSField
        End Get
        Set
            Me.mONEYEQUIVPAIDASOTHRMONEYSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("AMT-PAID-EXMPTD-SRVCS-RECEIVEDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-PAID-EXMPTD-SRVCS-RECEIVED", IsNullable:=false)>  _
    Public Property AMTPAIDEXMPTDSRVCSRECEIVEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTPAIDEXMPTDSRVCSRECEIVEDSField
        End Get
        Set
            Me.aMTPAIDEXMPTDSRVCSRECEIVEDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("AMT-PAID-PURE-AGENTS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-PAID-PURE-AGENT", IsNullable:=false)>  _
    Public Property AMTPAIDPUREAGENTS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTPAIDPUREAGENTSField
        End Get
        Set
            Me.aMTPAIDPUREAGENTSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("AMT-CLMD-ABTMNTS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-CLMD-ABTMNT", IsNullable:=false)>  _
    Public Property AMTCLMDABTMNTS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTCLMDABTMNTSField
        End Get
        Set
            Me.aMTCLMDABTMNTSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("NET-TAX-AMT-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("NET-TAX-AMT-PAID", IsNullable:=false)>  _
    Public Property NETTAXAMTPAIDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.nETTAXAMTPAIDSField
        End Get
        Set
            Me.nETTAXAMTPAIDSField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ADVANCE-PAYMENT", Namespace:="", IsNullable:=false)>  _
Partial Public Class ADVANCEPAYMENT
    
    Private aDVANCEPAYMENTAMOUNTDEPOSITEDSField() As T_GENERAL_DATA_ONE
    
    Private aDVANCEPAYMENTCHALLANNUMBERSField() As ADVANCEPAYMENTCHALLANNUMBER
    
    <System.Xml.Serialization.XmlArrayAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITEDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITED", IsNullable:=false)>  _
    Public Property ADVANCEPAYMENTAMOUNTDEPOSITEDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCEPAYMENTAMOUNTDEPOSITEDSField
        End Get
        Set
            Me.aDVANCEPAYMENTAMOUNTDEPOSITEDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBERS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBER", IsNullable:=false)>  _
    Public Property ADVANCEPAYMENTCHALLANNUMBERS() As ADVANCEPAYMENTCHALLANNUMBER()
        Get
            Return Me.aDVANCEPAYMENTCHALLANNUMBERSField
        End Get
        Set
            Me.aDVANCEPAYMENTCHALLANNUMBERSField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBER", Namespace:="", IsNullable:=false)>  _
Partial Public Class ADVANCEPAYMENTCHALLANNUMBER
    
    Private monthField As ADVANCEPAYMENTCHALLANNUMBERMonth
    
    Private monthFieldSpecified As Boolean
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Month() As ADVANCEPAYMENTCHALLANNUMBERMonth
        Get
            Return Me.monthField
        End Get
        Set
            Me.monthField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MonthSpecified() As Boolean
        Get
            Return Me.monthFieldSpecified
        End Get
        Set
            Me.monthFieldSpecified = value
        End Set
    End Property
    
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("PAID-SERVICE", Namespace:="", IsNullable:=false)>  _
Partial Public Class PAIDSERVICE
    
    Private sTPAIDField As STPAID
    
    Private eDCESSPAIDField As EDCESSPAID
    
    Private hIGHEREDCESSPAIDField As HIGHEREDCESSPAID
    
    Private oTHERAMTSPAIDField As OTHERAMTSPAID
    
    <System.Xml.Serialization.XmlElementAttribute("ST-PAID")>  _
    Public Property STPAID() As STPAID
        Get
            Return Me.sTPAIDField
        End Get
        Set
            Me.sTPAIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-PAID")>  _
    Public Property EDCESSPAID() As EDCESSPAID
        Get
            Return Me.eDCESSPAIDField
        End Get
        Set
            Me.eDCESSPAIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("HIGHER-ED-CESS-PAID")>  _
    Public Property HIGHEREDCESSPAID() As HIGHEREDCESSPAID
        Get
            Return Me.hIGHEREDCESSPAIDField
        End Get
        Set
            Me.hIGHEREDCESSPAIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("OTHER-AMTS-PAID")>  _
    Public Property OTHERAMTSPAID() As OTHERAMTSPAID
        Get
            Return Me.oTHERAMTSPAIDField
        End Get
        Set
            Me.oTHERAMTSPAIDField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ST-PAID", Namespace:="", IsNullable:=false)>  _
Partial Public Class STPAID
    
    Private cASHSField() As T_GENERAL_DATA_ONE
    
    Private cENVATCRSField() As T_GENERAL_DATA_ONE
    
    Private tAXRULESIXONEASField() As T_GENERAL_DATA_ONE
    
    Private rULE63EXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE
    
    Private rULE64AEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlArrayItemAttribute("CASH", IsNullable:=false)>  _
    Public Property CASHS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cASHSField
        End Get
        Set
            Me.cASHSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("CENVAT-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CR", IsNullable:=false)>  _
    Public Property CENVATCRS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cENVATCRSField
        End Get
        Set
            Me.cENVATCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("TAX-RULE-SIX-ONE-AS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TAX-RULE-SIX-ONE-A", IsNullable:=false)>  _
    Public Property TAXRULESIXONEAS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.tAXRULESIXONEASField
        End Get
        Set
            Me.tAXRULESIXONEASField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false)>  _
    Public Property RULE63EXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE63EXCESSPAIDEARLIERADJSField
        End Get
        Set
            Me.rULE63EXCESSPAIDEARLIERADJSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false)>  _
    Public Property RULE64AEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64AEXCESSPAIDEARLIERADJSField
        End Get
        Set
            Me.rULE64AEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ED-CESS-PAID", Namespace:="", IsNullable:=false)>  _
Partial Public Class EDCESSPAID
    
    Private cASHSField() As T_GENERAL_DATA_ONE
    
    Private cENVATCRSField() As T_GENERAL_DATA_ONE
    
    Private eDUCESSRULESIXONEASField() As T_GENERAL_DATA_ONE
    
    Private rULE63EXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE
    
    Private rULE64AEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlArrayItemAttribute("CASH", IsNullable:=false)>  _
    Public Property CASHS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cASHSField
        End Get
        Set
            Me.cASHSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("CENVAT-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CR", IsNullable:=false)>  _
    Public Property CENVATCRS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cENVATCRSField
        End Get
        Set
            Me.cENVATCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("EDU-CESS-RULE-SIX-ONE-AS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-CESS-RULE-SIX-ONE-A", IsNullable:=false)>  _
    Public Property EDUCESSRULESIXONEAS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.eDUCESSRULESIXONEASField
        End Get
        Set
            Me.eDUCESSRULESIXONEASField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false)>  _
    Public Property RULE63EXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE63EXCESSPAIDEARLIERADJSField
        End Get
        Set
            Me.rULE63EXCESSPAIDEARLIERADJSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false)>  _
    Public Property RULE64AEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64AEXCESSPAIDEARLIERADJSField
        End Get
        Set
            Me.rULE64AEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("HIGHER-ED-CESS-PAID", Namespace:="", IsNullable:=false)>  _
Partial Public Class HIGHEREDCESSPAID
    
    Private cASHSField() As T_GENERAL_DATA_ONE
    
    Private cENVATCRSField() As T_GENERAL_DATA_ONE
    
    Private sECEDUCESSRULESIXONEASField() As T_GENERAL_DATA_ONE
    
    Private rULE63EXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE
    
    Private rULE64AEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlArrayItemAttribute("CASH", IsNullable:=false)>  _
    Public Property CASHS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cASHSField
        End Get
        Set
            Me.cASHSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("CENVAT-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CR", IsNullable:=false)>  _
    Public Property CENVATCRS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cENVATCRSField
        End Get
        Set
            Me.cENVATCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SEC-EDU-CESS-RULE-SIX-ONE-AS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SEC-EDU-CESS-RULE-SIX-ONE-A", IsNullable:=false)>  _
    Public Property SECEDUCESSRULESIXONEAS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.sECEDUCESSRULESIXONEASField
        End Get
        Set
            Me.sECEDUCESSRULESIXONEASField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false)>  _
    Public Property RULE63EXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE63EXCESSPAIDEARLIERADJSField
        End Get
        Set
            Me.rULE63EXCESSPAIDEARLIERADJSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false)>  _
    Public Property RULE64AEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64AEXCESSPAIDEARLIERADJSField
        End Get
        Set
            Me.rULE64AEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("OTHER-AMTS-PAID", Namespace:="", IsNullable:=false)>  _
Partial Public Class OTHERAMTSPAID
    
    Private rEVCASHARREARSField() As T_GENERAL_DATA_ONE
    
    Private rEVCRARREARSField() As T_GENERAL_DATA_ONE
    
    Private eDCESSCASHARREARSField() As T_GENERAL_DATA_ONE
    
    Private eDCESSCRARREARSField() As T_GENERAL_DATA_ONE
    
    Private hIGHEREDCESSCASHARREARSField() As T_GENERAL_DATA_ONE
    
    Private hIGHEREDCESSCRARREARSField() As T_GENERAL_DATA_ONE
    
    Private iNTERESTPAIDSField() As T_GENERAL_DATA_ONE
    
    Private pENALTYPAIDSField() As T_GENERAL_DATA_ONE
    
    Private aMOUNT73APAIDSField() As T_GENERAL_DATA_ONE
    
    Private sPECIFIEDAMOUNTPAIDSField As SPECIFIEDAMOUNTPAIDS
    
    <System.Xml.Serialization.XmlArrayAttribute("REV-CASH-ARREARS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("REV-CASH-ARREAR", IsNullable:=false)>  _
    Public Property REVCASHARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rEVCASHARREARSField
        End Get
        Set
            Me.rEVCASHARREARSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("REV-CR-ARREARS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("REV-CR-ARREAR", IsNullable:=false)>  _
    Public Property REVCRARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rEVCRARREARSField
        End Get
        Set
            Me.rEVCRARREARSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("ED-CESS-CASH-ARREARS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-CASH-ARREAR", IsNullable:=false)>  _
    Public Property EDCESSCASHARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.eDCESSCASHARREARSField
        End Get
        Set
            Me.eDCESSCASHARREARSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("ED-CESS-CR-ARREARS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-CR-ARREAR", IsNullable:=false)>  _
    Public Property EDCESSCRARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.eDCESSCRARREARSField
        End Get
        Set
            Me.eDCESSCRARREARSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("HIGHER-ED-CESS-CASH-ARREARS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("HIGHER-ED-CESS-CASH-ARREAR", IsNullable:=false)>  _
    Public Property HIGHEREDCESSCASHARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.hIGHEREDCESSCASHARREARSField
        End Get
        Set
            Me.hIGHEREDCESSCASHARREARSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("HIGHER-ED-CESS-CR-ARREARS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("HIGHER-ED-CESS-CR-ARREAR", IsNullable:=false)>  _
    Public Property HIGHEREDCESSCRARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.hIGHEREDCESSCRARREARSField
        End Get
        Set
            Me.hIGHEREDCESSCRARREARSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("INTEREST-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("INTEREST-PAID", IsNullable:=false)>  _
    Public Property INTERESTPAIDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.iNTERESTPAIDSField
        End Get
        Set
            Me.iNTERESTPAIDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("PENALTY-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PENALTY-PAID", IsNullable:=false)>  _
    Public Property PENALTYPAIDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.pENALTYPAIDSField
        End Get
        Set
            Me.pENALTYPAIDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("AMOUNT-73A-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("AMOUNT-73A-PAID", IsNullable:=false)>  _
    Public Property AMOUNT73APAIDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aMOUNT73APAIDSField
        End Get
        Set
            Me.aMOUNT73APAIDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("SPECIFIED-AMOUNT-PAIDS")>  _
    Public Property SPECIFIEDAMOUNTPAIDS() As SPECIFIEDAMOUNTPAIDS
        Get
            Return Me.sPECIFIEDAMOUNTPAIDSField
        End Get
        Set
            Me.sPECIFIEDAMOUNTPAIDSField = value
        End Set
    End Property
End Class
End Namespace

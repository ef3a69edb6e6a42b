Namespace ST3V3
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false)>  _
Public Class [RETURN]
    
    Private hEADERDATAField As HEADERDATA
    
    Private tAXABLESERVICESField() As TAXABLESERVICE
    
    Private aDVANCEPAYMENTField As ADVANCEPAYMENT
    
    Private pAIDSERVICEField As PAIDSERVICE
    
    Private cHALLANSERVICEField As CHALLANSERVICE
    
    Private sTPAYABLENOTPAIDField As String
    
    Private cENVATField As CENVAT
    
    Private dISTRIBUTORField As DISTRIBUTOR
    
    Private toolVerField As Decimal
    
    Private returnTypeField As RETURNReturnType
    
    <System.Xml.Serialization.XmlElementAttribute("HEADER-DATA")>  _
    Public Property HEADERDATA() As HEADERDATA
        Get
            Return Me.hEADERDATAField
        End Get
        Set
            Me.hEADERDATAField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("TAXABLE-SERVICES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TAXABLE-SERVICE", IsNullable:=false)>  _
    Public Property TAXABLESERVICES() As TAXABLESERVICE()
        Get
            Return Me.tAXABLESERVICESField
        End Get
        Set
            Me.tAXABLESERVICESField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("ADVANCE-PAYMENT")>  _
    Public Property ADVANCEPAYMENT() As ADVANCEPAYMENT
        Get
            Return Me.aDVANCEPAYMENTField
        End Get
        Set
            Me.aDVANCEPAYMENTField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("PAID-SERVICE")>  _
    Public Property PAIDSERVICE() As PAIDSERVICE
        Get
            Return Me.pAIDSERVICEField
        End Get
        Set
            Me.pAIDSERVICEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("CHALLAN-SERVICE")>  _
    Public Property CHALLANSERVICE() As CHALLANSERVICE
        Get
            Return Me.cHALLANSERVICEField
        End Get
        Set
            Me.cHALLANSERVICEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("ST-PAYABLE-NOT-PAID")>  _
    Public Property STPAYABLENOTPAID() As String
        Get
            Return Me.sTPAYABLENOTPAIDField
        End Get
        Set
            Me.sTPAYABLENOTPAIDField = value
        End Set
    End Property
    
    Public Property CENVAT() As CENVAT
        Get
            Return Me.cENVATField
        End Get
        Set
            Me.cENVATField = value
        End Set
    End Property
    
    Public Property DISTRIBUTOR() As DISTRIBUTOR
        Get
            Return Me.dISTRIBUTORField
        End Get
        Set
            Me.dISTRIBUTORField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ToolVer() As Decimal
        Get
            Return Me.toolVerField
        End Get
        Set
            Me.toolVerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ReturnType() As RETURNReturnType
        Get
            Return Me.returnTypeField
        End Get
        Set
            Me.returnTypeField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("HEADER-DATA", [Namespace]:="", IsNullable:=false)>  _
Public Class HEADERDATA
    
    Private oRIGINALRETINDField As ORIGINALRETIND
    
    Private rEVISEDRETINDField As REVISEDRETIND
    
    Private sTCNUMBERField As String
    
    Private aSSESSEENAMEField As String
    
    Private fINANCIALYEARField As FINANCIALYEAR
    
    Private rETURNPERIODField As RETURNPERIOD
    
    Private lARGETAXPAYERField As LARGETAXPAYER
    
    Private lTUCITYField As String
    
    Private pREMISESCODEField As String
    
    Private aSSESSEECONSTITUTIONField As T_ASSESSEECONSTITUTION
    
    <System.Xml.Serialization.XmlElementAttribute("ORIGINAL-RET-IND")>  _
    Public Property ORIGINALRETIND() As ORIGINALRETIND
        Get
            Return Me.oRIGINALRETINDField
        End Get
        Set
            Me.oRIGINALRETINDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("REVISED-RET-IND")>  _
    Public Property REVISEDRETIND() As REVISEDRETIND
        Get
            Return Me.rEVISEDRETINDField
        End Get
        Set
            Me.rEVISEDRETINDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("STC-NUMBER")>  _
    Public Property STCNUMBER() As String
        Get
            Return Me.sTCNUMBERField
        End Get
        Set
            Me.sTCNUMBERField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("ASSESSEE-NAME")>  _
    Public Property ASSESSEENAME() As String
        Get
            Return Me.aSSESSEENAMEField
        End Get
        Set
            Me.aSSESSEENAMEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("FINANCIAL-YEAR")>  _
    Public Property FINANCIALYEAR() As FINANCIALYEAR
        Get
            Return Me.fINANCIALYEARField
        End Get
        Set
            Me.fINANCIALYEARField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("RETURN-PERIOD")>  _
    Public Property RETURNPERIOD() As RETURNPERIOD
        Get
            Return Me.rETURNPERIODField
        End Get
        Set
            Me.rETURNPERIODField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("LARGE-TAXPAYER")>  _
    Public Property LARGETAXPAYER() As LARGETAXPAYER
        Get
            Return Me.lARGETAXPAYERField
        End Get
        Set
            Me.lARGETAXPAYERField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("LTU-CITY")>  _
    Public Property LTUCITY() As String
        Get
            Return Me.lTUCITYField
        End Get
        Set
            Me.lTUCITYField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("PREMISES-CODE")>  _
    Public Property PREMISESCODE() As String
        Get
            Return Me.pREMISESCODEField
        End Get
        Set
            Me.pREMISESCODEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("ASSESSEE-CONSTITUTION")>  _
    Public Property ASSESSEECONSTITUTION() As T_ASSESSEECONSTITUTION
        Get
            Return Me.aSSESSEECONSTITUTIONField
        End Get
        Set
            Me.aSSESSEECONSTITUTIONField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("FINANCIAL-YEAR", [Namespace]:="", IsNullable:=false)>  _
Public Class FINANCIALYEAR
    
    Private valueField As String
    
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
 System.Xml.Serialization.XmlRootAttribute("RETURN-PERIOD", [Namespace]:="", IsNullable:=false)>  _
Public Class RETURNPERIOD
    
    Private valueField As ST_RETURNPERIOD
    
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As ST_RETURNPERIOD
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
 System.Xml.Serialization.XmlRootAttribute("TAXABLE-SERVICE", [Namespace]:="", IsNullable:=false)>  _
Public Class TAXABLESERVICE
    
    Private pAYABLESERVICEField As PAYABLESERVICE
    
    Private serviceProvidedField As String
    
    <System.Xml.Serialization.XmlElementAttribute("PAYABLE-SERVICE")>  _
    Public Property PAYABLESERVICE() As PAYABLESERVICE
        Get
            Return Me.pAYABLESERVICEField
        End Get
        Set
            Me.pAYABLESERVICEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ServiceProvided() As String
        Get
            Return Me.serviceProvidedField
        End Get
        Set
            Me.serviceProvidedField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("PAYABLE-SERVICE", [Namespace]:="", IsNullable:=false)>  _
Public Class PAYABLESERVICE
    
    Private sERVICEPROVIDERRULE68FLGField As AT_BOOLEAN
    
    Private sERVICEPROVIDERRULE68PARTIALFLGField As AT_BOOLEAN
    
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
    
    <System.Xml.Serialization.XmlElementAttribute("SERVICE-PROVIDER-RULE-6-8-FLG")>  _
    Public Property SERVICEPROVIDERRULE68FLG() As AT_BOOLEAN
        Get
            Return Me.sERVICEPROVIDERRULE68FLGField
        End Get
        Set
            Me.sERVICEPROVIDERRULE68FLGField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("SERVICE-PROVIDER-RULE-6-8-PARTIAL-FLG")>  _
    Public Property SERVICEPROVIDERRULE68PARTIALFLG() As AT_BOOLEAN
        Get
            Return Me.sERVICEPROVIDERRULE68PARTIALFLGField
        End Get
        Set
            Me.sERVICEPROVIDERRULE68PARTIALFLGField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("SERVICE-PROVIDER-RULE-6-8-PERCENT")>  _
    Public Property SERVICEPROVIDERRULE68PERCENT() As String
        Get
            Return Me.sERVICEPROVIDERRULE68PERCENTField
        End Get
        Set
            Me.sERVICEPROVIDERRULE68PERCENTField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("SERVICE-RECIEVER-RULE-6-8-FLG")>  _
    Public Property SERVICERECIEVERRULE68FLG() As AT_BOOLEAN
        Get
            Return Me.sERVICERECIEVERRULE68FLGField
        End Get
        Set
            Me.sERVICERECIEVERRULE68FLGField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("SERVICE-RECIEVER-RULE-6-8-PARTIAL-FLG")>  _
    Public Property SERVICERECIEVERRULE68PARTIALFLG() As AT_BOOLEAN
        Get
            Return Me.sERVICERECIEVERRULE68PARTIALFLGField
        End Get
        Set
            Me.sERVICERECIEVERRULE68PARTIALFLGField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("SERVICE-RECIEVER-RULE-6-8-PERCENT")>  _
    Public Property SERVICERECIEVERRULE68PERCENT() As String
        Get
            Return Me.sERVICERECIEVERRULE68PERCENTField
        End Get
        Set
            Me.sERVICERECIEVERRULE68PERCENTField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("BENEFIT-EXEMPTION-NOTIFICATION")>  _
    Public Property BENEFITEXEMPTIONNOTIFICATION() As AT_BOOLEAN
        Get
            Return Me.bENEFITEXEMPTIONNOTIFICATIONField
        End Get
        Set
            Me.bENEFITEXEMPTIONNOTIFICATIONField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("NOTIFICATION-NUMBERS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("E-NOTIFICATION-NUMBER-DET", IsNullable:=false)>  _
    Public Property NOTIFICATIONNUMBERS() As ENOTIFICATIONNUMBERDET()
        Get
            Return Me.nOTIFICATIONNUMBERSField
        End Get
        Set
            Me.nOTIFICATIONNUMBERSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("ABATEMENT-CLAIMED-NOTIFICATION")>  _
    Public Property ABATEMENTCLAIMEDNOTIFICATION() As AT_BOOLEAN
        Get
            Return Me.aBATEMENTCLAIMEDNOTIFICATIONField
        End Get
        Set
            Me.aBATEMENTCLAIMEDNOTIFICATIONField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("NOTIFICATION-ABT-NUMBERS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ABT-NOTIFICATION-NUMBER-DET", IsNullable:=false)>  _
    Public Property NOTIFICATIONABTNUMBERS() As ABTNOTIFICATIONNUMBERDET()
        Get
            Return Me.nOTIFICATIONABTNUMBERSField
        End Get
        Set
            Me.nOTIFICATIONABTNUMBERSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("PROVISIONALLY-ASSESSED")>  _
    Public Property PROVISIONALLYASSESSED() As AT_BOOLEAN
        Get
            Return Me.pROVISIONALLYASSESSEDField
        End Get
        Set
            Me.pROVISIONALLYASSESSEDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("PA-ORDER-NOS")>  _
    Public Property PAORDERNOS() As PAORDERNOS
        Get
            Return Me.pAORDERNOSField
        End Get
        Set
            Me.pAORDERNOSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("SERVICE-PROVIDER")>  _
    Public Property SERVICEPROVIDER() As SERVICEPROVIDER
        Get
            Return Me.sERVICEPROVIDERField
        End Get
        Set
            Me.sERVICEPROVIDERField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("SERVICE-RECEPIENT")>  _
    Public Property SERVICERECEPIENT() As SERVICERECEPIENT
        Get
            Return Me.sERVICERECEPIENTField
        End Get
        Set
            Me.sERVICERECEPIENTField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("E-NOTIFICATION-NUMBER-DET", [Namespace]:="", IsNullable:=false)>  _
Public Class ENOTIFICATIONNUMBERDET
    
    Private nOTIFICATIONNUMBERField As String
    
    Private nOTIFICATIONSNOField As String
    
    <System.Xml.Serialization.XmlElementAttribute("NOTIFICATION-NUMBER")>  _
    Public Property NOTIFICATIONNUMBER() As String
        Get
            Return Me.nOTIFICATIONNUMBERField
        End Get
        Set
            Me.nOTIFICATIONNUMBERField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("NOTIFICATION-SNO")>  _
    Public Property NOTIFICATIONSNO() As String
        Get
            Return Me.nOTIFICATIONSNOField
        End Get
        Set
            Me.nOTIFICATIONSNOField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ABT-NOTIFICATION-NUMBER-DET", [Namespace]:="", IsNullable:=false)>  _
Public Class ABTNOTIFICATIONNUMBERDET
    
    Private nOTIFICATIONABTNUMBERField As String
    
    Private nOTIFICATIONABTSNOField As String
    
    <System.Xml.Serialization.XmlElementAttribute("NOTIFICATION-ABT-NUMBER")>  _
    Public Property NOTIFICATIONABTNUMBER() As String
        Get
            Return Me.nOTIFICATIONABTNUMBERField
        End Get
        Set
            Me.nOTIFICATIONABTNUMBERField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("NOTIFICATION-ABT-SNO")>  _
    Public Property NOTIFICATIONABTSNO() As String
        Get
            Return Me.nOTIFICATIONABTSNOField
        End Get
        Set
            Me.nOTIFICATIONABTSNOField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("PA-ORDER-NOS", [Namespace]:="", IsNullable:=false)>  _
Public Class PAORDERNOS
    
    Private pAORDERNOField As String
    
    Private pAORDERDATEField As String
    
    <System.Xml.Serialization.XmlElementAttribute("PA-ORDER-NO")>  _
    Public Property PAORDERNO() As String
        Get
            Return Me.pAORDERNOField
        End Get
        Set
            Me.pAORDERNOField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("PA-ORDER-DATE")>  _
    Public Property PAORDERDATE() As String
        Get
            Return Me.pAORDERDATEField
        End Get
        Set
            Me.pAORDERDATEField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SERVICE-PROVIDER", [Namespace]:="", IsNullable:=false)>  _
Public Class SERVICEPROVIDER
    
    Private sERVICETAXPAYABLEField As SERVICETAXPAYABLE
    
    <System.Xml.Serialization.XmlElementAttribute("SERVICE-TAX-PAYABLE")>  _
    Public Property SERVICETAXPAYABLE() As SERVICETAXPAYABLE
        Get
            Return Me.sERVICETAXPAYABLEField
        End Get
        Set
            Me.sERVICETAXPAYABLEField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SERVICE-TAX-PAYABLE", [Namespace]:="", IsNullable:=false)>  _
Public Class SERVICETAXPAYABLE
    
    Private gRAMTRECDMNYField As GRAMTRECDMNY
    
    Private vALSTEXEMPTField As VALSTEXEMPT
    
    Private nETTAXABLEVALUESField() As T_GENERAL_DATA_FIVE
    
    Private sTADVLRMRATEWISEBREAKUPSField() As STADVLRMRATEWISEBREAKUP
    
    Private sTSPECRATEWISEBREAKUPSField() As STSPECRATEWISEBREAKUP
    
    Private tAXPAYABLESField() As T_GENERAL_DATA_THREE
    
    Private lESSRDCESSPAYABLESField() As T_GENERAL_DATA_FIVE
    
    Private nETTAXPAYABLESField() As T_GENERAL_DATA_THREE
    
    Private eDCESSPAYABLESField() As T_GENERAL_DATA_FIVE
    
    Private hIGHEREDCESSPAYABLESField() As T_GENERAL_DATA_FIVE
    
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
    
    <System.Xml.Serialization.XmlArrayAttribute("NET-TAXABLE-VALUES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("NET-TAXABLE-VALUE", IsNullable:=false)>  _
    Public Property NETTAXABLEVALUES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.nETTAXABLEVALUESField
        End Get
        Set
            Me.nETTAXABLEVALUESField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("ST-ADVLRM-RATEWISE-BREAKUPS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ST-ADVLRM-RATEWISE-BREAKUP", IsNullable:=false)>  _
    Public Property STADVLRMRATEWISEBREAKUPS() As STADVLRMRATEWISEBREAKUP()
        Get
            Return Me.sTADVLRMRATEWISEBREAKUPSField
        End Get
        Set
            Me.sTADVLRMRATEWISEBREAKUPSField = value
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlArrayAttribute("LESS-RD-CESS-PAYABLES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("LESS-RD-CESS-PAYABLE", IsNullable:=false)>  _
    Public Property LESSRDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.lESSRDCESSPAYABLESField
        End Get
        Set
            Me.lESSRDCESSPAYABLESField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("NET-TAX-PAYABLES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("NET-TAX-PAYABLE", IsNullable:=false)>  _
    Public Property NETTAXPAYABLES() As T_GENERAL_DATA_THREE()
        Get
            Return Me.nETTAXPAYABLESField
        End Get
        Set
            Me.nETTAXPAYABLESField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("ED-CESS-PAYABLES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-PAYABLE", IsNullable:=false)>  _
    Public Property EDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.eDCESSPAYABLESField
        End Get
        Set
            Me.eDCESSPAYABLESField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("HIGHER-ED-CESS-PAYABLES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("HIGHER-ED-CESS-PAYABLE", IsNullable:=false)>  _
    Public Property HIGHEREDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.hIGHEREDCESSPAYABLESField
        End Get
        Set
            Me.hIGHEREDCESSPAYABLESField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("GR-AMT-RECD-MNY", [Namespace]:="", IsNullable:=false)>  _
Public Class GRAMTRECDMNY
    
    Private sRVPROVIDEDSField() As T_GENERAL_DATA_PAYABLE
    
    Private sRVTOBEPROVIDEDSField() As T_GENERAL_DATA_PAYABLE
    
    Private aMTTAXPROVISORULESIXONESERVICESField() As T_GENERAL_DATA_PAYABLE
    
    Private aMTTAXPROVIDEDSERVICESField() As T_GENERAL_DATA_PAYABLE
    
    Private mNYEQUIVCONSRECVDOTHTHANMNYSField() As T_GENERAL_DATA_PAYABLE
    
    Private aMTSTPAYBLPRCSField() As T_GENERAL_DATA_PAYABLE
    
    Private gRTAXABLEVALUESField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlArrayAttribute("SRV-PROVIDEDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SRV-PROVIDED", IsNullable:=false)>  _
    Public Property SRVPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sRVPROVIDEDSField
        End Get
        Set
            Me.sRVPROVIDEDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SRV-TOBE-PROVIDEDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SRV-TOBE-PROVIDED", IsNullable:=false)>  _
    Public Property SRVTOBEPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sRVTOBEPROVIDEDSField
        End Get
        Set
            Me.sRVTOBEPROVIDEDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICE", IsNullable:=false)>  _
    Public Property AMTTAXPROVISORULESIXONESERVICES() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTTAXPROVISORULESIXONESERVICESField
        End Get
        Set
            Me.aMTTAXPROVISORULESIXONESERVICESField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("AMT-TAX-PROVIDED-SERVICES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-TAX-PROVIDED-SERVICE", IsNullable:=false)>  _
    Public Property AMTTAXPROVIDEDSERVICES() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTTAXPROVIDEDSERVICESField
        End Get
        Set
            Me.aMTTAXPROVIDEDSERVICESField = value
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlArrayAttribute("AMT-ST-PAYBL-PRCS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("AMT-ST-PAYBL-PRC", IsNullable:=false)>  _
    Public Property AMTSTPAYBLPRCS() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTSTPAYBLPRCSField
        End Get
        Set
            Me.aMTSTPAYBLPRCSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("GR-TAXABLE-VALUES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("GR-TAXABLE-VALUE", IsNullable:=false)>  _
    Public Property GRTAXABLEVALUES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.gRTAXABLEVALUESField
        End Get
        Set
            Me.gRTAXABLEVALUESField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlRootAttribute("AMOUNT-PAID-RULE-SIX-CASH", [Namespace]:="", IsNullable:=false)>  _
Public Class T_GENERAL_DATA_TWO
    
    Private durationField As T_GENERAL_DATA_TWODuration
    
    Private durationFieldSpecified As Boolean
    
    Private descriptionField As T_GENERAL_DATA_TWODescription
    
    Private descriptionFieldSpecified As Boolean
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Duration() As T_GENERAL_DATA_TWODuration
        Get
            Return Me.durationField
        End Get
        Set
            Me.durationField = value
        End Set
    End Property
    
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

End Namespace

Imports System.Xml.Serialization

Namespace V6

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SHEC-TOTALS", [Namespace]:="", IsNullable:=false)> _
Public Class SHECTOTALS
    
    Private sHECTOTALField() As T_GENERAL_DATA_FOUR
    
    <System.Xml.Serialization.XmlElementAttribute("SHEC-TOTAL")> _
    Public Property SHECTOTAL() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.sHECTOTALField
        End Get
        Set
            Me.sHECTOTALField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false)> _
Public Class INPUTS
    
    Private iNPUTField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("INPUT")> _
    Public Property INPUT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTField
        End Get
        Set
            Me.iNPUTField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EDU-INTER-UNIT-TRANSFER-LTUS", [Namespace]:="", IsNullable:=false)> _
Public Class EDUINTERUNITTRANSFERLTUS
    
    Private eDUINTERUNITTRANSFERLTUField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("EDU-INTER-UNIT-TRANSFER-LTU")> _
    Public Property EDUINTERUNITTRANSFERLTU() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUINTERUNITTRANSFERLTUField
        End Get
        Set
            Me.eDUINTERUNITTRANSFERLTUField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SHEC-INTER-UNIT-TRANSFER-LTUS", [Namespace]:="", IsNullable:=false)> _
Public Class SHECINTERUNITTRANSFERLTUS
    
    Private sHECINTERUNITTRANSFERLTUField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("SHEC-INTER-UNIT-TRANSFER-LTU")> _
    Public Property SHECINTERUNITTRANSFERLTU() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECINTERUNITTRANSFERLTUField
        End Get
        Set
            Me.sHECINTERUNITTRANSFERLTUField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("INTER-UNIT-TRANSFER-LTUS", [Namespace]:="", IsNullable:=false)> _
Public Class INTERUNITTRANSFERLTUS
    
    Private iNTERUNITTRANSFERLTUField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("INTER-UNIT-TRANSFER-LTU")> _
    Public Property INTERUNITTRANSFERLTU() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNTERUNITTRANSFERLTUField
        End Get
        Set
            Me.iNTERUNITTRANSFERLTUField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("INTEREST-PAIDS", [Namespace]:="", IsNullable:=false)> _
Public Class INTERESTPAIDS
    
    Private iNTERESTPAIDField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlElementAttribute("INTEREST-PAID")> _
    Public Property INTERESTPAID() As T_GENERAL_DATA_ONE()
        Get
            Return Me.iNTERESTPAIDField
        End Get
        Set
            Me.iNTERESTPAIDField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("IP-CAPITAL-GOODS-REM-CLEARANCES", [Namespace]:="", IsNullable:=false)> _
Public Class IPCAPITALGOODSREMCLEARANCES
    
    Private iPCAPITALGOODSREMCLEARANCEField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("IP-CAPITAL-GOODS-REM-CLEARANCE")> _
    Public Property IPCAPITALGOODSREMCLEARANCE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iPCAPITALGOODSREMCLEARANCEField
        End Get
        Set
            Me.iPCAPITALGOODSREMCLEARANCEField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CREDIT-TAKEN-OTHERS", [Namespace]:="", IsNullable:=false)> _
Public Class CREDITTAKENOTHERS
    
    Private cREDITTAKENOTHERField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("CREDIT-TAKEN-OTHER")> _
    Public Property CREDITTAKENOTHER() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cREDITTAKENOTHERField
        End Get
        Set
            Me.cREDITTAKENOTHERField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SHEC-CENVAT-UTILISED-OTHERS", [Namespace]:="", IsNullable:=false)> _
Public Class SHECCENVATUTILISEDOTHERS
    
    Private sHECCENVATUTILISEDOTHERField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("SHEC-CENVAT-UTILISED-OTHER")> _
    Public Property SHECCENVATUTILISEDOTHER() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECCENVATUTILISEDOTHERField
        End Get
        Set
            Me.sHECCENVATUTILISEDOTHERField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EDU-CENVAT-UTILISED-OTHERS", [Namespace]:="", IsNullable:=false)> _
Public Class EDUCENVATUTILISEDOTHERS
    
    Private eDUCENVATUTILISEDOTHERField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("EDU-CENVAT-UTILISED-OTHER")> _
    Public Property EDUCENVATUTILISEDOTHER() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUCENVATUTILISEDOTHERField
        End Get
        Set
            Me.eDUCENVATUTILISEDOTHERField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CENVAT-UTILISED-OTHERS", [Namespace]:="", IsNullable:=false)> _
Public Class CENVATUTILISEDOTHERS
    
    Private cENVATUTILISEDOTHERField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("CENVAT-UTILISED-OTHER")> _
    Public Property CENVATUTILISEDOTHER() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cENVATUTILISEDOTHERField
        End Get
        Set
            Me.cENVATUTILISEDOTHERField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("PLEASE-SPECIFYS", [Namespace]:="", IsNullable:=false)> _
Public Class PLEASESPECIFYS
    
    Private pLEASESPECIFYField() As T_GENERAL_DATA_SPEC
    
    <System.Xml.Serialization.XmlElementAttribute("PLEASE-SPECIFY")> _
    Public Property PLEASESPECIFY() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.pLEASESPECIFYField
        End Get
        Set
            Me.pLEASESPECIFYField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("LTU-INTER-UNIT-TRANSFERS", [Namespace]:="", IsNullable:=false)> _
Public Class LTUINTERUNITTRANSFERS
    
    Private lTUINTERUNITTRANSFERField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("LTU-INTER-UNIT-TRANSFER")> _
    Public Property LTUINTERUNITTRANSFER() As T_GENERAL_DATA_TWO()
        Get
            Return Me.lTUINTERUNITTRANSFERField
        End Get
        Set
            Me.lTUINTERUNITTRANSFERField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMT-CHRD-RECVD-NON-TAX-OTHR-TERITRYS", [Namespace]:="", IsNullable:=false)> _
Public Class AMTCHRDRECVDNONTAXOTHRTERITRYS
    
    Private aMTCHRDRECVDNONTAXOTHRTERITRYField() As T_GENERAL_DATA_PAYABLE
    
    <System.Xml.Serialization.XmlElementAttribute("AMT-CHRD-RECVD-NON-TAX-OTHR-TERITRY")> _
    Public Property AMTCHRDRECVDNONTAXOTHRTERITRY() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTCHRDRECVDNONTAXOTHRTERITRYField
        End Get
        Set
            Me.aMTCHRDRECVDNONTAXOTHRTERITRYField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMT-CHRD-RECVD-NON-TAX-TERITRYS", [Namespace]:="", IsNullable:=false)> _
Public Class AMTCHRDRECVDNONTAXTERITRYS
    
    Private aMTCHRDRECVDNONTAXTERITRYField() As T_GENERAL_DATA_PAYABLE
    
    <System.Xml.Serialization.XmlElementAttribute("AMT-CHRD-RECVD-NON-TAX-TERITRY")> _
    Public Property AMTCHRDRECVDNONTAXTERITRY() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTCHRDRECVDNONTAXTERITRYField
        End Get
        Set
            Me.aMTCHRDRECVDNONTAXTERITRYField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNYS", [Namespace]:="", IsNullable:=false)> _
Public Class MNYEQUIVCONSRECVDOTHTHANMNYS
    
    Private mNYEQUIVCONSRECVDOTHTHANMNYField() As T_GENERAL_DATA_PAYABLE
    
    <System.Xml.Serialization.XmlElementAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNY")> _
    Public Property MNYEQUIVCONSRECVDOTHTHANMNY() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.mNYEQUIVCONSRECVDOTHTHANMNYField
        End Get
        Set
            Me.mNYEQUIVCONSRECVDOTHTHANMNYField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("NOTIFICATION-ABT-NUMBERS", [Namespace]:="", IsNullable:=false)> _
Public Class NOTIFICATIONABTNUMBERS
    
    Private aBTNOTIFICATIONNUMBERDETField() As ABTNOTIFICATIONNUMBERDET
    
    <System.Xml.Serialization.XmlElementAttribute("ABT-NOTIFICATION-NUMBER-DET")> _
    Public Property ABTNOTIFICATIONNUMBERDET() As ABTNOTIFICATIONNUMBERDET()
        Get
            Return Me.aBTNOTIFICATIONNUMBERDETField
        End Get
        Set
            Me.aBTNOTIFICATIONNUMBERDETField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("NOTIFICATION-NUMBERS", [Namespace]:="", IsNullable:=false)> _
Public Class NOTIFICATIONNUMBERS
    
    Private eNOTIFICATIONNUMBERDETField() As ENOTIFICATIONNUMBERDET
    
    <System.Xml.Serialization.XmlElementAttribute("E-NOTIFICATION-NUMBER-DET")> _
    Public Property ENOTIFICATIONNUMBERDET() As ENOTIFICATIONNUMBERDET()
        Get
            Return Me.eNOTIFICATIONNUMBERDETField
        End Get
        Set
            Me.eNOTIFICATIONNUMBERDETField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("OP-BAL-SHE-CESS-CRS", [Namespace]:="", IsNullable:=false)> _
Public Class OPBALSHECESSCRS
    
    Private oPBALSHECESSCRField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("OP-BAL-SHE-CESS-CR")> _
    Public Property OPBALSHECESSCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPBALSHECESSCRField
        End Get
        Set
            Me.oPBALSHECESSCRField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("OP-BAL-KK-CESS-CRS", [Namespace]:="", IsNullable:=false)> _
Public Class OPBALKKCESSCRS
    
    Private oPBALKKCESSCRField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("OP-BAL-KK-CESS-CR")> _
    Public Property OPBALKKCESSCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPBALKKCESSCRField
        End Get
        Set
            Me.oPBALKKCESSCRField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("INPUT-SERVICE-KK-CESS-CRS", [Namespace]:="", IsNullable:=false)> _
Public Class INPUTSERVICEKKCESSCRS
    
    Private iNPUTSERVICEKKCESSCRField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("INPUT-SERVICE-KK-CESS-CR")> _
    Public Property INPUTSERVICEKKCESSCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICEKKCESSCRField
        End Get
        Set
            Me.iNPUTSERVICEKKCESSCRField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("KK-CESS-DSTRBTD-CRS", [Namespace]:="", IsNullable:=false)> _
Public Class KKCESSDSTRBTDCRS
    
    Private kKCESSDSTRBTDCRField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("KK-CESS-DSTRBTD-CR")> _
    Public Property KKCESSDSTRBTDCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.kKCESSDSTRBTDCRField
        End Get
        Set
            Me.kKCESSDSTRBTDCRField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("KK-CESS-NO-DSTRBTD-CRS", [Namespace]:="", IsNullable:=false)> _
Public Class KKCESSNODSTRBTDCRS
    
    Private kKCESSNODSTRBTDCRField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("KK-CESS-NO-DSTRBTD-CR")> _
    Public Property KKCESSNODSTRBTDCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.kKCESSNODSTRBTDCRField
        End Get
        Set
            Me.kKCESSNODSTRBTDCRField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("KK-CLOSING-BALANCES", [Namespace]:="", IsNullable:=false)> _
Public Class KKCLOSINGBALANCES
    
    Private kKCLOSINGBALANCEField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("KK-CLOSING-BALANCE")> _
    Public Property KKCLOSINGBALANCE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.kKCLOSINGBALANCEField
        End Get
        Set
            Me.kKCLOSINGBALANCEField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("OP-BAL-EDU-CESS-CRS", [Namespace]:="", IsNullable:=false)> _
Public Class OPBALEDUCESSCRS
    
    Private oPBALEDUCESSCRField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("OP-BAL-EDU-CESS-CR")> _
    Public Property OPBALEDUCESSCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPBALEDUCESSCRField
        End Get
        Set
            Me.oPBALEDUCESSCRField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("OP-BAL-CENVAT-CRS", [Namespace]:="", IsNullable:=false)> _
Public Class OPBALCENVATCRS
    
    Private oPBALCENVATCRField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("OP-BAL-CENVAT-CR")> _
    Public Property OPBALCENVATCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPBALCENVATCRField
        End Get
        Set
            Me.oPBALCENVATCRField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EDU-OPENING-BALANCES", [Namespace]:="", IsNullable:=false)> _
Public Class EDUOPENINGBALANCES
    
    Private eDUOPENINGBALANCEField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("EDU-OPENING-BALANCE")> _
    Public Property EDUOPENINGBALANCE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUOPENINGBALANCEField
        End Get
        Set
            Me.eDUOPENINGBALANCEField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SHEC-OPENING-BALANCES", [Namespace]:="", IsNullable:=false)> _
Public Class SHECOPENINGBALANCES
    
    Private sHECOPENINGBALANCEField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("SHEC-OPENING-BALANCE")> _
    Public Property SHECOPENINGBALANCE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECOPENINGBALANCEField
        End Get
        Set
            Me.sHECOPENINGBALANCEField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("OPENING-BALANCES", [Namespace]:="", IsNullable:=false)> _
Public Class OPENINGBALANCES
    
    Private oPENINGBALANCEField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("OPENING-BALANCE")> _
    Public Property OPENINGBALANCE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPENINGBALANCEField
        End Get
        Set
            Me.oPENINGBALANCEField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMOUNT-LATE-FEE-PAIDS", [Namespace]:="", IsNullable:=false)> _
Public Class AMOUNTLATEFEEPAIDS
    
    Private aMOUNTLATEFEEPAIDField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlElementAttribute("AMOUNT-LATE-FEE-PAID")> _
    Public Property AMOUNTLATEFEEPAID() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aMOUNTLATEFEEPAIDField
        End Get
        Set
            Me.aMOUNTLATEFEEPAIDField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("PENALTY-PAIDS", [Namespace]:="", IsNullable:=false)> _
Public Class PENALTYPAIDS
    
    Private pENALTYPAIDField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlElementAttribute("PENALTY-PAID")> _
    Public Property PENALTYPAID() As T_GENERAL_DATA_ONE()
        Get
            Return Me.pENALTYPAIDField
        End Get
        Set
            Me.pENALTYPAIDField = value
        End Set
    End Property
End Class

End Namespace

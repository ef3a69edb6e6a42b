Option Strict Off
Option Explicit On
Namespace V5
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=false, ElementName:="SHEC-CREDIT-TAKEN-ON")>  _
Public Class SHECCREDITTAKENON
    
    Private sHECINPUTSField() As T_GENERAL_DATA_TWO
    
    Private sHECCAPITALGOODSField() As T_GENERAL_DATA_TWO
    
    Private sHECDIRECTINPUTSERVICESRECDSField() As T_GENERAL_DATA_TWO
    
    Private sHECINPUTSERVICEDISTRIBUTORRECDSField() As T_GENERAL_DATA_TWO
    
    Private sHECLTUINTERUNITTRANSFERSField() As T_GENERAL_DATA_TWO
    
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC
    
    Private sHECCREDITTAKENOTHERSField() As T_GENERAL_DATA_TWO
    
    Private sHECTOTALSField() As T_GENERAL_DATA_FOUR
    
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-INPUTS", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-INPUT", IsNullable:=false)>  _
    Public Property SHECINPUTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECINPUTSField
        End Get
        Set
            Me.sHECINPUTSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-CAPITAL-GOODS", Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-CAPITAL-GOOD", IsNullable:=false)>  _
    Public Property SHECCAPITALGOODS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECCAPITALGOODSField
        End Get
        Set
            Me.sHECCAPITALGOODSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-DIRECT-INPUT-SERVICES-RECDS", Order:=2),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-DIRECT-INPUT-SERVICES-RECD", IsNullable:=false)>  _
    Public Property SHECDIRECTINPUTSERVICESRECDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECDIRECTINPUTSERVICESRECDSField
        End Get
        Set
            Me.sHECDIRECTINPUTSERVICESRECDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-INPUT-SERVICE-DISTRIBUTOR-RECDS", Order:=3),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-INPUT-SERVICE-DISTRIBUTOR-RECD", IsNullable:=false)>  _
    Public Property SHECINPUTSERVICEDISTRIBUTORRECDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECINPUTSERVICEDISTRIBUTORRECDSField
        End Get
        Set
            Me.sHECINPUTSERVICEDISTRIBUTORRECDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-LTU-INTER-UNIT-TRANSFERS", Order:=4),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-LTU-INTER-UNIT-TRANSFER", IsNullable:=false)>  _
    Public Property SHECLTUINTERUNITTRANSFERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECLTUINTERUNITTRANSFERSField
        End Get
        Set
            Me.sHECLTUINTERUNITTRANSFERSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS", Order:=5),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=false)>  _
    Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.pLEASESPECIFYSField
        End Get
        Set
            Me.pLEASESPECIFYSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-CREDIT-TAKEN-OTHERS", Order:=6),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-CREDIT-TAKEN-OTHER", IsNullable:=false)>  _
    Public Property SHECCREDITTAKENOTHERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECCREDITTAKENOTHERSField
        End Get
        Set
            Me.sHECCREDITTAKENOTHERSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-TOTALS", Order:=7),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-TOTAL", IsNullable:=false)>  _
    Public Property SHECTOTALS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.sHECTOTALSField
        End Get
        Set
            Me.sHECTOTALSField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=false, ElementName:="SHEC-CREDIT-UTILIZED")>  _
Public Class SHECCREDITUTILIZED
    
    Private pYMNTSHECCESSGOODSSERVICESField() As T_GENERAL_DATA_TWO
    
    Private sHECIPCAPITALGOODSREMCLEARANCESField() As T_GENERAL_DATA_TWO
    
    Private sHECINTERUNITTRANSFERLTUSField() As T_GENERAL_DATA_TWO
    
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC
    
    Private sHECCENVATUTILISEDOTHERSField() As T_GENERAL_DATA_TWO
    
    Private sHECTOTALUTCRSField() As T_GENERAL_DATA_FOUR
    
    <System.Xml.Serialization.XmlArrayAttribute("PYMNT-SHEC-CESS-GOODS-SERVICES", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-SHEC-CESS-GOODS-SERVICE", IsNullable:=false)>  _
    Public Property PYMNTSHECCESSGOODSSERVICES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTSHECCESSGOODSSERVICESField
        End Get
        Set
            Me.pYMNTSHECCESSGOODSSERVICESField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-IP-CAPITAL-GOODS-REM-CLEARANCES", Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-IP-CAPITAL-GOODS-REM-CLEARANCE", IsNullable:=false)>  _
    Public Property SHECIPCAPITALGOODSREMCLEARANCES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECIPCAPITALGOODSREMCLEARANCESField
        End Get
        Set
            Me.sHECIPCAPITALGOODSREMCLEARANCESField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-INTER-UNIT-TRANSFER-LTUS", Order:=2),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-INTER-UNIT-TRANSFER-LTU", IsNullable:=false)>  _
    Public Property SHECINTERUNITTRANSFERLTUS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECINTERUNITTRANSFERLTUSField
        End Get
        Set
            Me.sHECINTERUNITTRANSFERLTUSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS", Order:=3),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=false)>  _
    Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.pLEASESPECIFYSField
        End Get
        Set
            Me.pLEASESPECIFYSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-CENVAT-UTILISED-OTHERS", Order:=4),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-CENVAT-UTILISED-OTHER", IsNullable:=false)>  _
    Public Property SHECCENVATUTILISEDOTHERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECCENVATUTILISEDOTHERSField
        End Get
        Set
            Me.sHECCENVATUTILISEDOTHERSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-TOTAL-UT-CRS", Order:=5),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-TOTAL-UT-CR", IsNullable:=false)>  _
    Public Property SHECTOTALUTCRS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.sHECTOTALUTCRSField
        End Get
        Set
            Me.sHECTOTALUTCRSField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=false)>  _
Public Class DISTRIBUTOR
    
    Private sTCECENVATCRSField As STCECENVATCRS
    
    Private eDUCESSCENVATCRSField As EDUCESSCENVATCRS
    
    Private sHECESSCENVATCRSField As SHECESSCENVATCRS
    
    Private sELFASSESSMENTMEMORANDUMField As SELFASSESSMENTMEMORANDUM
    
    <System.Xml.Serialization.XmlElementAttribute("ST-CE-CENVAT-CRS", Order:=0)>  _
    Public Property STCECENVATCRS() As STCECENVATCRS
        Get
            Return Me.sTCECENVATCRSField
        End Get
        Set
            Me.sTCECENVATCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("EDU-CESS-CENVAT-CRS", Order:=1)>  _
    Public Property EDUCESSCENVATCRS() As EDUCESSCENVATCRS
        Get
            Return Me.eDUCESSCENVATCRSField
        End Get
        Set
            Me.eDUCESSCENVATCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("SHE-CESS-CENVAT-CRS", Order:=2)>  _
    Public Property SHECESSCENVATCRS() As SHECESSCENVATCRS
        Get
            Return Me.sHECESSCENVATCRSField
        End Get
        Set
            Me.sHECESSCENVATCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("SELF-ASSESSMENT-MEMORANDUM", Order:=3)>  _
    Public Property SELFASSESSMENTMEMORANDUM() As SELFASSESSMENTMEMORANDUM
        Get
            Return Me.sELFASSESSMENTMEMORANDUMField
        End Get
        Set
            Me.sELFASSESSMENTMEMORANDUMField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=false, ElementName:="ST-CE-CENVAT-CRS")>  _
Public Class STCECENVATCRS
    
    Private oPBALCENVATCRSField() As T_GENERAL_DATA_TWO
    
    Private iNPUTSERVICECRSField() As T_GENERAL_DATA_TWO
    
    Private dITRIBUTEDCREDITSField() As T_GENERAL_DATA_TWO
    
    Private cREDITNOTELIGIBLEDISTRIBUTIONSField() As T_GENERAL_DATA_TWO
    
    Private cLOSINGBALANCESField() As T_GENERAL_DATA_FOUR
    
    <System.Xml.Serialization.XmlArrayAttribute("OP-BAL-CENVAT-CRS", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("OP-BAL-CENVAT-CR", IsNullable:=false)>  _
    Public Property OPBALCENVATCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPBALCENVATCRSField
        End Get
        Set
            Me.oPBALCENVATCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("INPUT-SERVICE-CRS", Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("INPUT-SERVICE-CR", IsNullable:=false)>  _
    Public Property INPUTSERVICECRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICECRSField
        End Get
        Set
            Me.iNPUTSERVICECRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("DITRIBUTED-CREDITS", Order:=2),  _
     System.Xml.Serialization.XmlArrayItemAttribute("DITRIBUTED-CREDIT", IsNullable:=false)>  _
    Public Property DITRIBUTEDCREDITS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.dITRIBUTEDCREDITSField
        End Get
        Set
            Me.dITRIBUTEDCREDITSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("CREDIT-NOT-ELIGIBLE-DISTRIBUTIONS", Order:=3),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CREDIT-NOT-ELIGIBLE-DISTRIBUTION", IsNullable:=false)>  _
    Public Property CREDITNOTELIGIBLEDISTRIBUTIONS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cREDITNOTELIGIBLEDISTRIBUTIONSField
        End Get
        Set
            Me.cREDITNOTELIGIBLEDISTRIBUTIONSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("CLOSING-BALANCES", Order:=4),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CLOSING-BALANCE", IsNullable:=false)>  _
    Public Property CLOSINGBALANCES() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.cLOSINGBALANCESField
        End Get
        Set
            Me.cLOSINGBALANCESField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=false, ElementName:="EDU-CESS-CENVAT-CRS")>  _
Public Class EDUCESSCENVATCRS
    
    Private oPBALEDUCESSCRSField() As T_GENERAL_DATA_TWO
    
    Private iNPUTSERVICEEDUCESSCRSField() As T_GENERAL_DATA_TWO
    
    Private eDUCESSDSTRBTDCRSField() As T_GENERAL_DATA_TWO
    
    Private eDUCESSNODSTRBTDCRSField() As T_GENERAL_DATA_TWO
    
    Private eDUCLOSINGBALANCESField() As T_GENERAL_DATA_FOUR
    
    <System.Xml.Serialization.XmlArrayAttribute("OP-BAL-EDU-CESS-CRS", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("OP-BAL-EDU-CESS-CR", IsNullable:=false)>  _
    Public Property OPBALEDUCESSCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPBALEDUCESSCRSField
        End Get
        Set
            Me.oPBALEDUCESSCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("INPUT-SERVICE-EDU-CESS-CRS", Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("INPUT-SERVICE-EDU-CESS-CR", IsNullable:=false)>  _
    Public Property INPUTSERVICEEDUCESSCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICEEDUCESSCRSField
        End Get
        Set
            Me.iNPUTSERVICEEDUCESSCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("EDU-CESS-DSTRBTD-CRS", Order:=2),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-CESS-DSTRBTD-CR", IsNullable:=false)>  _
    Public Property EDUCESSDSTRBTDCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUCESSDSTRBTDCRSField
        End Get
        Set
            Me.eDUCESSDSTRBTDCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("EDU-CESS-NO-DSTRBTD-CRS", Order:=3),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-CESS-NO-DSTRBTD-CR", IsNullable:=false)>  _
    Public Property EDUCESSNODSTRBTDCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUCESSNODSTRBTDCRSField
        End Get
        Set
            Me.eDUCESSNODSTRBTDCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("EDU-CLOSING-BALANCES", Order:=4),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-CLOSING-BALANCE", IsNullable:=false)>  _
    Public Property EDUCLOSINGBALANCES() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.eDUCLOSINGBALANCESField
        End Get
        Set
            Me.eDUCLOSINGBALANCESField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=false, ElementName:="SHE-CESS-CENVAT-CRS")>  _
Public Class SHECESSCENVATCRS
    
    Private oPBALSHECESSCRSField() As T_GENERAL_DATA_TWO
    
    Private iNPUTSERVICESHECESSCRSField() As T_GENERAL_DATA_TWO
    
    Private sHECESSDSTRBTDCRSField() As T_GENERAL_DATA_TWO
    
    Private sHECESSNODSTRBTDCRSField() As T_GENERAL_DATA_TWO
    
    Private sHECLOSINGBALANCESField() As T_GENERAL_DATA_FOUR
    
    <System.Xml.Serialization.XmlArrayAttribute("OP-BAL-SHE-CESS-CRS", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("OP-BAL-SHE-CESS-CR", IsNullable:=false)>  _
    Public Property OPBALSHECESSCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPBALSHECESSCRSField
        End Get
        Set
            Me.oPBALSHECESSCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("INPUT-SERVICE-SHE-CESS-CRS", Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("INPUT-SERVICE-SHE-CESS-CR", IsNullable:=false)>  _
    Public Property INPUTSERVICESHECESSCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICESHECESSCRSField
        End Get
        Set
            Me.iNPUTSERVICESHECESSCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SHE-CESS-DSTRBTD-CRS", Order:=2),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHE-CESS-DSTRBTD-CR", IsNullable:=false)>  _
    Public Property SHECESSDSTRBTDCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECESSDSTRBTDCRSField
        End Get
        Set
            Me.sHECESSDSTRBTDCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SHE-CESS-NO-DSTRBTD-CRS", Order:=3),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHE-CESS-NO-DSTRBTD-CR", IsNullable:=false)>  _
    Public Property SHECESSNODSTRBTDCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECESSNODSTRBTDCRSField
        End Get
        Set
            Me.sHECESSNODSTRBTDCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SHE-CLOSING-BALANCES", Order:=4),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHE-CLOSING-BALANCE", IsNullable:=false)>  _
    Public Property SHECLOSINGBALANCES() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.sHECLOSINGBALANCESField
        End Get
        Set
            Me.sHECLOSINGBALANCESField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=false, ElementName:="SELF-ASSESSMENT-MEMORANDUM")>  _
Public Class SELFASSESSMENTMEMORANDUM
    
    Private dECLPARTICULARField As AT_BOOLEAN_YN
    
    Private dECLCENVATField As AT_BOOLEAN_YN
    
    Private dECLINTRSTLVBLField As AT_BOOLEAN_YN
    
    Private dECLLATEFILNGField As AT_BOOLEAN_YN
    
    Private dECLAUTHField As AT_BOOLEAN_YN
    
    Private nAMEField As String
    
    Private pLACEField As String
    
    Private dATEField As String
    
    Private sTRPIDNOField As String
    
    Private sTRPNAMEField As String
    
    <System.Xml.Serialization.XmlElementAttribute("DECL-PARTICULAR", Order:=0)>  _
    Public Property DECLPARTICULAR() As AT_BOOLEAN_YN
        Get
            Return Me.dECLPARTICULARField
        End Get
        Set
            Me.dECLPARTICULARField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("DECL-CENVAT", Order:=1)>  _
    Public Property DECLCENVAT() As AT_BOOLEAN_YN
        Get
            Return Me.dECLCENVATField
        End Get
        Set
            Me.dECLCENVATField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("DECL-INTRST-LVBL", Order:=2)>  _
    Public Property DECLINTRSTLVBL() As AT_BOOLEAN_YN
        Get
            Return Me.dECLINTRSTLVBLField
        End Get
        Set
            Me.dECLINTRSTLVBLField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("DECL-LATE-FILNG", Order:=3)>  _
    Public Property DECLLATEFILNG() As AT_BOOLEAN_YN
        Get
            Return Me.dECLLATEFILNGField
        End Get
        Set
            Me.dECLLATEFILNGField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("DECL-AUTH", Order:=4)>  _
    Public Property DECLAUTH() As AT_BOOLEAN_YN
        Get
            Return Me.dECLAUTHField
        End Get
        Set
            Me.dECLAUTHField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property NAME() As String
        Get
            Return Me.nAMEField
        End Get
        Set
            Me.nAMEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property PLACE() As String
        Get
            Return Me.pLACEField
        End Get
        Set
            Me.pLACEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property [DATE]() As String
        Get
            Return Me.dATEField
        End Get
        Set
            Me.dATEField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("STRP-IDNO", Order:=8)>  _
    Public Property STRPIDNO() As String
        Get
            Return Me.sTRPIDNOField
        End Get
        Set
            Me.sTRPIDNOField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("STRP-NAME", Order:=9)>  _
    Public Property STRPNAME() As String
        Get
            Return Me.sTRPNAMEField
        End Get
        Set
            Me.sTRPNAMEField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=false, ElementName:="ADVANCE-PAYMENT-AMOUNT-DEPOSITEDS")>  _
Public Class ADVANCEPAYMENTAMOUNTDEPOSITEDS
    
    Private aDVANCEPAYMENTAMOUNTDEPOSITEDField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlElementAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITED", Order:=0)>  _
    Public Property ADVANCEPAYMENTAMOUNTDEPOSITED() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCEPAYMENTAMOUNTDEPOSITEDField
        End Get
        Set
            Me.aDVANCEPAYMENTAMOUNTDEPOSITEDField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=false, ElementName:="ADVANCE-SBC-CESS-PAYMENT-AMOUNT-DEPOSITEDS")>  _
Public Class ADVANCESBCCESSPAYMENTAMOUNTDEPOSITEDS
    
    Private aDVANCESBCCESSPAYMENTAMOUNTDEPOSITEDField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlElementAttribute("ADVANCE-SBC-CESS-PAYMENT-AMOUNT-DEPOSITED", Order:=0)>  _
    Public Property ADVANCESBCCESSPAYMENTAMOUNTDEPOSITED() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCESBCCESSPAYMENTAMOUNTDEPOSITEDField
        End Get
        Set
            Me.aDVANCESBCCESSPAYMENTAMOUNTDEPOSITEDField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=false, ElementName:="ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS")>  _
Public Class ADVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDS
    
    Private aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlElementAttribute("ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITED", Order:=0)>  _
    Public Property ADVANCEEDUCESSPAYMENTAMOUNTDEPOSITED() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDField
        End Get
        Set
            Me.aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=false, ElementName:="ADVANCE-SEC-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS")>  _
Public Class ADVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDS
    
    Private aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlElementAttribute("ADVANCE-SEC-EDU-CESS-PAYMENT-AMOUNT-DEPOSITED", Order:=0)>  _
    Public Property ADVANCESECEDUCESSPAYMENTAMOUNTDEPOSITED() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDField
        End Get
        Set
            Me.aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=false, ElementName:="ADVANCE-PAYMENT-CHALLAN-NUMBERS")>  _
Public Class ADVANCEPAYMENTCHALLANNUMBERS
    
    Private aDVANCEPAYMENTCHALLANNUMBERField() As ADVANCEPAYMENTCHALLANNUMBER
    
    <System.Xml.Serialization.XmlElementAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBER", Order:=0)>  _
    Public Property ADVANCEPAYMENTCHALLANNUMBER() As ADVANCEPAYMENTCHALLANNUMBER()
        Get
            Return Me.aDVANCEPAYMENTCHALLANNUMBERField
        End Get
        Set
            Me.aDVANCEPAYMENTCHALLANNUMBERField = value
        End Set
    End Property
End Class
End Namespace

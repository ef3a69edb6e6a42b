Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace V5
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("CENVAT-CR-EDU-CESS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class CENVATCREDUCESS
        Inherits Object
        
        Private eDUOPENINGBALANCESField() As T_GENERAL_DATA_TWO
        
        Private eDUCREDITTAKENONField As EDUCREDITTAKENON
        
        Private eDUCREDITUTILIZEDField As EDUCREDITUTILIZED
        
        Private eDUCENVATCLOBALSField() As T_GENERAL_DATA_FOUR
        
        <System.Xml.Serialization.XmlArrayAttribute("EDU-OPENING-BALANCES", Order:=0), _
         System.Xml.Serialization.XmlArrayItemAttribute("EDU-OPENING-BALANCE", IsNullable:=False)> _
        Public Property EDUOPENINGBALANCES() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDUOPENINGBALANCESField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.eDUOPENINGBALANCESField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElement("EDU-CREDIT-TAKEN-ON", Order:=1)> _
        Public Property EDUCREDITTAKENON() As EDUCREDITTAKENON
            Get
                Return Me.eDUCREDITTAKENONField
            End Get
            Set(value As EDUCREDITTAKENON)
                Me.eDUCREDITTAKENONField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElement("EDU-CREDIT-UTILIZED", Order:=2)> _
        Public Property EDUCREDITUTILIZED() As EDUCREDITUTILIZED
            Get
                Return Me.eDUCREDITUTILIZEDField
            End Get
            Set(value As EDUCREDITUTILIZED)
                Me.eDUCREDITUTILIZEDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute("EDU-CENVAT-CLO-BALS", Order:=3), _
         System.Xml.Serialization.XmlArrayItemAttribute("EDU-CENVAT-CLO-BAL", IsNullable:=False)> _
        Public Property EDUCENVATCLOBALS() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.eDUCENVATCLOBALSField
            End Get
            Set(value As T_GENERAL_DATA_FOUR())
                Me.eDUCENVATCLOBALSField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("EDU-CREDIT-TAKEN-ON", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class EDUCREDITTAKENON
        Inherits Object
        
        Private eDUINPUTSField() As T_GENERAL_DATA_TWO
        
        Private eDUCAPITALGOODSField() As T_GENERAL_DATA_TWO
        
        Private eDUDIRECTINPUTSERVICESRECDSField() As T_GENERAL_DATA_TWO
        
        Private eDUINPUTSERVICEDISTRIBUTORRECDSField() As T_GENERAL_DATA_TWO
        
        Private eDULTUINTERUNITTRANSFERSField() As T_GENERAL_DATA_TWO
        
        Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC
        
        Private eDUCREDITTAKENOTHERSField() As T_GENERAL_DATA_TWO
        
        Private eDUTOTALSField() As T_GENERAL_DATA_FOUR
        
        <System.Xml.Serialization.XmlArrayAttribute("EDU-INPUTS", Order:=0), _
         System.Xml.Serialization.XmlArrayItemAttribute("EDU-INPUT", IsNullable:=False)> _
        Public Property EDUINPUTS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDUINPUTSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.eDUINPUTSField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute("EDU-CAPITAL-GOODS", Order:=1), _
         System.Xml.Serialization.XmlArrayItemAttribute("EDU-CAPITAL-GOOD", IsNullable:=False)> _
        Public Property EDUCAPITALGOODS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDUCAPITALGOODSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.eDUCAPITALGOODSField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute("EDU-DIRECT-INPUT-SERVICES-RECDS", Order:=2), _
         System.Xml.Serialization.XmlArrayItemAttribute("EDU-DIRECT-INPUT-SERVICES-RECD", IsNullable:=False)> _
        Public Property EDUDIRECTINPUTSERVICESRECDS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDUDIRECTINPUTSERVICESRECDSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.eDUDIRECTINPUTSERVICESRECDSField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute("EDU-INPUT-SERVICE-DISTRIBUTOR-RECDS", Order:=3), _
         System.Xml.Serialization.XmlArrayItemAttribute("EDU-INPUT-SERVICE-DISTRIBUTOR-RECD", IsNullable:=False)> _
        Public Property EDUINPUTSERVICEDISTRIBUTORRECDS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDUINPUTSERVICEDISTRIBUTORRECDSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.eDUINPUTSERVICEDISTRIBUTORRECDSField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute("EDU-LTU-INTER-UNIT-TRANSFERS", Order:=4), _
         System.Xml.Serialization.XmlArrayItemAttribute("EDU-LTU-INTER-UNIT-TRANSFER", IsNullable:=False)> _
        Public Property EDULTUINTERUNITTRANSFERS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDULTUINTERUNITTRANSFERSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.eDULTUINTERUNITTRANSFERSField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS", Order:=5), _
         System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=False)> _
        Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
            Get
                Return Me.pLEASESPECIFYSField
            End Get
            Set(value As T_GENERAL_DATA_SPEC())
                Me.pLEASESPECIFYSField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute("EDU-CREDIT-TAKEN-OTHERS", Order:=6), _
         System.Xml.Serialization.XmlArrayItemAttribute("EDU-CREDIT-TAKEN-OTHER", IsNullable:=False)> _
        Public Property EDUCREDITTAKENOTHERS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDUCREDITTAKENOTHERSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.eDUCREDITTAKENOTHERSField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute("EDU-TOTALS", Order:=7), _
         System.Xml.Serialization.XmlArrayItemAttribute("EDU-TOTAL", IsNullable:=False)> _
        Public Property EDUTOTALS() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.eDUTOTALSField
            End Get
            Set(value As T_GENERAL_DATA_FOUR())
                Me.eDUTOTALSField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("EDU-CREDIT-UTILIZED", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class EDUCREDITUTILIZED
        Inherits Object
        
        Private pYMNTEDUCESSGOODSSERVICESField() As T_GENERAL_DATA_TWO
        
        Private eDUIPCAPITALGOODSREMCLEARANCESField() As T_GENERAL_DATA_TWO
        
        Private eXCISEPYMNTSField() As T_GENERAL_DATA_TWO
        
        Private pYMNTEDCESSSERVICESField() As T_GENERAL_DATA_TWO
        
        Private pYMNTEDCESSGOODSField() As T_GENERAL_DATA_TWO
        
        Private eDUINTERUNITTRANSFERLTUSField() As T_GENERAL_DATA_TWO
        
        Private fIVEBPAYMENTRULESIXSField() As T_GENERAL_DATA_TWO
        
        Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC
        
        Private eDUCENVATUTILISEDOTHERSField() As T_GENERAL_DATA_TWO
        
        Private eDUTOTALUTCRSField() As T_GENERAL_DATA_FOUR
        
        <System.Xml.Serialization.XmlArrayAttribute("PYMNT-EDU-CESS-GOODS-SERVICES", Order:=0), _
         System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-EDU-CESS-GOODS-SERVICE", IsNullable:=False)> _
        Public Property PYMNTEDUCESSGOODSSERVICES() As T_GENERAL_DATA_TWO()
            Get
                Return Me.pYMNTEDUCESSGOODSSERVICESField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.pYMNTEDUCESSGOODSSERVICESField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute("EDU-IP-CAPITAL-GOODS-REM-CLEARANCES", Order:=1), _
         System.Xml.Serialization.XmlArrayItemAttribute("EDU-IP-CAPITAL-GOODS-REM-CLEARANCE", IsNullable:=False)> _
        Public Property EDUIPCAPITALGOODSREMCLEARANCES() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDUIPCAPITALGOODSREMCLEARANCESField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.eDUIPCAPITALGOODSREMCLEARANCESField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute("EXCISE-PYMNTS", Order:=2), _
         System.Xml.Serialization.XmlArrayItemAttribute("EXCISE-PYMNT", IsNullable:=False)> _
        Public Property EXCISEPYMNTS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eXCISEPYMNTSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.eXCISEPYMNTSField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute("PYMNT-ED-CESS-SERVICES", Order:=3), _
         System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-ED-CESS-SERVICE", IsNullable:=False)> _
        Public Property PYMNTEDCESSSERVICES() As T_GENERAL_DATA_TWO()
            Get
                Return Me.pYMNTEDCESSSERVICESField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.pYMNTEDCESSSERVICESField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute("PYMNT-ED-CESS-GOODS", Order:=4), _
         System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-ED-CESS-GOOD", IsNullable:=False)> _
        Public Property PYMNTEDCESSGOODS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.pYMNTEDCESSGOODSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.pYMNTEDCESSGOODSField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute("EDU-INTER-UNIT-TRANSFER-LTUS", Order:=5), _
         System.Xml.Serialization.XmlArrayItemAttribute("EDU-INTER-UNIT-TRANSFER-LTU", IsNullable:=False)> _
        Public Property EDUINTERUNITTRANSFERLTUS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDUINTERUNITTRANSFERLTUSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.eDUINTERUNITTRANSFERLTUSField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute("FIVE-B-PAYMENT-RULE-SIXS", Order:=6), _
         System.Xml.Serialization.XmlArrayItemAttribute("FIVE-B-PAYMENT-RULE-SIX", IsNullable:=False)> _
        Public Property FIVEBPAYMENTRULESIXS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.fIVEBPAYMENTRULESIXSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.fIVEBPAYMENTRULESIXSField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS", Order:=7), _
         System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=False)> _
        Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
            Get
                Return Me.pLEASESPECIFYSField
            End Get
            Set(value As T_GENERAL_DATA_SPEC())
                Me.pLEASESPECIFYSField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute("EDU-CENVAT-UTILISED-OTHERS", Order:=8), _
         System.Xml.Serialization.XmlArrayItemAttribute("EDU-CENVAT-UTILISED-OTHER", IsNullable:=False)> _
        Public Property EDUCENVATUTILISEDOTHERS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDUCENVATUTILISEDOTHERSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.eDUCENVATUTILISEDOTHERSField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute("EDU-TOTAL-UT-CRS", Order:=9), _
         System.Xml.Serialization.XmlArrayItemAttribute("EDU-TOTAL-UT-CR", IsNullable:=False)> _
        Public Property EDUTOTALUTCRS() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.eDUTOTALUTCRSField
            End Get
            Set(value As T_GENERAL_DATA_FOUR())
                Me.eDUTOTALUTCRSField = value
            End Set
        End Property
    End Class
End Namespace

Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace V5

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("CREDIT-TAKEN-ON", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class CREDITTAKENON
        Inherits Object

        Private iNPUTSField() As T_GENERAL_DATA_TWO

        Private cAPITALGOODSField() As T_GENERAL_DATA_TWO

        Private dIRECTINPUTSERVICESRECDSField() As T_GENERAL_DATA_TWO

        Private iNPUTSERVICEDISTRIBUTORRECDSField() As T_GENERAL_DATA_TWO

        Private lTUINTERUNITTRANSFERSField() As T_GENERAL_DATA_TWO

        Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC

        Private cREDITTAKENOTHERSField() As T_GENERAL_DATA_TWO

        Private tOTALSField() As T_GENERAL_DATA_FOUR

        <System.Xml.Serialization.XmlArrayAttribute(Order:=0), _
         System.Xml.Serialization.XmlArrayItemAttribute("INPUT", IsNullable:=False)> _
        Public Property INPUTS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.iNPUTSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.iNPUTSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("CAPITAL-GOODS", Order:=1), _
         System.Xml.Serialization.XmlArrayItemAttribute("CAPITAL-GOOD", IsNullable:=False)> _
        Public Property CAPITALGOODS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.cAPITALGOODSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.cAPITALGOODSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("DIRECT-INPUT-SERVICES-RECDS", Order:=2), _
         System.Xml.Serialization.XmlArrayItemAttribute("DIRECT-INPUT-SERVICES-RECD", IsNullable:=False)> _
        Public Property DIRECTINPUTSERVICESRECDS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.dIRECTINPUTSERVICESRECDSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.dIRECTINPUTSERVICESRECDSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("INPUT-SERVICE-DISTRIBUTOR-RECDS", Order:=3), _
         System.Xml.Serialization.XmlArrayItemAttribute("INPUT-SERVICE-DISTRIBUTOR-RECD", IsNullable:=False)> _
        Public Property INPUTSERVICEDISTRIBUTORRECDS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.iNPUTSERVICEDISTRIBUTORRECDSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.iNPUTSERVICEDISTRIBUTORRECDSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("LTU-INTER-UNIT-TRANSFERS", Order:=4), _
         System.Xml.Serialization.XmlArrayItemAttribute("LTU-INTER-UNIT-TRANSFER", IsNullable:=False)> _
        Public Property LTUINTERUNITTRANSFERS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.lTUINTERUNITTRANSFERSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.lTUINTERUNITTRANSFERSField = value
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

        <System.Xml.Serialization.XmlArrayAttribute("CREDIT-TAKEN-OTHERS", Order:=6), _
         System.Xml.Serialization.XmlArrayItemAttribute("CREDIT-TAKEN-OTHER", IsNullable:=False)> _
        Public Property CREDITTAKENOTHERS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.cREDITTAKENOTHERSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.cREDITTAKENOTHERSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute(Order:=7), _
         System.Xml.Serialization.XmlArrayItemAttribute("TOTAL", IsNullable:=False)> _
        Public Property TOTALS() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.tOTALSField
            End Get
            Set(value As T_GENERAL_DATA_FOUR())
                Me.tOTALSField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("CREDIT-UTILIZED", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class CREDITUTILIZED
        Inherits Object

        Private sTPYMNTSField() As T_GENERAL_DATA_TWO

        Private eDCESSPYMNTSField() As T_GENERAL_DATA_TWO

        Private sHECCESSPYMNTSField() As T_GENERAL_DATA_TWO

        Private eXCISEPYMNTSField() As T_GENERAL_DATA_TWO

        Private pYMNTEDCESSSERVICESField() As T_GENERAL_DATA_TWO

        Private pYMNTEDCESSGOODSField() As T_GENERAL_DATA_TWO

        Private iPCAPITALGOODSREMCLEARANCESField() As T_GENERAL_DATA_TWO

        Private iNTERUNITTRANSFERLTUSField() As T_GENERAL_DATA_TWO

        Private fIVEBPAYMENTRULESIXSField() As T_GENERAL_DATA_TWO

        Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC

        Private cENVATUTILISEDOTHERSField() As T_GENERAL_DATA_TWO

        Private tOTALUTCRSField() As T_GENERAL_DATA_FOUR

        <System.Xml.Serialization.XmlArrayAttribute("ST-PYMNTS", Order:=0), _
         System.Xml.Serialization.XmlArrayItemAttribute("ST-PYMNT", IsNullable:=False)> _
        Public Property STPYMNTS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sTPYMNTSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.sTPYMNTSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("ED-CESS-PYMNTS", Order:=1), _
         System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-PYMNT", IsNullable:=False)> _
        Public Property EDCESSPYMNTS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDCESSPYMNTSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.eDCESSPYMNTSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("SHEC-CESS-PYMNTS", Order:=2), _
         System.Xml.Serialization.XmlArrayItemAttribute("SHEC-CESS-PYMNT", IsNullable:=False)> _
        Public Property SHECCESSPYMNTS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sHECCESSPYMNTSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.sHECCESSPYMNTSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("EXCISE-PYMNTS", Order:=3), _
         System.Xml.Serialization.XmlArrayItemAttribute("EXCISE-PYMNT", IsNullable:=False)> _
        Public Property EXCISEPYMNTS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eXCISEPYMNTSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.eXCISEPYMNTSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("PYMNT-ED-CESS-SERVICES", Order:=4), _
         System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-ED-CESS-SERVICE", IsNullable:=False)> _
        Public Property PYMNTEDCESSSERVICES() As T_GENERAL_DATA_TWO()
            Get
                Return Me.pYMNTEDCESSSERVICESField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.pYMNTEDCESSSERVICESField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("PYMNT-ED-CESS-GOODS", Order:=5), _
         System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-ED-CESS-GOOD", IsNullable:=False)> _
        Public Property PYMNTEDCESSGOODS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.pYMNTEDCESSGOODSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.pYMNTEDCESSGOODSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("IP-CAPITAL-GOODS-REM-CLEARANCES", Order:=6), _
         System.Xml.Serialization.XmlArrayItemAttribute("IP-CAPITAL-GOODS-REM-CLEARANCE", IsNullable:=False)> _
        Public Property IPCAPITALGOODSREMCLEARANCES() As T_GENERAL_DATA_TWO()
            Get
                Return Me.iPCAPITALGOODSREMCLEARANCESField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.iPCAPITALGOODSREMCLEARANCESField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("INTER-UNIT-TRANSFER-LTUS", Order:=7), _
         System.Xml.Serialization.XmlArrayItemAttribute("INTER-UNIT-TRANSFER-LTU", IsNullable:=False)> _
        Public Property INTERUNITTRANSFERLTUS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.iNTERUNITTRANSFERLTUSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.iNTERUNITTRANSFERLTUSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("FIVE-B-PAYMENT-RULE-SIXS", Order:=8), _
         System.Xml.Serialization.XmlArrayItemAttribute("FIVE-B-PAYMENT-RULE-SIX", IsNullable:=False)> _
        Public Property FIVEBPAYMENTRULESIXS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.fIVEBPAYMENTRULESIXSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.fIVEBPAYMENTRULESIXSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS", Order:=9), _
         System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=False)> _
        Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
            Get
                Return Me.pLEASESPECIFYSField
            End Get
            Set(value As T_GENERAL_DATA_SPEC())
                Me.pLEASESPECIFYSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("CENVAT-UTILISED-OTHERS", Order:=10), _
         System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-UTILISED-OTHER", IsNullable:=False)> _
        Public Property CENVATUTILISEDOTHERS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.cENVATUTILISEDOTHERSField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.cENVATUTILISEDOTHERSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("TOTAL-UT-CRS", Order:=11), _
         System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-UT-CR", IsNullable:=False)> _
        Public Property TOTALUTCRS() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.tOTALUTCRSField
            End Get
            Set(value As T_GENERAL_DATA_FOUR())
                Me.tOTALUTCRSField = value
            End Set
        End Property
    End Class
End Namespace

Option Strict Off
Option Explicit On

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CREDIT-TAKEN-OTHERS", Namespace:="", IsNullable:=False)> _
Public Class CREDITTAKENOTHERS

    Private cREDITTAKENOTHERField() As T_GENERAL_DATA_TWO

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CREDIT-TAKEN-OTHER")> _
    Public Property CREDITTAKENOTHER() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cREDITTAKENOTHERField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.cREDITTAKENOTHERField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SHEC-CENVAT-UTILISED-OTHERS", Namespace:="", IsNullable:=False)> _
Public Class SHECCENVATUTILISEDOTHERS

    Private sHECCENVATUTILISEDOTHERField() As T_GENERAL_DATA_TWO

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SHEC-CENVAT-UTILISED-OTHER")> _
    Public Property SHECCENVATUTILISEDOTHER() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECCENVATUTILISEDOTHERField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECCENVATUTILISEDOTHERField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EDU-CENVAT-UTILISED-OTHERS", Namespace:="", IsNullable:=False)> _
Public Class EDUCENVATUTILISEDOTHERS

    Private eDUCENVATUTILISEDOTHERField() As T_GENERAL_DATA_TWO

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("EDU-CENVAT-UTILISED-OTHER")> _
    Public Property EDUCENVATUTILISEDOTHER() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUCENVATUTILISEDOTHERField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eDUCENVATUTILISEDOTHERField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CENVAT-UTILISED-OTHERS", Namespace:="", IsNullable:=False)> _
Public Class CENVATUTILISEDOTHERS

    Private cENVATUTILISEDOTHERField() As T_GENERAL_DATA_TWO

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CENVAT-UTILISED-OTHER")> _
    Public Property CENVATUTILISEDOTHER() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cENVATUTILISEDOTHERField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.cENVATUTILISEDOTHERField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("PLEASE-SPECIFYS", Namespace:="", IsNullable:=False)> _
Public Class PLEASESPECIFYS

    Private pLEASESPECIFYField() As T_GENERAL_DATA_SPEC

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PLEASE-SPECIFY")> _
    Public Property PLEASESPECIFY() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.pLEASESPECIFYField
        End Get
        Set(ByVal value As T_GENERAL_DATA_SPEC())
            Me.pLEASESPECIFYField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("LTU-INTER-UNIT-TRANSFERS", Namespace:="", IsNullable:=False)> _
Public Class LTUINTERUNITTRANSFERS

    Private lTUINTERUNITTRANSFERField() As T_GENERAL_DATA_TWO

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("LTU-INTER-UNIT-TRANSFER")> _
    Public Property LTUINTERUNITTRANSFER() As T_GENERAL_DATA_TWO()
        Get
            Return Me.lTUINTERUNITTRANSFERField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.lTUINTERUNITTRANSFERField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMT-CHRD-RECVD-NON-TAX-OTHR-TERITRYS", Namespace:="", IsNullable:=False)> _
Public Class AMTCHRDRECVDNONTAXOTHRTERITRYS

    Private aMTCHRDRECVDNONTAXOTHRTERITRYField() As T_GENERAL_DATA_PAYABLE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AMT-CHRD-RECVD-NON-TAX-OTHR-TERITRY")> _
    Public Property AMTCHRDRECVDNONTAXOTHRTERITRY() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTCHRDRECVDNONTAXOTHRTERITRYField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aMTCHRDRECVDNONTAXOTHRTERITRYField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMT-CHRD-RECVD-NON-TAX-TERITRYS", Namespace:="", IsNullable:=False)> _
Public Class AMTCHRDRECVDNONTAXTERITRYS

    Private aMTCHRDRECVDNONTAXTERITRYField() As T_GENERAL_DATA_PAYABLE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AMT-CHRD-RECVD-NON-TAX-TERITRY")> _
    Public Property AMTCHRDRECVDNONTAXTERITRY() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTCHRDRECVDNONTAXTERITRYField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aMTCHRDRECVDNONTAXTERITRYField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNYS", Namespace:="", IsNullable:=False)> _
Public Class MNYEQUIVCONSRECVDOTHTHANMNYS

    Private mNYEQUIVCONSRECVDOTHTHANMNYField() As T_GENERAL_DATA_PAYABLE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNY")> _
    Public Property MNYEQUIVCONSRECVDOTHTHANMNY() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.mNYEQUIVCONSRECVDOTHTHANMNYField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.mNYEQUIVCONSRECVDOTHTHANMNYField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("NOTIFICATION-ABT-NUMBERS", Namespace:="", IsNullable:=False)> _
Public Class NOTIFICATIONABTNUMBERS

    Private aBTNOTIFICATIONNUMBERDETField() As ABTNOTIFICATIONNUMBERDET

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ABT-NOTIFICATION-NUMBER-DET")> _
    Public Property ABTNOTIFICATIONNUMBERDET() As ABTNOTIFICATIONNUMBERDET()
        Get
            Return Me.aBTNOTIFICATIONNUMBERDETField
        End Get
        Set(ByVal value As ABTNOTIFICATIONNUMBERDET())
            Me.aBTNOTIFICATIONNUMBERDETField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("NOTIFICATION-NUMBERS", Namespace:="", IsNullable:=False)> _
Public Class NOTIFICATIONNUMBERS

    Private eNOTIFICATIONNUMBERDETField() As ENOTIFICATIONNUMBERDET

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("E-NOTIFICATION-NUMBER-DET")> _
    Public Property ENOTIFICATIONNUMBERDET() As ENOTIFICATIONNUMBERDET()
        Get
            Return Me.eNOTIFICATIONNUMBERDETField
        End Get
        Set(ByVal value As ENOTIFICATIONNUMBERDET())
            Me.eNOTIFICATIONNUMBERDETField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("OP-BAL-SHE-CESS-CRS", Namespace:="", IsNullable:=False)> _
Public Class OPBALSHECESSCRS

    Private oPBALSHECESSCRField() As T_GENERAL_DATA_TWO

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("OP-BAL-SHE-CESS-CR")> _
    Public Property OPBALSHECESSCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPBALSHECESSCRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.oPBALSHECESSCRField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("OP-BAL-EDU-CESS-CRS", Namespace:="", IsNullable:=False)> _
Public Class OPBALEDUCESSCRS

    Private oPBALEDUCESSCRField() As T_GENERAL_DATA_TWO

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("OP-BAL-EDU-CESS-CR")> _
    Public Property OPBALEDUCESSCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPBALEDUCESSCRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.oPBALEDUCESSCRField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("OP-BAL-CENVAT-CRS", Namespace:="", IsNullable:=False)> _
Public Class OPBALCENVATCRS

    Private oPBALCENVATCRField() As T_GENERAL_DATA_TWO

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("OP-BAL-CENVAT-CR")> _
    Public Property OPBALCENVATCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPBALCENVATCRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.oPBALCENVATCRField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EDU-OPENING-BALANCES", Namespace:="", IsNullable:=False)> _
Public Class EDUOPENINGBALANCES

    Private eDUOPENINGBALANCEField() As T_GENERAL_DATA_TWO

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("EDU-OPENING-BALANCE")> _
    Public Property EDUOPENINGBALANCE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUOPENINGBALANCEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eDUOPENINGBALANCEField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SHEC-OPENING-BALANCES", Namespace:="", IsNullable:=False)> _
Public Class SHECOPENINGBALANCES

    Private sHECOPENINGBALANCEField() As T_GENERAL_DATA_TWO

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SHEC-OPENING-BALANCE")> _
    Public Property SHECOPENINGBALANCE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECOPENINGBALANCEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECOPENINGBALANCEField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("OPENING-BALANCES", Namespace:="", IsNullable:=False)> _
Public Class OPENINGBALANCES

    Private oPENINGBALANCEField() As T_GENERAL_DATA_TWO

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("OPENING-BALANCE")> _
    Public Property OPENINGBALANCE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPENINGBALANCEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.oPENINGBALANCEField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMOUNT-LATE-FEE-PAIDS", Namespace:="", IsNullable:=False)> _
Public Class AMOUNTLATEFEEPAIDS

    Private aMOUNTLATEFEEPAIDField() As T_GENERAL_DATA_ONE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AMOUNT-LATE-FEE-PAID")> _
    Public Property AMOUNTLATEFEEPAID() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aMOUNTLATEFEEPAIDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.aMOUNTLATEFEEPAIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("PENALTY-PAIDS", Namespace:="", IsNullable:=False)> _
Public Class PENALTYPAIDS

    Private pENALTYPAIDField() As T_GENERAL_DATA_ONE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PENALTY-PAID")> _
    Public Property PENALTYPAID() As T_GENERAL_DATA_ONE()
        Get
            Return Me.pENALTYPAIDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.pENALTYPAIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("PYMNT-ED-CESS-GOODS", Namespace:="", IsNullable:=False)> _
Public Class PYMNTEDCESSGOODS

    Private pYMNTEDCESSGOODField() As T_GENERAL_DATA_TWO

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PYMNT-ED-CESS-GOOD")> _
    Public Property PYMNTEDCESSGOOD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTEDCESSGOODField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.pYMNTEDCESSGOODField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("PYMNT-ED-CESS-SERVICES", Namespace:="", IsNullable:=False)> _
Public Class PYMNTEDCESSSERVICES

    Private pYMNTEDCESSSERVICEField() As T_GENERAL_DATA_TWO

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PYMNT-ED-CESS-SERVICE")> _
    Public Property PYMNTEDCESSSERVICE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTEDCESSSERVICEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.pYMNTEDCESSSERVICEField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("REV-CASH-ARREARS", Namespace:="", IsNullable:=False)> _
Public Class REVCASHARREARS

    Private rEVCASHARREARField() As T_GENERAL_DATA_ONE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("REV-CASH-ARREAR")> _
    Public Property REVCASHARREAR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rEVCASHARREARField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rEVCASHARREARField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("REV-CR-ARREARS", Namespace:="", IsNullable:=False)> _
Public Class REVCRARREARS

    Private rEVCRARREARField() As T_GENERAL_DATA_ONE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("REV-CR-ARREAR")> _
    Public Property REVCRARREAR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rEVCRARREARField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rEVCRARREARField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS", Namespace:="", IsNullable:=False)> _
Public Class RULE63EXCESSPAIDEARLIERADJS

    Private rULE63EXCESSPAIDEARLIERADJField() As T_GENERAL_DATA_ONE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ")> _
    Public Property RULE63EXCESSPAIDEARLIERADJ() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE63EXCESSPAIDEARLIERADJField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE63EXCESSPAIDEARLIERADJField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS", Namespace:="", IsNullable:=False)> _
Public Class RULE64AEXCESSPAIDEARLIERADJS

    Private rULE64AEXCESSPAIDEARLIERADJField() As T_GENERAL_DATA_ONE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ")> _
    Public Property RULE64AEXCESSPAIDEARLIERADJ() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64AEXCESSPAIDEARLIERADJField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE64AEXCESSPAIDEARLIERADJField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJS", Namespace:="", IsNullable:=False)> _
Public Class RULE64CEXCESSPAIDEARLIERADJS

    Private rULE64CEXCESSPAIDEARLIERADJField() As T_GENERAL_DATA_ONE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJ")> _
    Public Property RULE64CEXCESSPAIDEARLIERADJ() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64CEXCESSPAIDEARLIERADJField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE64CEXCESSPAIDEARLIERADJField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False)> _
Public Class BOOK_GOVT_DEPT_ADJS

    Private bOOK_GOVT_DEPT_ADJField() As T_GENERAL_DATA_ONE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("BOOK_GOVT_DEPT_ADJ")> _
    Public Property BOOK_GOVT_DEPT_ADJ() As T_GENERAL_DATA_ONE()
        Get
            Return Me.bOOK_GOVT_DEPT_ADJField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.bOOK_GOVT_DEPT_ADJField = value
        End Set
    End Property
End Class

    '''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("TOTAL-TAX-PAIDS", Namespace:="", IsNullable:=False)> _
Public Class TOTALTAXPAIDS

    Private tOTALTAXPAIDField() As T_GENERAL_DATA_THREE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("TOTAL-TAX-PAID")> _
    Public Property TOTALTAXPAID() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALTAXPAIDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.tOTALTAXPAIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SEC-EDU-CESS-RULE-SIX-ONE-AS", Namespace:="", IsNullable:=False)> _
Public Class SECEDUCESSRULESIXONEAS

    Private sECEDUCESSRULESIXONEAField() As T_GENERAL_DATA_ONE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SEC-EDU-CESS-RULE-SIX-ONE-A")> _
    Public Property SECEDUCESSRULESIXONEA() As T_GENERAL_DATA_ONE()
        Get
            Return Me.sECEDUCESSRULESIXONEAField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.sECEDUCESSRULESIXONEAField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SOURCE-DOCUMENT-DETAILS", Namespace:="", IsNullable:=False)> _
Public Class SOURCEDOCUMENTDETAILS

    Private sOURCEDOCUMENTDETAILField() As SOURCEDOCUMENTDETAIL

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SOURCE-DOCUMENT-DETAIL")> _
    Public Property SOURCEDOCUMENTDETAIL() As SOURCEDOCUMENTDETAIL()
        Get
            Return Me.sOURCEDOCUMENTDETAILField
        End Get
        Set(ByVal value As SOURCEDOCUMENTDETAIL())
            Me.sOURCEDOCUMENTDETAILField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("TOTAL-OTH-PAIDS", Namespace:="", IsNullable:=False)> _
Public Class TOTALOTHPAIDS

    Private tOTALOTHPAIDField() As T_GENERAL_DATA_THREE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("TOTAL-OTH-PAID")> _
    Public Property TOTALOTHPAID() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALOTHPAIDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.tOTALOTHPAIDField = value
        End Set
    End Property
End Class

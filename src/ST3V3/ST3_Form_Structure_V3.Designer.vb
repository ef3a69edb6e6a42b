Namespace ST3V3

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ADVANCE-PAYMENT", Namespace:="", IsNullable:=false)>  _
Partial Public Class ADVANCEPAYMENT

    Private aDVANCEPAYMENTAMOUNTDEPOSITEDSField() As T_GENERAL_DATA_ONE

    Private aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDSField() As T_GENERAL_DATA_ONE

    Private aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDSField() As T_GENERAL_DATA_ONE

    Private aDVANCEPAYMENTCHALLANNUMBERSField() As ADVANCEPAYMENTCHALLANNUMBER

    <System.Xml.Serialization.XmlArrayAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITEDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITED", IsNullable:=false)>  _
    Public Property ADVANCEPAYMENTAMOUNTDEPOSITEDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCEPAYMENTAMOUNTDEPOSITEDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.aDVANCEPAYMENTAMOUNTDEPOSITEDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITED", IsNullable:=false)>  _
    Public Property ADVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("ADVANCE-SEC-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-SEC-EDU-CESS-PAYMENT-AMOUNT-DEPOSITED", IsNullable:=false)>  _
    Public Property ADVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBERS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBER", IsNullable:=false)>  _
    Public Property ADVANCEPAYMENTCHALLANNUMBERS() As ADVANCEPAYMENTCHALLANNUMBER()
        Get
            Return Me.aDVANCEPAYMENTCHALLANNUMBERSField
        End Get
        Set(ByVal value As ADVANCEPAYMENTCHALLANNUMBER())
            Me.aDVANCEPAYMENTCHALLANNUMBERSField = value
        End Set
    End Property

End Class

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBER", Namespace:="", IsNullable:=false)>  _
Partial Public Class ADVANCEPAYMENTCHALLANNUMBER

    Private cHALNNUMBERField As String

    Private aMOUNTField As String

    <System.Xml.Serialization.XmlElementAttribute("CHALN-NUMBER")>  _
    Public Property CHALNNUMBER() As String
        Get
            Return Me.cHALNNUMBERField
        End Get
        Set(ByVal value As String)
            Me.cHALNNUMBERField = value
        End Set
    End Property

    Public Property AMOUNT() As String
        Get
            Return Me.aMOUNTField
        End Get
        Set(ByVal value As String)
            Me.aMOUNTField = value
        End Set
    End Property

End Class

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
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
        Set(ByVal value As STPAID)
            Me.sTPAIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-PAID")>  _
    Public Property EDCESSPAID() As EDCESSPAID
        Get
            Return Me.eDCESSPAIDField
        End Get
        Set(ByVal value As EDCESSPAID)
            Me.eDCESSPAIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("HIGHER-ED-CESS-PAID")>  _
    Public Property HIGHEREDCESSPAID() As HIGHEREDCESSPAID
        Get
            Return Me.hIGHEREDCESSPAIDField
        End Get
        Set(ByVal value As HIGHEREDCESSPAID)
            Me.hIGHEREDCESSPAIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("OTHER-AMTS-PAID")>  _
    Public Property OTHERAMTSPAID() As OTHERAMTSPAID
        Get
            Return Me.oTHERAMTSPAIDField
        End Get
        Set(ByVal value As OTHERAMTSPAID)
            Me.oTHERAMTSPAIDField = value
        End Set
    End Property

End Class

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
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

    Private rULE64CEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private bOOK_GOVT_DEPT_ADJSField() As T_GENERAL_DATA_ONE

    Private tOTALTAXPAIDSField() As T_GENERAL_DATA_THREE

    <System.Xml.Serialization.XmlArrayItemAttribute("CASH", IsNullable:=false)>  _
    Public Property CASHS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cASHSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.cASHSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("CENVAT-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CR", IsNullable:=false)>  _
    Public Property CENVATCRS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cENVATCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.cENVATCRSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("TAX-RULE-SIX-ONE-AS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TAX-RULE-SIX-ONE-A", IsNullable:=false)>  _
    Public Property TAXRULESIXONEAS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.tAXRULESIXONEASField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.tAXRULESIXONEASField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false)>  _
    Public Property RULE63EXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE63EXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE63EXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false)>  _
    Public Property RULE64AEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64AEXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE64AEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false)>  _
    Public Property RULE64CEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64CEXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE64CEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("BOOK_GOVT_DEPT_ADJ", IsNullable:=false)>  _
    Public Property BOOK_GOVT_DEPT_ADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.bOOK_GOVT_DEPT_ADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.bOOK_GOVT_DEPT_ADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-TAX-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-TAX-PAID", IsNullable:=false)>  _
    Public Property TOTALTAXPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALTAXPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.tOTALTAXPAIDSField = value
        End Set
    End Property

End Class

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ED-CESS-PAID", Namespace:="", IsNullable:=false)>  _
Partial Public Class EDCESSPAID

    Private cASHSField() As T_GENERAL_DATA_ONE

    Private cENVATCRSField() As T_GENERAL_DATA_ONE

    Private tAXRULESIXONEASField() As T_GENERAL_DATA_ONE

    Private rULE63EXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private rULE64AEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private rULE64CEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private bOOK_GOVT_DEPT_ADJSField() As T_GENERAL_DATA_ONE

    Private tOTALTAXPAIDSField() As T_GENERAL_DATA_THREE

    <System.Xml.Serialization.XmlArrayItemAttribute("CASH", IsNullable:=false)>  _
    Public Property CASHS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cASHSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.cASHSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("CENVAT-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CR", IsNullable:=false)>  _
    Public Property CENVATCRS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cENVATCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.cENVATCRSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("TAX-RULE-SIX-ONE-AS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TAX-RULE-SIX-ONE-A", IsNullable:=false)>  _
    Public Property TAXRULESIXONEAS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.tAXRULESIXONEASField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.tAXRULESIXONEASField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false)>  _
    Public Property RULE63EXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE63EXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE63EXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false)>  _
    Public Property RULE64AEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64AEXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE64AEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false)>  _
    Public Property RULE64CEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64CEXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE64CEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("BOOK_GOVT_DEPT_ADJ", IsNullable:=false)>  _
    Public Property BOOK_GOVT_DEPT_ADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.bOOK_GOVT_DEPT_ADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.bOOK_GOVT_DEPT_ADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-TAX-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-TAX-PAID", IsNullable:=false)>  _
    Public Property TOTALTAXPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALTAXPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.tOTALTAXPAIDSField = value
        End Set
    End Property

End Class

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("HIGHER-ED-CESS-PAID", Namespace:="", IsNullable:=false)>  _
Partial Public Class HIGHEREDCESSPAID

    Private cASHSField() As T_GENERAL_DATA_ONE

    Private cENVATCRSField() As T_GENERAL_DATA_ONE

    Private tAXRULESIXONEASField() As T_GENERAL_DATA_ONE

    Private rULE63EXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private rULE64AEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private rULE64CEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private bOOK_GOVT_DEPT_ADJSField() As T_GENERAL_DATA_ONE

    Private tOTALTAXPAIDSField() As T_GENERAL_DATA_THREE

    <System.Xml.Serialization.XmlArrayItemAttribute("CASH", IsNullable:=false)>  _
    Public Property CASHS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cASHSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.cASHSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("CENVAT-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CR", IsNullable:=false)>  _
    Public Property CENVATCRS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cENVATCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.cENVATCRSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("TAX-RULE-SIX-ONE-AS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TAX-RULE-SIX-ONE-A", IsNullable:=false)>  _
    Public Property TAXRULESIXONEAS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.tAXRULESIXONEASField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.tAXRULESIXONEASField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false)>  _
    Public Property RULE63EXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE63EXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE63EXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false)>  _
    Public Property RULE64AEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64AEXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE64AEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJ", IsNullable:=false)>  _
    Public Property RULE64CEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64CEXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE64CEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("BOOK_GOVT_DEPT_ADJ", IsNullable:=false)>  _
    Public Property BOOK_GOVT_DEPT_ADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.bOOK_GOVT_DEPT_ADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.bOOK_GOVT_DEPT_ADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-TAX-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-TAX-PAID", IsNullable:=false)>  _
    Public Property TOTALTAXPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALTAXPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.tOTALTAXPAIDSField = value
        End Set
    End Property

End Class

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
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

    Private aMOUNT73APAIDSField() As T_GENERAL_DATA_ONE

    Private iNTERESTPAIDSField() As T_GENERAL_DATA_ONE

    Private pENALTYPAIDSField() As T_GENERAL_DATA_ONE

    Private aMOUNTLATEFEEPAIDSField() As T_GENERAL_DATA_ONE

    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC

    Private sPECIFIEDAMOUNTPAIDSField() As T_GENERAL_DATA_ONE

    Private tOTALOTHPAIDSField() As T_GENERAL_DATA_THREE

    <System.Xml.Serialization.XmlArrayAttribute("REV-CASH-ARREARS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("REV-CASH-ARREAR", IsNullable:=false)>  _
    Public Property REVCASHARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rEVCASHARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rEVCASHARREARSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("REV-CR-ARREARS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("REV-CR-ARREAR", IsNullable:=false)>  _
    Public Property REVCRARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rEVCRARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rEVCRARREARSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("ED-CESS-CASH-ARREARS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-CASH-ARREAR", IsNullable:=false)>  _
    Public Property EDCESSCASHARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.eDCESSCASHARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.eDCESSCASHARREARSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("ED-CESS-CR-ARREARS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-CR-ARREAR", IsNullable:=false)>  _
    Public Property EDCESSCRARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.eDCESSCRARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.eDCESSCRARREARSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("HIGHER-ED-CESS-CASH-ARREARS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("HIGHER-ED-CESS-CASH-ARREAR", IsNullable:=false)>  _
    Public Property HIGHEREDCESSCASHARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.hIGHEREDCESSCASHARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.hIGHEREDCESSCASHARREARSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("HIGHER-ED-CESS-CR-ARREARS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("HIGHER-ED-CESS-CR-ARREAR", IsNullable:=false)>  _
    Public Property HIGHEREDCESSCRARREARS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.hIGHEREDCESSCRARREARSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.hIGHEREDCESSCRARREARSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("AMOUNT-73A-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("AMOUNT-73A-PAID", IsNullable:=false)>  _
    Public Property AMOUNT73APAIDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aMOUNT73APAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.aMOUNT73APAIDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("INTEREST-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("INTEREST-PAID", IsNullable:=false)>  _
    Public Property INTERESTPAIDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.iNTERESTPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.iNTERESTPAIDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("PENALTY-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PENALTY-PAID", IsNullable:=false)>  _
    Public Property PENALTYPAIDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.pENALTYPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.pENALTYPAIDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("AMOUNT-LATE-FEE-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("AMOUNT-LATE-FEE-PAID", IsNullable:=false)>  _
    Public Property AMOUNTLATEFEEPAIDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aMOUNTLATEFEEPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.aMOUNTLATEFEEPAIDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=false)>  _
    Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.pLEASESPECIFYSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_SPEC())
            Me.pLEASESPECIFYSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("SPECIFIED-AMOUNT-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SPECIFIED-AMOUNT-PAID", IsNullable:=false)>  _
    Public Property SPECIFIEDAMOUNTPAIDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.sPECIFIEDAMOUNTPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.sPECIFIEDAMOUNTPAIDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-OTH-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-OTH-PAID", IsNullable:=false)>  _
    Public Property TOTALOTHPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALOTHPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.tOTALOTHPAIDSField = value
        End Set
    End Property

End Class

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("CHALLAN-SERVICE", Namespace:="", IsNullable:=false)>  _
Partial Public Class CHALLANSERVICE

    Private cHALLANNUMBERSField() As CHALLANNUMBER

    Private sOURCEDOCUMENTDETAILSField() As SOURCEDOCUMENTDETAIL

    <System.Xml.Serialization.XmlArrayAttribute("CHALLAN-NUMBERS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CHALLAN-NUMBER", IsNullable:=false)>  _
    Public Property CHALLANNUMBERS() As CHALLANNUMBER()
        Get
            Return Me.cHALLANNUMBERSField
        End Get
        Set(ByVal value As CHALLANNUMBER())
            Me.cHALLANNUMBERSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("SOURCE-DOCUMENT-DETAILS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SOURCE-DOCUMENT-DETAIL", IsNullable:=false)>  _
    Public Property SOURCEDOCUMENTDETAILS() As SOURCEDOCUMENTDETAIL()
        Get
            Return Me.sOURCEDOCUMENTDETAILSField
        End Get
        Set(ByVal value As SOURCEDOCUMENTDETAIL())
            Me.sOURCEDOCUMENTDETAILSField = value
        End Set
    End Property

End Class

<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("CHALLAN-NUMBER", Namespace:="", IsNullable:=false)>  _
Partial Public Class CHALLANNUMBER

    Private fORMONTHField As FORMONTH

    Private cHALNNUMBERField As String

    Private aMOUNTField As String

    <System.Xml.Serialization.XmlElementAttribute("FOR-MONTH")>  _
    Public Property FORMONTH() As FORMONTH
        Get
            Return Me.fORMONTHField
        End Get
        Set(ByVal value As FORMONTH)
            Me.fORMONTHField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("CHALN-NUMBER")>  _
    Public Property CHALNNUMBER() As String
        Get
            Return Me.cHALNNUMBERField
        End Get
        Set(ByVal value As String)
            Me.cHALNNUMBERField = value
        End Set
    End Property

    Public Property AMOUNT() As String
        Get
            Return Me.aMOUNTField
        End Get
        Set(ByVal value As String)
            Me.aMOUNTField = value
        End Set
    End Property

End Class

End Namespace

Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace V5
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("AMOUNT-73A-PAIDS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class AMOUNT73APAIDS
        
        Private aMOUNT73APAIDField() As T_GENERAL_DATA_ONE
        
        <System.Xml.Serialization.XmlElementAttribute("AMOUNT-73A-PAID", Order:=0)>  _
        Public Property AMOUNT73APAID() As T_GENERAL_DATA_ONE()
            Get
                Return Me.aMOUNT73APAIDField
            End Get
            Set
                Me.aMOUNT73APAIDField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("AMOUNT-PAID-RULE-SIX-CASHS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class AMOUNTPAIDRULESIXCASHS
        
        Private aMOUNTPAIDRULESIXCASHField() As T_GENERAL_DATA_TWO
        
        <System.Xml.Serialization.XmlElementAttribute("AMOUNT-PAID-RULE-SIX-CASH", Order:=0)>  _
        Public Property AMOUNTPAIDRULESIXCASH() As T_GENERAL_DATA_TWO()
            Get
                Return Me.aMOUNTPAIDRULESIXCASHField
            End Get
            Set
                Me.aMOUNTPAIDRULESIXCASHField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("AMOUNT-PAID-RULE-SIX-CENVAT-CREDITS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class AMOUNTPAIDRULESIXCENVATCREDITS
        
        Private aMOUNTPAIDRULESIXCENVATCREDITField() As T_GENERAL_DATA_TWO
        
        <System.Xml.Serialization.XmlElementAttribute("AMOUNT-PAID-RULE-SIX-CENVAT-CREDIT", Order:=0)>  _
        Public Property AMOUNTPAIDRULESIXCENVATCREDIT() As T_GENERAL_DATA_TWO()
            Get
                Return Me.aMOUNTPAIDRULESIXCENVATCREDITField
            End Get
            Set
                Me.aMOUNTPAIDRULESIXCENVATCREDITField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("AMT-PAID-EXEMPT-SRVS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class AMTPAIDEXEMPTSRVS
        
        Private aMTPAIDEXEMPTSRVField() As T_GENERAL_DATA_ONE
        
        <System.Xml.Serialization.XmlElementAttribute("AMT-PAID-EXEMPT-SRV", Order:=0)>  _
        Public Property AMTPAIDEXEMPTSRV() As T_GENERAL_DATA_ONE()
            Get
                Return Me.aMTPAIDEXEMPTSRVField
            End Get
            Set
                Me.aMTPAIDEXEMPTSRVField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("AMT-PAID-PURE-AGENTS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class AMTPAIDPUREAGENTS
        
        Private aMTPAIDPUREAGENTField() As T_GENERAL_DATA_PAYABLE
        
        <System.Xml.Serialization.XmlElementAttribute("AMT-PAID-PURE-AGENT", Order:=0)>  _
        Public Property AMTPAIDPUREAGENT() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTPAIDPUREAGENTField
            End Get
            Set
                Me.aMTPAIDPUREAGENTField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("AMT-RECD-EXEMPT-SRVS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class AMTRECDEXEMPTSRVS
        
        Private aMTRECDEXEMPTSRVField() As T_GENERAL_DATA_PAYABLE
        
        <System.Xml.Serialization.XmlElementAttribute("AMT-RECD-EXEMPT-SRV", Order:=0)>  _
        Public Property AMTRECDEXEMPTSRV() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTRECDEXEMPTSRVField
            End Get
            Set
                Me.aMTRECDEXEMPTSRVField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("AMT-RECD-EXP-SRVS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class AMTRECDEXPSRVS
        
        Private aMTRECDEXPSRVField() As T_GENERAL_DATA_PAYABLE
        
        <System.Xml.Serialization.XmlElementAttribute("AMT-RECD-EXP-SRV", Order:=0)>  _
        Public Property AMTRECDEXPSRV() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTRECDEXPSRVField
            End Get
            Set
                Me.aMTRECDEXPSRVField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("AMT-RECD-PURE-AGENTS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class AMTRECDPUREAGENTS
        
        Private aMTRECDPUREAGENTField() As T_GENERAL_DATA_PAYABLE
        
        <System.Xml.Serialization.XmlElementAttribute("AMT-RECD-PURE-AGENT", Order:=0)>  _
        Public Property AMTRECDPUREAGENT() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTRECDPUREAGENTField
            End Get
            Set
                Me.aMTRECDPUREAGENTField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("NET-TAXABLE-VALUES", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class NETTAXABLEVALUES
        
        Private nETTAXABLEVALUEField() As T_GENERAL_DATA_FIVE
        
        <System.Xml.Serialization.XmlElementAttribute("NET-TAXABLE-VALUE", Order:=0)>  _
        Public Property NETTAXABLEVALUE() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.nETTAXABLEVALUEField
            End Get
            Set
                Me.nETTAXABLEVALUEField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("LESS-RD-CESS-PAYABLES", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class LESSRDCESSPAYABLES
        
        Private lESSRDCESSPAYABLEField() As T_GENERAL_DATA_FIVE
        
        <System.Xml.Serialization.XmlElementAttribute("LESS-RD-CESS-PAYABLE", Order:=0)>  _
        Public Property LESSRDCESSPAYABLE() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.lESSRDCESSPAYABLEField
            End Get
            Set
                Me.lESSRDCESSPAYABLEField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("NET-TAX-PAYABLES", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class NETTAXPAYABLES
        
        Private nETTAXPAYABLEField() As T_GENERAL_DATA_THREE
        
        <System.Xml.Serialization.XmlElementAttribute("NET-TAX-PAYABLE", Order:=0)>  _
        Public Property NETTAXPAYABLE() As T_GENERAL_DATA_THREE()
            Get
                Return Me.nETTAXPAYABLEField
            End Get
            Set
                Me.nETTAXPAYABLEField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("SPECIFIC-CLAMD-DETAILS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class SPECIFICCLAMDDETAILS
        
        Private sPECIFICCLAMDDETAILField() As T_GENERAL_DATA_SPEC
        
        <System.Xml.Serialization.XmlElementAttribute("SPECIFIC-CLAMD-DETAIL", Order:=0)>  _
        Public Property SPECIFICCLAMDDETAIL() As T_GENERAL_DATA_SPEC()
            Get
                Return Me.sPECIFICCLAMDDETAILField
            End Get
            Set
                Me.sPECIFICCLAMDDETAILField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("SPECIFIC-CLAMD-AMOUNTS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class SPECIFICCLAMDAMOUNTS
        
        Private sPECIFICCLAMDAMOUNTField() As T_GENERAL_DATA_PAYABLE
        
        <System.Xml.Serialization.XmlElementAttribute("SPECIFIC-CLAMD-AMOUNT", Order:=0)>  _
        Public Property SPECIFICCLAMDAMOUNT() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.sPECIFICCLAMDAMOUNTField
            End Get
            Set
                Me.sPECIFICCLAMDAMOUNTField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTNS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class TOTALAMOUNTCLAMDDEDUCTNS
        
        Private tOTALAMOUNTCLAMDDEDUCTNField() As T_GENERAL_DATA_TWO
        
        <System.Xml.Serialization.XmlElementAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTN", Order:=0)>  _
        Public Property TOTALAMOUNTCLAMDDEDUCTN() As T_GENERAL_DATA_TWO()
            Get
                Return Me.tOTALAMOUNTCLAMDDEDUCTNField
            End Get
            Set
                Me.tOTALAMOUNTCLAMDDEDUCTNField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("CAPITAL-GOODS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class CAPITALGOODS
        
        Private cAPITALGOODField() As T_GENERAL_DATA_TWO
        
        <System.Xml.Serialization.XmlElementAttribute("CAPITAL-GOOD", Order:=0)>  _
        Public Property CAPITALGOOD() As T_GENERAL_DATA_TWO()
            Get
                Return Me.cAPITALGOODField
            End Get
            Set
                Me.cAPITALGOODField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false)>  _
    Partial Public Class CASHS
        
        Private cASHField() As T_GENERAL_DATA_ONE
        
        <System.Xml.Serialization.XmlElementAttribute("CASH", Order:=0)>  _
        Public Property CASH() As T_GENERAL_DATA_ONE()
            Get
                Return Me.cASHField
            End Get
            Set
                Me.cASHField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("SHEC-CENVAT-CLO-BALS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class SHECCENVATCLOBALS
        
        Private sHECCENVATCLOBALField() As T_GENERAL_DATA_FOUR
        
        <System.Xml.Serialization.XmlElementAttribute("SHEC-CENVAT-CLO-BAL", Order:=0)>  _
        Public Property SHECCENVATCLOBAL() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.sHECCENVATCLOBALField
            End Get
            Set
                Me.sHECCENVATCLOBALField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("EDU-CENVAT-CLO-BALS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class EDUCENVATCLOBALS
        
        Private eDUCENVATCLOBALField() As T_GENERAL_DATA_FOUR
        
        <System.Xml.Serialization.XmlElementAttribute("EDU-CENVAT-CLO-BAL", Order:=0)>  _
        Public Property EDUCENVATCLOBAL() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.eDUCENVATCLOBALField
            End Get
            Set
                Me.eDUCENVATCLOBALField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("CENVAT-CLO-BALS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class CENVATCLOBALS
        
        Private cENVATCLOBALField() As T_GENERAL_DATA_FOUR
        
        <System.Xml.Serialization.XmlElementAttribute("CENVAT-CLO-BAL", Order:=0)>  _
        Public Property CENVATCLOBAL() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.cENVATCLOBALField
            End Get
            Set
                Me.cENVATCLOBALField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("CENVAT-CRS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class CENVATCRS
        
        Private cENVATCRField() As T_GENERAL_DATA_ONE
        
        <System.Xml.Serialization.XmlElementAttribute("CENVAT-CR", Order:=0)>  _
        Public Property CENVATCR() As T_GENERAL_DATA_ONE()
            Get
                Return Me.cENVATCRField
            End Get
            Set
                Me.cENVATCRField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("CHALLAN-NUMBERS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class CHALLANNUMBERS
        
        Private cHALLANNUMBERField() As CHALLANNUMBER
        
        <System.Xml.Serialization.XmlElementAttribute("CHALLAN-NUMBER", Order:=0)>  _
        Public Property CHALLANNUMBER() As CHALLANNUMBER()
            Get
                Return Me.cHALLANNUMBERField
            End Get
            Set
                Me.cHALLANNUMBERField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("EDU-CLOSING-BALANCES", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class EDUCLOSINGBALANCES
        
        Private eDUCLOSINGBALANCEField() As T_GENERAL_DATA_FOUR
        
        <System.Xml.Serialization.XmlElementAttribute("EDU-CLOSING-BALANCE", Order:=0)>  _
        Public Property EDUCLOSINGBALANCE() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.eDUCLOSINGBALANCEField
            End Get
            Set
                Me.eDUCLOSINGBALANCEField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("SHE-CLOSING-BALANCES", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class SHECLOSINGBALANCES
        
        Private sHECLOSINGBALANCEField() As T_GENERAL_DATA_FOUR
        
        <System.Xml.Serialization.XmlElementAttribute("SHE-CLOSING-BALANCE", Order:=0)>  _
        Public Property SHECLOSINGBALANCE() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.sHECLOSINGBALANCEField
            End Get
            Set
                Me.sHECLOSINGBALANCEField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("CLOSING-BALANCES", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class CLOSINGBALANCES
        
        Private cLOSINGBALANCEField() As T_GENERAL_DATA_FOUR
        
        <System.Xml.Serialization.XmlElementAttribute("CLOSING-BALANCE", Order:=0)>  _
        Public Property CLOSINGBALANCE() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.cLOSINGBALANCEField
            End Get
            Set
                Me.cLOSINGBALANCEField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("EDU-CESS-NO-DSTRBTD-CRS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class EDUCESSNODSTRBTDCRS
        
        Private eDUCESSNODSTRBTDCRField() As T_GENERAL_DATA_TWO
        
        <System.Xml.Serialization.XmlElementAttribute("EDU-CESS-NO-DSTRBTD-CR", Order:=0)>  _
        Public Property EDUCESSNODSTRBTDCR() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDUCESSNODSTRBTDCRField
            End Get
            Set
                Me.eDUCESSNODSTRBTDCRField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("SHE-CESS-NO-DSTRBTD-CRS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class SHECESSNODSTRBTDCRS
        
        Private sHECESSNODSTRBTDCRField() As T_GENERAL_DATA_TWO
        
        <System.Xml.Serialization.XmlElementAttribute("SHE-CESS-NO-DSTRBTD-CR", Order:=0)>  _
        Public Property SHECESSNODSTRBTDCR() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sHECESSNODSTRBTDCRField
            End Get
            Set
                Me.sHECESSNODSTRBTDCRField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("CREDIT-NOT-ELIGIBLE-DISTRIBUTIONS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class CREDITNOTELIGIBLEDISTRIBUTIONS
        
        Private cREDITNOTELIGIBLEDISTRIBUTIONField() As T_GENERAL_DATA_TWO
        
        <System.Xml.Serialization.XmlElementAttribute("CREDIT-NOT-ELIGIBLE-DISTRIBUTION", Order:=0)>  _
        Public Property CREDITNOTELIGIBLEDISTRIBUTION() As T_GENERAL_DATA_TWO()
            Get
                Return Me.cREDITNOTELIGIBLEDISTRIBUTIONField
            End Get
            Set
                Me.cREDITNOTELIGIBLEDISTRIBUTIONField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("DIRECT-INPUT-SERVICES-RECDS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class DIRECTINPUTSERVICESRECDS
        
        Private dIRECTINPUTSERVICESRECDField() As T_GENERAL_DATA_TWO
        
        <System.Xml.Serialization.XmlElementAttribute("DIRECT-INPUT-SERVICES-RECD", Order:=0)>  _
        Public Property DIRECTINPUTSERVICESRECD() As T_GENERAL_DATA_TWO()
            Get
                Return Me.dIRECTINPUTSERVICESRECDField
            End Get
            Set
                Me.dIRECTINPUTSERVICESRECDField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("EDU-CESS-DSTRBTD-CRS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class EDUCESSDSTRBTDCRS
        
        Private eDUCESSDSTRBTDCRField() As T_GENERAL_DATA_TWO
        
        <System.Xml.Serialization.XmlElementAttribute("EDU-CESS-DSTRBTD-CR", Order:=0)>  _
        Public Property EDUCESSDSTRBTDCR() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDUCESSDSTRBTDCRField
            End Get
            Set
                Me.eDUCESSDSTRBTDCRField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("SHE-CESS-DSTRBTD-CRS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class SHECESSDSTRBTDCRS
        
        Private sHECESSDSTRBTDCRField() As T_GENERAL_DATA_TWO
        
        <System.Xml.Serialization.XmlElementAttribute("SHE-CESS-DSTRBTD-CR", Order:=0)>  _
        Public Property SHECESSDSTRBTDCR() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sHECESSDSTRBTDCRField
            End Get
            Set
                Me.sHECESSDSTRBTDCRField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("DITRIBUTED-CREDITS", [Namespace]:="", IsNullable:=false)>  _
    Partial Public Class DITRIBUTEDCREDITS
        
        Private dITRIBUTEDCREDITField() As T_GENERAL_DATA_TWO
        
        <System.Xml.Serialization.XmlElementAttribute("DITRIBUTED-CREDIT", Order:=0)>  _
        Public Property DITRIBUTEDCREDIT() As T_GENERAL_DATA_TWO()
            Get
                Return Me.dITRIBUTEDCREDITField
            End Get
            Set
                Me.dITRIBUTEDCREDITField = value
            End Set
        End Property
    End Class
    
End Namespace

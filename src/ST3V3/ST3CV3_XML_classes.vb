Namespace ST3V3
'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("SELF-ASSESSMENT-MEMORANDUM", [Namespace]:="", IsNullable:=False)> _
Public Class SELFASSESSMENTMEMORANDUM

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DECL-PARTICULAR")> _
    Public Property DECLPARTICULAR() As AT_BOOLEAN_YN

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DECL-CENVAT")> _
    Public Property DECLCENVAT() As AT_BOOLEAN_YN

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DECL-INTRST-LVBL")> _
    Public Property DECLINTRSTLVBL() As AT_BOOLEAN_YN

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DECL-LATE-FILNG")> _
    Public Property DECLLATEFILNG() As AT_BOOLEAN_YN

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DECL-AUTH")> _
    Public Property DECLAUTH() As AT_BOOLEAN_YN

    '''<remarks/>
    Public Property NAME() As String

    '''<remarks/>
    Public Property PLACE() As String

    '''<remarks/>
    Public Property [DATE]() As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("STRP-IDNO")> _
    Public Property [STRPIDNO]() As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("STRP-NAME")> _
    Public Property [STRPNAME]() As String
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS", [Namespace]:="", IsNullable:=False)> _
Public Class ADVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDS

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITED")> _
    Public Property ADVANCEEDUCESSPAYMENTAMOUNTDEPOSITED() As T_GENERAL_DATA_ONE()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("ADVANCE-SEC-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS", [Namespace]:="", IsNullable:=False)> _
Public Class ADVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDS

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ADVANCE-SEC-EDU-CESS-PAYMENT-AMOUNT-DEPOSITED")> _
    Public Property ADVANCESECEDUCESSPAYMENTAMOUNTDEPOSITED() As T_GENERAL_DATA_ONE()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITEDS", [Namespace]:="", IsNullable:=False)> _
Public Class ADVANCEPAYMENTAMOUNTDEPOSITEDS

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITED")> _
    Public Property ADVANCEPAYMENTAMOUNTDEPOSITED() As T_GENERAL_DATA_ONE()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBERS", [Namespace]:="", IsNullable:=False)> _
Public Class ADVANCEPAYMENTCHALLANNUMBERS

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBER")> _
    Public Property ADVANCEPAYMENTCHALLANNUMBER() As ADVANCEPAYMENTCHALLANNUMBER()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("AMOUNT-73A-PAIDS", [Namespace]:="", IsNullable:=False)> _
Public Class AMOUNT73APAIDS

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AMOUNT-73A-PAID")> _
    Public Property AMOUNT73APAID() As T_GENERAL_DATA_ONE()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("AMOUNT-PAID-RULE-SIX-CASHS", [Namespace]:="", IsNullable:=False)> _
Public Class AMOUNTPAIDRULESIXCASHS

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AMOUNT-PAID-RULE-SIX-CASH")> _
    Public Property AMOUNTPAIDRULESIXCASH() As T_GENERAL_DATA_TWO()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("AMOUNT-PAID-RULE-SIX-CENVAT-CREDITS", [Namespace]:="", IsNullable:=False)> _
Public Class AMOUNTPAIDRULESIXCENVATCREDITS

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AMOUNT-PAID-RULE-SIX-CENVAT-CREDIT")> _
    Public Property AMOUNTPAIDRULESIXCENVATCREDIT() As T_GENERAL_DATA_TWO()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("AMT-PAID-EXEMPT-SRVS", [Namespace]:="", IsNullable:=False)> _
Public Class AMTPAIDEXEMPTSRVS

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AMT-PAID-EXEMPT-SRV")> _
    Public Property AMTPAIDEXEMPTSRV() As T_GENERAL_DATA_ONE()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("AMT-PAID-PURE-AGENTS", [Namespace]:="", IsNullable:=False)> _
Public Class AMTPAIDPUREAGENTS

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AMT-PAID-PURE-AGENT")> _
    Public Property AMTPAIDPUREAGENT() As T_GENERAL_DATA_PAYABLE()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("AMT-RECD-EXEMPT-SRVS", [Namespace]:="", IsNullable:=False)> _
Public Class AMTRECDEXEMPTSRVS

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AMT-RECD-EXEMPT-SRV")> _
    Public Property AMTRECDEXEMPTSRV() As T_GENERAL_DATA_PAYABLE()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("AMT-RECD-EXP-SRVS", [Namespace]:="", IsNullable:=False)> _
Public Class AMTRECDEXPSRVS

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AMT-RECD-EXP-SRV")> _
    Public Property AMTRECDEXPSRV() As T_GENERAL_DATA_PAYABLE()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("AMT-RECD-PURE-AGENTS", [Namespace]:="", IsNullable:=False)> _
Public Class AMTRECDPUREAGENTS

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AMT-RECD-PURE-AGENT")> _
    Public Property AMTRECDPUREAGENT() As T_GENERAL_DATA_PAYABLE()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("NET-TAXABLE-VALUES", [Namespace]:="", IsNullable:=False)> _
Public Class NETTAXABLEVALUES

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("NET-TAXABLE-VALUE")> _
    Public Property NETTAXABLEVALUE() As T_GENERAL_DATA_FIVE()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("LESS-RD-CESS-PAYABLES", [Namespace]:="", IsNullable:=False)> _
Public Class LESSRDCESSPAYABLES

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("LESS-RD-CESS-PAYABLE")> _
    Public Property LESSRDCESSPAYABLE() As T_GENERAL_DATA_FIVE()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("NET-TAX-PAYABLES", [Namespace]:="", IsNullable:=False)> _
Public Class NETTAXPAYABLES

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("NET-TAX-PAYABLE")> _
    Public Property NETTAXPAYABLE() As T_GENERAL_DATA_THREE()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("SPECIFIC-CLAMD-DETAILS", [Namespace]:="", IsNullable:=False)> _
Public Class SPECIFICCLAMDDETAILS

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SPECIFIC-CLAMD-DETAIL")> _
    Public Property SPECIFICCLAMDDETAIL() As T_GENERAL_DATA_SPEC()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("SPECIFIC-CLAMD-AMOUNTS", [Namespace]:="", IsNullable:=False)> _
Public Class SPECIFICCLAMDAMOUNTS

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SPECIFIC-CLAMD-AMOUNT")> _
    Public Property SPECIFICCLAMDAMOUNT() As T_GENERAL_DATA_PAYABLE()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTNS", [Namespace]:="", IsNullable:=False)> _
Public Class TOTALAMOUNTCLAMDDEDUCTNS

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTN")> _
    Public Property TOTALAMOUNTCLAMDDEDUCTN() As T_GENERAL_DATA_TWO()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("CAPITAL-GOODS", [Namespace]:="", IsNullable:=False)> _
Public Class CAPITALGOODS

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CAPITAL-GOOD")> _
    Public Property CAPITALGOOD() As T_GENERAL_DATA_TWO()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class CASHS

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CASH")> _
    Public Property CASH() As T_GENERAL_DATA_ONE()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("CENVAT-CLO-BALS", [Namespace]:="", IsNullable:=False)> _
Public Class CENVATCLOBALS

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CENVAT-CLO-BAL")> _
    Public Property CENVATCLOBAL() As T_GENERAL_DATA_FOUR()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("CENVAT-CRS", [Namespace]:="", IsNullable:=False)> _
Public Class CENVATCRS

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CENVAT-CR")> _
    Public Property CENVATCR() As T_GENERAL_DATA_ONE()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("CHALLAN-NUMBERS", [Namespace]:="", IsNullable:=False)> _
Public Class CHALLANNUMBERS

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CHALLAN-NUMBER")> _
    Public Property CHALLANNUMBER() As CHALLANNUMBER()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("CLOSING-BALANCES", [Namespace]:="", IsNullable:=False)> _
Public Class CLOSINGBALANCES

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CLOSING-BALANCE")> _
    Public Property CLOSINGBALANCE() As T_GENERAL_DATA_FOUR()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("EDU-CENVAT-CLO-BALS", [Namespace]:="", IsNullable:=False)> _
Public Class EDUCENVATCLOBALS

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("EDU-CENVAT-CLO-BAL")> _
    Public Property EDUCENVATCLOBAL() As T_GENERAL_DATA_FOUR()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("EDU-CLOSING-BALANCES", [Namespace]:="", IsNullable:=False)> _
Public Class EDUCLOSINGBALANCES

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("EDU-CLOSING-BALANCE")> _
    Public Property EDUCLOSINGBALANCE() As T_GENERAL_DATA_FOUR()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("SHE-CLOSING-BALANCES", [Namespace]:="", IsNullable:=False)> _
Public Class SHECLOSINGBALANCES

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SHE-CLOSING-BALANCE")> _
    Public Property SHECLOSINGBALANCE() As T_GENERAL_DATA_FOUR()
End Class

'''<remarks/>
<System.SerializableAttribute(), _
System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.ComponentModel.DesignerCategoryAttribute("code"), _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
System.Xml.Serialization.XmlRootAttribute("SHEC-CENVAT-CLO-BALS", [Namespace]:="", IsNullable:=False)> _
Public Class SHECCENVATCLOBALS

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SHEC-CENVAT-CLO-BAL")> _
    Public Property SHECCENVATCLOBAL() As T_GENERAL_DATA_FOUR()
End Class
End Namespace

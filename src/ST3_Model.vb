' Maps XML documents to and from object graphs through the .NET XmlSerializer, which reads and
' writes these classes using the attributes on their properties. No class holds logic beyond
' storing and returning values. Most classes wrap one repeated element as an array, written as
' siblings directly under the class's own root element. DISTRIBUTOR is a root that nests four
' section objects. Three of those sections, and SHECCREDITUTILIZED, instead group each list under
' a wrapper element of its own. Nothing here validates, copies or computes values; the serializer
' sets each property when reading and reads it back when writing.
Imports System.Xml.Serialization

''' <summary>
''' The root attribute names the element AMT-PAID-PURE-AGENTS with an empty namespace, so the
''' element is unqualified. The same attribute set repeats on each class below, and what differs is
''' the root element name. DebuggerStepThrough makes the debugger step over these accessors.
''' Serializable lets runtime serialization handle the class as well as XmlSerializer.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute(ElementName:="AMT-PAID-PURE-AGENTS", [Namespace]:="", IsNullable:=False), _
 Serializable()>
Public Class AMTPAIDPUREAGENTS

    ''' <summary>
    ''' Holds the AMT-PAID-PURE-AGENT entries. The property puts XmlElement on an array rather than
    ''' XmlArray, so entries appear as repeated children directly inside the root with no extra
    ''' wrapper. A null array writes no such children.
    ''' </summary>
    Private aMTPAIDPUREAGENTField() As T_GENERAL_DATA_PAYABLE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AMT-PAID-PURE-AGENT")>
    Public Property AMTPAIDPUREAGENT() As T_GENERAL_DATA_PAYABLE()
        Get
            ' Returns the stored array itself, so changing items through the returned reference
            ' changes this object's content and what a later serialization writes.
            Return Me.aMTPAIDPUREAGENTField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            ' Keeps the caller's array reference as it is, so later edits the caller makes to that
            ' array show through this property.
            Me.aMTPAIDPUREAGENTField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute(ElementName:="AMT-PAID-EXEMPT-SRVS", [Namespace]:="", IsNullable:=False), _
 Serializable()>
Public Class AMTPAIDEXEMPTSRVS

    ''' <summary>
    ''' Entries are typed T_GENERAL_DATA_ONE, while AMT-PAID-PURE-AGENTS and AMT-RECD-EXEMPT-SRVS
    ''' use T_GENERAL_DATA_PAYABLE. Changing the type here changes which child elements the
    ''' serializer accepts inside each AMT-PAID-EXEMPT-SRV.
    ''' </summary>
    Private aMTPAIDEXEMPTSRVField() As T_GENERAL_DATA_ONE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AMT-PAID-EXEMPT-SRV")>
    Public Property AMTPAIDEXEMPTSRV() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aMTPAIDEXEMPTSRVField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_ONE)
            Me.aMTPAIDEXEMPTSRVField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute(ElementName:="AMT-RECD-EXEMPT-SRVS", [Namespace]:="", IsNullable:=False), _
 Serializable()>
Public Class AMTRECDEXEMPTSRVS

    ''' <summary>
    ''' Same layout as AMT-PAID-PURE-AGENTS: AMT-RECD-EXEMPT-SRV children sit directly under the
    ''' root, and each is read into a T_GENERAL_DATA_PAYABLE. Three items in the array give three
    ''' sibling elements on write.
    ''' </summary>
    Private aMTRECDEXEMPTSRVField() As T_GENERAL_DATA_PAYABLE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AMT-RECD-EXEMPT-SRV")>
    Public Property AMTRECDEXEMPTSRV() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTRECDEXEMPTSRVField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_PAYABLE)
            Me.aMTRECDEXEMPTSRVField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute(ElementName:="AMT-RECD-EXP-SRVS", [Namespace]:="", IsNullable:=False), _
 Serializable()>
Public Class AMTRECDEXPSRVS

    ''' <summary>
    ''' Repeated AMT-RECD-EXP-SRV children map straight into this array with no wrapper. This shares
    ''' T_GENERAL_DATA_PAYABLE with two other classes, so a change to that type alters all three
    ''' documents.
    ''' </summary>
    Private aMTRECDEXPSRVField() As T_GENERAL_DATA_PAYABLE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AMT-RECD-EXP-SRV")>
    Public Property AMTRECDEXPSRV() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTRECDEXPSRVField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_PAYABLE)
            Me.aMTRECDEXPSRVField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute(ElementName:="AMOUNT-PAID-RULE-SIX-CENVAT-CREDITS", [Namespace]:="", IsNullable:=False), _
 Serializable()>
Public Class AMOUNTPAIDRULESIXCENVATCREDITS

    ''' <summary>
    ''' Typed T_GENERAL_DATA_TWO, the type shared with AMOUNT-PAID-RULE-SIX-CASHS and with most
    ''' lists in the credit sections below. Any change to that type reaches all of them at once.
    ''' </summary>
    Private aMOUNTPAIDRULESIXCENVATCREDITField() As T_GENERAL_DATA_TWO

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AMOUNT-PAID-RULE-SIX-CENVAT-CREDIT")>
    Public Property AMOUNTPAIDRULESIXCENVATCREDIT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.aMOUNTPAIDRULESIXCENVATCREDITField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_TWO)
            Me.aMOUNTPAIDRULESIXCENVATCREDITField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute(ElementName:="AMOUNT-PAID-RULE-SIX-CASHS", [Namespace]:="", IsNullable:=False), _
 Serializable()>
Public Class AMOUNTPAIDRULESIXCASHS

    ''' <summary>
    ''' Shares its item type with the CENVAT credit class above, and the two differ only in root and
    ''' item names. XmlSerializer rejects a document whose root element name does not match, so a
    ''' document of one of these classes cannot be read as the other.
    ''' </summary>
    Private aMOUNTPAIDRULESIXCASHField() As T_GENERAL_DATA_TWO

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AMOUNT-PAID-RULE-SIX-CASH")>
    Public Property AMOUNTPAIDRULESIXCASH() As T_GENERAL_DATA_TWO()
        Get
            Return Me.aMOUNTPAIDRULESIXCASHField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_TWO)
            Me.aMOUNTPAIDRULESIXCASHField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute(ElementName:="AMOUNT-73A-PAIDS", [Namespace]:="", IsNullable:=False), _
Serializable()> _
Public Class AMOUNT73APAIDS

    ''' <summary>
    ''' AMOUNT-73A-PAID entries repeat directly under the AMOUNT-73A-PAIDS root, each one a
    ''' T_GENERAL_DATA_ONE. An array of length zero and a null array both write a root element with
    ''' no children.
    ''' </summary>
    Private aMOUNT73APAIDField() As T_GENERAL_DATA_ONE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AMOUNT-73A-PAID")> _
    Public Property AMOUNT73APAID() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aMOUNT73APAIDField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_ONE)
            Me.aMOUNT73APAIDField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute(ElementName:="ADVANCE-PAYMENT-CHALLAN-NUMBERS", [Namespace]:="", IsNullable:=False), _
Serializable()> _
Public Class ADVANCEPAYMENTCHALLANNUMBERS

    ''' <summary>
    ''' Items here are of the type ADVANCEPAYMENTCHALLANNUMBER rather than one of the shared
    ''' T_GENERAL_DATA types. The property below uses the same identifier as that item type.
    ''' </summary>
    Private aDVANCEPAYMENTCHALLANNUMBERField() As ADVANCEPAYMENTCHALLANNUMBER

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBER")> _
    Public Property ADVANCEPAYMENTCHALLANNUMBER() As ADVANCEPAYMENTCHALLANNUMBER()
        Get
            Return Me.aDVANCEPAYMENTCHALLANNUMBERField
        End Get
        Set(ByVal value() As ADVANCEPAYMENTCHALLANNUMBER)
            Me.aDVANCEPAYMENTCHALLANNUMBERField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute(ElementName:="ADVANCE-SEC-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS", [Namespace]:="", IsNullable:=False), _
Serializable()> _
Public Class ADVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDS

    ''' <summary>
    ''' The secondary education cess deposits, like the two advance deposit classes that follow,
    ''' hold T_GENERAL_DATA_ONE entries as unwrapped repeated elements.
    ''' </summary>
    Private aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDField() As T_GENERAL_DATA_ONE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ADVANCE-SEC-EDU-CESS-PAYMENT-AMOUNT-DEPOSITED")> _
    Public Property ADVANCESECEDUCESSPAYMENTAMOUNTDEPOSITED() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_ONE)
            Me.aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute(ElementName:="ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS", [Namespace]:="", IsNullable:=False), _
Serializable()> _
Public Class ADVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDS

    ''' <summary>
    ''' Holds the ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITED entries. The layout matches the class
    ''' above; only the root and item names differ, and those names must match the XML exactly,
    ''' hyphens included.
    ''' </summary>
    Private aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDField() As T_GENERAL_DATA_ONE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITED")> _
    Public Property ADVANCEEDUCESSPAYMENTAMOUNTDEPOSITED() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_ONE)
            Me.aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute(ElementName:="ADVANCE-PAYMENT-AMOUNT-DEPOSITEDS", [Namespace]:="", IsNullable:=False), _
Serializable()> _
Public Class ADVANCEPAYMENTAMOUNTDEPOSITEDS

    ''' <summary>
    ''' ADVANCE-PAYMENT-AMOUNT-DEPOSITED entries fill this array in document order, so the first
    ''' matching child becomes index 0.
    ''' </summary>
    Private aDVANCEPAYMENTAMOUNTDEPOSITEDField() As T_GENERAL_DATA_ONE

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITED")> _
    Public Property ADVANCEPAYMENTAMOUNTDEPOSITED() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCEPAYMENTAMOUNTDEPOSITEDField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_ONE)
            Me.aDVANCEPAYMENTAMOUNTDEPOSITEDField = value
        End Set
    End Property

End Class


'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute(ElementName:="SHEC-CREDIT-UTILIZED", [Namespace]:="", IsNullable:=False), _
Serializable()>
Public Class SHECCREDITUTILIZED
    ''' <summary>
    ''' Each list in this class is written as a wrapper element holding item elements, through
    ''' XmlArray and XmlArrayItem, unlike the single-list classes above. For example, a two-item
    ''' array here produces one PYMNT-SHEC-CESS-GOODS-SERVICES element containing two
    ''' PYMNT-SHEC-CESS-GOODS-SERVICE children.
    ''' </summary>
    Private pYMNTSHECCESSGOODSSERVICESField() As T_GENERAL_DATA_TWO

    Private sHECIPCAPITALGOODSREMCLEARANCESField() As T_GENERAL_DATA_TWO

    Private sHECINTERUNITTRANSFERLTUSField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' This is the only list in the class typed T_GENERAL_DATA_SPEC; its wrapper is PLEASE-SPECIFYS
    ''' and its items are PLEASE-SPECIFY.
    ''' </summary>
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC

    Private sHECCENVATUTILISEDOTHERSField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' Typed T_GENERAL_DATA_FOUR, the same type that the closing-balance lists of the three credit
    ''' sections use.
    ''' </summary>
    Private sHECTOTALUTCRSField() As T_GENERAL_DATA_FOUR

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("PYMNT-SHEC-CESS-GOODS-SERVICES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-SHEC-CESS-GOODS-SERVICE", IsNullable:=False)> _
    Public Property PYMNTSHECCESSGOODSSERVICES() As T_GENERAL_DATA_TWO()
        Get
            ' A null array leaves out the wrapper element entirely, while an empty array still
            ' writes an empty wrapper. IsNullable False on the item attribute means null entries
            ' inside the array are skipped rather than written as nil elements. This holds for
            ' every wrapped list in this file.
            Return Me.pYMNTSHECCESSGOODSSERVICESField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_TWO)
            Me.pYMNTSHECCESSGOODSSERVICESField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-IP-CAPITAL-GOODS-REM-CLEARANCES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-IP-CAPITAL-GOODS-REM-CLEARANCE", IsNullable:=False)> _
    Public Property SHECIPCAPITALGOODSREMCLEARANCES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECIPCAPITALGOODSREMCLEARANCESField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_TWO)
            Me.sHECIPCAPITALGOODSREMCLEARANCESField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-INTER-UNIT-TRANSFER-LTUS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-INTER-UNIT-TRANSFER-LTU", IsNullable:=False)> _
    Public Property SHECINTERUNITTRANSFERLTUS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECINTERUNITTRANSFERLTUSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_TWO)
            ' Assigning a new array replaces the whole SHEC-INTER-UNIT-TRANSFER-LTUS list. No
            ' merge with the earlier entries takes place.
            Me.sHECINTERUNITTRANSFERLTUSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=False)> _
    Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.pLEASESPECIFYSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_SPEC)
            Me.pLEASESPECIFYSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-CENVAT-UTILISED-OTHERS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-CENVAT-UTILISED-OTHER", IsNullable:=False)> _
    Public Property SHECCENVATUTILISEDOTHERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECCENVATUTILISEDOTHERSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_TWO)
            Me.sHECCENVATUTILISEDOTHERSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-TOTAL-UT-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-TOTAL-UT-CR", IsNullable:=False)> _
    Public Property SHECTOTALUTCRS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.sHECTOTALUTCRSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_FOUR)
            Me.sHECTOTALUTCRSField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False), _
 Serializable()>
Public Class DISTRIBUTOR

    ''' <summary>
    ''' The root element name comes from the class name, DISTRIBUTOR, because its root attribute
    ''' gives no ElementName. Each section field below holds one object, not an array, so
    ''' serializing writes at most one element per section. A null section is left out.
    ''' </summary>
    Private sTCECENVATCRSField As STCECENVATCRS

    Private eDUCESSCENVATCRSField As EDUCESSCENVATCRS

    Private sHECESSCENVATCRSField As SHECESSCENVATCRS

    ''' <summary>
    ''' The memorandum section is plain flags and strings, unlike the three credit sections that
    ''' hold lists.
    ''' </summary>
    Private sELFASSESSMENTMEMORANDUMField As SELFASSESSMENTMEMORANDUM

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ST-CE-CENVAT-CRS")> _
    Public Property STCECENVATCRS() As STCECENVATCRS
        Get
            ' Under DISTRIBUTOR, this property's XmlElement names the child ST-CE-CENVAT-CRS. The
            ' XmlRoot on STCECENVATCRS applies only when that class is serialized on its own.
            Return Me.sTCECENVATCRSField
        End Get
        Set(ByVal value As STCECENVATCRS)
            Me.sTCECENVATCRSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("EDU-CESS-CENVAT-CRS")> _
    Public Property EDUCESSCENVATCRS() As EDUCESSCENVATCRS
        Get
            Return Me.eDUCESSCENVATCRSField
        End Get
        Set(ByVal value As EDUCESSCENVATCRS)
            Me.eDUCESSCENVATCRSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SHE-CESS-CENVAT-CRS")> _
    Public Property SHECESSCENVATCRS() As SHECESSCENVATCRS
        Get
            Return Me.sHECESSCENVATCRSField
        End Get
        Set(ByVal value As SHECESSCENVATCRS)
            Me.sHECESSCENVATCRSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SELF-ASSESSMENT-MEMORANDUM")> _
    Public Property SELFASSESSMENTMEMORANDUM() As SELFASSESSMENTMEMORANDUM
        Get
            Return Me.sELFASSESSMENTMEMORANDUMField
        End Get
        Set(ByVal value As SELFASSESSMENTMEMORANDUM)
            Me.sELFASSESSMENTMEMORANDUMField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute(ElementName:="ST-CE-CENVAT-CRS", [Namespace]:="", IsNullable:=False), _
Serializable()> _
Public Class STCECENVATCRS
    ''' <summary>
    ''' Holds five wrapped lists. The first four share T_GENERAL_DATA_TWO and the closing list uses
    ''' T_GENERAL_DATA_FOUR, and the education cess and SHE cess sections repeat the same split.
    ''' </summary>
    Private OPBALCENVATCRSField() As T_GENERAL_DATA_TWO

    Private INPUTSERVICECRSField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' DITRIBUTED-CREDITS and DITRIBUTED-CREDIT must stay spelled exactly as in the attributes
    ''' below, because the serializer matches element names character for character.
    ''' </summary>
    Private DITRIBUTEDCREDITSField() As T_GENERAL_DATA_TWO

    Private CREDITNOTELIGIBLEDISTRIBUTIONSField() As T_GENERAL_DATA_TWO

    Private CLOSINGBALANCESField() As T_GENERAL_DATA_FOUR

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("OP-BAL-CENVAT-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("OP-BAL-CENVAT-CR", IsNullable:=False)> _
    Public Property OPBALCENVATCRS() As T_GENERAL_DATA_TWO()
        Get
            ' Fields in this class begin with capitals, unlike the lower-case-first fields
            ' elsewhere. Only the public properties and their attributes shape the XML, so the
            ' private field names can differ freely.
            Return Me.OPBALCENVATCRSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_TWO)
            Me.OPBALCENVATCRSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("INPUT-SERVICE-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("INPUT-SERVICE-CR", IsNullable:=False)> _
    Public Property INPUTSERVICECRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.INPUTSERVICECRSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_TWO)
            Me.INPUTSERVICECRSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("DITRIBUTED-CREDITS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("DITRIBUTED-CREDIT", IsNullable:=False)> _
    Public Property DITRIBUTEDCREDITS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.DITRIBUTEDCREDITSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_TWO)
            Me.DITRIBUTEDCREDITSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("CREDIT-NOT-ELIGIBLE-DISTRIBUTIONS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("CREDIT-NOT-ELIGIBLE-DISTRIBUTION", IsNullable:=False)> _
    Public Property CREDITNOTELIGIBLEDISTRIBUTIONS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.CREDITNOTELIGIBLEDISTRIBUTIONSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_TWO)
            Me.CREDITNOTELIGIBLEDISTRIBUTIONSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("CLOSING-BALANCES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("CLOSING-BALANCE", IsNullable:=False)> _
    Public Property CLOSINGBALANCES() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.CLOSINGBALANCESField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_FOUR)
            Me.CLOSINGBALANCESField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute(ElementName:="EDU-CESS-CENVAT-CRS", [Namespace]:="", IsNullable:=False), _
Serializable()> _
Public Class EDUCESSCENVATCRS
    ''' <summary>
    ''' Mirrors ST-CE-CENVAT-CRS with education cess element names, so code that fills one section
    ''' can follow the same order of opening balance, input service, distributed, not distributed
    ''' and closing lists.
    ''' </summary>
    Private OPBALEDUCESSCRSField() As T_GENERAL_DATA_TWO

    Private INPUTSERVICEEDUCESSCRSField() As T_GENERAL_DATA_TWO

    Private EDUCESSDSTRBTDCRSField() As T_GENERAL_DATA_TWO

    Private EDUCESSNODSTRBTDCRSField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' The closing list is the one T_GENERAL_DATA_FOUR member of this section, with wrapper
    ''' EDU-CLOSING-BALANCES and items EDU-CLOSING-BALANCE.
    ''' </summary>
    Private EDUCLOSINGBALANCESField() As T_GENERAL_DATA_FOUR

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("OP-BAL-EDU-CESS-CRS"), System.Xml.Serialization.XmlArrayItemAttribute("OP-BAL-EDU-CESS-CR", IsNullable:=False)> _
    Public Property OPBALEDUCESSCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.OPBALEDUCESSCRSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_TWO)
            Me.OPBALEDUCESSCRSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("INPUT-SERVICE-EDU-CESS-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("INPUT-SERVICE-EDU-CESS-CR", IsNullable:=False)> _
    Public Property INPUTSERVICEEDUCESSCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.INPUTSERVICEEDUCESSCRSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_TWO)
            Me.INPUTSERVICEEDUCESSCRSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("EDU-CESS-DSTRBTD-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-CESS-DSTRBTD-CR", IsNullable:=False)> _
    Public Property EDUCESSDSTRBTDCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.EDUCESSDSTRBTDCRSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_TWO)
            Me.EDUCESSDSTRBTDCRSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("EDU-CESS-NO-DSTRBTD-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-CESS-NO-DSTRBTD-CR", IsNullable:=False)> _
    Public Property EDUCESSNODSTRBTDCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.EDUCESSNODSTRBTDCRSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_TWO)
            Me.EDUCESSNODSTRBTDCRSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("EDU-CLOSING-BALANCES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-CLOSING-BALANCE", IsNullable:=False)> _
    Public Property EDUCLOSINGBALANCES() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.EDUCLOSINGBALANCESField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_FOUR)
            Me.EDUCLOSINGBALANCESField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute(ElementName:="SHE-CESS-CENVAT-CRS", [Namespace]:="", IsNullable:=False), _
Serializable()> _
Public Class SHECESSCENVATCRS
    ''' <summary>
    ''' The third credit section has the same five-list shape as the two above, with SHE cess names.
    ''' A change to the shape of one section does not carry over to the others, since each class
    ''' declares its own properties.
    ''' </summary>
    Private OPBALSHECESSCRSField() As T_GENERAL_DATA_TWO

    Private INPUTSERVICESHECESSCRSField() As T_GENERAL_DATA_TWO

    Private SHECESSDSTRBTDCRSField() As T_GENERAL_DATA_TWO

    Private SHECESSNODSTRBTDCRSField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' The closing balances are typed T_GENERAL_DATA_FOUR, as in the other two credit sections.
    ''' </summary>
    Private SHECLOSINGBALANCESField() As T_GENERAL_DATA_FOUR

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("OP-BAL-SHE-CESS-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("OP-BAL-SHE-CESS-CR", IsNullable:=False)> _
    Public Property OPBALSHECESSCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.OPBALSHECESSCRSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_TWO)
            Me.OPBALSHECESSCRSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("INPUT-SERVICE-SHE-CESS-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("INPUT-SERVICE-SHE-CESS-CR", IsNullable:=False)> _
    Public Property INPUTSERVICESHECESSCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.INPUTSERVICESHECESSCRSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_TWO)
            Me.INPUTSERVICESHECESSCRSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("SHE-CESS-DSTRBTD-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SHE-CESS-DSTRBTD-CR", IsNullable:=False)> _
    Public Property SHECESSDSTRBTDCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.SHECESSDSTRBTDCRSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_TWO)
            Me.SHECESSDSTRBTDCRSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("SHE-CESS-NO-DSTRBTD-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SHE-CESS-NO-DSTRBTD-CR", IsNullable:=False)> _
    Public Property SHECESSNODSTRBTDCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.SHECESSNODSTRBTDCRSField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_TWO)
            Me.SHECESSNODSTRBTDCRSField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("SHE-CLOSING-BALANCES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SHE-CLOSING-BALANCE", IsNullable:=False)> _
    Public Property SHECLOSINGBALANCES() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.SHECLOSINGBALANCESField
        End Get
        Set(ByVal value() As T_GENERAL_DATA_FOUR)
            Me.SHECLOSINGBALANCESField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
  System.Xml.Serialization.XmlRootAttribute(ElementName:="SELF-ASSESSMENT-MEMORANDUM", [Namespace]:="", IsNullable:=False), _
Serializable()> _
Public Class SELFASSESSMENTMEMORANDUM
    ''' <summary>
    ''' The five declaration flags each map to their own DECL- element and are typed AT_BOOLEAN_YN;
    ''' the five fields after them are plain strings.
    ''' </summary>
    Private DECLPARTICULARField As AT_BOOLEAN_YN

    Private DECLCENVATField As AT_BOOLEAN_YN

    Private DECLINTRSTLVBLField As AT_BOOLEAN_YN

    Private DECLLATEFILNGField As AT_BOOLEAN_YN

    Private DECLAUTHField As AT_BOOLEAN_YN

    ''' <summary>
    ''' NAME, PLACE and DATE carry no XmlElement attribute, so the serializer uses the property
    ''' names unchanged as the element names NAME, PLACE and DATE.
    ''' </summary>
    Private NAMEField As String

    Private PLACEField As String

    ''' <summary>
    ''' The date is held as text, so the serializer does no date parsing or formatting, and whatever
    ''' string is set is written as given.
    ''' </summary>
    Private DATEField As String

    ''' <summary>
    ''' The hyphenated element names STRP-IDNO and STRP-NAME come from the attributes on their
    ''' properties, since a hyphen cannot appear in a VB identifier.
    ''' </summary>
    Private STRPIDNOField As String

    Private STRPNAMEField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DECL-PARTICULAR")> _
    Public Property DECLPARTICULAR() As AT_BOOLEAN_YN
        Get
            Return Me.DECLPARTICULARField
        End Get
        Set(ByVal value As AT_BOOLEAN_YN)
            ' The value is stored as given, and no check ties the declaration flags to one another
            ' or to the signer fields below.
            Me.DECLPARTICULARField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DECL-CENVAT")> _
    Public Property DECLCENVAT() As AT_BOOLEAN_YN
        Get
            Return Me.DECLCENVATField
        End Get
        Set(ByVal value As AT_BOOLEAN_YN)
            Me.DECLCENVATField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DECL-INTRST-LVBL")> _
    Public Property DECLINTRSTLVBL() As AT_BOOLEAN_YN
        Get
            Return Me.DECLINTRSTLVBLField
        End Get
        Set(ByVal value As AT_BOOLEAN_YN)
            Me.DECLINTRSTLVBLField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DECL-LATE-FILNG")> _
    Public Property DECLLATEFILNG() As AT_BOOLEAN_YN
        Get
            Return Me.DECLLATEFILNGField
        End Get
        Set(ByVal value As AT_BOOLEAN_YN)
            Me.DECLLATEFILNGField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DECL-AUTH")> _
    Public Property DECLAUTH() As AT_BOOLEAN_YN
        Get
            Return Me.DECLAUTHField
        End Get
        Set(ByVal value As AT_BOOLEAN_YN)
            Me.DECLAUTHField = value
        End Set
    End Property

    '''<remarks/>
    Public Property NAME() As String
        Get
            Return Me.NAMEField
        End Get
        Set(ByVal value As String)
            Me.NAMEField = value
        End Set
    End Property

    '''<remarks/>
    Public Property PLACE() As String
        Get
            Return Me.PLACEField
        End Get
        Set(ByVal value As String)
            Me.PLACEField = value
        End Set
    End Property

    '''<remarks/>
    Public Property [DATE]() As String
        Get
            ' The brackets around DATE escape the VB keyword Date so it can serve as the property
            ' name. The escape does not appear in the element name.
            Return Me.DATEField
        End Get
        Set(ByVal value As String)
            Me.DATEField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("STRP-IDNO")> _
    Public Property STRPIDNO() As String
        Get
            Return Me.STRPIDNOField
        End Get
        Set(ByVal value As String)
            Me.STRPIDNOField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("STRP-NAME")> _
    Public Property STRPNAME() As String
        Get
            Return Me.STRPNAMEField
        End Get
        Set(ByVal value As String)
            ' Setting null drops STRP-NAME from the output, because the element attribute leaves
            ' IsNullable at false; an empty string still writes an empty STRP-NAME element.
            Me.STRPNAMEField = value
        End Set
    End Property

End Class

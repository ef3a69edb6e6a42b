' Maps a family of flat XML list documents onto plain classes for System.Xml.Serialization. Each
' class stands for one root element and holds a single array property whose items are the repeated
' child elements directly under that root. An XmlSerializer built for one class reads the root by
' the exact name in its XmlRoot attribute and collects each matching child, in document order,
' into a typed array of T_GENERAL_DATA_ONE, T_GENERAL_DATA_TWO, T_GENERAL_DATA_FOUR,
' T_GENERAL_DATA_PAYABLE or String. Writing walks the same array back out. No class holds logic or
' shared state, and element names act as the contract with the XML.
Imports System.Xml.Serialization

Namespace ST3V2
''' <summary>
''' The root element must be DIRECT-INPUT-SERVICES-RECDS in no XML namespace. A document whose root
''' has another name, or carries a namespace, makes XmlSerializer throw an InvalidOperationException
''' rather than return an empty object. IsNullable False means a Nothing root is not written as an
''' xsi:nil element. DebuggerStepThrough makes the debugger step over these accessors. Serializable
''' lets formatter-based serialization copy the private array field.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("DIRECT-INPUT-SERVICES-RECDS", [Namespace]:="", IsNullable:=False)> _
Public Class DIRECTINPUTSERVICESRECDS

    ''' <summary>
    ''' This backing array stays Nothing until the setter or the serializer assigns it, so callers
    ''' must check for Nothing before reading Length or indexing.
    ''' </summary>
    Private dIRECTINPUTSERVICESRECDField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' XmlElement on an array removes any wrapper element, so each item is its own
    ''' DIRECT-INPUT-SERVICES-RECD child of the root. For example, a root with three such children
    ''' reads into an array of length 3, with index 0 holding the first child in the document.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DIRECT-INPUT-SERVICES-RECD")> _
    Public Property DIRECTINPUTSERVICESRECD() As T_GENERAL_DATA_TWO()
        Get
            ' This returns the stored reference itself, so edits to items made through the result
            ' are seen by this instance and by any later serialization.
            Return Me.dIRECTINPUTSERVICESRECDField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            ' The setter keeps the caller's array without copying it. Assigning Nothing makes
            ' serialization write the root with no child elements.
            Me.dIRECTINPUTSERVICESRECDField = value
        End Set
    End Property
End Class
''' <summary>
''' This has the same layout as the class above, keyed on the root DITRIBUTED-CREDITS. The name is
''' matched character for character, so changing the spelling here or in the XML stops the two from
''' pairing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("DITRIBUTED-CREDITS", [Namespace]:="", IsNullable:=False)> _
Public Class DITRIBUTEDCREDITS

    ''' <summary>
    ''' The items are T_GENERAL_DATA_TWO, so each DITRIBUTED-CREDIT child is read through that
    ''' type's own mapping.
    ''' </summary>
    Private dITRIBUTEDCREDITField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' Children under this root with any name other than DITRIBUTED-CREDIT are skipped by the
    ''' serializer and never appear in the array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DITRIBUTED-CREDIT")> _
    Public Property DITRIBUTEDCREDIT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.dITRIBUTEDCREDITField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            ' The new reference replaces the old one outright; earlier arrays are not merged with
            ' it.
            Me.dITRIBUTEDCREDITField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is ED-CESS-CASH-ARREARS. Unlike the two wrappers above, its items use
''' T_GENERAL_DATA_ONE, so switching the item type changes which child content is recognised.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ED-CESS-CASH-ARREARS", [Namespace]:="", IsNullable:=False)> _
Public Class EDCESSCASHARREARS

    ''' <summary>
    ''' This holds one entry per ED-CESS-CASH-ARREAR child. With two children the length is 2, in
    ''' document order.
    ''' </summary>
    Private eDCESSCASHARREARField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' Each array entry is written as a separate ED-CESS-CASH-ARREAR element, and no count or
    ''' wrapper is emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-CASH-ARREAR")> _
    Public Property EDCESSCASHARREAR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.eDCESSCASHARREARField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.eDCESSCASHARREARField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is ED-CESS-CR-ARREARS, with T_GENERAL_DATA_ONE items, and it reads and writes exactly
''' like the cash variant above.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ED-CESS-CR-ARREARS", [Namespace]:="", IsNullable:=False)> _
Public Class EDCESSCRARREARS

    Private eDCESSCRARREARField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' Only ED-CESS-CR-ARREAR children are collected into this array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-CR-ARREAR")> _
    Public Property EDCESSCRARREAR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.eDCESSCRARREARField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.eDCESSCRARREARField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is ED-CESS-DSTRBTD-CRS, with items of T_GENERAL_DATA_TWO.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ED-CESS-DSTRBTD-CRS", [Namespace]:="", IsNullable:=False)> _
Public Class EDCESSDSTRBTDCRS

    ''' <summary>
    ''' This backing array is filled from ED-CESS-DSTRBTD-CR children in the order they appear.
    ''' </summary>
    Private eDCESSDSTRBTDCRField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-DSTRBTD-CR")> _
    Public Property EDCESSDSTRBTDCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDCESSDSTRBTDCRField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            ' The setter stores the reference as is, so the caller and this object share one
            ' array.
            Me.eDCESSDSTRBTDCRField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is ED-CESS-NO-DSTRBTD-CRS. Its name differs from the previous root only by NO-, so each
''' must stay spelled as written to keep the two documents apart.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ED-CESS-NO-DSTRBTD-CRS", [Namespace]:="", IsNullable:=False)> _
Public Class EDCESSNODSTRBTDCRS

    ''' <summary>
    ''' The items are T_GENERAL_DATA_TWO, one per ED-CESS-NO-DSTRBTD-CR child.
    ''' </summary>
    Private eDCESSNODSTRBTDCRField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-NO-DSTRBTD-CR")> _
    Public Property EDCESSNODSTRBTDCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDCESSNODSTRBTDCRField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.eDCESSNODSTRBTDCRField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is ED-CESS-PAYABLES, with T_GENERAL_DATA_ONE items.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ED-CESS-PAYABLES", [Namespace]:="", IsNullable:=False)> _
Public Class EDCESSPAYABLES

    Private eDCESSPAYABLEField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' An empty array writes the root with no ED-CESS-PAYABLE children, which is the same output as
    ''' Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-PAYABLE")> _
    Public Property EDCESSPAYABLE() As T_GENERAL_DATA_ONE()
        Get
            Return Me.eDCESSPAYABLEField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.eDCESSPAYABLEField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is ED-CESS-PYMNTS, with T_GENERAL_DATA_TWO items.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ED-CESS-PYMNTS", [Namespace]:="", IsNullable:=False)> _
Public Class EDCESSPYMNTS

    Private eDCESSPYMNTField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' For example, two ED-CESS-PYMNT children read into an array of length 2, and writing that
    ''' array back emits the same two elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-PYMNT")> _
    Public Property EDCESSPYMNT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDCESSPYMNTField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.eDCESSPYMNTField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is ED-HIGHED-CESS-CLO-BALS. It is the only wrapper here whose items are
''' T_GENERAL_DATA_FOUR.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ED-HIGHED-CESS-CLO-BALS", [Namespace]:="", IsNullable:=False)> _
Public Class EDHIGHEDCESSCLOBALS

    ''' <summary>
    ''' Each ED-HIGHED-CESS-CLO-BAL child becomes one T_GENERAL_DATA_FOUR entry.
    ''' </summary>
    Private eDHIGHEDCESSCLOBALField() As T_GENERAL_DATA_FOUR

    <System.Xml.Serialization.XmlElementAttribute("ED-HIGHED-CESS-CLO-BAL")> _
    Public Property EDHIGHEDCESSCLOBAL() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.eDHIGHEDCESSCLOBALField
        End Get
        Set(value As T_GENERAL_DATA_FOUR())
            Me.eDHIGHEDCESSCLOBALField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is EDU-CESS-RULE-SIX-ONE-AS, with T_GENERAL_DATA_ONE items.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EDU-CESS-RULE-SIX-ONE-AS", [Namespace]:="", IsNullable:=False)> _
Public Class EDUCESSRULESIXONEAS

    Private eDUCESSRULESIXONEAField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' The repeated child is EDU-CESS-RULE-SIX-ONE-A, which is the root name without its final S.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("EDU-CESS-RULE-SIX-ONE-A")> _
    Public Property EDUCESSRULESIXONEA() As T_GENERAL_DATA_ONE()
        Get
            Return Me.eDUCESSRULESIXONEAField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.eDUCESSRULESIXONEAField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is EXCISE-PYMNTS, with T_GENERAL_DATA_TWO items.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EXCISE-PYMNTS", [Namespace]:="", IsNullable:=False)> _
Public Class EXCISEPYMNTS

    ''' <summary>
    ''' This stays Nothing until it is assigned, whether by code or by the serializer.
    ''' </summary>
    Private eXCISEPYMNTField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("EXCISE-PYMNT")> _
    Public Property EXCISEPYMNT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eXCISEPYMNTField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.eXCISEPYMNTField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is FIVE-B-PAYMENT-RULE-SIXS, with T_GENERAL_DATA_TWO items, one per
''' FIVE-B-PAYMENT-RULE-SIX child.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("FIVE-B-PAYMENT-RULE-SIXS", [Namespace]:="", IsNullable:=False)> _
Public Class FIVEBPAYMENTRULESIXS

    Private fIVEBPAYMENTRULESIXField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("FIVE-B-PAYMENT-RULE-SIX")> _
    Public Property FIVEBPAYMENTRULESIX() As T_GENERAL_DATA_TWO()
        Get
            Return Me.fIVEBPAYMENTRULESIXField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.fIVEBPAYMENTRULESIXField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is GR-AMT-SRV-PROVIDEDS. Its items use T_GENERAL_DATA_PAYABLE rather than the ONE or
''' TWO shapes.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("GR-AMT-SRV-PROVIDEDS", [Namespace]:="", IsNullable:=False)> _
Public Class GRAMTSRVPROVIDEDS

    ''' <summary>
    ''' Each GR-AMT-SRV-PROVIDED child is read through the T_GENERAL_DATA_PAYABLE mapping.
    ''' </summary>
    Private gRAMTSRVPROVIDEDField() As T_GENERAL_DATA_PAYABLE

    <System.Xml.Serialization.XmlElementAttribute("GR-AMT-SRV-PROVIDED")> _
    Public Property GRAMTSRVPROVIDED() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.gRAMTSRVPROVIDEDField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.gRAMTSRVPROVIDEDField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is GR-AMT-SRV-RECEIVEDS, which mirrors the class above with T_GENERAL_DATA_PAYABLE
''' items.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("GR-AMT-SRV-RECEIVEDS", [Namespace]:="", IsNullable:=False)> _
Public Class GRAMTSRVRECEIVEDS

    Private gRAMTSRVRECEIVEDField() As T_GENERAL_DATA_PAYABLE

    ''' <summary>
    ''' Only GR-AMT-SRV-RECEIVED children fill this array, so PROVIDED elements placed here are
    ''' skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("GR-AMT-SRV-RECEIVED")> _
    Public Property GRAMTSRVRECEIVED() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.gRAMTSRVRECEIVEDField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.gRAMTSRVRECEIVEDField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is HIGHER-ED-CESS-CASH-ARREARS, with T_GENERAL_DATA_ONE items.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("HIGHER-ED-CESS-CASH-ARREARS", [Namespace]:="", IsNullable:=False)> _
Public Class HIGHEREDCESSCASHARREARS

    ''' <summary>
    ''' There is one entry per HIGHER-ED-CESS-CASH-ARREAR child, kept in document order.
    ''' </summary>
    Private hIGHEREDCESSCASHARREARField() As T_GENERAL_DATA_ONE

    <System.Xml.Serialization.XmlElementAttribute("HIGHER-ED-CESS-CASH-ARREAR")> _
    Public Property HIGHEREDCESSCASHARREAR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.hIGHEREDCESSCASHARREARField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.hIGHEREDCESSCASHARREARField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is HIGHER-ED-CESS-CR-ARREARS, with T_GENERAL_DATA_ONE items.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("HIGHER-ED-CESS-CR-ARREARS", [Namespace]:="", IsNullable:=False)> _
Public Class HIGHEREDCESSCRARREARS

    ''' <summary>
    ''' This is filled only from HIGHER-ED-CESS-CR-ARREAR children.
    ''' </summary>
    Private hIGHEREDCESSCRARREARField() As T_GENERAL_DATA_ONE

    <System.Xml.Serialization.XmlElementAttribute("HIGHER-ED-CESS-CR-ARREAR")> _
    Public Property HIGHEREDCESSCRARREAR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.hIGHEREDCESSCRARREARField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.hIGHEREDCESSCRARREARField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is HIGHER-ED-CESS-PAYABLES, with T_GENERAL_DATA_ONE items.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("HIGHER-ED-CESS-PAYABLES", [Namespace]:="", IsNullable:=False)> _
Public Class HIGHEREDCESSPAYABLES

    Private hIGHEREDCESSPAYABLEField() As T_GENERAL_DATA_ONE

    <System.Xml.Serialization.XmlElementAttribute("HIGHER-ED-CESS-PAYABLE")> _
    Public Property HIGHEREDCESSPAYABLE() As T_GENERAL_DATA_ONE()
        Get
            Return Me.hIGHEREDCESSPAYABLEField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            ' The setter replaces the whole array, and nothing is appended.
            Me.hIGHEREDCESSPAYABLEField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is INPUT-SERVICE-CRS, with T_GENERAL_DATA_TWO items.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("INPUT-SERVICE-CRS", [Namespace]:="", IsNullable:=False)> _
Public Class INPUTSERVICECRS

    ''' <summary>
    ''' There is one entry per INPUT-SERVICE-CR child.
    ''' </summary>
    Private iNPUTSERVICECRField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("INPUT-SERVICE-CR")> _
    Public Property INPUTSERVICECR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICECRField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.iNPUTSERVICECRField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is INPUT-SERVICE-DISTRIBUTOR-RECDS, with T_GENERAL_DATA_TWO items.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("INPUT-SERVICE-DISTRIBUTOR-RECDS", [Namespace]:="", IsNullable:=False)> _
Public Class INPUTSERVICEDISTRIBUTORRECDS

    ''' <summary>
    ''' This is filled from INPUT-SERVICE-DISTRIBUTOR-RECD children in document order.
    ''' </summary>
    Private iNPUTSERVICEDISTRIBUTORRECDField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("INPUT-SERVICE-DISTRIBUTOR-RECD")> _
    Public Property INPUTSERVICEDISTRIBUTORRECD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICEDISTRIBUTORRECDField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.iNPUTSERVICEDISTRIBUTORRECDField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is INPUT-SERVICE-ED-CESS-CRS, with T_GENERAL_DATA_TWO items.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("INPUT-SERVICE-ED-CESS-CRS", [Namespace]:="", IsNullable:=False)> _
Public Class INPUTSERVICEEDCESSCRS

    ''' <summary>
    ''' There is one entry per INPUT-SERVICE-ED-CESS-CR child.
    ''' </summary>
    Private iNPUTSERVICEEDCESSCRField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("INPUT-SERVICE-ED-CESS-CR")> _
    Public Property INPUTSERVICEEDCESSCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICEEDCESSCRField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.iNPUTSERVICEEDCESSCRField = value
        End Set
    End Property
End Class
''' <summary>
''' This XmlRoot gives no element name, so the root name falls back to the class name, INPUTS.
''' Renaming this class therefore changes the XML it reads and writes, unlike the other wrappers,
''' whose root name is fixed in the attribute.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class INPUTS

    ''' <summary>
    ''' The items are T_GENERAL_DATA_TWO, one per INPUT child.
    ''' </summary>
    Private iNPUTField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' The child name is set explicitly, so renaming the property does not affect the XML, even
    ''' though the root name here follows the class name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("INPUT")> _
    Public Property INPUT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.iNPUTField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is INTER-UNIT-TRANSFER-LTUS, with T_GENERAL_DATA_TWO items.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("INTER-UNIT-TRANSFER-LTUS", [Namespace]:="", IsNullable:=False)> _
Public Class INTERUNITTRANSFERLTUS

    ''' <summary>
    ''' This is filled from INTER-UNIT-TRANSFER-LTU children.
    ''' </summary>
    Private iNTERUNITTRANSFERLTUField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("INTER-UNIT-TRANSFER-LTU")> _
    Public Property INTERUNITTRANSFERLTU() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNTERUNITTRANSFERLTUField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.iNTERUNITTRANSFERLTUField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is INTEREST-PAIDS, with T_GENERAL_DATA_ONE items.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("INTEREST-PAIDS", [Namespace]:="", IsNullable:=False)> _
Public Class INTERESTPAIDS

    Private iNTERESTPAIDField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' Each array entry is written as its own INTEREST-PAID element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("INTEREST-PAID")> _
    Public Property INTERESTPAID() As T_GENERAL_DATA_ONE()
        Get
            Return Me.iNTERESTPAIDField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.iNTERESTPAIDField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is IP-CAPITAL-GOODS-REM-CLEARANCES, with T_GENERAL_DATA_TWO items.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("IP-CAPITAL-GOODS-REM-CLEARANCES", [Namespace]:="", IsNullable:=False)> _
Public Class IPCAPITALGOODSREMCLEARANCES

    ''' <summary>
    ''' There is one entry per IP-CAPITAL-GOODS-REM-CLEARANCE child.
    ''' </summary>
    Private iPCAPITALGOODSREMCLEARANCEField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("IP-CAPITAL-GOODS-REM-CLEARANCE")> _
    Public Property IPCAPITALGOODSREMCLEARANCE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iPCAPITALGOODSREMCLEARANCEField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.iPCAPITALGOODSREMCLEARANCEField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is LTU-INTER-UNIT-TRANSFERS, with T_GENERAL_DATA_TWO items. It uses the same words as
''' INTER-UNIT-TRANSFER-LTUS in a different order, and the two roots are matched as distinct names.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("LTU-INTER-UNIT-TRANSFERS", [Namespace]:="", IsNullable:=False)> _
Public Class LTUINTERUNITTRANSFERS

    ''' <summary>
    ''' This is filled only from LTU-INTER-UNIT-TRANSFER children.
    ''' </summary>
    Private lTUINTERUNITTRANSFERField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("LTU-INTER-UNIT-TRANSFER")> _
    Public Property LTUINTERUNITTRANSFER() As T_GENERAL_DATA_TWO()
        Get
            Return Me.lTUINTERUNITTRANSFERField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.lTUINTERUNITTRANSFERField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is MNY-EQUIV-CONS-RECVD-OTH-THAN-MNYS, with T_GENERAL_DATA_PAYABLE items.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNYS", [Namespace]:="", IsNullable:=False)> _
Public Class MNYEQUIVCONSRECVDOTHTHANMNYS

    ''' <summary>
    ''' There is one entry per MNY-EQUIV-CONS-RECVD-OTH-THAN-MNY child.
    ''' </summary>
    Private mNYEQUIVCONSRECVDOTHTHANMNYField() As T_GENERAL_DATA_PAYABLE

    <System.Xml.Serialization.XmlElementAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNY")> _
    Public Property MNYEQUIVCONSRECVDOTHTHANMNY() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.mNYEQUIVCONSRECVDOTHTHANMNYField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.mNYEQUIVCONSRECVDOTHTHANMNYField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is MONEY-EQUIV-CHGD-AS-OTHR-MONEYS, with T_GENERAL_DATA_PAYABLE items.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("MONEY-EQUIV-CHGD-AS-OTHR-MONEYS", [Namespace]:="", IsNullable:=False)> _
Public Class MONEYEQUIVCHGDASOTHRMONEYS

    ''' <summary>
    ''' This is filled from MONEY-EQUIV-CHGD-AS-OTHR-MONEY children in document order.
    ''' </summary>
    Private mONEYEQUIVCHGDASOTHRMONEYField() As T_GENERAL_DATA_PAYABLE

    <System.Xml.Serialization.XmlElementAttribute("MONEY-EQUIV-CHGD-AS-OTHR-MONEY")> _
    Public Property MONEYEQUIVCHGDASOTHRMONEY() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.mONEYEQUIVCHGDASOTHRMONEYField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.mONEYEQUIVCHGDASOTHRMONEYField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is MONEY-EQUIV-PAID-AS-OTHR-MONEYS, with T_GENERAL_DATA_PAYABLE items.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("MONEY-EQUIV-PAID-AS-OTHR-MONEYS", [Namespace]:="", IsNullable:=False)> _
Public Class MONEYEQUIVPAIDASOTHRMONEYS

    ''' <summary>
    ''' There is one entry per MONEY-EQUIV-PAID-AS-OTHR-MONEY child.
    ''' </summary>
    Private mONEYEQUIVPAIDASOTHRMONEYField() As T_GENERAL_DATA_PAYABLE

    <System.Xml.Serialization.XmlElementAttribute("MONEY-EQUIV-PAID-AS-OTHR-MONEY")> _
    Public Property MONEYEQUIVPAIDASOTHRMONEY() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.mONEYEQUIVPAIDASOTHRMONEYField
        End Get
        Set(value As T_GENERAL_DATA_PAYABLE())
            Me.mONEYEQUIVPAIDASOTHRMONEYField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is NET-TAX-AMT-CHGDS, with T_GENERAL_DATA_ONE items.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("NET-TAX-AMT-CHGDS", [Namespace]:="", IsNullable:=False)> _
Public Class NETTAXAMTCHGDS

    ''' <summary>
    ''' This is filled from NET-TAX-AMT-CHGD children.
    ''' </summary>
    Private nETTAXAMTCHGDField() As T_GENERAL_DATA_ONE

    <System.Xml.Serialization.XmlElementAttribute("NET-TAX-AMT-CHGD")> _
    Public Property NETTAXAMTCHGD() As T_GENERAL_DATA_ONE()
        Get
            Return Me.nETTAXAMTCHGDField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.nETTAXAMTCHGDField = value
        End Set
    End Property
End Class
''' <summary>
''' The root is NET-TAX-AMT-PAIDS, with T_GENERAL_DATA_ONE items.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("NET-TAX-AMT-PAIDS", [Namespace]:="", IsNullable:=False)> _
Public Class NETTAXAMTPAIDS

    ''' <summary>
    ''' There is one entry per NET-TAX-AMT-PAID child.
    ''' </summary>
    Private nETTAXAMTPAIDField() As T_GENERAL_DATA_ONE

    <System.Xml.Serialization.XmlElementAttribute("NET-TAX-AMT-PAID")> _
    Public Property NETTAXAMTPAID() As T_GENERAL_DATA_ONE()
        Get
            Return Me.nETTAXAMTPAIDField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.nETTAXAMTPAIDField = value
        End Set
    End Property
End Class
''' <summary>
''' This is the only wrapper whose items are plain strings. The text content of each
''' NOTIFICATION-NUMBER child becomes one array entry, with no further parsing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("NOTIFICATION-NUMBERS", [Namespace]:="", IsNullable:=False)> _
Public Class NOTIFICATIONNUMBERS

    ''' <summary>
    ''' An empty NOTIFICATION-NUMBER element reads as an empty string rather than Nothing. Three
    ''' children therefore always give three entries.
    ''' </summary>
    Private nOTIFICATIONNUMBERField() As String

    ''' <summary>
    ''' For example, two NOTIFICATION-NUMBER children with texts a and b give an array of length 2
    ''' holding a then b, and writing it back emits the two elements in that order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("NOTIFICATION-NUMBER")> _
    Public Property NOTIFICATIONNUMBER() As String()
        Get
            Return Me.nOTIFICATIONNUMBERField
        End Get
        Set(value As String())
            Me.nOTIFICATIONNUMBERField = value
        End Set
    End Property
End Class
End Namespace

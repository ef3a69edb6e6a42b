' Maps XML documents onto objects for XmlSerializer: each class binds one root element with a
' hyphenated name to a flat run of repeated child elements. Every class holds a single array field
' of one of the shared record types T_GENERAL_DATA_ONE, T_GENERAL_DATA_TWO, T_GENERAL_DATA_FOUR or
' T_GENERAL_DATA_FIVE, exposed through a property that reads and writes that field directly. On
' reading, XmlSerializer checks the root name given by XmlRootAttribute, then gathers each child
' named by XmlElementAttribute into the array. On writing, it emits one child per array entry
' under that root. The classes share no state, and the only order needed is to assign the array
' before serializing.
Imports System.Xml.Serialization
Imports System.Xml

''' <summary>
''' Root element PYMNT-EDU-CESS-GOODS-SERVICES with an empty Namespace, so neither the root nor its
''' children are namespace-qualified. IsNullable False means a Nothing root object is not written as
''' an xsi:nil element. AnonymousType True keeps the class from becoming a named schema type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("PYMNT-EDU-CESS-GOODS-SERVICES", Namespace:="", IsNullable:=False)> _
Public Class PYMNTEDUCESSGOODSSERVICES

    ''' <summary>
    ''' Backing array; it stays Nothing until the property is set or a document is read.
    ''' XmlSerializer writes no child elements while it is Nothing.
    ''' </summary>
    Private pYMNTEDUCESSGOODSSERVICEField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' XmlElementAttribute on an array puts the items flat under the root, one
    ''' PYMNT-EDU-CESS-GOODS-SERVICE element per entry, with no extra wrapper element. For example,
    ''' a two-entry array yields two sibling children in array order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PYMNT-EDU-CESS-GOODS-SERVICE")> _
    Public Property PYMNTEDUCESSGOODSSERVICE() As T_GENERAL_DATA_TWO()
        Get
            ' Returns the stored array itself, so changing an entry through the returned reference
            ' changes what this object serializes next.
            Return Me.pYMNTEDUCESSGOODSSERVICEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            ' Keeps the caller's array reference as given. Assigning Nothing removes every child
            ' element from the next serialized output.
            Me.pYMNTEDUCESSGOODSSERVICEField = value
        End Set
    End Property
End Class

''' <summary>
''' Root EDU-CESS-RULE-SIX-ONE-AS. The child name EDU-CESS-RULE-SIX-ONE-A is the root name without
''' its final S, a pattern every class in this file follows. Deserializing a document whose root has
''' any other name makes XmlSerializer throw InvalidOperationException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EDU-CESS-RULE-SIX-ONE-AS", Namespace:="", IsNullable:=False)> _
Public Class EDUCESSRULESIXONEAS

    ''' <summary>
    ''' Entries are T_GENERAL_DATA_ONE rather than the T_GENERAL_DATA_TWO used by most classes here,
    ''' so callers filling this wrapper must build that type.
    ''' </summary>
    Private eDUCESSRULESIXONEAField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' Child elements must sit directly under the root with this exact hyphenated name. Children
    ''' with other names are not added to the array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("EDU-CESS-RULE-SIX-ONE-A")> _
    Public Property EDUCESSRULESIXONEA() As T_GENERAL_DATA_ONE()
        Get
            Return Me.eDUCESSRULESIXONEAField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.eDUCESSRULESIXONEAField = value
        End Set
    End Property
End Class

''' <summary>
''' Root EXCISE-PYMNTS, holding T_GENERAL_DATA_TWO entries under the same flat-array mapping as the
''' wrappers above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
   System.Xml.Serialization.XmlRootAttribute("EXCISE-PYMNTS", Namespace:="", IsNullable:=False)> _
Public Class EXCISEPYMNTS

    ''' <summary>
    ''' Order in the array is the order the EXCISE-PYMNT children appear in the document, and the
    ''' same order is kept when writing back.
    ''' </summary>
    Private eXCISEPYMNTField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' Element name differs from the property name only by its hyphens, so a renamed property keeps
    ''' its XML shape as long as this attribute is left unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("EXCISE-PYMNT")> _
    Public Property EXCISEPYMNT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eXCISEPYMNTField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eXCISEPYMNTField = value
        End Set
    End Property
End Class

''' <summary>
''' Root FIVE-B-PAYMENT-RULE-SIXS. DebuggerStepThroughAttribute makes step-into skip these accessors
''' while debugging callers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("FIVE-B-PAYMENT-RULE-SIXS", Namespace:="", IsNullable:=False)> _
Public Class FIVEBPAYMENTRULESIXS

    ''' <summary>
    ''' Array of T_GENERAL_DATA_TWO, one entry per FIVE-B-PAYMENT-RULE-SIX child.
    ''' </summary>
    Private fIVEBPAYMENTRULESIXField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' Because the property is an array with an XmlElementAttribute, adding an item means building
    ''' a new, longer array and assigning it through the setter.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("FIVE-B-PAYMENT-RULE-SIX")> _
    Public Property FIVEBPAYMENTRULESIX() As T_GENERAL_DATA_TWO()
        Get
            Return Me.fIVEBPAYMENTRULESIXField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.fIVEBPAYMENTRULESIXField = value
        End Set
    End Property
End Class

''' <summary>
''' Root HIGHER-ED-CESS-CASH-ARREARS, one of the four classes whose entries use T_GENERAL_DATA_ONE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("HIGHER-ED-CESS-CASH-ARREARS", Namespace:="", IsNullable:=False)> _
Public Class HIGHEREDCESSCASHARREARS

    ''' <summary>
    ''' Holds the HIGHER-ED-CESS-CASH-ARREAR children in document order. It is Nothing on a newly
    ''' constructed instance.
    ''' </summary>
    Private hIGHEREDCESSCASHARREARField() As T_GENERAL_DATA_ONE

    <System.Xml.Serialization.XmlElementAttribute("HIGHER-ED-CESS-CASH-ARREAR")> _
    Public Property HIGHEREDCESSCASHARREAR() As T_GENERAL_DATA_ONE()
        Get
            ' Hands out the same array instance on every call; two readers of the property see one
            ' shared set of entries.
            Return Me.hIGHEREDCESSCASHARREARField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.hIGHEREDCESSCASHARREARField = value
        End Set
    End Property
End Class

''' <summary>
''' Root HIGHER-ED-CESS-CR-ARREARS. It is parallel to the cash-arrears wrapper above and uses the
''' same T_GENERAL_DATA_ONE entry type, differing only in element names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("HIGHER-ED-CESS-CR-ARREARS", Namespace:="", IsNullable:=False)> _
Public Class HIGHEREDCESSCRARREARS

    ''' <summary>
    ''' One entry per HIGHER-ED-CESS-CR-ARREAR child element.
    ''' </summary>
    Private hIGHEREDCESSCRARREARField() As T_GENERAL_DATA_ONE

    <System.Xml.Serialization.XmlElementAttribute("HIGHER-ED-CESS-CR-ARREAR")> _
    Public Property HIGHEREDCESSCRARREAR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.hIGHEREDCESSCRARREARField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.hIGHEREDCESSCRARREARField = value
        End Set
    End Property
End Class

''' <summary>
''' Root HIGHER-ED-CESS-PAYABLES is the only root in this file whose entries are
''' T_GENERAL_DATA_FIVE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("HIGHER-ED-CESS-PAYABLES", Namespace:="", IsNullable:=False)> _
Public Class HIGHEREDCESSPAYABLES

    ''' <summary>
    ''' Array of T_GENERAL_DATA_FIVE. Changing this element type changes which XML layout each
    ''' HIGHER-ED-CESS-PAYABLE child must have.
    ''' </summary>
    Private hIGHEREDCESSPAYABLEField() As T_GENERAL_DATA_FIVE

    <System.Xml.Serialization.XmlElementAttribute("HIGHER-ED-CESS-PAYABLE")> _
    Public Property HIGHEREDCESSPAYABLE() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.hIGHEREDCESSPAYABLEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FIVE())
            Me.hIGHEREDCESSPAYABLEField = value
        End Set
    End Property
End Class

''' <summary>
''' Root INPUT-SERVICE-SHE-CESS-CRS with unqualified element names, like every root in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("INPUT-SERVICE-SHE-CESS-CRS", Namespace:="", IsNullable:=False)> _
Public Class INPUTSERVICESHECESSCRS

    ''' <summary>
    ''' Backing array of T_GENERAL_DATA_TWO for the INPUT-SERVICE-SHE-CESS-CR children.
    ''' </summary>
    Private iNPUTSERVICESHECESSCRField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("INPUT-SERVICE-SHE-CESS-CR")> _
    Public Property INPUTSERVICESHECESSCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICESHECESSCRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.iNPUTSERVICESHECESSCRField = value
        End Set
    End Property
End Class

''' <summary>
''' Root INPUT-SERVICE-EDU-CESS-CRS. Its shape matches the SHE-CESS wrapper just above, so the two
''' differ only by element names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("INPUT-SERVICE-EDU-CESS-CRS", Namespace:="", IsNullable:=False)> _
Public Class INPUTSERVICEEDUCESSCRS

    ''' <summary>
    ''' Entries read from INPUT-SERVICE-EDU-CESS-CR children, in document order.
    ''' </summary>
    Private iNPUTSERVICEEDUCESSCRField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("INPUT-SERVICE-EDU-CESS-CR")> _
    Public Property INPUTSERVICEEDUCESSCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICEEDUCESSCRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.iNPUTSERVICEEDUCESSCRField = value
        End Set
    End Property
End Class

''' <summary>
''' Root INPUT-SERVICE-CRS, again a flat list of T_GENERAL_DATA_TWO records.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("INPUT-SERVICE-CRS", Namespace:="", IsNullable:=False)> _
Public Class INPUTSERVICECRS

    ''' <summary>
    ''' Nothing here yields an output with only the empty INPUT-SERVICE-CRS root element.
    ''' </summary>
    Private iNPUTSERVICECRField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("INPUT-SERVICE-CR")> _
    Public Property INPUTSERVICECR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICECRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.iNPUTSERVICECRField = value
        End Set
    End Property
End Class

''' <summary>
''' Root INPUT-SERVICE-DISTRIBUTOR-RECDS holding INPUT-SERVICE-DISTRIBUTOR-RECD children.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("INPUT-SERVICE-DISTRIBUTOR-RECDS", Namespace:="", IsNullable:=False)> _
Public Class INPUTSERVICEDISTRIBUTORRECDS

    ''' <summary>
    ''' Entries stored exactly as XmlSerializer builds them; no checking or trimming happens in this
    ''' class.
    ''' </summary>
    Private iNPUTSERVICEDISTRIBUTORRECDField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("INPUT-SERVICE-DISTRIBUTOR-RECD")> _
    Public Property INPUTSERVICEDISTRIBUTORRECD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICEDISTRIBUTORRECDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.iNPUTSERVICEDISTRIBUTORRECDField = value
        End Set
    End Property
End Class

''' <summary>
''' Root EDU-INPUTS. It opens a run of EDU-prefixed wrappers that the SHEC-prefixed classes further
''' down mirror one for one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EDU-INPUTS", Namespace:="", IsNullable:=False)> _
Public Class EDUINPUTS

    ''' <summary>
    ''' One T_GENERAL_DATA_TWO per EDU-INPUT child.
    ''' </summary>
    Private eDUINPUTField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("EDU-INPUT")> _
    Public Property EDUINPUT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUINPUTField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eDUINPUTField = value
        End Set
    End Property
End Class

''' <summary>
''' Root EDU-CAPITAL-GOODS. Its child name EDU-CAPITAL-GOOD drops only the final S, following the
''' file's naming pattern.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EDU-CAPITAL-GOODS", Namespace:="", IsNullable:=False)> _
Public Class EDUCAPITALGOODS

    ''' <summary>
    ''' Backing array for EDU-CAPITAL-GOOD entries.
    ''' </summary>
    Private eDUCAPITALGOODField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("EDU-CAPITAL-GOOD")> _
    Public Property EDUCAPITALGOOD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUCAPITALGOODField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eDUCAPITALGOODField = value
        End Set
    End Property
End Class

''' <summary>
''' Root EDU-DIRECT-INPUT-SERVICES-RECDS. The child keeps SERVICES in the plural and drops only the
''' final S of RECDS.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EDU-DIRECT-INPUT-SERVICES-RECDS", Namespace:="", IsNullable:=False)> _
Public Class EDUDIRECTINPUTSERVICESRECDS

    ''' <summary>
    ''' Array of T_GENERAL_DATA_TWO filled from EDU-DIRECT-INPUT-SERVICES-RECD children.
    ''' </summary>
    Private eDUDIRECTINPUTSERVICESRECDField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("EDU-DIRECT-INPUT-SERVICES-RECD")> _
    Public Property EDUDIRECTINPUTSERVICESRECD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUDIRECTINPUTSERVICESRECDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eDUDIRECTINPUTSERVICESRECDField = value
        End Set
    End Property
End Class

''' <summary>
''' Root EDU-INPUT-SERVICE-DISTRIBUTOR-RECDS, the EDU-prefixed twin of
''' INPUT-SERVICE-DISTRIBUTOR-RECDS above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EDU-INPUT-SERVICE-DISTRIBUTOR-RECDS", Namespace:="", IsNullable:=False)> _
Public Class EDUINPUTSERVICEDISTRIBUTORRECDS

    ''' <summary>
    ''' Entries for EDU-INPUT-SERVICE-DISTRIBUTOR-RECD children.
    ''' </summary>
    Private eDUINPUTSERVICEDISTRIBUTORRECDField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("EDU-INPUT-SERVICE-DISTRIBUTOR-RECD")> _
    Public Property EDUINPUTSERVICEDISTRIBUTORRECD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUINPUTSERVICEDISTRIBUTORRECDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eDUINPUTSERVICEDISTRIBUTORRECDField = value
        End Set
    End Property
End Class

''' <summary>
''' Root EDU-LTU-INTER-UNIT-TRANSFERS. It is distinct from EDU-INTER-UNIT-TRANSFER-LTUS further
''' down, which puts LTU at the end; the two roots are not interchangeable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EDU-LTU-INTER-UNIT-TRANSFERS", Namespace:="", IsNullable:=False)> _
Public Class EDULTUINTERUNITTRANSFERS

    ''' <summary>
    ''' One entry per EDU-LTU-INTER-UNIT-TRANSFER child.
    ''' </summary>
    Private eDULTUINTERUNITTRANSFERField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("EDU-LTU-INTER-UNIT-TRANSFER")> _
    Public Property EDULTUINTERUNITTRANSFER() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDULTUINTERUNITTRANSFERField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eDULTUINTERUNITTRANSFERField = value
        End Set
    End Property
End Class

''' <summary>
''' Root EDU-CREDIT-TAKEN-OTHERS holding T_GENERAL_DATA_TWO records.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EDU-CREDIT-TAKEN-OTHERS", Namespace:="", IsNullable:=False)> _
Public Class EDUCREDITTAKENOTHERS

    ''' <summary>
    ''' Backing array for EDU-CREDIT-TAKEN-OTHER children, in document order.
    ''' </summary>
    Private eDUCREDITTAKENOTHERField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("EDU-CREDIT-TAKEN-OTHER")> _
    Public Property EDUCREDITTAKENOTHER() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUCREDITTAKENOTHERField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eDUCREDITTAKENOTHERField = value
        End Set
    End Property
End Class

''' <summary>
''' Root EDU-TOTALS, one of two classes whose entries are T_GENERAL_DATA_FOUR; the other is
''' SHEC-TOTALS.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EDU-TOTALS", Namespace:="", IsNullable:=False)> _
Public Class EDUTOTALS

    ''' <summary>
    ''' T_GENERAL_DATA_FOUR entries, one per EDU-TOTAL child. This array can hold many totals, since
    ''' nothing here limits it to one.
    ''' </summary>
    Private eDUTOTALField() As T_GENERAL_DATA_FOUR

    <System.Xml.Serialization.XmlElementAttribute("EDU-TOTAL")> _
    Public Property EDUTOTAL() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.eDUTOTALField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.eDUTOTALField = value
        End Set
    End Property
End Class

''' <summary>
''' Root SHEC-INPUTS, the SHEC-prefixed counterpart of EDU-INPUTS, with the same T_GENERAL_DATA_TWO
''' entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SHEC-INPUTS", Namespace:="", IsNullable:=False)> _
Public Class SHECINPUTS

    ''' <summary>
    ''' One entry per SHEC-INPUT child.
    ''' </summary>
    Private sHECINPUTField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("SHEC-INPUT")> _
    Public Property SHECINPUT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECINPUTField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECINPUTField = value
        End Set
    End Property
End Class

''' <summary>
''' Root SHEC-CAPITAL-GOODS, mirroring EDU-CAPITAL-GOODS.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SHEC-CAPITAL-GOODS", Namespace:="", IsNullable:=False)> _
Public Class SHECCAPITALGOODS

    ''' <summary>
    ''' Array filled from SHEC-CAPITAL-GOOD children.
    ''' </summary>
    Private sHECCAPITALGOODField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("SHEC-CAPITAL-GOOD")> _
    Public Property SHECCAPITALGOOD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECCAPITALGOODField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECCAPITALGOODField = value
        End Set
    End Property
End Class

''' <summary>
''' Root SHEC-DIRECT-INPUT-SERVICES-RECDS, mirroring its EDU counterpart.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SHEC-DIRECT-INPUT-SERVICES-RECDS", Namespace:="", IsNullable:=False)> _
Public Class SHECDIRECTINPUTSERVICESRECDS

    ''' <summary>
    ''' Backing array for SHEC-DIRECT-INPUT-SERVICES-RECD entries.
    ''' </summary>
    Private sHECDIRECTINPUTSERVICESRECDField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("SHEC-DIRECT-INPUT-SERVICES-RECD")> _
    Public Property SHECDIRECTINPUTSERVICESRECD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECDIRECTINPUTSERVICESRECDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECDIRECTINPUTSERVICESRECDField = value
        End Set
    End Property
End Class

''' <summary>
''' Root SHEC-INPUT-SERVICE-DISTRIBUTOR-RECDS, mirroring the EDU-prefixed distributor wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SHEC-INPUT-SERVICE-DISTRIBUTOR-RECDS", Namespace:="", IsNullable:=False)> _
Public Class SHECINPUTSERVICEDISTRIBUTORRECDS

    ''' <summary>
    ''' One T_GENERAL_DATA_TWO per SHEC-INPUT-SERVICE-DISTRIBUTOR-RECD child.
    ''' </summary>
    Private sHECINPUTSERVICEDISTRIBUTORRECDField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("SHEC-INPUT-SERVICE-DISTRIBUTOR-RECD")> _
    Public Property SHECINPUTSERVICEDISTRIBUTORRECD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECINPUTSERVICEDISTRIBUTORRECDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECINPUTSERVICEDISTRIBUTORRECDField = value
        End Set
    End Property
End Class

''' <summary>
''' Root SHEC-LTU-INTER-UNIT-TRANSFERS. Like its EDU twin, it is separate from the
''' SHEC-INTER-UNIT-TRANSFER-LTUS class below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SHEC-LTU-INTER-UNIT-TRANSFERS", Namespace:="", IsNullable:=False)> _
Public Class SHECLTUINTERUNITTRANSFERS

    ''' <summary>
    ''' Entries for SHEC-LTU-INTER-UNIT-TRANSFER children.
    ''' </summary>
    Private sHECLTUINTERUNITTRANSFERField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("SHEC-LTU-INTER-UNIT-TRANSFER")> _
    Public Property SHECLTUINTERUNITTRANSFER() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECLTUINTERUNITTRANSFERField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECLTUINTERUNITTRANSFERField = value
        End Set
    End Property
End Class

''' <summary>
''' Root SHEC-CREDIT-TAKEN-OTHERS, mirroring EDU-CREDIT-TAKEN-OTHERS.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SHEC-CREDIT-TAKEN-OTHERS", Namespace:="", IsNullable:=False)> _
Public Class SHECCREDITTAKENOTHERS

    ''' <summary>
    ''' Backing array for SHEC-CREDIT-TAKEN-OTHER children.
    ''' </summary>
    Private sHECCREDITTAKENOTHERField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("SHEC-CREDIT-TAKEN-OTHER")> _
    Public Property SHECCREDITTAKENOTHER() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECCREDITTAKENOTHERField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECCREDITTAKENOTHERField = value
        End Set
    End Property
End Class

''' <summary>
''' Root SHEC-TOTALS, holding T_GENERAL_DATA_FOUR entries like EDU-TOTALS.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SHEC-TOTALS", Namespace:="", IsNullable:=False)> _
Public Class SHECTOTALS

    ''' <summary>
    ''' One T_GENERAL_DATA_FOUR per SHEC-TOTAL child.
    ''' </summary>
    Private sHECTOTALField() As T_GENERAL_DATA_FOUR

    <System.Xml.Serialization.XmlElementAttribute("SHEC-TOTAL")> _
    Public Property SHECTOTAL() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.sHECTOTALField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.sHECTOTALField = value
        End Set
    End Property
End Class

''' <summary>
''' XmlRootAttribute gives no element name here, so XmlSerializer uses the class name and the root
''' element is INPUTS. Renaming this class would therefore change the XML it reads and writes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False)> _
Public Class INPUTS

    ''' <summary>
    ''' One entry per INPUT child element.
    ''' </summary>
    Private iNPUTField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' Child name INPUT is set explicitly, so only the root name depends on the class name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("INPUT")> _
    Public Property INPUT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.iNPUTField = value
        End Set
    End Property
End Class

''' <summary>
''' Root EDU-INTER-UNIT-TRANSFER-LTUS, a separate element from EDU-LTU-INTER-UNIT-TRANSFERS above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
   System.Xml.Serialization.XmlRootAttribute("EDU-INTER-UNIT-TRANSFER-LTUS", Namespace:="", IsNullable:=False)> _
Public Class EDUINTERUNITTRANSFERLTUS

    ''' <summary>
    ''' Entries for EDU-INTER-UNIT-TRANSFER-LTU children.
    ''' </summary>
    Private eDUINTERUNITTRANSFERLTUField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("EDU-INTER-UNIT-TRANSFER-LTU")> _
    Public Property EDUINTERUNITTRANSFERLTU() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUINTERUNITTRANSFERLTUField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eDUINTERUNITTRANSFERLTUField = value
        End Set
    End Property
End Class

''' <summary>
''' Root SHEC-INTER-UNIT-TRANSFER-LTUS, the SHEC twin of the class above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SHEC-INTER-UNIT-TRANSFER-LTUS", Namespace:="", IsNullable:=False)> _
Public Class SHECINTERUNITTRANSFERLTUS

    ''' <summary>
    ''' One T_GENERAL_DATA_TWO per SHEC-INTER-UNIT-TRANSFER-LTU child.
    ''' </summary>
    Private sHECINTERUNITTRANSFERLTUField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("SHEC-INTER-UNIT-TRANSFER-LTU")> _
    Public Property SHECINTERUNITTRANSFERLTU() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECINTERUNITTRANSFERLTUField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECINTERUNITTRANSFERLTUField = value
        End Set
    End Property
End Class

''' <summary>
''' Root INTER-UNIT-TRANSFER-LTUS, the version with neither the EDU nor the SHEC prefix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("INTER-UNIT-TRANSFER-LTUS", Namespace:="", IsNullable:=False)> _
Public Class INTERUNITTRANSFERLTUS

    ''' <summary>
    ''' Backing array for INTER-UNIT-TRANSFER-LTU children.
    ''' </summary>
    Private iNTERUNITTRANSFERLTUField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("INTER-UNIT-TRANSFER-LTU")> _
    Public Property INTERUNITTRANSFERLTU() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNTERUNITTRANSFERLTUField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.iNTERUNITTRANSFERLTUField = value
        End Set
    End Property
End Class

''' <summary>
''' Root INTEREST-PAIDS, the last of the classes using T_GENERAL_DATA_ONE entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("INTEREST-PAIDS", Namespace:="", IsNullable:=False)> _
Public Class INTERESTPAIDS

    ''' <summary>
    ''' One T_GENERAL_DATA_ONE per INTEREST-PAID child, in document order.
    ''' </summary>
    Private iNTERESTPAIDField() As T_GENERAL_DATA_ONE

    <System.Xml.Serialization.XmlElementAttribute("INTEREST-PAID")> _
    Public Property INTERESTPAID() As T_GENERAL_DATA_ONE()
        Get
            Return Me.iNTERESTPAIDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.iNTERESTPAIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Root IP-CAPITAL-GOODS-REM-CLEARANCES. Its child drops only the final S of CLEARANCES and keeps
''' GOODS plural.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("IP-CAPITAL-GOODS-REM-CLEARANCES", Namespace:="", IsNullable:=False)> _
Public Class IPCAPITALGOODSREMCLEARANCES

    ''' <summary>
    ''' Array of T_GENERAL_DATA_TWO read from IP-CAPITAL-GOODS-REM-CLEARANCE children.
    ''' </summary>
    Private iPCAPITALGOODSREMCLEARANCEField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("IP-CAPITAL-GOODS-REM-CLEARANCE")> _
    Public Property IPCAPITALGOODSREMCLEARANCE() As T_GENERAL_DATA_TWO()
        Get
            ' Returns the live array, so edits made through it appear in the next serialization
            ' without calling the setter.
            Return Me.iPCAPITALGOODSREMCLEARANCEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.iPCAPITALGOODSREMCLEARANCEField = value
        End Set
    End Property
End Class

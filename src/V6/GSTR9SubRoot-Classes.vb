' Lets XmlSerializer read and write a set of small XML fragments, one class per fragment. Each
' class binds one root element with the hyphenated name in its XmlRoot attribute, in no namespace,
' whose content here is a run of repeated child elements of a single row type. The rows sit in one
' private array field behind a property whose XmlElement attribute names the child, so items are
' written as sibling elements directly under the root, with no list element between them. The
' classes share no state and call no code of one another. The row types T_GENERAL_DATA_ONE,
' T_GENERAL_DATA_TWO, T_GENERAL_DATA_FOUR and T_GENERAL_DATA_FIVE carry the values, and every
' accessor passes the array reference through unchanged, without copying or checks.
Namespace V6

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("PYMNT-SHEC-CESS-GOODS-SERVICES", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class PYMNTSHECCESSGOODSSERVICES

        ''' <summary>
        ''' Stores the rows in document order. When it is Nothing, XmlSerializer writes
        ''' PYMNT-SHEC-CESS-GOODS-SERVICES as an empty root element, since an array bound with
        ''' XmlElement emits nothing for a null value.
        ''' </summary>
        Private pYMNTSHECCESSGOODSSERVICEField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' Putting XmlElement on an array makes each item a sibling element, so two rows serialize
        ''' as two PYMNT-SHEC-CESS-GOODS-SERVICE elements placed straight inside the root, with no
        ''' wrapping list element. The XML name comes from this string, not from the property name,
        ''' so renaming the property leaves the XML unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PYMNT-SHEC-CESS-GOODS-SERVICE")> _
        Public Property PYMNTSHECCESSGOODSSERVICE() As T_GENERAL_DATA_TWO()
            Get
                ' Hands back the stored array itself, so assigning into an element of the returned
                ' array changes this instance.
                Return Me.pYMNTSHECCESSGOODSSERVICEField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.pYMNTSHECCESSGOODSSERVICEField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("PYMNT-EDU-CESS-GOODS-SERVICES", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class PYMNTEDUCESSGOODSSERVICES

        ''' <summary>
        ''' Because the class is marked Serializable, runtime formatters such as BinaryFormatter
        ''' record this private field by name; renaming it changes that format even though the XML
        ''' stays the same.
        ''' </summary>
        Private pYMNTEDUCESSGOODSSERVICEField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' On reading, only children named exactly PYMNT-EDU-CESS-GOODS-SERVICE, in no namespace,
        ''' bind here; names are matched case-sensitively, and XmlSerializer skips other child
        ''' elements rather than failing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PYMNT-EDU-CESS-GOODS-SERVICE")> _
        Public Property PYMNTEDUCESSGOODSSERVICE() As T_GENERAL_DATA_TWO()
            Get
                Return Me.pYMNTEDUCESSGOODSSERVICEField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Keeps the caller's array reference, so later edits the caller makes to that
                ' array appear when this object is serialized.
                Me.pYMNTEDUCESSGOODSSERVICEField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("EDU-CESS-RULE-SIX-ONE-AS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class EDUCESSRULESIXONEAS

        ''' <summary>
        ''' Rows here are T_GENERAL_DATA_ONE rather than the T_GENERAL_DATA_TWO used by the two
        ''' payment wrappers above, so each EDU-CESS-RULE-SIX-ONE-A child is read and written with
        ''' that type's members.
        ''' </summary>
        Private eDUCESSRULESIXONEAField() As T_GENERAL_DATA_ONE

        <System.Xml.Serialization.XmlElementAttribute("EDU-CESS-RULE-SIX-ONE-A")> _
        Public Property EDUCESSRULESIXONEA() As T_GENERAL_DATA_ONE()
            Get
                ' A debugger passes straight over this getter when stepping, because the class
                ' carries DebuggerStepThroughAttribute.
                Return Me.eDUCESSRULESIXONEAField
            End Get
            Set(value As T_GENERAL_DATA_ONE())
                Me.eDUCESSRULESIXONEAField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("EXCISE-PYMNTS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class EXCISEPYMNTS

        ''' <summary>
        ''' The root element EXCISE-PYMNTS has an empty namespace, so XmlSerializer.Deserialize
        ''' throws an InvalidOperationException on a document whose root declares a default xmlns,
        ''' instead of reading these rows.
        ''' </summary>
        Private eXCISEPYMNTField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' Three rows serialize as an opening EXCISE-PYMNTS tag, then three EXCISE-PYMNT elements
        ''' in array order, then the closing tag; reading the same text back gives a three-item
        ''' array in the same order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("EXCISE-PYMNT")> _
        Public Property EXCISEPYMNT() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eXCISEPYMNTField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Any length is taken, zero included; nothing here enforces a count or rejects
                ' Nothing.
                Me.eXCISEPYMNTField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("FIVE-B-PAYMENT-RULE-SIXS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class FIVEBPAYMENTRULESIXS

        ''' <summary>
        ''' Holds the FIVE-B-PAYMENT-RULE-SIX rows as T_GENERAL_DATA_TWO; the array's order is the
        ''' order in which the children appear under FIVE-B-PAYMENT-RULE-SIXS.
        ''' </summary>
        Private fIVEBPAYMENTRULESIXField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' The root and child names differ only by the final S. This attribute's string alone
        ''' decides the child name, so an edit here must be matched in any XML the program reads.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("FIVE-B-PAYMENT-RULE-SIX")> _
        Public Property FIVEBPAYMENTRULESIX() As T_GENERAL_DATA_TWO()
            Get
                Return Me.fIVEBPAYMENTRULESIXField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Replacing the array leaves the old one untouched, so another holder of the old
                ' array keeps its rows.
                Me.fIVEBPAYMENTRULESIXField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("HIGHER-ED-CESS-CASH-ARREARS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class HIGHEREDCESSCASHARREARS

        ''' <summary>
        ''' HIGHER-ED-CESS-CASH-ARREAR rows use T_GENERAL_DATA_ONE, the same row type as the
        ''' EDU-CESS-RULE-SIX-ONE-AS wrapper and the credit-arrears wrapper that follows.
        ''' </summary>
        Private hIGHEREDCESSCASHARREARField() As T_GENERAL_DATA_ONE

        <System.Xml.Serialization.XmlElementAttribute("HIGHER-ED-CESS-CASH-ARREAR")> _
        Public Property HIGHEREDCESSCASHARREAR() As T_GENERAL_DATA_ONE()
            Get
                Return Me.hIGHEREDCESSCASHARREARField
            End Get
            Set(value As T_GENERAL_DATA_ONE())
                ' Setting Nothing clears the rows; a later serialization then writes
                ' HIGHER-ED-CESS-CASH-ARREARS with no children.
                Me.hIGHEREDCESSCASHARREARField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("HIGHER-ED-CESS-CR-ARREARS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class HIGHEREDCESSCRARREARS

        ''' <summary>
        ''' Has the same shape as the cash-arrears wrapper above, with T_GENERAL_DATA_ONE rows, but
        ''' is bound to different element names, so XML written for one cannot be read into the
        ''' other.
        ''' </summary>
        Private hIGHEREDCESSCRARREARField() As T_GENERAL_DATA_ONE

        ''' <summary>
        ''' Each HIGHER-ED-CESS-CR-ARREAR child maps to one array item; a fragment with a single
        ''' child yields a one-item array.
        ''' </summary>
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("HIGHER-ED-CESS-PAYABLES", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class HIGHEREDCESSPAYABLES

        ''' <summary>
        ''' This is the only wrapper here whose rows are T_GENERAL_DATA_FIVE, so code that fills
        ''' HIGHER-ED-CESS-PAYABLE entries must build that type, not the ONE or TWO row types used
        ''' nearby.
        ''' </summary>
        Private hIGHEREDCESSPAYABLEField() As T_GENERAL_DATA_FIVE

        <System.Xml.Serialization.XmlElementAttribute("HIGHER-ED-CESS-PAYABLE")> _
        Public Property HIGHEREDCESSPAYABLE() As T_GENERAL_DATA_FIVE()
            Get
                ' Returns the live array, so a caller may set fields on individual rows in place
                ' without assigning the property again.
                Return Me.hIGHEREDCESSPAYABLEField
            End Get
            Set(value As T_GENERAL_DATA_FIVE())
                Me.hIGHEREDCESSPAYABLEField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("INPUT-SERVICE-SHE-CESS-CRS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class INPUTSERVICESHECESSCRS

        ''' <summary>
        ''' Holds the INPUT-SERVICE-SHE-CESS-CR rows as T_GENERAL_DATA_TWO. A null array and an
        ''' empty array both produce a root element with no children when written.
        ''' </summary>
        Private iNPUTSERVICESHECESSCRField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' Renaming this string changes both the element the serializer writes and the one it
        ''' accepts on reading, so saved XML that uses the old name would no longer bind.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("INPUT-SERVICE-SHE-CESS-CR")> _
        Public Property INPUTSERVICESHECESSCR() As T_GENERAL_DATA_TWO()
            Get
                Return Me.iNPUTSERVICESHECESSCRField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.iNPUTSERVICESHECESSCRField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("INPUT-SERVICE-EDU-CESS-CRS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class INPUTSERVICEEDUCESSCRS

        ''' <summary>
        ''' Parallel to the SHE-cess credit wrapper above, differing only in the root and child
        ''' element names.
        ''' </summary>
        Private iNPUTSERVICEEDUCESSCRField() As T_GENERAL_DATA_TWO

        <System.Xml.Serialization.XmlElementAttribute("INPUT-SERVICE-EDU-CESS-CR")> _
        Public Property INPUTSERVICEEDUCESSCR() As T_GENERAL_DATA_TWO()
            Get
                Return Me.iNPUTSERVICEEDUCESSCRField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Rows are added by assigning a new, longer array here, since the property exposes
                ' only the whole array.
                Me.iNPUTSERVICEEDUCESSCRField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("INPUT-SERVICE-CRS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class INPUTSERVICECRS

        ''' <summary>
        ''' Holds the rows for INPUT-SERVICE-CR. The array keeps whatever order it was given, and
        ''' the serializer writes the children in that order without sorting.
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("INPUT-SERVICE-DISTRIBUTOR-RECDS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class INPUTSERVICEDISTRIBUTORRECDS

        ''' <summary>
        ''' Holds INPUT-SERVICE-DISTRIBUTOR-RECD rows; the EDU, SHEC and KKC distributor wrappers
        ''' further down use the same T_GENERAL_DATA_TWO row type under their own names.
        ''' </summary>
        Private iNPUTSERVICEDISTRIBUTORRECDField() As T_GENERAL_DATA_TWO

        <System.Xml.Serialization.XmlElementAttribute("INPUT-SERVICE-DISTRIBUTOR-RECD")> _
        Public Property INPUTSERVICEDISTRIBUTORRECD() As T_GENERAL_DATA_TWO()
            Get
                Return Me.iNPUTSERVICEDISTRIBUTORRECDField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' No copy is made here, so two wrappers given the same array share its rows, and
                ' an edit through one is seen by the other.
                Me.iNPUTSERVICEDISTRIBUTORRECDField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("EDU-INPUTS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class EDUINPUTS

        ''' <summary>
        ''' Holds the EDU-INPUT rows. AnonymousType on the class keeps this wrapper from being
        ''' exposed as a named schema type of its own, so its XML identity is the EDU-INPUTS root
        ''' alone.
        ''' </summary>
        Private eDUINPUTField() As T_GENERAL_DATA_TWO

        <System.Xml.Serialization.XmlElementAttribute("EDU-INPUT")> _
        Public Property EDUINPUT() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDUINPUTField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.eDUINPUTField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("EDU-CAPITAL-GOODS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class EDUCAPITALGOODS

        ''' <summary>
        ''' Holds the EDU-CAPITAL-GOOD rows. Duplicates are kept as separate items and written as
        ''' repeated elements, since nothing checks their content.
        ''' </summary>
        Private eDUCAPITALGOODField() As T_GENERAL_DATA_TWO

        <System.Xml.Serialization.XmlElementAttribute("EDU-CAPITAL-GOOD")> _
        Public Property EDUCAPITALGOOD() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDUCAPITALGOODField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Stores the reference without validation; row content is checked nowhere in this
                ' class.
                Me.eDUCAPITALGOODField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("EDU-DIRECT-INPUT-SERVICES-RECDS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class EDUDIRECTINPUTSERVICESRECDS

        ''' <summary>
        ''' Holds one array item per EDU-DIRECT-INPUT-SERVICES-RECD child under the
        ''' EDU-DIRECT-INPUT-SERVICES-RECDS root.
        ''' </summary>
        Private eDUDIRECTINPUTSERVICESRECDField() As T_GENERAL_DATA_TWO

        <System.Xml.Serialization.XmlElementAttribute("EDU-DIRECT-INPUT-SERVICES-RECD")> _
        Public Property EDUDIRECTINPUTSERVICESRECD() As T_GENERAL_DATA_TWO()
            Get
                ' Returns Nothing until an array is assigned, so code looping over the result
                ' should test for Nothing first.
                Return Me.eDUDIRECTINPUTSERVICESRECDField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.eDUDIRECTINPUTSERVICESRECDField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("EDU-INPUT-SERVICE-DISTRIBUTOR-RECDS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class EDUINPUTSERVICEDISTRIBUTORRECDS

        ''' <summary>
        ''' Holds the EDU-INPUT-SERVICE-DISTRIBUTOR-RECD rows, matched by exact name; a child
        ''' spelled with the KKC or SHEC prefix would not bind here.
        ''' </summary>
        Private eDUINPUTSERVICEDISTRIBUTORRECDField() As T_GENERAL_DATA_TWO

        <System.Xml.Serialization.XmlElementAttribute("EDU-INPUT-SERVICE-DISTRIBUTOR-RECD")> _
        Public Property EDUINPUTSERVICEDISTRIBUTORRECD() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDUINPUTSERVICEDISTRIBUTORRECDField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.eDUINPUTSERVICEDISTRIBUTORRECDField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("EDU-LTU-INTER-UNIT-TRANSFERS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class EDULTUINTERUNITTRANSFERS

        ''' <summary>
        ''' Holds the EDU-LTU-INTER-UNIT-TRANSFER rows; the SHEC-LTU-INTER-UNIT-TRANSFERS wrapper
        ''' near the end has the same layout.
        ''' </summary>
        Private eDULTUINTERUNITTRANSFERField() As T_GENERAL_DATA_TWO

        <System.Xml.Serialization.XmlElementAttribute("EDU-LTU-INTER-UNIT-TRANSFER")> _
        Public Property EDULTUINTERUNITTRANSFER() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDULTUINTERUNITTRANSFERField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.eDULTUINTERUNITTRANSFERField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("EDU-CREDIT-TAKEN-OTHERS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class EDUCREDITTAKENOTHERS

        ''' <summary>
        ''' Holds the EDU-CREDIT-TAKEN-OTHER rows; the KKC and SHEC credit-taken wrappers mirror it
        ''' with their own prefixes.
        ''' </summary>
        Private eDUCREDITTAKENOTHERField() As T_GENERAL_DATA_TWO

        <System.Xml.Serialization.XmlElementAttribute("EDU-CREDIT-TAKEN-OTHER")> _
        Public Property EDUCREDITTAKENOTHER() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDUCREDITTAKENOTHERField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.eDUCREDITTAKENOTHERField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("EDU-TOTALS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class EDUTOTALS

        ''' <summary>
        ''' Rows here are T_GENERAL_DATA_FOUR, unlike the T_GENERAL_DATA_TWO rows of the other EDU
        ''' wrappers, so EDU-TOTAL entries carry that type's members.
        ''' </summary>
        Private eDUTOTALField() As T_GENERAL_DATA_FOUR

        ''' <summary>
        ''' Two EDU-TOTAL children deserialize into a two-item array, which XmlSerializer builds
        ''' while reading and assigns through this property's setter.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("EDU-TOTAL")> _
        Public Property EDUTOTAL() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.eDUTOTALField
            End Get
            Set(value As T_GENERAL_DATA_FOUR())
                ' Receives the array built during reading, and any array a caller assigns
                ' afterwards replaces it entirely.
                Me.eDUTOTALField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("SHEC-INPUTS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class SHECINPUTS

        ''' <summary>
        ''' Holds the SHEC-INPUT rows, shaped like the EDU-INPUTS wrapper but under the SHEC-INPUTS
        ''' root.
        ''' </summary>
        Private sHECINPUTField() As T_GENERAL_DATA_TWO

        <System.Xml.Serialization.XmlElementAttribute("SHEC-INPUT")> _
        Public Property SHECINPUT() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sHECINPUTField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.sHECINPUTField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("SHEC-CAPITAL-GOODS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class SHECCAPITALGOODS

        ''' <summary>
        ''' Holds the SHEC-CAPITAL-GOOD rows as T_GENERAL_DATA_TWO, in document order.
        ''' </summary>
        Private sHECCAPITALGOODField() As T_GENERAL_DATA_TWO

        <System.Xml.Serialization.XmlElementAttribute("SHEC-CAPITAL-GOOD")> _
        Public Property SHECCAPITALGOOD() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sHECCAPITALGOODField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Returns the array that was last assigned, whether by a caller or by
                ' XmlSerializer while reading SHEC-CAPITAL-GOODS.
                Me.sHECCAPITALGOODField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("SHEC-DIRECT-INPUT-SERVICES-RECDS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class SHECDIRECTINPUTSERVICESRECDS

        ''' <summary>
        ''' Bound to the SHEC-DIRECT-INPUT-SERVICES-RECD children of
        ''' SHEC-DIRECT-INPUT-SERVICES-RECDS; neither name carries a namespace.
        ''' </summary>
        Private sHECDIRECTINPUTSERVICESRECDField() As T_GENERAL_DATA_TWO

        <System.Xml.Serialization.XmlElementAttribute("SHEC-DIRECT-INPUT-SERVICES-RECD")> _
        Public Property SHECDIRECTINPUTSERVICESRECD() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sHECDIRECTINPUTSERVICESRECDField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' As with the other setters, the previous array is dropped, not merged with the
                ' new one.
                Me.sHECDIRECTINPUTSERVICESRECDField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("SHEC-INPUT-SERVICE-DISTRIBUTOR-RECDS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class SHECINPUTSERVICEDISTRIBUTORRECDS

        ''' <summary>
        ''' Holds the SHEC-INPUT-SERVICE-DISTRIBUTOR-RECD rows, the SHEC counterpart of the EDU and
        ''' KKC distributor wrappers.
        ''' </summary>
        Private sHECINPUTSERVICEDISTRIBUTORRECDField() As T_GENERAL_DATA_TWO

        <System.Xml.Serialization.XmlElementAttribute("SHEC-INPUT-SERVICE-DISTRIBUTOR-RECD")> _
        Public Property SHECINPUTSERVICEDISTRIBUTORRECD() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sHECINPUTSERVICEDISTRIBUTORRECDField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.sHECINPUTSERVICEDISTRIBUTORRECDField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("KKC-OPENING-BALANCES", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class KKCOPENINGBALANCES

        ''' <summary>
        ''' KKC opening balances use T_GENERAL_DATA_FOUR, the same row type as EDU-TOTAL; this class
        ''' and EDUTOTALS are the only wrappers here built on it.
        ''' </summary>
        Private kKCOPENINGBALANCEField() As T_GENERAL_DATA_FOUR

        <System.Xml.Serialization.XmlElementAttribute("KKC-OPENING-BALANCE")> _
        Public Property KKCOPENINGBALANCE() As T_GENERAL_DATA_FOUR()
            Get
                ' Returns the stored array as is, which is Nothing until something is assigned.
                Return Me.kKCOPENINGBALANCEField
            End Get
            Set(value As T_GENERAL_DATA_FOUR())
                Me.kKCOPENINGBALANCEField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("KKC-DIRECT-INPUT-SERVICES-RECDS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class KKCDIRECTINPUTSERVICESRECDS

        ''' <summary>
        ''' Holds the KKC-DIRECT-INPUT-SERVICES-RECD rows as T_GENERAL_DATA_TWO.
        ''' </summary>
        Private kKCDIRECTINPUTSERVICESRECDField() As T_GENERAL_DATA_TWO

        <System.Xml.Serialization.XmlElementAttribute("KKC-DIRECT-INPUT-SERVICES-RECD")> _
        Public Property KKCDIRECTINPUTSERVICESRECD() As T_GENERAL_DATA_TWO()
            Get
                Return Me.kKCDIRECTINPUTSERVICESRECDField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.kKCDIRECTINPUTSERVICESRECDField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("KKC-INPUT-SERVICE-DISTRIBUTOR-RECDS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class KKCINPUTSERVICEDISTRIBUTORRECDS

        ''' <summary>
        ''' Holds the KKC-INPUT-SERVICE-DISTRIBUTOR-RECD rows, one array item per child element.
        ''' </summary>
        Private kKCINPUTSERVICEDISTRIBUTORRECDField() As T_GENERAL_DATA_TWO

        <System.Xml.Serialization.XmlElementAttribute("KKC-INPUT-SERVICE-DISTRIBUTOR-RECD")> _
        Public Property KKCINPUTSERVICEDISTRIBUTORRECD() As T_GENERAL_DATA_TWO()
            Get
                Return Me.kKCINPUTSERVICEDISTRIBUTORRECDField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.kKCINPUTSERVICEDISTRIBUTORRECDField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("KKC-CREDIT-TAKEN-OTHERS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class KKCCREDITTAKENOTHERS

        ''' <summary>
        ''' Holds the KKC-CREDIT-TAKEN-OTHER rows, one per child, in document order.
        ''' </summary>
        Private kKCCREDITTAKENOTHERField() As T_GENERAL_DATA_TWO

        <System.Xml.Serialization.XmlElementAttribute("KKC-CREDIT-TAKEN-OTHER")> _
        Public Property KKCCREDITTAKENOTHER() As T_GENERAL_DATA_TWO()
            Get
                Return Me.kKCCREDITTAKENOTHERField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Uses the same pass-through setter as the other credit-taken wrappers; no count
                ' or content rule applies.
                Me.kKCCREDITTAKENOTHERField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("KKC-TOTALS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class KKCTOTALS

        ''' <summary>
        ''' KKC-TOTAL rows use T_GENERAL_DATA_TWO, not the T_GENERAL_DATA_FOUR of EDU-TOTAL, so
        ''' totals from the two wrappers are not the same item type.
        ''' </summary>
        Private kKCTOTALField() As T_GENERAL_DATA_TWO

        <System.Xml.Serialization.XmlElementAttribute("KKC-TOTAL")> _
        Public Property KKCTOTAL() As T_GENERAL_DATA_TWO()
            Get
                Return Me.kKCTOTALField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.kKCTOTALField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("SHEC-LTU-INTER-UNIT-TRANSFERS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class SHECLTUINTERUNITTRANSFERS

        ''' <summary>
        ''' Holds the SHEC-LTU-INTER-UNIT-TRANSFER rows, matching the EDU-LTU-INTER-UNIT-TRANSFERS
        ''' wrapper in row type and layout.
        ''' </summary>
        Private sHECLTUINTERUNITTRANSFERField() As T_GENERAL_DATA_TWO

        <System.Xml.Serialization.XmlElementAttribute("SHEC-LTU-INTER-UNIT-TRANSFER")> _
        Public Property SHECLTUINTERUNITTRANSFER() As T_GENERAL_DATA_TWO()
            Get
                ' Returns the stored reference, so callers that need an independent copy must
                ' clone the array themselves.
                Return Me.sHECLTUINTERUNITTRANSFERField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.sHECLTUINTERUNITTRANSFERField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("SHEC-CREDIT-TAKEN-OTHERS", [Namespace]:="", IsNullable:=False)> _
    Partial Public Class SHECCREDITTAKENOTHERS

        ''' <summary>
        ''' Holds the SHEC-CREDIT-TAKEN-OTHER rows, the last of the three credit-taken wrappers that
        ''' share the T_GENERAL_DATA_TWO row type.
        ''' </summary>
        Private sHECCREDITTAKENOTHERField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' Reading a SHEC-CREDIT-TAKEN-OTHERS fragment with no children leaves this property
        ''' without rows. Writing an instance with four rows emits four SHEC-CREDIT-TAKEN-OTHER
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SHEC-CREDIT-TAKEN-OTHER")> _
        Public Property SHECCREDITTAKENOTHER() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sHECCREDITTAKENOTHERField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                Me.sHECCREDITTAKENOTHERField = value
            End Set
        End Property
    End Class

End Namespace

' Holds XmlSerializer root classes for a set of list documents. Each class pairs one root element
' name with one repeated child element, stored as an array of T_GENERAL_DATA_ONE,
' T_GENERAL_DATA_TWO or T_GENERAL_DATA_FIVE. Serializing an instance writes the root tag, then one
' child element per array entry in index order, with no wrapper element between them;
' deserializing follows the same path in reverse. Each class keeps its items in a single private
' array field that its property hands out and replaces by reference. The classes share no state,
' and the only ordering rule is that the array must be assigned before serializing.
Namespace ST3V3
''' <summary>
''' The attributes bind the class to root element SHE-CESS-NO-DSTRBTD-CRS in the empty namespace and
''' make the debugger step over its members. SerializableAttribute also allows binary serialization.
''' IsNullable False tells XmlSerializer that this root element is never written with xsi:nil.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("SHE-CESS-NO-DSTRBTD-CRS", [Namespace]:="", IsNullable:=False)>  _
Public Class SHECESSNODSTRBTDCRS
    
    ''' <summary>
    ''' Backing array, Nothing until it is assigned or filled by deserialization. When serializing,
    ''' Nothing and a zero-length array both produce no child elements, so the output XML cannot
    ''' tell these two states apart.
    ''' </summary>
    Private SHECESSNODSTRBTDCRField() As T_GENERAL_DATA_TWO
    
    ''' <summary>
    ''' XmlElementAttribute on an array property writes each entry as its own SHE-CESS-NO-DSTRBTD-CR
    ''' element directly under the root. For example, an array of three entries serializes as three
    ''' sibling elements in index 0, 1, 2 order. With the attribute's default IsNullable of False,
    ''' entries that are Nothing are skipped rather than written as empty elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SHE-CESS-NO-DSTRBTD-CR")>  _
    Public Property SHECESSNODSTRBTDCR() As T_GENERAL_DATA_TWO()
        Get
            ' Returns the stored array itself, not a copy, so writes into its slots through the
            ' returned reference change this object's content.
            Return Me.SHECESSNODSTRBTDCRField
        End Get
        Set
            ' Stores the caller's array reference without cloning it. Arrays have a fixed size, so
            ' adding an item means building a larger array and assigning it here, not appending to
            ' the one already held.
            Me.SHECESSNODSTRBTDCRField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element CREDIT-NOT-ELIGIBLE-DISTRIBUTIONS, following the same single-array pattern as
''' the class above. The tag strings in the two attributes are the only link to the XML, so changing
''' either one changes what is written and what is read back.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("CREDIT-NOT-ELIGIBLE-DISTRIBUTIONS", [Namespace]:="", IsNullable:=False)>  _
Public Class CREDITNOTELIGIBLEDISTRIBUTIONS
    
    ''' <summary>
    ''' Items serialized as CREDIT-NOT-ELIGIBLE-DISTRIBUTION children. The inner layout of each
    ''' child comes from T_GENERAL_DATA_TWO's own serialization attributes, not from this class.
    ''' </summary>
    Private CREDITNOTELIGIBLEDISTRIBUTIONField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("CREDIT-NOT-ELIGIBLE-DISTRIBUTION")>  _
    Public Property CREDITNOTELIGIBLEDISTRIBUTION() As T_GENERAL_DATA_TWO()
        Get
            ' Hands out the live array, so a caller that sorts or edits it reorders the elements
            ' written on the next serialization.
            Return Me.CREDITNOTELIGIBLEDISTRIBUTIONField
        End Get
        Set
            Me.CREDITNOTELIGIBLEDISTRIBUTIONField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element DIRECT-INPUT-SERVICES-RECDS. The root name ends in S while each child drops
''' it, and both names must stay exactly as written for existing XML to deserialize.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("DIRECT-INPUT-SERVICES-RECDS", [Namespace]:="", IsNullable:=False)>  _
Public Class DIRECTINPUTSERVICESRECDS
    
    ''' <summary>
    ''' Holds the DIRECT-INPUT-SERVICES-RECD entries in the order they appear in the document.
    ''' </summary>
    Private DIRECTINPUTSERVICESRECDField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("DIRECT-INPUT-SERVICES-RECD")>  _
    Public Property DIRECTINPUTSERVICESRECD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.DIRECTINPUTSERVICESRECDField
        End Get
        Set
            ' Assigning Nothing clears the list; the next serialization then emits only the root
            ' element.
            Me.DIRECTINPUTSERVICESRECDField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element HIGHER-ED-CESS-CASH-ARREARS. Unlike most classes here, its entries use
''' T_GENERAL_DATA_ONE, so its child elements have a different inner shape from the
''' T_GENERAL_DATA_TWO lists.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("HIGHER-ED-CESS-CASH-ARREARS", [Namespace]:="", IsNullable:=False)>  _
Public Class HIGHEREDCESSCASHARREARS
    
    ''' <summary>
    ''' Array of T_GENERAL_DATA_ONE. Swapping the element type to another of the general data types
    ''' would change the inner XML of every HIGHER-ED-CESS-CASH-ARREAR element.
    ''' </summary>
    Private HIGHEREDCESSCASHARREARField() As T_GENERAL_DATA_ONE
    
    ''' <summary>
    ''' Each array entry becomes one HIGHER-ED-CESS-CASH-ARREAR element directly under the root.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("HIGHER-ED-CESS-CASH-ARREAR")>  _
    Public Property HIGHEREDCESSCASHARREAR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.HIGHEREDCESSCASHARREARField
        End Get
        Set
            Me.HIGHEREDCESSCASHARREARField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element HIGHER-ED-CESS-PAYABLES. This list and ED-CESS-PAYABLES are the two that carry
''' T_GENERAL_DATA_FIVE entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("HIGHER-ED-CESS-PAYABLES", [Namespace]:="", IsNullable:=False)>  _
Public Class HIGHEREDCESSPAYABLES
    
    ''' <summary>
    ''' Array of T_GENERAL_DATA_FIVE written as repeated HIGHER-ED-CESS-PAYABLE elements.
    ''' </summary>
    Private HIGHEREDCESSPAYABLEField() As T_GENERAL_DATA_FIVE
    
    <System.Xml.Serialization.XmlElementAttribute("HIGHER-ED-CESS-PAYABLE")>  _
    Public Property HIGHEREDCESSPAYABLE() As T_GENERAL_DATA_FIVE()
        Get
            ' Returns the field directly, so the getter never allocates; a document with no
            ' payable elements can leave this Nothing, and callers should check for that before
            ' looping.
            Return Me.HIGHEREDCESSPAYABLEField
        End Get
        Set
            Me.HIGHEREDCESSPAYABLEField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element INPUT-SERVICE-CRS, with one INPUT-SERVICE-CR child per array entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("INPUT-SERVICE-CRS", [Namespace]:="", IsNullable:=False)>  _
Public Class INPUTSERVICECRS
    
    ''' <summary>
    ''' Entries in document order; index 0 is the first INPUT-SERVICE-CR element in the XML.
    ''' </summary>
    Private INPUTSERVICECRField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("INPUT-SERVICE-CR")>  _
    Public Property INPUTSERVICECR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.INPUTSERVICECRField
        End Get
        Set
            Me.INPUTSERVICECRField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element INPUT-SERVICE-DISTRIBUTOR-RECDS around repeated INPUT-SERVICE-DISTRIBUTOR-RECD
''' elements of T_GENERAL_DATA_TWO.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("INPUT-SERVICE-DISTRIBUTOR-RECDS", [Namespace]:="", IsNullable:=False)>  _
Public Class INPUTSERVICEDISTRIBUTORRECDS
    
    Private INPUTSERVICEDISTRIBUTORRECDField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("INPUT-SERVICE-DISTRIBUTOR-RECD")>  _
    Public Property INPUTSERVICEDISTRIBUTORRECD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.INPUTSERVICEDISTRIBUTORRECDField
        End Get
        Set
            ' Reference assignment only, so two instances given the same array share it, and an
            ' edit made through one is seen by the other.
            Me.INPUTSERVICEDISTRIBUTORRECDField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element INPUT-SERVICE-EDU-CESS-CRS. It differs from the SHE cess version further down
''' only in its tag strings, which keeps the two lists separate in XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("INPUT-SERVICE-EDU-CESS-CRS", [Namespace]:="", IsNullable:=False)>  _
Public Class INPUTSERVICEEDUCESSCRS
    
    ''' <summary>
    ''' Holds the INPUT-SERVICE-EDU-CESS-CR entries.
    ''' </summary>
    Private INPUTSERVICEEDUCESSCRField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("INPUT-SERVICE-EDU-CESS-CR")>  _
    Public Property INPUTSERVICEEDUCESSCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.INPUTSERVICEEDUCESSCRField
        End Get
        Set
            Me.INPUTSERVICEEDUCESSCRField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element INPUT-SERVICE-SHE-CESS-CRS, the counterpart of the EDU list above with its own
''' tag names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("INPUT-SERVICE-SHE-CESS-CRS", [Namespace]:="", IsNullable:=False)>  _
Public Class INPUTSERVICESHECESSCRS
    
    Private INPUTSERVICESHECESSCRField() As T_GENERAL_DATA_TWO
    
    ''' <summary>
    ''' Each array entry is written as an INPUT-SERVICE-SHE-CESS-CR element; entries that are
    ''' Nothing are omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("INPUT-SERVICE-SHE-CESS-CR")>  _
    Public Property INPUTSERVICESHECESSCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.INPUTSERVICESHECESSCRField
        End Get
        Set
            Me.INPUTSERVICESHECESSCRField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element EDU-CESS-NO-DSTRBTD-CRS, with repeated EDU-CESS-NO-DSTRBTD-CR children.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("EDU-CESS-NO-DSTRBTD-CRS", [Namespace]:="", IsNullable:=False)>  _
Public Class EDUCESSNODSTRBTDCRS
    
    ''' <summary>
    ''' Backing store for the EDU-CESS-NO-DSTRBTD-CR list, replaced wholesale by the setter.
    ''' </summary>
    Private EDUCESSNODSTRBTDCRField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("EDU-CESS-NO-DSTRBTD-CR")>  _
    Public Property EDUCESSNODSTRBTDCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.EDUCESSNODSTRBTDCRField
        End Get
        Set
            Me.EDUCESSNODSTRBTDCRField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element EDU-CESS-DSTRBTD-CRS. The only difference from the NO-DSTRBTD class above is
''' the tag text, so mixing up the two classes would read or write the wrong document.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("EDU-CESS-DSTRBTD-CRS", [Namespace]:="", IsNullable:=False)>  _
Public Class EDUCESSDSTRBTDCRS
    
    ''' <summary>
    ''' Holds the EDU-CESS-DSTRBTD-CR entries.
    ''' </summary>
    Private EDUCESSDSTRBTDCRField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("EDU-CESS-DSTRBTD-CR")>  _
    Public Property EDUCESSDSTRBTDCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.EDUCESSDSTRBTDCRField
        End Get
        Set
            Me.EDUCESSDSTRBTDCRField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element SHE-CESS-DSTRBTD-CRS around repeated SHE-CESS-DSTRBTD-CR elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("SHE-CESS-DSTRBTD-CRS", [Namespace]:="", IsNullable:=False)>  _
Public Class SHECESSDSTRBTDCRS
    
    ''' <summary>
    ''' Entries written in index order as SHE-CESS-DSTRBTD-CR elements.
    ''' </summary>
    Private SHECESSDSTRBTDCRField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("SHE-CESS-DSTRBTD-CR")>  _
    Public Property SHECESSDSTRBTDCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.SHECESSDSTRBTDCRField
        End Get
        Set
            Me.SHECESSDSTRBTDCRField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element EDU-CAPITAL-GOODS. The child tag EDU-CAPITAL-GOOD is this root name with its
''' last letter removed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("EDU-CAPITAL-GOODS", [Namespace]:="", IsNullable:=False)>  _
Public Class EDUCAPITALGOODS
    
    ''' <summary>
    ''' Holds the EDU-CAPITAL-GOOD entries of T_GENERAL_DATA_TWO.
    ''' </summary>
    Private EDUCAPITALGOODField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("EDU-CAPITAL-GOOD")>  _
    Public Property EDUCAPITALGOOD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.EDUCAPITALGOODField
        End Get
        Set
            Me.EDUCAPITALGOODField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element EDU-DIRECT-INPUT-SERVICES-RECDS, with one EDU-DIRECT-INPUT-SERVICES-RECD child
''' per array entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("EDU-DIRECT-INPUT-SERVICES-RECDS", [Namespace]:="", IsNullable:=False)>  _
Public Class EDUDIRECTINPUTSERVICESRECDS
    
    ''' <summary>
    ''' List backing the EDU-DIRECT-INPUT-SERVICES-RECD property; Nothing until set.
    ''' </summary>
    Private EDUDIRECTINPUTSERVICESRECDField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("EDU-DIRECT-INPUT-SERVICES-RECD")>  _
    Public Property EDUDIRECTINPUTSERVICESRECD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.EDUDIRECTINPUTSERVICESRECDField
        End Get
        Set
            Me.EDUDIRECTINPUTSERVICESRECDField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element EDU-INPUTS, with repeated EDU-INPUT children.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("EDU-INPUTS", [Namespace]:="", IsNullable:=False)>  _
Public Class EDUINPUTS
    
    ''' <summary>
    ''' Holds the EDU-INPUT entries; a zero-length array and Nothing serialize identically as a bare
    ''' EDU-INPUTS root.
    ''' </summary>
    Private EDUINPUTField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("EDU-INPUT")>  _
    Public Property EDUINPUT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.EDUINPUTField
        End Get
        Set
            Me.EDUINPUTField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element EDU-INPUT-SERVICE-DISTRIBUTOR-RECDS around repeated
''' EDU-INPUT-SERVICE-DISTRIBUTOR-RECD elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("EDU-INPUT-SERVICE-DISTRIBUTOR-RECDS", [Namespace]:="", IsNullable:=False)>  _
Public Class EDUINPUTSERVICEDISTRIBUTORRECDS
    
    ''' <summary>
    ''' Holds the EDU-INPUT-SERVICE-DISTRIBUTOR-RECD entries.
    ''' </summary>
    Private EDUINPUTSERVICEDISTRIBUTORRECDField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("EDU-INPUT-SERVICE-DISTRIBUTOR-RECD")>  _
    Public Property EDUINPUTSERVICEDISTRIBUTORRECD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.EDUINPUTSERVICEDISTRIBUTORRECDField
        End Get
        Set
            Me.EDUINPUTSERVICEDISTRIBUTORRECDField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element SHEC-IP-CAPITAL-GOODS-REM-CLEARANCES. Its entries are T_GENERAL_DATA_TWO, like
''' the matching EDU class that follows.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("SHEC-IP-CAPITAL-GOODS-REM-CLEARANCES", [Namespace]:="", IsNullable:=False)>  _
Public Class SHECIPCAPITALGOODSREMCLEARANCES
    
    ''' <summary>
    ''' Holds the SHEC-IP-CAPITAL-GOODS-REM-CLEARANCE entries in document order.
    ''' </summary>
    Private SHECIPCAPITALGOODSREMCLEARANCEField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("SHEC-IP-CAPITAL-GOODS-REM-CLEARANCE")>  _
    Public Property SHECIPCAPITALGOODSREMCLEARANCE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.SHECIPCAPITALGOODSREMCLEARANCEField
        End Get
        Set
            Me.SHECIPCAPITALGOODSREMCLEARANCEField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element EDU-IP-CAPITAL-GOODS-REM-CLEARANCES, which has the same shape as the SHEC
''' class above under different tags.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("EDU-IP-CAPITAL-GOODS-REM-CLEARANCES", [Namespace]:="", IsNullable:=False)>  _
Public Class EDUIPCAPITALGOODSREMCLEARANCES
    
    ''' <summary>
    ''' Holds the EDU-IP-CAPITAL-GOODS-REM-CLEARANCE entries.
    ''' </summary>
    Private EDUIPCAPITALGOODSREMCLEARANCEField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("EDU-IP-CAPITAL-GOODS-REM-CLEARANCE")>  _
    Public Property EDUIPCAPITALGOODSREMCLEARANCE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.EDUIPCAPITALGOODSREMCLEARANCEField
        End Get
        Set
            Me.EDUIPCAPITALGOODSREMCLEARANCEField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element SHEC-CESS-PYMNTS, with repeated SHEC-CESS-PYMNT children.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("SHEC-CESS-PYMNTS", [Namespace]:="", IsNullable:=False)>  _
Public Class SHECCESSPYMNTS
    
    ''' <summary>
    ''' Holds the SHEC-CESS-PYMNT entries.
    ''' </summary>
    Private SHECCESSPYMNTField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("SHEC-CESS-PYMNT")>  _
    Public Property SHECCESSPYMNT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.SHECCESSPYMNTField
        End Get
        Set
            Me.SHECCESSPYMNTField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element ED-CESS-PYMNTS. Note the ED prefix here, where other lists use EDU; the tags
''' must be kept exactly as they are.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("ED-CESS-PYMNTS", [Namespace]:="", IsNullable:=False)>  _
Public Class EDCESSPYMNTS
    
    ''' <summary>
    ''' Holds the ED-CESS-PYMNT entries.
    ''' </summary>
    Private EDCESSPYMNTField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-PYMNT")>  _
    Public Property EDCESSPYMNT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.EDCESSPYMNTField
        End Get
        Set
            Me.EDCESSPYMNTField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element PYMNT-SHEC-CESS-GOODS-SERVICES around repeated PYMNT-SHEC-CESS-GOODS-SERVICE
''' elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("PYMNT-SHEC-CESS-GOODS-SERVICES", [Namespace]:="", IsNullable:=False)>  _
Public Class PYMNTSHECCESSGOODSSERVICES
    
    ''' <summary>
    ''' Holds the PYMNT-SHEC-CESS-GOODS-SERVICE entries.
    ''' </summary>
    Private PYMNTSHECCESSGOODSSERVICEField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("PYMNT-SHEC-CESS-GOODS-SERVICE")>  _
    Public Property PYMNTSHECCESSGOODSSERVICE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.PYMNTSHECCESSGOODSSERVICEField
        End Get
        Set
            Me.PYMNTSHECCESSGOODSSERVICEField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element PYMNT-EDU-CESS-GOODS-SERVICES, with the same shape as the SHEC payment class
''' above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("PYMNT-EDU-CESS-GOODS-SERVICES", [Namespace]:="", IsNullable:=False)>  _
Public Class PYMNTEDUCESSGOODSSERVICES
    
    ''' <summary>
    ''' Holds the PYMNT-EDU-CESS-GOODS-SERVICE entries.
    ''' </summary>
    Private PYMNTEDUCESSGOODSSERVICEField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("PYMNT-EDU-CESS-GOODS-SERVICE")>  _
    Public Property PYMNTEDUCESSGOODSSERVICE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.PYMNTEDUCESSGOODSSERVICEField
        End Get
        Set
            Me.PYMNTEDUCESSGOODSSERVICEField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element DITRIBUTED-CREDITS. XmlSerializer matches tag names exactly, so this spelling
''' must stay in step with the XML that is read and written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("DITRIBUTED-CREDITS", [Namespace]:="", IsNullable:=False)>  _
Public Class DITRIBUTEDCREDITS
    
    ''' <summary>
    ''' Holds the DITRIBUTED-CREDIT entries.
    ''' </summary>
    Private DITRIBUTEDCREDITField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("DITRIBUTED-CREDIT")>  _
    Public Property DITRIBUTEDCREDIT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.DITRIBUTEDCREDITField
        End Get
        Set
            Me.DITRIBUTEDCREDITField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element EXCISE-PYMNTS, with one EXCISE-PYMNT child per array entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("EXCISE-PYMNTS", [Namespace]:="", IsNullable:=False)>  _
Public Class EXCISEPYMNTS
    
    ''' <summary>
    ''' Holds the EXCISE-PYMNT entries of T_GENERAL_DATA_TWO.
    ''' </summary>
    Private EXCISEPYMNTField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("EXCISE-PYMNT")>  _
    Public Property EXCISEPYMNT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.EXCISEPYMNTField
        End Get
        Set
            Me.EXCISEPYMNTField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element HIGHER-ED-CESS-CR-ARREARS. Its entries are T_GENERAL_DATA_ONE, matching the
''' cash arrears class near the top.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("HIGHER-ED-CESS-CR-ARREARS", [Namespace]:="", IsNullable:=False)>  _
Public Class HIGHEREDCESSCRARREARS
    
    ''' <summary>
    ''' Array of T_GENERAL_DATA_ONE written as HIGHER-ED-CESS-CR-ARREAR elements.
    ''' </summary>
    Private HIGHEREDCESSCRARREARField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlElementAttribute("HIGHER-ED-CESS-CR-ARREAR")>  _
    Public Property HIGHEREDCESSCRARREAR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.HIGHEREDCESSCRARREARField
        End Get
        Set
            Me.HIGHEREDCESSCRARREARField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element ED-CESS-CR-ARREARS around repeated ED-CESS-CR-ARREAR elements of
''' T_GENERAL_DATA_ONE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("ED-CESS-CR-ARREARS", [Namespace]:="", IsNullable:=False)>  _
Public Class EDCESSCRARREARS
    
    ''' <summary>
    ''' Holds the ED-CESS-CR-ARREAR entries.
    ''' </summary>
    Private EDCESSCRARREARField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-CR-ARREAR")>  _
    Public Property EDCESSCRARREAR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.EDCESSCRARREARField
        End Get
        Set
            Me.EDCESSCRARREARField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element ED-CESS-PAYABLES, the second list here built on T_GENERAL_DATA_FIVE entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("ED-CESS-PAYABLES", [Namespace]:="", IsNullable:=False)>  _
Public Class EDCESSPAYABLES
    
    ''' <summary>
    ''' Array of T_GENERAL_DATA_FIVE written as repeated ED-CESS-PAYABLE elements.
    ''' </summary>
    Private EDCESSPAYABLEField() As T_GENERAL_DATA_FIVE
    
    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-PAYABLE")>  _
    Public Property EDCESSPAYABLE() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.EDCESSPAYABLEField
        End Get
        Set
            Me.EDCESSPAYABLEField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element EDU-CESS-RULE-SIX-ONE-AS. Its child EDU-CESS-RULE-SIX-ONE-A holds
''' T_GENERAL_DATA_ONE entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("EDU-CESS-RULE-SIX-ONE-AS", [Namespace]:="", IsNullable:=False)>  _
Public Class EDUCESSRULESIXONEAS
    
    ''' <summary>
    ''' Holds the EDU-CESS-RULE-SIX-ONE-A entries.
    ''' </summary>
    Private EDUCESSRULESIXONEAField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlElementAttribute("EDU-CESS-RULE-SIX-ONE-A")>  _
    Public Property EDUCESSRULESIXONEA() As T_GENERAL_DATA_ONE()
        Get
            Return Me.EDUCESSRULESIXONEAField
        End Get
        Set
            Me.EDUCESSRULESIXONEAField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element FIVE-B-PAYMENT-RULE-SIXS around repeated FIVE-B-PAYMENT-RULE-SIX elements of
''' T_GENERAL_DATA_TWO.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("FIVE-B-PAYMENT-RULE-SIXS", [Namespace]:="", IsNullable:=False)>  _
Public Class FIVEBPAYMENTRULESIXS
    
    ''' <summary>
    ''' Holds the FIVE-B-PAYMENT-RULE-SIX entries.
    ''' </summary>
    Private FIVEBPAYMENTRULESIXField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("FIVE-B-PAYMENT-RULE-SIX")>  _
    Public Property FIVEBPAYMENTRULESIX() As T_GENERAL_DATA_TWO()
        Get
            Return Me.FIVEBPAYMENTRULESIXField
        End Get
        Set
            Me.FIVEBPAYMENTRULESIXField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps root element ED-CESS-CASH-ARREARS, the ED counterpart of the HIGHER-ED cash arrears list,
''' also typed as T_GENERAL_DATA_ONE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
System.SerializableAttribute(),  _
System.Diagnostics.DebuggerStepThroughAttribute(),  _
System.ComponentModel.DesignerCategoryAttribute("code"),  _
System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
System.Xml.Serialization.XmlRootAttribute("ED-CESS-CASH-ARREARS", [Namespace]:="", IsNullable:=False)>  _
Public Class EDCESSCASHARREARS
    
    ''' <summary>
    ''' Holds the ED-CESS-CASH-ARREAR entries. As with every list here, the getter returns this same
    ''' array and the setter replaces it without copying.
    ''' </summary>
    Private EDCESSCASHARREARField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-CASH-ARREAR")>  _
    Public Property EDCESSCASHARREAR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.EDCESSCASHARREARField
        End Get
        Set
            Me.EDCESSCASHARREARField = value
        End Set
    End Property
End Class

End Namespace

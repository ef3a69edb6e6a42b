' Maps a family of XML documents, each a named root element holding a flat list of repeated child
' elements, onto thirty small classes for XmlSerializer. Every class keeps one private array of
' T_GENERAL_DATA_ONE, T_GENERAL_DATA_TWO, T_GENERAL_DATA_FOUR or T_GENERAL_DATA_FIVE and exposes
' it through a single property that passes the array reference in and out unchanged. XmlRoot
' supplies the root name and XmlElement the child name, so an instance with n array entries is
' written as the root followed by n same-named children in index order, and reading reverses that.
' The classes share no state and need no call order beyond assigning the array before serializing,
' or reading it after deserializing.
Namespace V5
''' <summary>
''' Serializable lets runtime formatters copy the private array field. XmlType with AnonymousType
''' means schema export describes this shape inline under its root element instead of as a
''' separately named type.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ED-CESS-CASH-ARREARS", [Namespace]:="", IsNullable:=false)>  _
Public Class EDCESSCASHARREARS
    
    ''' <summary>
    ''' Starts as Nothing, so an instance whose array is never assigned is written as a bare
    ''' ED-CESS-CASH-ARREARS root with no children. The Field suffix is needed because Visual Basic
    ''' names are case-insensitive, and a field spelled like the property would clash with it.
    ''' </summary>
    Private eDCESSCASHARREARField() As T_GENERAL_DATA_ONE
    
    ''' <summary>
    ''' XmlElement on an array, with no XmlArray wrapper, writes the entries flat. An array of two
    ''' gives the ED-CESS-CASH-ARREARS root followed directly by two sibling ED-CESS-CASH-ARREAR
    ''' elements, index 0 first and then index 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-CASH-ARREAR", Order:=0)>  _
    Public Property EDCESSCASHARREAR() As T_GENERAL_DATA_ONE()
        Get
            ' Returns the stored array itself rather than a copy, so changing an entry through the
            ' result changes what this object will serialize next.
            Return Me.eDCESSCASHARREARField
        End Get
        Set
            ' Keeps the caller's array reference without copying or checking it; Nothing is
            ' accepted and simply produces no child elements.
            Me.eDCESSCASHARREARField = value
        End Set
    End Property
End Class

''' <summary>
''' Uses the same one-list layout as ED-CESS-CASH-ARREARS, with different names. The XML names
''' contain hyphens, which Visual Basic identifiers cannot hold, so the attributes carry the real
''' names and the class and property names play no part in the XML.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ED-CESS-CR-ARREARS", [Namespace]:="", IsNullable:=false)>  _
Public Class EDCESSCRARREARS
    
    Private eDCESSCRARREARField() As T_GENERAL_DATA_ONE
    
    ''' <summary>
    ''' Child names are matched exactly and case-sensitively when reading. Children under any other
    ''' name are skipped by XmlSerializer instead of raising an error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-CR-ARREAR", Order:=0)>  _
    Public Property EDCESSCRARREAR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.eDCESSCRARREARField
        End Get
        Set
            Me.eDCESSCRARREARField = value
        End Set
    End Property
End Class

''' <summary>
''' Entries here are T_GENERAL_DATA_FIVE, so each ED-CESS-PAYABLE child carries that type's members
''' rather than the T_GENERAL_DATA_ONE content of the two arrear lists above.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ED-CESS-PAYABLES", [Namespace]:="", IsNullable:=false)>  _
Public Class EDCESSPAYABLES
    
    ''' <summary>
    ''' Nothing and a zero-length array both serialize to a root with no children, so after a write
    ''' and a read a caller cannot tell which of the two was stored.
    ''' </summary>
    Private eDCESSPAYABLEField() As T_GENERAL_DATA_FIVE
    
    ''' <summary>
    ''' Order:=0 fixes this element's position. XmlSerializer rejects a class in which some
    ''' serialized members have Order and others do not, so any member added here needs its own
    ''' Order value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-PAYABLE", Order:=0)>  _
    Public Property EDCESSPAYABLE() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.eDCESSPAYABLEField
        End Get
        Set
            Me.eDCESSPAYABLEField = value
        End Set
    End Property
End Class

''' <summary>
''' XmlRoot applies only when an instance is the top-level object. When a member of another
''' serialized class holds an SBCTOTLCESSPAYABLES, that member's own attributes choose the element
''' name.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SBC-TOTL-CESS-PAYABLES", [Namespace]:="", IsNullable:=false)>  _
Public Class SBCTOTLCESSPAYABLES
    
    ''' <summary>
    ''' Arrays have a fixed length, so adding an entry means building a larger array and assigning
    ''' it back. For example, ReDim Preserve a local copy from length 3 to 4, place the new item at
    ''' index 3, then set the property.
    ''' </summary>
    Private sBCTOTLCESSPAYABLEField() As T_GENERAL_DATA_FIVE
    
    ''' <summary>
    ''' On reading, three SBC-TOTL-CESS-PAYABLE children become an array of length 3 holding them at
    ''' indexes 0, 1 and 2, in document order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SBC-TOTL-CESS-PAYABLE", Order:=0)>  _
    Public Property SBCTOTLCESSPAYABLE() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.sBCTOTLCESSPAYABLEField
        End Get
        Set
            Me.sBCTOTLCESSPAYABLEField = value
        End Set
    End Property
End Class


''' <summary>
''' IsNullable:=False on the root means the serializer writes this root without an xsi:nil marker.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SBC-SPEC-CESS-PAYABLES", [Namespace]:="", IsNullable:=false)>  _
Public Class SBCSPECCESSPAYABLES
    
    Private sBCSPECCESSPAYABLEField() As T_GENERAL_DATA_FIVE
    
    ''' <summary>
    ''' The empty root namespace and the unqualified child keep both elements in no namespace.
    ''' Deserializing a document whose root name or namespace differs fails with
    ''' InvalidOperationException before this property is touched.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SBC-SPEC-CESS-PAYABLE", Order:=0)>  _
    Public Property SBCSPECCESSPAYABLE() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.sBCSPECCESSPAYABLEField
        End Get
        Set
            Me.sBCSPECCESSPAYABLEField = value
        End Set
    End Property
End Class

''' <summary>
''' DebuggerStepThrough on the class makes the debugger step over these accessors, so stepping into
''' SBCSERCESSPAYABLE returns straight to the calling line.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SBC-SER-CESS-PAYABLES", [Namespace]:="", IsNullable:=false)>  _
Public Class SBCSERCESSPAYABLES
    
    ''' <summary>
    ''' Shares T_GENERAL_DATA_FIVE with the other payable lists, so the same entry array can be
    ''' assigned to any of their properties; only the element and root names written differ.
    ''' </summary>
    Private sBCSERCESSPAYABLEField() As T_GENERAL_DATA_FIVE
    
    <System.Xml.Serialization.XmlElementAttribute("SBC-SER-CESS-PAYABLE", Order:=0)>  _
    Public Property SBCSERCESSPAYABLE() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.sBCSERCESSPAYABLEField
        End Get
        Set
            Me.sBCSERCESSPAYABLEField = value
        End Set
    End Property
End Class

''' <summary>
''' From here on, most lists hold T_GENERAL_DATA_TWO entries. SHEC-IP-CAPITAL-GOODS-REM-CLEARANCES
''' and EDU-IP-CAPITAL-GOODS-REM-CLEARANCES just below differ only in their names.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SHEC-IP-CAPITAL-GOODS-REM-CLEARANCES", [Namespace]:="", IsNullable:=false)>  _
Public Class SHECIPCAPITALGOODSREMCLEARANCES
    
    ''' <summary>
    ''' Changing this element type would change the child content read and written, and content
    ''' belonging to the old type would then be ignored on reading.
    ''' </summary>
    Private sHECIPCAPITALGOODSREMCLEARANCEField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("SHEC-IP-CAPITAL-GOODS-REM-CLEARANCE", Order:=0)>  _
    Public Property SHECIPCAPITALGOODSREMCLEARANCE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECIPCAPITALGOODSREMCLEARANCEField
        End Get
        Set
            Me.sHECIPCAPITALGOODSREMCLEARANCEField = value
        End Set
    End Property
End Class

''' <summary>
''' No constructor is declared, so Visual Basic supplies a public parameterless one, which
''' XmlSerializer needs to create instances while reading. Adding a constructor with parameters
''' means a parameterless one must be kept as well.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("EDU-IP-CAPITAL-GOODS-REM-CLEARANCES", [Namespace]:="", IsNullable:=false)>  _
Public Class EDUIPCAPITALGOODSREMCLEARANCES
    
    Private eDUIPCAPITALGOODSREMCLEARANCEField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("EDU-IP-CAPITAL-GOODS-REM-CLEARANCE", Order:=0)>  _
    Public Property EDUIPCAPITALGOODSREMCLEARANCE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUIPCAPITALGOODSREMCLEARANCEField
        End Get
        Set
            Me.eDUIPCAPITALGOODSREMCLEARANCEField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SHEC-CESS-PYMNTS", [Namespace]:="", IsNullable:=false)>  _
Public Class SHECCESSPYMNTS
    
    Private sHECCESSPYMNTField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("SHEC-CESS-PYMNT", Order:=0)>  _
    Public Property SHECCESSPYMNT() As T_GENERAL_DATA_TWO()
        Get
            ' A fresh instance returns Nothing here, so code reading SHECCESSPYMNT should allow
            ' for Nothing before using Length or indexing into it.
            Return Me.sHECCESSPYMNTField
        End Get
        Set
            Me.sHECCESSPYMNTField = value
        End Set
    End Property
End Class

''' <summary>
''' DesignerCategory set to code makes Visual Studio open the class in the code editor rather than
''' on a designer surface.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ED-CESS-PYMNTS", [Namespace]:="", IsNullable:=false)>  _
Public Class EDCESSPYMNTS
    
    Private eDCESSPYMNTField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-PYMNT", Order:=0)>  _
    Public Property EDCESSPYMNT() As T_GENERAL_DATA_TWO()
        Get
            ' Callers that share the returned array share its entries too. Two instances given the
            ' same array through their setters will serialize identical children, and an edit made
            ' through either shows in both.
            Return Me.eDCESSPYMNTField
        End Get
        Set
            Me.eDCESSPYMNTField = value
        End Set
    End Property
End Class

''' <summary>
''' As in every class here, the root name is the child name with a trailing S. A document that uses
''' the child name as its root will not deserialize into this class.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("PYMNT-SHEC-CESS-GOODS-SERVICES", [Namespace]:="", IsNullable:=false)>  _
Public Class PYMNTSHECCESSGOODSSERVICES
    
    Private pYMNTSHECCESSGOODSSERVICEField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("PYMNT-SHEC-CESS-GOODS-SERVICE", Order:=0)>  _
    Public Property PYMNTSHECCESSGOODSSERVICE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTSHECCESSGOODSSERVICEField
        End Get
        Set
            Me.pYMNTSHECCESSGOODSSERVICEField = value
        End Set
    End Property
End Class

''' <summary>
''' Paired with PYMNT-SHEC-CESS-GOODS-SERVICES above; both hold T_GENERAL_DATA_TWO arrays, so code
''' that builds entries for one can fill the other.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("PYMNT-EDU-CESS-GOODS-SERVICES", [Namespace]:="", IsNullable:=false)>  _
Public Class PYMNTEDUCESSGOODSSERVICES
    
    Private pYMNTEDUCESSGOODSSERVICEField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("PYMNT-EDU-CESS-GOODS-SERVICE", Order:=0)>  _
    Public Property PYMNTEDUCESSGOODSSERVICE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTEDUCESSGOODSSERVICEField
        End Get
        Set
            Me.pYMNTEDUCESSGOODSSERVICEField = value
        End Set
    End Property
End Class

''' <summary>
''' Like the arrear lists, this one holds T_GENERAL_DATA_ONE entries, so its children share their
''' content shape with ED-CESS-CASH-ARREAR and ED-CESS-CR-ARREAR.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("EDU-CESS-RULE-SIX-ONE-AS", [Namespace]:="", IsNullable:=false)>  _
Public Class EDUCESSRULESIXONEAS
    
    Private eDUCESSRULESIXONEAField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlElementAttribute("EDU-CESS-RULE-SIX-ONE-A", Order:=0)>  _
    Public Property EDUCESSRULESIXONEA() As T_GENERAL_DATA_ONE()
        Get
            Return Me.eDUCESSRULESIXONEAField
        End Get
        Set
            Me.eDUCESSRULESIXONEAField = value
        End Set
    End Property
End Class

''' <summary>
''' No count limit is checked, so any array length, including zero, is written as that many
''' EXCISE-PYMNT children.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("EXCISE-PYMNTS", [Namespace]:="", IsNullable:=false)>  _
Public Class EXCISEPYMNTS
    
    Private eXCISEPYMNTField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("EXCISE-PYMNT", Order:=0)>  _
    Public Property EXCISEPYMNT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eXCISEPYMNTField
        End Get
        Set
            Me.eXCISEPYMNTField = value
        End Set
    End Property
End Class

''' <summary>
''' The array order is the order written. Any sorting or reordering must be done on the array before
''' serialization, because nothing here reorders it.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("FIVE-B-PAYMENT-RULE-SIXS", [Namespace]:="", IsNullable:=false)>  _
Public Class FIVEBPAYMENTRULESIXS
    
    Private fIVEBPAYMENTRULESIXField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("FIVE-B-PAYMENT-RULE-SIX", Order:=0)>  _
    Public Property FIVEBPAYMENTRULESIX() As T_GENERAL_DATA_TWO()
        Get
            Return Me.fIVEBPAYMENTRULESIXField
        End Get
        Set
            Me.fIVEBPAYMENTRULESIXField = value
        End Set
    End Property
End Class

''' <summary>
''' Matches ED-CESS-CASH-ARREARS in structure, with T_GENERAL_DATA_ONE entries under the
''' HIGHER-ED-CESS-CASH-ARREAR name, so converting between the two needs only the array moved
''' across.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("HIGHER-ED-CESS-CASH-ARREARS", [Namespace]:="", IsNullable:=false)>  _
Public Class HIGHEREDCESSCASHARREARS
    
    Private hIGHEREDCESSCASHARREARField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlElementAttribute("HIGHER-ED-CESS-CASH-ARREAR", Order:=0)>  _
    Public Property HIGHEREDCESSCASHARREAR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.hIGHEREDCESSCASHARREARField
        End Get
        Set
            Me.hIGHEREDCESSCASHARREARField = value
        End Set
    End Property
End Class

''' <summary>
''' Likewise matches ED-CESS-CR-ARREARS in structure, differing only in its root and child names.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("HIGHER-ED-CESS-CR-ARREARS", [Namespace]:="", IsNullable:=false)>  _
Public Class HIGHEREDCESSCRARREARS
    
    Private hIGHEREDCESSCRARREARField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlElementAttribute("HIGHER-ED-CESS-CR-ARREAR", Order:=0)>  _
    Public Property HIGHEREDCESSCRARREAR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.hIGHEREDCESSCRARREARField
        End Get
        Set
            Me.hIGHEREDCESSCRARREARField = value
        End Set
    End Property
End Class

''' <summary>
''' The last of the T_GENERAL_DATA_FIVE lists, with the same shape as ED-CESS-PAYABLES under
''' HIGHER-ED-CESS-PAYABLE names.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("HIGHER-ED-CESS-PAYABLES", [Namespace]:="", IsNullable:=false)>  _
Public Class HIGHEREDCESSPAYABLES
    
    Private hIGHEREDCESSPAYABLEField() As T_GENERAL_DATA_FIVE
    
    <System.Xml.Serialization.XmlElementAttribute("HIGHER-ED-CESS-PAYABLE", Order:=0)>  _
    Public Property HIGHEREDCESSPAYABLE() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.hIGHEREDCESSPAYABLEField
        End Get
        Set
            Me.hIGHEREDCESSPAYABLEField = value
        End Set
    End Property
End Class

''' <summary>
''' Starts four INPUT-SERVICE lists that all hold T_GENERAL_DATA_TWO and differ only in their names.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("INPUT-SERVICE-SHE-CESS-CRS", [Namespace]:="", IsNullable:=false)>  _
Public Class INPUTSERVICESHECESSCRS
    
    Private iNPUTSERVICESHECESSCRField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("INPUT-SERVICE-SHE-CESS-CR", Order:=0)>  _
    Public Property INPUTSERVICESHECESSCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICESHECESSCRField
        End Get
        Set
            Me.iNPUTSERVICESHECESSCRField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("INPUT-SERVICE-EDU-CESS-CRS", [Namespace]:="", IsNullable:=false)>  _
Public Class INPUTSERVICEEDUCESSCRS

    Private iNPUTSERVICEEDUCESSCRField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' This attribute line ends without the underscore used elsewhere. Visual Basic's implicit line
    ''' continuation after an attribute block still applies it to the property below, so the mapping
    ''' is the same.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("INPUT-SERVICE-EDU-CESS-CR", Order:=0)>
    Public Property INPUTSERVICEEDUCESSCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICEEDUCESSCRField
        End Get
        Set
            Me.iNPUTSERVICEEDUCESSCRField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("INPUT-SERVICE-CRS", [Namespace]:="", IsNullable:=false)>  _
Public Class INPUTSERVICECRS
    
    Private iNPUTSERVICECRField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("INPUT-SERVICE-CR", Order:=0)>  _
    Public Property INPUTSERVICECR() As T_GENERAL_DATA_TWO()
        Get
            ' Reading an index past the end, such as INPUTSERVICECR(2) on an array of length 2,
            ' throws IndexOutOfRangeException, so check Length first.
            Return Me.iNPUTSERVICECRField
        End Get
        Set
            Me.iNPUTSERVICECRField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("INPUT-SERVICE-DISTRIBUTOR-RECDS", [Namespace]:="", IsNullable:=false)>  _
Public Class INPUTSERVICEDISTRIBUTORRECDS
    
    Private iNPUTSERVICEDISTRIBUTORRECDField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("INPUT-SERVICE-DISTRIBUTOR-RECD", Order:=0)>  _
    Public Property INPUTSERVICEDISTRIBUTORRECD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICEDISTRIBUTORRECDField
        End Get
        Set
            Me.iNPUTSERVICEDISTRIBUTORRECDField = value
        End Set
    End Property
End Class

''' <summary>
''' GeneratedCode and DebuggerStepThrough appear in a different order than in the other classes;
''' attribute order has no effect, so this class behaves the same.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("EDU-INPUTS", [Namespace]:="", IsNullable:=false)>  _
Public Class EDUINPUTS
    
    Private eDUINPUTField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("EDU-INPUT", Order:=0)>  _
    Public Property EDUINPUT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUINPUTField
        End Get
        Set
            Me.eDUINPUTField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("EDU-CAPITAL-GOODS", [Namespace]:="", IsNullable:=false)>  _
Public Class EDUCAPITALGOODS
    
    Private eDUCAPITALGOODField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("EDU-CAPITAL-GOOD", Order:=0)>  _
    Public Property EDUCAPITALGOOD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUCAPITALGOODField
        End Get
        Set
            Me.eDUCAPITALGOODField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("EDU-DIRECT-INPUT-SERVICES-RECDS", [Namespace]:="", IsNullable:=false)>  _
Public Class EDUDIRECTINPUTSERVICESRECDS

    Private eDUDIRECTINPUTSERVICESRECDField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("EDU-DIRECT-INPUT-SERVICES-RECD", Order:=0)>
    Public Property EDUDIRECTINPUTSERVICESRECD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUDIRECTINPUTSERVICESRECDField
        End Get
        Set
            Me.eDUDIRECTINPUTSERVICESRECDField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("EDU-INPUT-SERVICE-DISTRIBUTOR-RECDS", [Namespace]:="", IsNullable:=false)>  _
Public Class EDUINPUTSERVICEDISTRIBUTORRECDS
    
    Private eDUINPUTSERVICEDISTRIBUTORRECDField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("EDU-INPUT-SERVICE-DISTRIBUTOR-RECD", Order:=0)>  _
    Public Property EDUINPUTSERVICEDISTRIBUTORRECD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUINPUTSERVICEDISTRIBUTORRECDField
        End Get
        Set
            Me.eDUINPUTSERVICEDISTRIBUTORRECDField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("EDU-LTU-INTER-UNIT-TRANSFERS", [Namespace]:="", IsNullable:=false)>  _
Public Class EDULTUINTERUNITTRANSFERS
    
    Private eDULTUINTERUNITTRANSFERField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("EDU-LTU-INTER-UNIT-TRANSFER", Order:=0)>  _
    Public Property EDULTUINTERUNITTRANSFER() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDULTUINTERUNITTRANSFERField
        End Get
        Set
            Me.eDULTUINTERUNITTRANSFERField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("EDU-CREDIT-TAKEN-OTHERS", [Namespace]:="", IsNullable:=false)>  _
Public Class EDUCREDITTAKENOTHERS
    
    Private eDUCREDITTAKENOTHERField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("EDU-CREDIT-TAKEN-OTHER", Order:=0)>  _
    Public Property EDUCREDITTAKENOTHER() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUCREDITTAKENOTHERField
        End Get
        Set
            Me.eDUCREDITTAKENOTHERField = value
        End Set
    End Property
End Class

''' <summary>
''' The only list whose entries are T_GENERAL_DATA_FOUR, so an array of any other entry type built
''' for the lists above cannot be assigned to EDUTOTAL.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("EDU-TOTALS", [Namespace]:="", IsNullable:=false)>  _
Public Class EDUTOTALS
    
    Private eDUTOTALField() As T_GENERAL_DATA_FOUR
    
    <System.Xml.Serialization.XmlElementAttribute("EDU-TOTAL", Order:=0)>  _
    Public Property EDUTOTAL() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.eDUTOTALField
        End Get
        Set
            Me.eDUTOTALField = value
        End Set
    End Property
End Class

''' <summary>
''' The last list, holding T_GENERAL_DATA_TWO entries under SHEC-INPUT children; it matches
''' EDU-INPUTS in structure.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SHEC-INPUTS", [Namespace]:="", IsNullable:=false)>  _
Public Class SHECINPUTS

    Private sHECINPUTField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("SHEC-INPUT", Order:=0)>
    Public Property SHECINPUT() As T_GENERAL_DATA_TWO()
        Get
            ' Does no work beyond returning the field, so calling it repeatedly during
            ' serialization is cheap, and it yields the same array until the setter runs.
            Return Me.sHECINPUTField
        End Get
        Set
            Me.sHECINPUTField = value
        End Set
    End Property
End Class
End Namespace

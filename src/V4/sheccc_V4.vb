' Defines the XmlSerializer object model for credit taken, credit utilized and balance sections,
' with each class mapping one XML element that has no namespace. CENVATCREDUCESS and
' CENVATCRSHEEDUCESS are the containers. Each holds an opening-balance array, one taken-on object,
' one utilized object and a closing-balance array, in that order. CREDITTAKENON and CREDITUTILIZED
' use the same shape with unprefixed element names. Rows are T_GENERAL_DATA_TWO, free-text lists
' are T_GENERAL_DATA_SPEC, and totals and closing balances are T_GENERAL_DATA_FOUR. No class holds
' logic or shared state: XmlSerializer reads and writes the properties directly, so the element
' names and property order fix the XML layout.
Imports System.Xml.Serialization

Namespace V4
''' <summary>
''' Maps CREDIT-TAKEN-ON as seven row lists followed by a TOTALS list. Each list is written as a
''' wrapper element with one child per array entry. AnonymousType keeps the class from becoming a
''' named schema type. XmlRoot lets an instance be serialized on its own as a document root with an
''' empty namespace. DebuggerStepThrough makes the debugger skip these accessors, so breakpoints
''' belong in the calling code.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("CREDIT-TAKEN-ON", [Namespace]:="", IsNullable:=false)>  _
Public Class CREDITTAKENON
    
    ''' <summary>
    ''' Each backing array is held by reference and the setter stores exactly what it is given. A
    ''' caller that keeps the array and edits an entry after assigning it therefore changes what is
    ''' later serialized.
    ''' </summary>
    Private iNPUTSField() As T_GENERAL_DATA_TWO
    
    Private cAPITALGOODSField() As T_GENERAL_DATA_TWO
    
    Private dIRECTINPUTSERVICESRECDSField() As T_GENERAL_DATA_TWO
    
    Private iNPUTSERVICEDISTRIBUTORRECDSField() As T_GENERAL_DATA_TWO
    
    Private lTUINTERUNITTRANSFERSField() As T_GENERAL_DATA_TWO
    
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC
    
    Private cREDITTAKENOTHERSField() As T_GENERAL_DATA_TWO
    
    Private tOTALSField() As T_GENERAL_DATA_FOUR
    
    ''' <summary>
    ''' There is no XmlArrayAttribute here, so the wrapper element takes the property name, giving
    ''' INPUTS containing INPUT children; renaming the property renames the element. With IsNullable
    ''' false, a Nothing entry in the array gets no xsi:nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("INPUT", IsNullable:=false)>  _
    Public Property INPUTS() As T_GENERAL_DATA_TWO()
        Get
            ' Stays Nothing when the INPUTS wrapper was absent from the input. A wrapper that is
            ' present but empty deserializes to a zero-length array instead, so callers must
            ' handle both cases.
            Return Me.iNPUTSField
        End Get
        Set
            Me.iNPUTSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The wrapper CAPITAL-GOODS and item CAPITAL-GOOD are named only by these attributes. VB
    ''' identifiers cannot hold hyphens, so the property name cannot match the element name.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("CAPITAL-GOODS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CAPITAL-GOOD", IsNullable:=false)>  _
    Public Property CAPITALGOODS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cAPITALGOODSField
        End Get
        Set
            Me.cAPITALGOODSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern as CAPITAL-GOODS: the wrapper name ends in S and each entry is written under
    ''' the singular item name.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("DIRECT-INPUT-SERVICES-RECDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("DIRECT-INPUT-SERVICES-RECD", IsNullable:=false)>  _
    Public Property DIRECTINPUTSERVICESRECDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.dIRECTINPUTSERVICESRECDSField
        End Get
        Set
            Me.dIRECTINPUTSERVICESRECDSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Items read from the XML must be named INPUT-SERVICE-DISTRIBUTOR-RECD exactly; a child with
    ''' any other name inside this wrapper does not become an entry.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("INPUT-SERVICE-DISTRIBUTOR-RECDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("INPUT-SERVICE-DISTRIBUTOR-RECD", IsNullable:=false)>  _
    Public Property INPUTSERVICEDISTRIBUTORRECDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICEDISTRIBUTORRECDSField
        End Get
        Set
            Me.iNPUTSERVICEDISTRIBUTORRECDSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning Nothing omits the whole LTU-INTER-UNIT-TRANSFERS wrapper on write. Assigning an
    ''' empty array writes the wrapper with no children.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("LTU-INTER-UNIT-TRANSFERS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("LTU-INTER-UNIT-TRANSFER", IsNullable:=false)>  _
    Public Property LTUINTERUNITTRANSFERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.lTUINTERUNITTRANSFERSField
        End Get
        Set
            Me.lTUINTERUNITTRANSFERSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the only list in the class typed T_GENERAL_DATA_SPEC instead of T_GENERAL_DATA_TWO.
    ''' The same PLEASE-SPECIFYS and PLEASE-SPECIFY names appear in every taken-on and utilized
    ''' class, which works because XmlSerializer matches child names within each parent element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=false)>  _
    Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.pLEASESPECIFYSField
        End Get
        Set
            Me.pLEASESPECIFYSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The last row list before the totals. Its entries share the T_GENERAL_DATA_TWO type with the
    ''' other row lists above.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("CREDIT-TAKEN-OTHERS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CREDIT-TAKEN-OTHER", IsNullable:=false)>  _
    Public Property CREDITTAKENOTHERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cREDITTAKENOTHERSField
        End Get
        Set
            Me.cREDITTAKENOTHERSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like INPUTS, this list has no XmlArrayAttribute, so its wrapper is named TOTALS after the
    ''' property. Its entries are T_GENERAL_DATA_FOUR, unlike the row lists above.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("TOTAL", IsNullable:=false)>  _
    Public Property TOTALS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.tOTALSField
        End Get
        Set
            Me.tOTALSField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps CREDIT-UTILIZED as eleven row lists followed by a TOTAL-UT-CRS totals list. Unlike
''' CREDITTAKENON, every property here names its wrapper explicitly, so renaming a property leaves
''' the XML unchanged. Serializable lets runtime serializers copy these private fields regardless of
''' the XML attributes.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("CREDIT-UTILIZED", [Namespace]:="", IsNullable:=false)>  _
Public Class CREDITUTILIZED
    
    ''' <summary>
    ''' The fields follow the same order as the properties. XmlSerializer writes members in the
    ''' order reflection lists them, which in practice is declaration order, so moving a property
    ''' moves its element in the output.
    ''' </summary>
    Private sTPYMNTSField() As T_GENERAL_DATA_TWO
    
    Private eDCESSPYMNTSField() As T_GENERAL_DATA_TWO
    
    Private sHECCESSPYMNTSField() As T_GENERAL_DATA_TWO
    
    Private eXCISEPYMNTSField() As T_GENERAL_DATA_TWO
    
    Private pYMNTEDCESSSERVICESField() As T_GENERAL_DATA_TWO
    
    Private pYMNTEDCESSGOODSField() As T_GENERAL_DATA_TWO
    
    Private iPCAPITALGOODSREMCLEARANCESField() As T_GENERAL_DATA_TWO
    
    Private iNTERUNITTRANSFERLTUSField() As T_GENERAL_DATA_TWO
    
    Private fIVEBPAYMENTRULESIXSField() As T_GENERAL_DATA_TWO
    
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC
    
    Private cENVATUTILISEDOTHERSField() As T_GENERAL_DATA_TWO
    
    Private tOTALUTCRSField() As T_GENERAL_DATA_FOUR
    
    ''' <summary>
    ''' ST-PYMNTS is the first child element of CREDIT-UTILIZED because this is the first property
    ''' declared.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("ST-PYMNTS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ST-PYMNT", IsNullable:=false)>  _
    Public Property STPYMNTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sTPYMNTSField
        End Get
        Set
            Me.sTPYMNTSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' ED-CESS-PYMNTS is separate from the SHEC-CESS-PYMNTS list that follows, even though both
    ''' lists use T_GENERAL_DATA_TWO entries.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("ED-CESS-PYMNTS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-PYMNT", IsNullable:=false)>  _
    Public Property EDCESSPYMNTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDCESSPYMNTSField
        End Get
        Set
            Me.eDCESSPYMNTSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing and an empty array serialize differently: Nothing drops the SHEC-CESS-PYMNTS
    ''' wrapper, and an empty array writes it with no children.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-CESS-PYMNTS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-CESS-PYMNT", IsNullable:=false)>  _
    Public Property SHECCESSPYMNTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECCESSPYMNTSField
        End Get
        Set
            Me.sHECCESSPYMNTSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' EDUCREDITUTILIZED uses these same unprefixed EXCISE-PYMNTS names too. Code that searches the
    ''' XML must therefore go by the parent element, not by these names alone.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("EXCISE-PYMNTS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EXCISE-PYMNT", IsNullable:=false)>  _
    Public Property EXCISEPYMNTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eXCISEPYMNTSField
        End Get
        Set
            Me.eXCISEPYMNTSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The pair PYMNT-ED-CESS-SERVICES and PYMNT-ED-CESS-GOOD(S) also appears unchanged in
    ''' EDUCREDITUTILIZED.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("PYMNT-ED-CESS-SERVICES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-ED-CESS-SERVICE", IsNullable:=false)>  _
    Public Property PYMNTEDCESSSERVICES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTEDCESSSERVICESField
        End Get
        Set
            Me.pYMNTEDCESSSERVICESField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("PYMNT-ED-CESS-GOODS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-ED-CESS-GOOD", IsNullable:=false)>  _
    Public Property PYMNTEDCESSGOODS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTEDCESSGOODSField
        End Get
        Set
            Me.pYMNTEDCESSGOODSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The wrapper ends in CLEARANCES and each item is CLEARANCE, following the plural-wrapper,
    ''' singular-item rule used throughout.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("IP-CAPITAL-GOODS-REM-CLEARANCES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("IP-CAPITAL-GOODS-REM-CLEARANCE", IsNullable:=false)>  _
    Public Property IPCAPITALGOODSREMCLEARANCES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iPCAPITALGOODSREMCLEARANCESField
        End Get
        Set
            Me.iPCAPITALGOODSREMCLEARANCESField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Here LTU comes last in the name, while CREDITTAKENON places it first as
    ''' LTU-INTER-UNIT-TRANSFERS. The two are different elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("INTER-UNIT-TRANSFER-LTUS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("INTER-UNIT-TRANSFER-LTU", IsNullable:=false)>  _
    Public Property INTERUNITTRANSFERLTUS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNTERUNITTRANSFERLTUSField
        End Get
        Set
            Me.iNTERUNITTRANSFERLTUSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' FIVE-B-PAYMENT-RULE-SIXS is reused with the same item name in EDUCREDITUTILIZED.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("FIVE-B-PAYMENT-RULE-SIXS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("FIVE-B-PAYMENT-RULE-SIX", IsNullable:=false)>  _
    Public Property FIVEBPAYMENTRULESIXS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.fIVEBPAYMENTRULESIXSField
        End Get
        Set
            Me.fIVEBPAYMENTRULESIXSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same T_GENERAL_DATA_SPEC free-text list as in CREDITTAKENON.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=false)>  _
    Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.pLEASESPECIFYSField
        End Get
        Set
            Me.pLEASESPECIFYSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The UTILISED spelling here must match the XML exactly, because element names are compared
    ''' case- and spelling-sensitively.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("CENVAT-UTILISED-OTHERS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-UTILISED-OTHER", IsNullable:=false)>  _
    Public Property CENVATUTILISEDOTHERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cENVATUTILISEDOTHERSField
        End Get
        Set
            Me.cENVATUTILISEDOTHERSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Totals for the utilized section use T_GENERAL_DATA_FOUR, matching the TOTALS list in
    ''' CREDITTAKENON.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-UT-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-UT-CR", IsNullable:=false)>  _
    Public Property TOTALUTCRS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.tOTALUTCRSField
        End Get
        Set
            Me.tOTALUTCRSField = value
        End Set
    End Property
End Class

''' <summary>
''' Container for the SHEC section, written in the order opening balances, taken-on object, utilized
''' object, closing balances. The two middle members are single objects, not arrays, so each appears
''' at most once.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("CENVAT-CR-SHE-EDU-CESS", [Namespace]:="", IsNullable:=false)>  _
Public Class CENVATCRSHEEDUCESS
    
    Private sHECOPENINGBALANCESField() As T_GENERAL_DATA_TWO
    
    ''' <summary>
    ''' Holds one nested object rather than an array. Nothing leaves SHEC-CREDIT-TAKEN-ON out of the
    ''' output entirely.
    ''' </summary>
    Private sHECCREDITTAKENONField As SHECCREDITTAKENON
    
    Private sHECCREDITUTILIZEDField As SHECCREDITUTILIZED
    
    Private sHECCENVATCLOBALSField() As T_GENERAL_DATA_FOUR
    
    ''' <summary>
    ''' The order of attributes inside the brackets has no effect. Together they produce
    ''' SHEC-OPENING-BALANCES wrapping SHEC-OPENING-BALANCE rows.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("SHEC-OPENING-BALANCE", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("SHEC-OPENING-BALANCES")>  _
    Public Property SHECOPENINGBALANCES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECOPENINGBALANCESField
        End Get
        Set
            Me.sHECOPENINGBALANCESField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlElementAttribute gives the child element name. XmlRoot on the nested type applies only
    ''' when that type is the document root, so this attribute decides the name when it is nested.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SHEC-CREDIT-TAKEN-ON")>  _
    Public Property SHECCREDITTAKENON() As SHECCREDITTAKENON
        Get
            Return Me.sHECCREDITTAKENONField
        End Get
        Set
            Me.sHECCREDITTAKENONField = value
        End Set
    End Property
    
    ''' <summary>
    ''' On read, a missing SHEC-CREDIT-UTILIZED element leaves this property Nothing, so callers
    ''' should test it before walking its lists.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SHEC-CREDIT-UTILIZED")>  _
    Public Property SHECCREDITUTILIZED() As SHECCREDITUTILIZED
        Get
            Return Me.sHECCREDITUTILIZEDField
        End Get
        Set
            Me.sHECCREDITUTILIZEDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Closing balances use T_GENERAL_DATA_FOUR, the same entry type as the totals lists, not the
    ''' row type used for opening balances.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("SHEC-CENVAT-CLO-BAL", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("SHEC-CENVAT-CLO-BALS")>  _
    Public Property SHECCENVATCLOBALS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.sHECCENVATCLOBALSField
        End Get
        Set
            Me.sHECCENVATCLOBALSField = value
        End Set
    End Property
End Class

''' <summary>
''' Container for the EDU section, shaped exactly like CENVATCRSHEEDUCESS but with EDU-prefixed
''' names and the EDU taken-on and utilized types.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("CENVAT-CR-EDU-CESS", [Namespace]:="", IsNullable:=false)>  _
Public Class CENVATCREDUCESS
    
    Private eDUOPENINGBALANCESField() As T_GENERAL_DATA_TWO
    
    ''' <summary>
    ''' A single EDUCREDITTAKENON instance that carries its own row and total lists.
    ''' </summary>
    Private eDUCREDITTAKENONField As EDUCREDITTAKENON
    
    Private eDUCREDITUTILIZEDField As EDUCREDITUTILIZED
    
    Private eDUCENVATCLOBALSField() As T_GENERAL_DATA_FOUR
    
    ''' <summary>
    ''' Opening balances are rows of T_GENERAL_DATA_TWO, each written as EDU-OPENING-BALANCE under
    ''' the EDU-OPENING-BALANCES wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("EDU-OPENING-BALANCES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-OPENING-BALANCE", IsNullable:=false)>  _
    Public Property EDUOPENINGBALANCES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUOPENINGBALANCESField
        End Get
        Set
            Me.eDUOPENINGBALANCESField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name comes from this attribute, not from the XmlRoot on EDUCREDITTAKENON,
    ''' although both spell EDU-CREDIT-TAKEN-ON.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("EDU-CREDIT-TAKEN-ON")>  _
    Public Property EDUCREDITTAKENON() As EDUCREDITTAKENON
        Get
            Return Me.eDUCREDITTAKENONField
        End Get
        Set
            Me.eDUCREDITTAKENONField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing here omits EDU-CREDIT-UTILIZED on write. That element is where the EDU utilization
    ''' lists live.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("EDU-CREDIT-UTILIZED")>  _
    Public Property EDUCREDITUTILIZED() As EDUCREDITUTILIZED
        Get
            Return Me.eDUCREDITUTILIZEDField
        End Get
        Set
            Me.eDUCREDITUTILIZEDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written last among the members of CENVAT-CR-EDU-CESS, after the utilized object.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("EDU-CENVAT-CLO-BAL", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("EDU-CENVAT-CLO-BALS")>  _
    Public Property EDUCENVATCLOBALS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.eDUCENVATCLOBALSField
        End Get
        Set
            Me.eDUCENVATCLOBALSField = value
        End Set
    End Property
End Class

''' <summary>
''' Same eight-member shape as CREDITTAKENON, with EDU-prefixed element names. The exception is
''' PLEASE-SPECIFYS, which keeps the shared unprefixed name.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("EDU-CREDIT-TAKEN-ON", [Namespace]:="", IsNullable:=false)>  _
Public Class EDUCREDITTAKENON
    
    Private eDUINPUTSField() As T_GENERAL_DATA_TWO
    
    Private eDUCAPITALGOODSField() As T_GENERAL_DATA_TWO
    
    Private eDUDIRECTINPUTSERVICESRECDSField() As T_GENERAL_DATA_TWO
    
    Private eDUINPUTSERVICEDISTRIBUTORRECDSField() As T_GENERAL_DATA_TWO
    
    Private eDULTUINTERUNITTRANSFERSField() As T_GENERAL_DATA_TWO
    
    ''' <summary>
    ''' The one list without an EDU prefix in this class; it is typed T_GENERAL_DATA_SPEC.
    ''' </summary>
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC
    
    Private eDUCREDITTAKENOTHERSField() As T_GENERAL_DATA_TWO
    
    Private eDUTOTALSField() As T_GENERAL_DATA_FOUR
    
    ''' <summary>
    ''' The XmlArrayItem is listed before XmlArray here. The resulting XML is EDU-INPUTS containing
    ''' EDU-INPUT items, as with the other ordering.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("EDU-INPUT", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("EDU-INPUTS")>  _
    Public Property EDUINPUTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUINPUTSField
        End Get
        Set
            Me.eDUINPUTSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("EDU-CAPITAL-GOODS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-CAPITAL-GOOD", IsNullable:=false)>  _
    Public Property EDUCAPITALGOODS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUCAPITALGOODSField
        End Get
        Set
            Me.eDUCAPITALGOODSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Items must be named EDU-DIRECT-INPUT-SERVICES-RECD to be read into this array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("EDU-DIRECT-INPUT-SERVICES-RECD", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("EDU-DIRECT-INPUT-SERVICES-RECDS")>  _
    Public Property EDUDIRECTINPUTSERVICESRECDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUDIRECTINPUTSERVICESRECDSField
        End Get
        Set
            Me.eDUDIRECTINPUTSERVICESRECDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("EDU-INPUT-SERVICE-DISTRIBUTOR-RECDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-INPUT-SERVICE-DISTRIBUTOR-RECD", IsNullable:=false)>  _
    Public Property EDUINPUTSERVICEDISTRIBUTORRECDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUINPUTSERVICEDISTRIBUTORRECDSField
        End Get
        Set
            Me.eDUINPUTSERVICEDISTRIBUTORRECDSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' LTU comes before INTER-UNIT here, matching CREDITTAKENON rather than the
    ''' INTER-UNIT-TRANSFER-LTU order used in the utilized classes.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("EDU-LTU-INTER-UNIT-TRANSFERS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-LTU-INTER-UNIT-TRANSFER", IsNullable:=false)>  _
    Public Property EDULTUINTERUNITTRANSFERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDULTUINTERUNITTRANSFERSField
        End Get
        Set
            Me.eDULTUINTERUNITTRANSFERSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=false)>  _
    Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.pLEASESPECIFYSField
        End Get
        Set
            Me.pLEASESPECIFYSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("EDU-CREDIT-TAKEN-OTHERS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-CREDIT-TAKEN-OTHER", IsNullable:=false)>  _
    Public Property EDUCREDITTAKENOTHERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUCREDITTAKENOTHERSField
        End Get
        Set
            Me.eDUCREDITTAKENOTHERSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Totals use T_GENERAL_DATA_FOUR and are written last, as EDU-TOTALS wrapping EDU-TOTAL.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("EDU-TOTAL", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("EDU-TOTALS")>  _
    Public Property EDUTOTALS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.eDUTOTALSField
        End Get
        Set
            Me.eDUTOTALSField = value
        End Set
    End Property
End Class

''' <summary>
''' Maps EDU-CREDIT-UTILIZED as nine lists followed by EDU-TOTAL-UT-CRS. Four wrappers keep the
''' unprefixed names used in CREDITUTILIZED: EXCISE-PYMNTS, PYMNT-ED-CESS-SERVICES,
''' PYMNT-ED-CESS-GOODS and FIVE-B-PAYMENT-RULE-SIXS. The others carry an EDU prefix or, for
''' PYMNT-EDU-CESS-GOODS-SERVICES, EDU inside the name.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("EDU-CREDIT-UTILIZED", [Namespace]:="", IsNullable:=false)>  _
Public Class EDUCREDITUTILIZED
    
    Private pYMNTEDUCESSGOODSSERVICESField() As T_GENERAL_DATA_TWO
    
    Private eDUIPCAPITALGOODSREMCLEARANCESField() As T_GENERAL_DATA_TWO
    
    Private eXCISEPYMNTSField() As T_GENERAL_DATA_TWO
    
    Private pYMNTEDCESSSERVICESField() As T_GENERAL_DATA_TWO
    
    Private pYMNTEDCESSGOODSField() As T_GENERAL_DATA_TWO
    
    Private eDUINTERUNITTRANSFERLTUSField() As T_GENERAL_DATA_TWO
    
    Private fIVEBPAYMENTRULESIXSField() As T_GENERAL_DATA_TWO
    
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC
    
    Private eDUCENVATUTILISEDOTHERSField() As T_GENERAL_DATA_TWO
    
    Private eDUTOTALUTCRSField() As T_GENERAL_DATA_FOUR
    
    ''' <summary>
    ''' A single list that names both goods and services in one wrapper, written first in this
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("PYMNT-EDU-CESS-GOODS-SERVICES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-EDU-CESS-GOODS-SERVICE", IsNullable:=false)>  _
    Public Property PYMNTEDUCESSGOODSSERVICES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTEDUCESSGOODSSERVICESField
        End Get
        Set
            Me.pYMNTEDUCESSGOODSSERVICESField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("EDU-IP-CAPITAL-GOODS-REM-CLEARANCES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-IP-CAPITAL-GOODS-REM-CLEARANCE", IsNullable:=false)>  _
    Public Property EDUIPCAPITALGOODSREMCLEARANCES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUIPCAPITALGOODSREMCLEARANCESField
        End Get
        Set
            Me.eDUIPCAPITALGOODSREMCLEARANCESField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same names as CREDITUTILIZED.EXCISEPYMNTS. The parent element is what tells the two apart in
    ''' the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("EXCISE-PYMNTS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EXCISE-PYMNT", IsNullable:=false)>  _
    Public Property EXCISEPYMNTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eXCISEPYMNTSField
        End Get
        Set
            Me.eXCISEPYMNTSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("PYMNT-ED-CESS-SERVICES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-ED-CESS-SERVICE", IsNullable:=false)>  _
    Public Property PYMNTEDCESSSERVICES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTEDCESSSERVICESField
        End Get
        Set
            Me.pYMNTEDCESSSERVICESField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("PYMNT-ED-CESS-GOODS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-ED-CESS-GOOD", IsNullable:=false)>  _
    Public Property PYMNTEDCESSGOODS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTEDCESSGOODSField
        End Get
        Set
            Me.pYMNTEDCESSGOODSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the INTER-UNIT-TRANSFER-LTU word order of CREDITUTILIZED, with an EDU prefix added.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("EDU-INTER-UNIT-TRANSFER-LTUS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-INTER-UNIT-TRANSFER-LTU", IsNullable:=false)>  _
    Public Property EDUINTERUNITTRANSFERLTUS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUINTERUNITTRANSFERLTUSField
        End Get
        Set
            Me.eDUINTERUNITTRANSFERLTUSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("FIVE-B-PAYMENT-RULE-SIXS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("FIVE-B-PAYMENT-RULE-SIX", IsNullable:=false)>  _
    Public Property FIVEBPAYMENTRULESIXS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.fIVEBPAYMENTRULESIXSField
        End Get
        Set
            Me.fIVEBPAYMENTRULESIXSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The shared T_GENERAL_DATA_SPEC free-text list, with the same names as in every other
    ''' taken-on and utilized class.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=false)>  _
    Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.pLEASESPECIFYSField
        End Get
        Set
            Me.pLEASESPECIFYSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("EDU-CENVAT-UTILISED-OTHERS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-CENVAT-UTILISED-OTHER", IsNullable:=false)>  _
    Public Property EDUCENVATUTILISEDOTHERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUCENVATUTILISEDOTHERSField
        End Get
        Set
            Me.eDUCENVATUTILISEDOTHERSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' With IsNullable false, Nothing entries in this totals array are not written as xsi:nil
    ''' elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("EDU-TOTAL-UT-CR", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("EDU-TOTAL-UT-CRS")>  _
    Public Property EDUTOTALUTCRS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.eDUTOTALUTCRSField
        End Get
        Set
            Me.eDUTOTALUTCRSField = value
        End Set
    End Property
End Class

''' <summary>
''' Same eight-member shape as CREDITTAKENON and EDUCREDITTAKENON, with SHEC-prefixed element names
''' except the shared PLEASE-SPECIFYS list. CENVATCRSHEEDUCESS holds one instance of it under
''' SHEC-CREDIT-TAKEN-ON.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SHEC-CREDIT-TAKEN-ON", [Namespace]:="", IsNullable:=false)>  _
Public Class SHECCREDITTAKENON
    
    ''' <summary>
    ''' SHEC-INPUTS is the first child element of SHEC-CREDIT-TAKEN-ON because this property is
    ''' declared first.
    ''' </summary>
    Private sHECINPUTSField() As T_GENERAL_DATA_TWO
    
    Private sHECCAPITALGOODSField() As T_GENERAL_DATA_TWO
    
    Private sHECDIRECTINPUTSERVICESRECDSField() As T_GENERAL_DATA_TWO
    
    Private sHECINPUTSERVICEDISTRIBUTORRECDSField() As T_GENERAL_DATA_TWO
    
    Private sHECLTUINTERUNITTRANSFERSField() As T_GENERAL_DATA_TWO
    
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC
    
    Private sHECCREDITTAKENOTHERSField() As T_GENERAL_DATA_TWO
    
    Private sHECTOTALSField() As T_GENERAL_DATA_FOUR
    
    ''' <summary>
    ''' Wrapper and item names are explicit here, unlike the unprefixed INPUTS in CREDITTAKENON,
    ''' which relies on the property name.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-INPUTS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-INPUT", IsNullable:=false)>  _
    Public Property SHECINPUTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECINPUTSField
        End Get
        Set
            Me.sHECINPUTSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-CAPITAL-GOODS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-CAPITAL-GOOD", IsNullable:=false)>  _
    Public Property SHECCAPITALGOODS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECCAPITALGOODSField
        End Get
        Set
            Me.sHECCAPITALGOODSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-DIRECT-INPUT-SERVICES-RECDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-DIRECT-INPUT-SERVICES-RECD", IsNullable:=false)>  _
    Public Property SHECDIRECTINPUTSERVICESRECDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECDIRECTINPUTSERVICESRECDSField
        End Get
        Set
            Me.sHECDIRECTINPUTSERVICESRECDSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-INPUT-SERVICE-DISTRIBUTOR-RECDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-INPUT-SERVICE-DISTRIBUTOR-RECD", IsNullable:=false)>  _
    Public Property SHECINPUTSERVICEDISTRIBUTORRECDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECINPUTSERVICEDISTRIBUTORRECDSField
        End Get
        Set
            Me.sHECINPUTSERVICEDISTRIBUTORRECDSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning Nothing drops SHEC-LTU-INTER-UNIT-TRANSFERS from the output. After a read it is
    ''' Nothing if the element was absent.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-LTU-INTER-UNIT-TRANSFERS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-LTU-INTER-UNIT-TRANSFER", IsNullable:=false)>  _
    Public Property SHECLTUINTERUNITTRANSFERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECLTUINTERUNITTRANSFERSField
        End Get
        Set
            Me.sHECLTUINTERUNITTRANSFERSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=false)>  _
    Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.pLEASESPECIFYSField
        End Get
        Set
            Me.pLEASESPECIFYSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-CREDIT-TAKEN-OTHERS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-CREDIT-TAKEN-OTHER", IsNullable:=false)>  _
    Public Property SHECCREDITTAKENOTHERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECCREDITTAKENOTHERSField
        End Get
        Set
            Me.sHECCREDITTAKENOTHERSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Totals use T_GENERAL_DATA_FOUR and close the element, as SHEC-TOTALS wrapping SHEC-TOTAL.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-TOTALS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-TOTAL", IsNullable:=false)>  _
    Public Property SHECTOTALS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.sHECTOTALSField
        End Get
        Set
            Me.sHECTOTALSField = value
        End Set
    End Property
End Class
End Namespace

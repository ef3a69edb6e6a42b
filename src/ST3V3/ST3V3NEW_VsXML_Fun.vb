' Maps parts of an ST3V3 XML document onto plain classes that XmlSerializer reads and writes. The
' classes are EDUCREDITUTILIZED, the CENVATCRSHEEDUCESS tree with its SHECCREDITTAKENON and
' SHECCREDITUTILIZED children, and the DISTRIBUTOR tree with its STCECENVATCRS, EDUCESSCENVATCRS,
' SHECESSCENVATCRS and SELFASSESSMENTMEMORANDUM children. No class holds logic, and each property
' reads or writes exactly one private field, so there is no shared state beyond those fields and
' no call order to respect. Row data sits in arrays of T_GENERAL_DATA_TWO, T_GENERAL_DATA_FOUR or
' T_GENERAL_DATA_SPEC, each written as a plural wrapper element around singular item elements. In
' every class that holds arrays, only the last array is typed T_GENERAL_DATA_FOUR.
Namespace ST3V3

#Region "EDUCREDITUTILIZED"
''' <summary>
''' The root element name EDU-CREDIT-UTILIZED is set here, so the class name plays no part in the
''' XML. Serializable opens the private fields to runtime serializers that copy fields by name.
''' Renaming a field therefore changes that format even though the XML, which is driven by the
''' public properties and their attributes, stays the same. AnonymousType means no named schema type
''' is emitted for the class. Every property here is an array.
''' </summary>
<System.SerializableAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<System.Xml.Serialization.XmlRootAttribute("EDU-CREDIT-UTILIZED", Namespace:="", IsNullable:=False)> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
Public Class EDUCREDITUTILIZED

    ''' <summary>
    ''' Each field starts as Nothing and stays Nothing until its setter runs or XmlSerializer finds
    ''' the matching wrapper element, so any code reading these properties must allow Nothing.
    ''' </summary>
    Private pYMNTEDUCESSGOODSSERVICESField() As T_GENERAL_DATA_TWO

    Private eDUIPCAPITALGOODSREMCLEARANCESField() As T_GENERAL_DATA_TWO

    Private eXCISEPYMNTSField() As T_GENERAL_DATA_TWO

    Private pYMNTEDCESSSERVICESField() As T_GENERAL_DATA_TWO

    Private pYMNTEDCESSGOODSField() As T_GENERAL_DATA_TWO

    Private eDUINTERUNITTRANSFERLTUSField() As T_GENERAL_DATA_TWO

    Private fIVEBPAYMENTRULESIXSField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' The only field in this class typed T_GENERAL_DATA_SPEC; the other arrays hold
    ''' T_GENERAL_DATA_TWO rows, apart from the totals.
    ''' </summary>
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC

    Private eDUCENVATUTILISEDOTHERSField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' The only field in this class typed T_GENERAL_DATA_FOUR; it backs the last property, which
    ''' XmlSerializer writes last because output follows declaration order.
    ''' </summary>
    Private eDUTOTALUTCRSField() As T_GENERAL_DATA_FOUR

    '''<summary>
    '''A3B_IV E
    '''</summary>
    <System.Xml.Serialization.XmlArrayAttribute("PYMNT-EDU-CESS-GOODS-SERVICES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-EDU-CESS-GOODS-SERVICE", IsNullable:=False)> _
    Public Property PYMNTEDUCESSGOODSSERVICES() As T_GENERAL_DATA_TWO()
        Get
            ' Returns the stored array reference itself, so a caller that changes an element also
            ' changes what is later serialized.
            Return Me.pYMNTEDUCESSGOODSSERVICESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            ' Stores the caller's array as given, with no check. Nothing is accepted and makes
            ' XmlSerializer leave the PYMNT-EDU-CESS-GOODS-SERVICES wrapper out entirely on write.
            Me.pYMNTEDUCESSGOODSSERVICESField = value
        End Set
    End Property

    '''<summary>
    '''A3B_V F
    '''</summary>
    <System.Xml.Serialization.XmlArrayAttribute("EDU-IP-CAPITAL-GOODS-REM-CLEARANCES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-IP-CAPITAL-GOODS-REM-CLEARANCE", IsNullable:=False)> _
    Public Property EDUIPCAPITALGOODSREMCLEARANCES() As T_GENERAL_DATA_TWO()
        Get
            ' Items are declared with IsNullable False, so null entries are skipped. For example,
            ' an array {a, Nothing, b} is written as two EDU-IP-CAPITAL-GOODS-REM-CLEARANCE
            ' elements and reads back as a length-2 array with b at index 1.
            Return Me.eDUIPCAPITALGOODSREMCLEARANCESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            ' Because null entries are dropped on write, array positions are not preserved across
            ' a round trip whenever the array contains Nothing.
            Me.eDUIPCAPITALGOODSREMCLEARANCESField = value
        End Set
    End Property

    '''<summary>
    '''A4B_VI G
    '''</summary>
    <System.Xml.Serialization.XmlArrayAttribute("EXCISE-PYMNTS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("EXCISE-PYMNT", IsNullable:=False)> _
    Public Property EXCISEPYMNTS() As T_GENERAL_DATA_TWO()
        Get
            ' Two items are written as an EXCISE-PYMNTS element holding two EXCISE-PYMNT elements.
            ' The item name comes from XmlArrayItem, not from the T_GENERAL_DATA_TWO type name.
            Return Me.eXCISEPYMNTSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            ' A zero-length array, unlike Nothing, still writes an empty EXCISE-PYMNTS wrapper,
            ' and reading that back gives a zero-length array rather than Nothing.
            Me.eXCISEPYMNTSField = value
        End Set
    End Property

    '''<summary>
    '''A3B_VI H
    '''</summary>
    <System.Xml.Serialization.XmlArrayAttribute("PYMNT-ED-CESS-SERVICES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-ED-CESS-SERVICE", IsNullable:=False)> _
    Public Property PYMNTEDCESSSERVICES() As T_GENERAL_DATA_TWO()
        Get
            ' The wrapper and item names are exact strings matched on read. An element spelled any
            ' other way in incoming XML is passed over by XmlSerializer and leaves this property
            ' Nothing.
            Return Me.pYMNTEDCESSSERVICESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.pYMNTEDCESSSERVICESField = value
        End Set
    End Property

    '''<summary>
    '''A3B_V I
    '''</summary>
    <System.Xml.Serialization.XmlArrayAttribute("PYMNT-ED-CESS-GOODS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-ED-CESS-GOOD", IsNullable:=False)> _
    Public Property PYMNTEDCESSGOODS() As T_GENERAL_DATA_TWO()
        Get
            ' PYMNT-ED-CESS-GOODS is kept apart from PYMNT-ED-CESS-SERVICES above only by its
            ' element names; both hold T_GENERAL_DATA_TWO rows.
            Return Me.pYMNTEDCESSGOODSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.pYMNTEDCESSGOODSField = value
        End Set
    End Property

    '''<summary>
    '''B21
    '''</summary>
    <System.Xml.Serialization.XmlArrayAttribute("EDU-INTER-UNIT-TRANSFER-LTUS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-INTER-UNIT-TRANSFER-LTU", IsNullable:=False)> _
    Public Property EDUINTERUNITTRANSFERLTUS() As T_GENERAL_DATA_TWO()
        Get
            ' The parallel list in SHECCREDITUTILIZED is named SHEC-INTER-UNIT-TRANSFER-LTUS, and
            ' the one in SHECCREDITTAKENON is named SHEC-LTU-INTER-UNIT-TRANSFERS. Each must match
            ' its own string exactly.
            Return Me.eDUINTERUNITTRANSFERLTUSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eDUINTERUNITTRANSFERLTUSField = value
        End Set
    End Property

    '''<summary>
    '''5B_VI J
    '''</summary>
    <System.Xml.Serialization.XmlArrayAttribute("FIVE-B-PAYMENT-RULE-SIXS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("FIVE-B-PAYMENT-RULE-SIX", IsNullable:=False)> _
    Public Property FIVEBPAYMENTRULESIXS() As T_GENERAL_DATA_TWO()
        Get
            ' Written after EDU-INTER-UNIT-TRANSFER-LTUS and before PLEASE-SPECIFYS, following
            ' declaration order.
            Return Me.fIVEBPAYMENTRULESIXSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.fIVEBPAYMENTRULESIXSField = value
        End Set
    End Property

    '''<summary>
    '''J1(PLEASE SPECIFY) K
    '''</summary>
    <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=False)> _
    Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
        Get
            ' Items are T_GENERAL_DATA_SPEC, unlike the sibling arrays. The same PLEASE-SPECIFYS
            ' name also appears in SHECCREDITTAKENON and SHECCREDITUTILIZED without clashing,
            ' because element names are scoped by their parent element.
            Return Me.pLEASESPECIFYSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_SPEC())
            Me.pLEASESPECIFYSField = value
        End Set
    End Property

    '''<summary>
    '''5B_VI 2
    '''</summary>
    <System.Xml.Serialization.XmlArrayAttribute("EDU-CENVAT-UTILISED-OTHERS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-CENVAT-UTILISED-OTHER", IsNullable:=False)> _
    Public Property EDUCENVATUTILISEDOTHERS() As T_GENERAL_DATA_TWO()
        Get
            ' The last T_GENERAL_DATA_TWO array in the class; it sits just before the totals
            ' array.
            Return Me.eDUCENVATUTILISEDOTHERSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eDUCENVATUTILISEDOTHERSField = value
        End Set
    End Property

    '''<summary>
    '''6
    '''</summary>
    <System.Xml.Serialization.XmlArrayAttribute("EDU-TOTAL-UT-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-TOTAL-UT-CR", IsNullable:=False)> _
    Public Property EDUTOTALUTCRS() As T_GENERAL_DATA_FOUR()
        Get
            ' Each EDU-TOTAL-UT-CR item follows T_GENERAL_DATA_FOUR's own mapping, not
            ' T_GENERAL_DATA_TWO's, so the totals rows carry a different child layout from the
            ' rows above.
            Return Me.eDUTOTALUTCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.eDUTOTALUTCRSField = value
        End Set
    End Property
End Class

#End Region

#Region "SHEC_CENVAT_CR"
''' <summary>
''' The root element is CENVAT-CR-SHE-EDU-CESS. The class mixes arrays with two single nested
''' objects, written in this order: opening balances, SHEC-CREDIT-TAKEN-ON, SHEC-CREDIT-UTILIZED,
''' then closing balances. The attributes are stacked in a different order from the other classes,
''' which has no effect.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<System.Xml.Serialization.XmlRootAttribute("CENVAT-CR-SHE-EDU-CESS", Namespace:="", IsNullable:=False)> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class CENVATCRSHEEDUCESS

    ''' <summary>
    ''' Opening rows use T_GENERAL_DATA_TWO, while the closing rows use T_GENERAL_DATA_FOUR.
    ''' </summary>
    Private sHECOPENINGBALANCESField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' A single object rather than an array, so it maps to one SHEC-CREDIT-TAKEN-ON element with no
    ''' wrapper; when Nothing, the element is omitted.
    ''' </summary>
    Private sHECCREDITTAKENONField As SHECCREDITTAKENON

    ''' <summary>
    ''' Also a single object; a Nothing value drops the SHEC-CREDIT-UTILIZED element from the
    ''' output.
    ''' </summary>
    Private sHECCREDITUTILIZEDField As SHECCREDITUTILIZED

    ''' <summary>
    ''' Closing balances are written last in this class, after both nested objects.
    ''' </summary>
    Private sHECCENVATCLOBALSField() As T_GENERAL_DATA_FOUR

    '''<summary>
    '''SHEC1
    '''</summary>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-OPENING-BALANCES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-OPENING-BALANCE", IsNullable:=False)> _
    Public Property SHECOPENINGBALANCES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECOPENINGBALANCESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECOPENINGBALANCESField = value
        End Set
    End Property

    '''<summary>
    '''4C : SHEC-CREDIT-TAKEN-ON
    '''</summary>
    <System.Xml.Serialization.XmlElementAttribute("SHEC-CREDIT-TAKEN-ON")> _
    Public Property SHECCREDITTAKENON() As SHECCREDITTAKENON
        Get
            ' The element name here matches the XmlRoot of the SHECCREDITTAKENON class, so the
            ' fragment looks the same whether that class is serialized alone or nested here. When
            ' nested, only this attribute's name counts.
            Return Me.sHECCREDITTAKENONField
        End Get
        Set(ByVal value As SHECCREDITTAKENON)
            ' Stores the reference itself, so the same SHECCREDITTAKENON object can end up shared
            ' between parents if assigned to more than one.
            Me.sHECCREDITTAKENONField = value
        End Set
    End Property

    '''<summary>
    '''4C : SHEC-CREDIT-UTILIZED
    '''</summary>
    <System.Xml.Serialization.XmlElementAttribute("SHEC-CREDIT-UTILIZED")> _
    Public Property SHECCREDITUTILIZED() As SHECCREDITUTILIZED
        Get
            ' Kept in step with the XmlRoot name of the SHECCREDITUTILIZED class; if only one of
            ' the two names is changed, the nested form and the stand-alone form diverge.
            Return Me.sHECCREDITUTILIZEDField
        End Get
        Set(ByVal value As SHECCREDITUTILIZED)
            Me.sHECCREDITUTILIZEDField = value
        End Set
    End Property

    '''<summary>
    '''SHEC-CENVAT-CLO-BAL
    '''</summary>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-CENVAT-CLO-BALS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-CENVAT-CLO-BAL", IsNullable:=False)> _
    Public Property SHECCENVATCLOBALS() As T_GENERAL_DATA_FOUR()
        Get
            ' Returns Nothing when no SHEC-CENVAT-CLO-BALS wrapper was present in the XML that was
            ' read.
            Return Me.sHECCENVATCLOBALSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.sHECCENVATCLOBALSField = value
        End Set
    End Property
End Class

''' <summary>
''' Credit-taken rows are grouped by source, with a free-text PLEASE-SPECIFYS group and a totals
''' array last. The root name SHEC-CREDIT-TAKEN-ON applies only when this class is serialized on its
''' own.
''' </summary>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<System.Xml.Serialization.XmlRootAttribute("SHEC-CREDIT-TAKEN-ON", Namespace:="", IsNullable:=False)> _
Public Class SHECCREDITTAKENON

    ''' <summary>
    ''' Every array field except PLEASE-SPECIFYS and the totals holds T_GENERAL_DATA_TWO rows.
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
    ''' The first element written inside SHEC-CREDIT-TAKEN-ON; its items are named SHEC-INPUT.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-INPUTS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-INPUT", IsNullable:=False)> _
    Public Property SHECINPUTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECINPUTSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECINPUTSField = value
        End Set
    End Property

    ''' <summary>
    ''' The item name is the singular SHEC-CAPITAL-GOOD, while the wrapper is SHEC-CAPITAL-GOODS.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-CAPITAL-GOODS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-CAPITAL-GOOD", IsNullable:=False)> _
    Public Property SHECCAPITALGOODS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECCAPITALGOODSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECCAPITALGOODSField = value
        End Set
    End Property

    '''<summary>
    '''A2c
    '''</summary>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-DIRECT-INPUT-SERVICES-RECDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-DIRECT-INPUT-SERVICES-RECD", IsNullable:=False)> _
    Public Property SHECDIRECTINPUTSERVICESRECDS() As T_GENERAL_DATA_TWO()
        Get
            ' This property and the next share the same summary label but are separate arrays;
            ' only their element names tell them apart in the XML.
            Return Me.sHECDIRECTINPUTSERVICESRECDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECDIRECTINPUTSERVICESRECDSField = value
        End Set
    End Property

    '''<summary>
    '''A2c
    '''</summary>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-INPUT-SERVICE-DISTRIBUTOR-RECDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-INPUT-SERVICE-DISTRIBUTOR-RECD", IsNullable:=False)> _
    Public Property SHECINPUTSERVICEDISTRIBUTORRECDS() As T_GENERAL_DATA_TWO()
        Get
            ' Written right after SHEC-DIRECT-INPUT-SERVICES-RECDS because of declaration order.
            Return Me.sHECINPUTSERVICEDISTRIBUTORRECDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECINPUTSERVICEDISTRIBUTORRECDSField = value
        End Set
    End Property

    '''<summary>
    '''B21
    '''</summary>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-LTU-INTER-UNIT-TRANSFERS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-LTU-INTER-UNIT-TRANSFER", IsNullable:=False)> _
    Public Property SHECLTUINTERUNITTRANSFERS() As T_GENERAL_DATA_TWO()
        Get
            ' Named SHEC-LTU-INTER-UNIT-TRANSFERS here, with LTU before the rest of the name,
            ' unlike its counterpart in SHECCREDITUTILIZED.
            Return Me.sHECLTUINTERUNITTRANSFERSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECLTUINTERUNITTRANSFERSField = value
        End Set
    End Property

    '''<summary>
    '''PLEASE SPECIFY
    '''</summary>
    <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=False)> _
    Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
        Get
            ' Holds T_GENERAL_DATA_SPEC rows, the same type that PLEASE-SPECIFYS uses in the other
            ' two classes.
            Return Me.pLEASESPECIFYSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_SPEC())
            Me.pLEASESPECIFYSField = value
        End Set
    End Property

    ''' <summary>
    ''' Written between PLEASE-SPECIFYS and SHEC-TOTALS.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-CREDIT-TAKEN-OTHERS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-CREDIT-TAKEN-OTHER", IsNullable:=False)> _
    Public Property SHECCREDITTAKENOTHERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECCREDITTAKENOTHERSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECCREDITTAKENOTHERSField = value
        End Set
    End Property

    ''' <summary>
    ''' The totals are the last element inside SHEC-CREDIT-TAKEN-ON and the only T_GENERAL_DATA_FOUR
    ''' array in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-TOTALS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-TOTAL", IsNullable:=False)> _
    Public Property SHECTOTALS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.sHECTOTALSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.sHECTOTALSField = value
        End Set
    End Property
End Class

''' <summary>
''' Credit-utilized rows for SHEC, with the same shape as EDUCREDITUTILIZED but fewer groups: two
''' payment lists, inter-unit transfers, the free-text group, others, and totals last. The root name
''' matches the element name CENVATCRSHEEDUCESS gives it.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.Xml.Serialization.XmlRootAttribute("SHEC-CREDIT-UTILIZED", Namespace:="", IsNullable:=False)> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class SHECCREDITUTILIZED

    ''' <summary>
    ''' Backs the first element written inside SHEC-CREDIT-UTILIZED.
    ''' </summary>
    Private pYMNTSHECCESSGOODSSERVICESField() As T_GENERAL_DATA_TWO

    Private sHECIPCAPITALGOODSREMCLEARANCESField() As T_GENERAL_DATA_TWO

    Private sHECINTERUNITTRANSFERLTUSField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' The only T_GENERAL_DATA_SPEC field in this class.
    ''' </summary>
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC

    Private sHECCENVATUTILISEDOTHERSField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' The only T_GENERAL_DATA_FOUR field in this class.
    ''' </summary>
    Private sHECTOTALUTCRSField() As T_GENERAL_DATA_FOUR

    '''<summary>
    '''A3B_IV E Payment of services/goods issued under CER procedure is allowed
    '''</summary>
    <System.Xml.Serialization.XmlArrayAttribute("PYMNT-SHEC-CESS-GOODS-SERVICES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-SHEC-CESS-GOODS-SERVICE", IsNullable:=False)> _
    Public Property PYMNTSHECCESSGOODSSERVICES() As T_GENERAL_DATA_TWO()
        Get
            ' As with every array here, a Nothing value omits the PYMNT-SHEC-CESS-GOODS-SERVICES
            ' wrapper, and an empty array writes it with no items.
            Return Me.pYMNTSHECCESSGOODSSERVICESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.pYMNTSHECCESSGOODSSERVICESField = value
        End Set
    End Property

    '''<summary>
    '''A3B_V F 
    '''</summary>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-IP-CAPITAL-GOODS-REM-CLEARANCES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-IP-CAPITAL-GOODS-REM-CLEARANCE", IsNullable:=False)> _
    Public Property SHECIPCAPITALGOODSREMCLEARANCES() As T_GENERAL_DATA_TWO()
        Get
            ' Null entries are skipped on write because the items are declared with IsNullable
            ' False.
            Return Me.sHECIPCAPITALGOODSREMCLEARANCESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECIPCAPITALGOODSREMCLEARANCESField = value
        End Set
    End Property

    '''<summary>
    '''B21
    '''</summary>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-INTER-UNIT-TRANSFER-LTUS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-INTER-UNIT-TRANSFER-LTU", IsNullable:=False)> _
    Public Property SHECINTERUNITTRANSFERLTUS() As T_GENERAL_DATA_TWO()
        Get
            ' Named SHEC-INTER-UNIT-TRANSFER-LTUS, with LTU at the end, unlike the credit-taken
            ' side.
            Return Me.sHECINTERUNITTRANSFERLTUSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECINTERUNITTRANSFERLTUSField = value
        End Set
    End Property

    '''<summary>
    '''J1(PLEASE SPECIFY) K Please Specify
    '''</summary>
    <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=False)> _
    Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
        Get
            ' Shares its element names with the PLEASE-SPECIFYS properties of the other classes;
            ' the parent element keeps them apart.
            Return Me.pLEASESPECIFYSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_SPEC())
            Me.pLEASESPECIFYSField = value
        End Set
    End Property

    '''<summary>
    '''J2 Column 2(others)(d)...7
    '''</summary>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-CENVAT-UTILISED-OTHERS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-CENVAT-UTILISED-OTHER", IsNullable:=False)> _
    Public Property SHECCENVATUTILISEDOTHERS() As T_GENERAL_DATA_TWO()
        Get
            ' The last T_GENERAL_DATA_TWO array before the totals.
            Return Me.sHECCENVATUTILISEDOTHERSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECCENVATUTILISEDOTHERSField = value
        End Set
    End Property

    '''<summary>
    '''7 SHEC-TOTAL-UT-CRS
    '''</summary>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-TOTAL-UT-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-TOTAL-UT-CR", IsNullable:=False)> _
    Public Property SHECTOTALUTCRS() As T_GENERAL_DATA_FOUR()
        Get
            ' Written last inside SHEC-CREDIT-UTILIZED.
            Return Me.sHECTOTALUTCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.sHECTOTALUTCRSField = value
        End Set
    End Property
End Class
#End Region

#Region "VAT VSCMC DISTRIBUTOR"

''' <summary>
''' XmlRoot gives no element name, so the root element takes the class name DISTRIBUTOR, and
''' renaming the class would rename the element. Unlike the other classes, all four properties are
''' single nested objects and none is an array. Each one is omitted from the output when Nothing.
''' </summary>
<System.SerializableAttribute()> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False)> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class DISTRIBUTOR

    ''' <summary>
    ''' Each of the three credit fields holds an object whose class has the same five-part layout:
    ''' opening, input service, distributed, not distributed, and closing.
    ''' </summary>
    Private sTCECENVATCRSField As STCECENVATCRS

    Private eDUCESSCENVATCRSField As EDUCESSCENVATCRS

    Private sHECESSCENVATCRSField As SHECESSCENVATCRS

    ''' <summary>
    ''' Its type, SELFASSESSMENTMEMORANDUM, is declared outside these classes; this field only
    ''' stores the reference.
    ''' </summary>
    Private sELFASSESSMENTMEMORANDUMField As SELFASSESSMENTMEMORANDUM

    '''<summary>
    '''STAT_IV
    '''</summary>
    <System.Xml.Serialization.XmlElementAttribute("ST-CE-CENVAT-CRS")> _
    Public Property STCECENVATCRS() As STCECENVATCRS
        Get
            ' The element name ST-CE-CENVAT-CRS matches that class's XmlRoot, so the nested and
            ' stand-alone forms agree.
            Return Me.sTCECENVATCRSField
        End Get
        Set(ByVal value As STCECENVATCRS)
            Me.sTCECENVATCRSField = value
        End Set
    End Property

    '''<summary>
    '''ST_IV_EDUCESSDTRUBD
    '''</summary>
    <System.Xml.Serialization.XmlElementAttribute("EDU-CESS-CENVAT-CRS")> _
    Public Property EDUCESSCENVATCRS() As EDUCESSCENVATCRS
        Get
            ' Maps to EDU-CESS-CENVAT-CRS, which is the same string as the EDUCESSCENVATCRS root
            ' name.
            Return Me.eDUCESSCENVATCRSField
        End Get
        Set(ByVal value As EDUCESSCENVATCRS)
            Me.eDUCESSCENVATCRSField = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to SHE-CESS-CENVAT-CRS, which is the same string as the SHECESSCENVATCRS root name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SHE-CESS-CENVAT-CRS")> _
    Public Property SHECESSCENVATCRS() As SHECESSCENVATCRS
        Get
            Return Me.sHECESSCENVATCRSField
        End Get
        Set(ByVal value As SHECESSCENVATCRS)
            Me.sHECESSCENVATCRSField = value
        End Set
    End Property

    ''' <summary>
    ''' Written last under DISTRIBUTOR, after the three credit sections.
    ''' </summary>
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

''' <summary>
''' Five arrays are written in order, the last one being closing balances typed T_GENERAL_DATA_FOUR.
''' EDUCESSCENVATCRS and SHECESSCENVATCRS repeat this layout under different element names, so a
''' change to one of the three usually needs matching changes in the other two.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlRootAttribute("ST-CE-CENVAT-CRS", Namespace:="", IsNullable:=False)> _
Public Class STCECENVATCRS

    ''' <summary>
    ''' Opening-balance rows are T_GENERAL_DATA_TWO; only the closing rows differ in type.
    ''' </summary>
    Private oPBALCENVATCRSField() As T_GENERAL_DATA_TWO

    Private iNPUTSERVICECRSField() As T_GENERAL_DATA_TWO

    Private dITRIBUTEDCREDITSField() As T_GENERAL_DATA_TWO

    Private cREDITNOTELIGIBLEDISTRIBUTIONSField() As T_GENERAL_DATA_TWO

    Private cLOSINGBALANCESField() As T_GENERAL_DATA_FOUR

    <System.Xml.Serialization.XmlArrayAttribute("OP-BAL-CENVAT-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("OP-BAL-CENVAT-CR", IsNullable:=False)> _
    Public Property OPBALCENVATCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPBALCENVATCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.oPBALCENVATCRSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("INPUT-SERVICE-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("INPUT-SERVICE-CR", IsNullable:=False)> _
    Public Property INPUTSERVICECRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICECRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.iNPUTSERVICECRSField = value
        End Set
    End Property

    ''' <summary>
    ''' The element names DITRIBUTED-CREDITS and DITRIBUTED-CREDIT are matched exactly as spelled,
    ''' and the EDU and SHE siblings use DSTRBTD instead. Element names therefore cannot be derived
    ''' from one class to another.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("DITRIBUTED-CREDITS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("DITRIBUTED-CREDIT", IsNullable:=False)> _
    Public Property DITRIBUTEDCREDITS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.dITRIBUTEDCREDITSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.dITRIBUTEDCREDITSField = value
        End Set
    End Property

    ''' <summary>
    ''' Written after the distributed credits and before the closing balances.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("CREDIT-NOT-ELIGIBLE-DISTRIBUTIONS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("CREDIT-NOT-ELIGIBLE-DISTRIBUTION", IsNullable:=False)> _
    Public Property CREDITNOTELIGIBLEDISTRIBUTIONS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cREDITNOTELIGIBLEDISTRIBUTIONSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.cREDITNOTELIGIBLEDISTRIBUTIONSField = value
        End Set
    End Property

    ''' <summary>
    ''' The only T_GENERAL_DATA_FOUR array in this class, written last.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("CLOSING-BALANCES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("CLOSING-BALANCE", IsNullable:=False)> _
    Public Property CLOSINGBALANCES() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.cLOSINGBALANCESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.cLOSINGBALANCESField = value
        End Set
    End Property
End Class

''' <summary>
''' Uses the same five-part layout as STCECENVATCRS, with every element name carrying an EDU part.
''' The root name EDU-CESS-CENVAT-CRS matches the element name used by DISTRIBUTOR.
''' </summary>
<System.SerializableAttribute()> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<System.Xml.Serialization.XmlRootAttribute("EDU-CESS-CENVAT-CRS", Namespace:="", IsNullable:=False)> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class EDUCESSCENVATCRS

    ''' <summary>
    ''' Like every array field here, it is Nothing until set or read from XML that contains the
    ''' wrapper.
    ''' </summary>
    Private oPBALEDUCESSCRSField() As T_GENERAL_DATA_TWO

    Private iNPUTSERVICEEDUCESSCRSField() As T_GENERAL_DATA_TWO

    Private eDUCESSDSTRBTDCRSField() As T_GENERAL_DATA_TWO

    Private eDUCESSNODSTRBTDCRSField() As T_GENERAL_DATA_TWO

    Private eDUCLOSINGBALANCESField() As T_GENERAL_DATA_FOUR

    <System.Xml.Serialization.XmlArrayAttribute("OP-BAL-EDU-CESS-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("OP-BAL-EDU-CESS-CR", IsNullable:=False)> _
    Public Property OPBALEDUCESSCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPBALEDUCESSCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.oPBALEDUCESSCRSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("INPUT-SERVICE-EDU-CESS-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("INPUT-SERVICE-EDU-CESS-CR", IsNullable:=False)> _
    Public Property INPUTSERVICEEDUCESSCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICEEDUCESSCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.iNPUTSERVICEEDUCESSCRSField = value
        End Set
    End Property

    ''' <summary>
    ''' Spelled DSTRBTD in both the wrapper and the item name; both strings must match the incoming
    ''' XML.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("EDU-CESS-DSTRBTD-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-CESS-DSTRBTD-CR", IsNullable:=False)> _
    Public Property EDUCESSDSTRBTDCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUCESSDSTRBTDCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eDUCESSDSTRBTDCRSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("EDU-CESS-NO-DSTRBTD-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-CESS-NO-DSTRBTD-CR", IsNullable:=False)> _
    Public Property EDUCESSNODSTRBTDCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUCESSNODSTRBTDCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eDUCESSNODSTRBTDCRSField = value
        End Set
    End Property

    ''' <summary>
    ''' Closing rows are typed T_GENERAL_DATA_FOUR, as in the two sibling classes.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("EDU-CLOSING-BALANCES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-CLOSING-BALANCE", IsNullable:=False)> _
    Public Property EDUCLOSINGBALANCES() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.eDUCLOSINGBALANCESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.eDUCLOSINGBALANCESField = value
        End Set
    End Property

End Class


''' <summary>
''' The third copy of the five-part layout, with SHE in each element name. The root name
''' SHE-CESS-CENVAT-CRS matches DISTRIBUTOR's element for it.
''' </summary>
<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlRootAttribute("SHE-CESS-CENVAT-CRS", Namespace:="", IsNullable:=False)> _
Public Class SHECESSCENVATCRS

    ''' <summary>
    ''' The opening rows come first in the SHE-CESS-CENVAT-CRS output.
    ''' </summary>
    Private oPBALSHECESSCRSField() As T_GENERAL_DATA_TWO

    Private iNPUTSERVICESHECESSCRSField() As T_GENERAL_DATA_TWO

    Private sHECESSDSTRBTDCRSField() As T_GENERAL_DATA_TWO

    Private sHECESSNODSTRBTDCRSField() As T_GENERAL_DATA_TWO

    Private sHECLOSINGBALANCESField() As T_GENERAL_DATA_FOUR

    <System.Xml.Serialization.XmlArrayAttribute("OP-BAL-SHE-CESS-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("OP-BAL-SHE-CESS-CR", IsNullable:=False)> _
    Public Property OPBALSHECESSCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPBALSHECESSCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.oPBALSHECESSCRSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("INPUT-SERVICE-SHE-CESS-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("INPUT-SERVICE-SHE-CESS-CR", IsNullable:=False)> _
    Public Property INPUTSERVICESHECESSCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICESHECESSCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.iNPUTSERVICESHECESSCRSField = value
        End Set
    End Property

    ''' <summary>
    ''' The distributed rows use T_GENERAL_DATA_TWO, like the not-distributed rows that follow.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("SHE-CESS-DSTRBTD-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SHE-CESS-DSTRBTD-CR", IsNullable:=False)> _
    Public Property SHECESSDSTRBTDCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECESSDSTRBTDCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECESSDSTRBTDCRSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("SHE-CESS-NO-DSTRBTD-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SHE-CESS-NO-DSTRBTD-CR", IsNullable:=False)> _
    Public Property SHECESSNODSTRBTDCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECESSNODSTRBTDCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECESSNODSTRBTDCRSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("SHE-CLOSING-BALANCES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("SHE-CLOSING-BALANCE", IsNullable:=False)> _
    Public Property SHECLOSINGBALANCES() As T_GENERAL_DATA_FOUR()
        Get
            ' Returns the stored reference directly, and Nothing when SHE-CLOSING-BALANCES was
            ' absent from the XML that was read.
            Return Me.sHECLOSINGBALANCESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            ' Stores the array without checking it; a zero-length array writes an empty
            ' SHE-CLOSING-BALANCES element.
            Me.sHECLOSINGBALANCESField = value
        End Set
    End Property
End Class

#End Region

End Namespace

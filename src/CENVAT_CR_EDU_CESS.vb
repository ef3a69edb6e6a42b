' Maps the CENVAT-CR-EDU-CESS XML element to objects for XmlSerializer. CENVATCREDUCESS holds an
' opening-balance list, a closing-balance list, one EDUCREDITTAKENON child and one
' EDUCREDITUTILIZED child, and those two children each hold further lists of line items.
' XmlSerializer reads each getter when writing XML and calls each setter when reading it. Every
' accessor here simply returns or stores its private field, with no checks, defaults or derived
' values. No constructor fills anything in, so a new or partly read object has Nothing in each
' unset property. There is no shared state and no required call order.
Imports System.Xml.Serialization

''' <summary>
''' XmlRoot gives the element name used when this class is the document root, and the empty
''' namespace keeps that element and its children unqualified. AnonymousType marks the schema type
''' as nameless, so no type name is emitted for it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("CENVAT-CR-EDU-CESS", [Namespace]:="", IsNullable:=false)>  _
Public Class CENVATCREDUCESS
    
    ''' <summary>
    ''' Serializable lets runtime formatters save these private fields by name, while XmlSerializer
    ''' ignores them and works only through the public properties, so field and property names
    ''' matter to different serializers.
    ''' </summary>
    Private eDUOPENINGBALANCESField() As T_GENERAL_DATA_TWO
    
    Private eDUCREDITTAKENONField As EDUCREDITTAKENON
    
    Private eDUCREDITUTILIZEDField As EDUCREDITUTILIZED
    
    Private eDUCENVATCLOBALSField() As T_GENERAL_DATA_FOUR
    
    ''' <summary>
    ''' The wrapper name comes from XmlArray and the per-item name from XmlArrayItem, so an array of
    ''' two items is written as one EDU-OPENING-BALANCES element containing two EDU-OPENING-BALANCE
    ''' elements. A Nothing array omits the wrapper entirely, while an empty array writes an empty
    ''' wrapper. IsNullable false means no xsi:nil marker is written for items.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("EDU-OPENING-BALANCES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-OPENING-BALANCE", IsNullable:=false)>  _
    Public Property EDUOPENINGBALANCES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUOPENINGBALANCESField
        End Get
        Set
            ' The setter stores the caller's array reference as it is, so later changes the caller
            ' makes to that array's elements show up here too.
            Me.eDUOPENINGBALANCESField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This element name matches the XmlRoot name on EDUCREDITTAKENON, so the child looks the same
    ''' in XML whether it is nested here or serialized on its own.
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
    ''' Like EDUCREDITTAKENON above, the element name equals the nested class's root name. When
    ''' reading, a misnamed element in the input is skipped by XmlSerializer's default unknown-node
    ''' handling, which leaves this property Nothing.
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
    ''' Closing balances use T_GENERAL_DATA_FOUR items while opening balances use
    ''' T_GENERAL_DATA_TWO, so the two lists hold different types and cannot be assigned to each
    ''' other.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("EDU-CENVAT-CLO-BALS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-CENVAT-CLO-BAL", IsNullable:=false)>  _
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
''' Groups the credit-taken lists for the education cess. Its own XmlRoot lets it be serialized
''' standalone, with the same unqualified element name it has when nested.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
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
    ''' PLEASESPECIFYS is the only list in this class typed as T_GENERAL_DATA_SPEC. The rest use
    ''' T_GENERAL_DATA_TWO, except the totals, which use T_GENERAL_DATA_FOUR.
    ''' </summary>
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC
    
    Private eDUCREDITTAKENOTHERSField() As T_GENERAL_DATA_TWO
    
    Private eDUTOTALSField() As T_GENERAL_DATA_FOUR
    
    <System.Xml.Serialization.XmlArrayAttribute("EDU-INPUTS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-INPUT", IsNullable:=false)>  _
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
    
    <System.Xml.Serialization.XmlArrayAttribute("EDU-DIRECT-INPUT-SERVICES-RECDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-DIRECT-INPUT-SERVICES-RECD", IsNullable:=false)>  _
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
    
    ''' <summary>
    ''' The names PLEASE-SPECIFYS and PLEASE-SPECIFY also appear in EDUCREDITUTILIZED and the other
    ''' credit classes. That does not clash, because XmlSerializer matches child elements only
    ''' within their parent element.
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
    ''' Totals are stored as their own list and are not computed from the lists above, so whoever
    ''' fills this object must keep them consistent.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("EDU-TOTALS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-TOTAL", IsNullable:=false)>  _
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
''' Groups the credit-utilized lists for the education cess and serves as the EDU-CREDIT-UTILIZED
''' element, both nested under CENVATCREDUCESS and as a standalone root.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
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
    ''' Unlike most siblings, this element carries no EDU- prefix. XML names come only from the
    ''' attribute strings, so renaming the property leaves the XML unchanged, while editing a string
    ''' breaks reading of existing documents.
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
    ''' This element name is the same as the one in EDUCREDITTAKENON, and both lists use
    ''' T_GENERAL_DATA_SPEC items. They are still separate arrays on separate objects.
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
    ''' Like EDUTOTALS in the taken-on group, this is a stored T_GENERAL_DATA_FOUR list and is not
    ''' derived from the lists above.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("EDU-TOTAL-UT-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-TOTAL-UT-CR", IsNullable:=false)>  _
    Public Property EDUTOTALUTCRS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.eDUTOTALUTCRSField
        End Get
        Set
            Me.eDUTOTALUTCRSField = value
        End Set
    End Property
End Class

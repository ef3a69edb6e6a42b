' Maps the CENVAT-CR-SHE-EDU-CESS XML element for XmlSerializer. It has the same shape as the
' education-cess classes, but its XML names are prefixed with SHEC-. CENVATCRSHEEDUCESS holds
' opening and closing balance lists and one SHECCREDITTAKENON child, whose lists hold the
' credit-taken line items. The SHECCREDITUTILIZED type of the other child is declared elsewhere.
' Each accessor only returns or stores its private field, so values pass through unchanged in both
' directions, and unset properties stay Nothing.
Imports System.Xml.Serialization

''' <summary>
''' XmlRoot fixes the root name and an empty namespace for this class. AnonymousType means no named
''' schema type is emitted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("CENVAT-CR-SHE-EDU-CESS", [Namespace]:="", IsNullable:=false)>  _
Public Class CENVATCRSHEEDUCESS
    
    ''' <summary>
    ''' Private backing fields are what runtime serialization saves because of the Serializable
    ''' attribute. XmlSerializer uses only the public properties.
    ''' </summary>
    Private sHECOPENINGBALANCESField() As T_GENERAL_DATA_TWO
    
    Private sHECCREDITTAKENONField As SHECCREDITTAKENON
    
    Private sHECCREDITUTILIZEDField As SHECCREDITUTILIZED
    
    Private sHECCENVATCLOBALSField() As T_GENERAL_DATA_FOUR
    
    ''' <summary>
    ''' With three items this is written as one SHEC-OPENING-BALANCES wrapper holding three
    ''' SHEC-OPENING-BALANCE elements. A Nothing array writes no wrapper, and reading a document
    ''' without the wrapper leaves the property Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-OPENING-BALANCES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-OPENING-BALANCE", IsNullable:=false)>  _
    Public Property SHECOPENINGBALANCES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECOPENINGBALANCESField
        End Get
        Set
            Me.sHECOPENINGBALANCESField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name equals SHECCREDITTAKENON's root name, so the nested and standalone forms
    ''' match.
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
    
    <System.Xml.Serialization.XmlElementAttribute("SHEC-CREDIT-UTILIZED")>  _
    Public Property SHECCREDITUTILIZED() As SHECCREDITUTILIZED
        Get
            Return Me.sHECCREDITUTILIZEDField
        End Get
        Set
            Me.sHECCREDITUTILIZEDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-CENVAT-CLO-BALS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-CENVAT-CLO-BAL", IsNullable:=false)>  _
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
''' Mirrors EDUCREDITTAKENON with SHEC- names. The item types match position for position, so code
''' that copies between the two groups can assign arrays directly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SHEC-CREDIT-TAKEN-ON", [Namespace]:="", IsNullable:=false)>  _
Public Class SHECCREDITTAKENON
    
    Private sHECINPUTSField() As T_GENERAL_DATA_TWO
    
    Private sHECCAPITALGOODSField() As T_GENERAL_DATA_TWO
    
    Private sHECDIRECTINPUTSERVICESRECDSField() As T_GENERAL_DATA_TWO
    
    Private sHECINPUTSERVICEDISTRIBUTORRECDSField() As T_GENERAL_DATA_TWO
    
    Private sHECLTUINTERUNITTRANSFERSField() As T_GENERAL_DATA_TWO
    
    ''' <summary>
    ''' PLEASE-SPECIFYS carries no SHEC- prefix, so within this element it has the same name as in
    ''' the education-cess classes.
    ''' </summary>
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC
    
    Private sHECCREDITTAKENOTHERSField() As T_GENERAL_DATA_TWO
    
    Private sHECTOTALSField() As T_GENERAL_DATA_FOUR
    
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
    ''' Totals are stored as given and are not computed from the lists above.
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

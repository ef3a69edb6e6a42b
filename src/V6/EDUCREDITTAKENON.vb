' Maps the EDU-CREDIT-TAKEN-ON element for XmlSerializer, and CENVATCREDUCESS holds an instance of
' it in its EDUCREDITTAKENON property. It mirrors CREDITTAKENON's eight lists: six
' T_GENERAL_DATA_TWO lists, one T_GENERAL_DATA_SPEC list and one T_GENERAL_DATA_FOUR list of
' totals. Unlike CREDITTAKENON, every wrapper here has an explicit XmlArray name, and almost all
' of them carry an EDU- prefix. The PLEASE-SPECIFYS list keeps the unprefixed names, so it
' serializes exactly like its counterpart. The accessors only store and return the array
' references.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EDU-CREDIT-TAKEN-ON", Namespace:="", IsNullable:=False)> _
Partial Public Class EDUCREDITTAKENON

    ''' <summary>
    ''' Each backing array starts as Nothing, and a Nothing array produces no wrapper element when
    ''' serialized.
    ''' </summary>
    Private eDUINPUTSField() As T_GENERAL_DATA_TWO

    Private eDUCAPITALGOODSField() As T_GENERAL_DATA_TWO

    Private eDUDIRECTINPUTSERVICESRECDSField() As T_GENERAL_DATA_TWO

    Private eDUINPUTSERVICEDISTRIBUTORRECDSField() As T_GENERAL_DATA_TWO

    Private eDULTUINTERUNITTRANSFERSField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' This field has no EDU- prefix, which matches the unprefixed PLEASE-SPECIFYS element it maps
    ''' to.
    ''' </summary>
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC

    Private eDUCREDITTAKENOTHERSField() As T_GENERAL_DATA_TWO

    Private eDUTOTALSField() As T_GENERAL_DATA_FOUR

    ''' <summary>
    ''' The wrapper is explicitly named EDU-INPUTS, unlike CREDITTAKENON.INPUTS, which relies on the
    ''' property name. Renaming this property therefore leaves the XML unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("EDU-INPUTS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-INPUT", IsNullable:=False)> _
    Public Property EDUINPUTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUINPUTSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.eDUINPUTSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("EDU-CAPITAL-GOOD", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("EDU-CAPITAL-GOODS")> _
    Public Property EDUCAPITALGOODS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUCAPITALGOODSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.eDUCAPITALGOODSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("EDU-DIRECT-INPUT-SERVICES-RECD", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("EDU-DIRECT-INPUT-SERVICES-RECDS")> _
    Public Property EDUDIRECTINPUTSERVICESRECDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUDIRECTINPUTSERVICESRECDSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.eDUDIRECTINPUTSERVICESRECDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("EDU-INPUT-SERVICE-DISTRIBUTOR-RECD", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("EDU-INPUT-SERVICE-DISTRIBUTOR-RECDS")> _
    Public Property EDUINPUTSERVICEDISTRIBUTORRECDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUINPUTSERVICEDISTRIBUTORRECDSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.eDUINPUTSERVICEDISTRIBUTORRECDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("EDU-LTU-INTER-UNIT-TRANSFERS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-LTU-INTER-UNIT-TRANSFER", IsNullable:=False)> _
    Public Property EDULTUINTERUNITTRANSFERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDULTUINTERUNITTRANSFERSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.eDULTUINTERUNITTRANSFERSField = value
        End Set
    End Property

    ''' <summary>
    ''' These names are identical to those in CREDITTAKENON, so the two classes write PLEASE-SPECIFY
    ''' entries the same way. Nothing entries are omitted because IsNullable is False.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS")> _
    Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.pLEASESPECIFYSField
        End Get
        Set(value As T_GENERAL_DATA_SPEC())
            Me.pLEASESPECIFYSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("EDU-CREDIT-TAKEN-OTHER", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("EDU-CREDIT-TAKEN-OTHERS")> _
    Public Property EDUCREDITTAKENOTHERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUCREDITTAKENOTHERSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.eDUCREDITTAKENOTHERSField = value
        End Set
    End Property

    ''' <summary>
    ''' The totals wrapper is explicitly EDU-TOTALS. Its T_GENERAL_DATA_FOUR items may each carry a
    ''' Duration attribute alongside the text value.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("EDU-TOTAL", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("EDU-TOTALS")> _
    Public Property EDUTOTALS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.eDUTOTALSField
        End Get
        Set(value As T_GENERAL_DATA_FOUR())
            Me.eDUTOTALSField = value
        End Set
    End Property
End Class
End Namespace

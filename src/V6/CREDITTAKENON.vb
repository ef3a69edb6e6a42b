' Maps the CREDIT-TAKEN-ON element for XmlSerializer as eight lists of entries. Six are
' T_GENERAL_DATA_TWO lists, one is a T_GENERAL_DATA_SPEC list and one is a T_GENERAL_DATA_FOUR
' list of totals. CENVATCRSTCE reaches an instance of this class through its CREDITTAKENON
' property. Every list is written as a wrapper element with one child per array entry. Two
' wrappers, INPUTS and TOTALS, take their names from the property names instead of an explicit
' XmlArray name. The accessors store and return references without copying or validating them.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CREDIT-TAKEN-ON", Namespace:="", IsNullable:=False)> _
Partial Public Class CREDITTAKENON

    ''' <summary>
    ''' Arrays default to Nothing, which produces no wrapper element. Assign an empty array instead
    ''' to get an empty wrapper.
    ''' </summary>
    Private iNPUTSField() As T_GENERAL_DATA_TWO

    Private cAPITALGOODSField() As T_GENERAL_DATA_TWO

    Private dIRECTINPUTSERVICESRECDSField() As T_GENERAL_DATA_TWO

    Private iNPUTSERVICEDISTRIBUTORRECDSField() As T_GENERAL_DATA_TWO

    Private lTUINTERUNITTRANSFERSField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' This is the only array typed T_GENERAL_DATA_SPEC. It uses the same PLEASE-SPECIFYS and
    ''' PLEASE-SPECIFY names as the matching property in EDUCREDITTAKENON.
    ''' </summary>
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC

    Private cREDITTAKENOTHERSField() As T_GENERAL_DATA_TWO

    Private tOTALSField() As T_GENERAL_DATA_FOUR

    ''' <summary>
    ''' No XmlArrayAttribute is given, so the wrapper element is named after the property, INPUTS,
    ''' and each entry is written as INPUT. Renaming this property would change the XML it reads and
    ''' writes.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("INPUT", IsNullable:=False)> _
    Public Property INPUTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.iNPUTSField = value
        End Set
    End Property

    ''' <summary>
    ''' Here both names are explicit, so CAPITAL-GOODS holds CAPITAL-GOOD items whatever the
    ''' property is called.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CAPITAL-GOOD", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("CAPITAL-GOODS")> _
    Public Property CAPITALGOODS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cAPITALGOODSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.cAPITALGOODSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("DIRECT-INPUT-SERVICES-RECDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("DIRECT-INPUT-SERVICES-RECD", IsNullable:=False)> _
    Public Property DIRECTINPUTSERVICESRECDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.dIRECTINPUTSERVICESRECDSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.dIRECTINPUTSERVICESRECDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("INPUT-SERVICE-DISTRIBUTOR-RECDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("INPUT-SERVICE-DISTRIBUTOR-RECD", IsNullable:=False)> _
    Public Property INPUTSERVICEDISTRIBUTORRECDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICEDISTRIBUTORRECDSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.iNPUTSERVICEDISTRIBUTORRECDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("LTU-INTER-UNIT-TRANSFERS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("LTU-INTER-UNIT-TRANSFER", IsNullable:=False)> _
    Public Property LTUINTERUNITTRANSFERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.lTUINTERUNITTRANSFERSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.lTUINTERUNITTRANSFERSField = value
        End Set
    End Property

    ''' <summary>
    ''' Null entries are skipped because of IsNullable:=False, so the written item count can be
    ''' smaller than the array length.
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

    <System.Xml.Serialization.XmlArrayItemAttribute("CREDIT-TAKEN-OTHER", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("CREDIT-TAKEN-OTHERS")> _
    Public Property CREDITTAKENOTHERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cREDITTAKENOTHERSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.cREDITTAKENOTHERSField = value
        End Set
    End Property

    ''' <summary>
    ''' As with INPUTS, the wrapper name comes from the property name TOTALS and each item is TOTAL.
    ''' The items are T_GENERAL_DATA_FOUR, so each total may carry a Duration attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("TOTAL", IsNullable:=False)> _
    Public Property TOTALS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.tOTALSField
        End Get
        Set(value As T_GENERAL_DATA_FOUR())
            Me.tOTALSField = value
        End Set
    End Property
End Class
End Namespace

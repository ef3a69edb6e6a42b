' Maps the CREDIT-TAKEN-ON XML element for XmlSerializer. Its lists mirror EDUCREDITTAKENON and
' SHECCREDITTAKENON, but without an EDU- or SHEC- prefix. Each property simply passes its array to
' and from a private field, and unset arrays stay Nothing and are left out of the output.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("CREDIT-TAKEN-ON", [Namespace]:="", IsNullable:=false)>  _
Public Class CREDITTAKENON
    
    Private iNPUTSField() As T_GENERAL_DATA_TWO
    
    Private cAPITALGOODSField() As T_GENERAL_DATA_TWO
    
    Private dIRECTINPUTSERVICESRECDSField() As T_GENERAL_DATA_TWO
    
    Private iNPUTSERVICEDISTRIBUTORRECDSField() As T_GENERAL_DATA_TWO
    
    ''' <summary>
    ''' All list fields except PLEASESPECIFYS and TOTALS use T_GENERAL_DATA_TWO items. Those two use
    ''' T_GENERAL_DATA_SPEC and T_GENERAL_DATA_FOUR.
    ''' </summary>
    Private lTUINTERUNITTRANSFERSField() As T_GENERAL_DATA_TWO
    
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC
    
    Private cREDITTAKENOTHERSField() As T_GENERAL_DATA_TWO
    
    Private tOTALSField() As T_GENERAL_DATA_FOUR
    
    ''' <summary>
    ''' There is no XmlArray attribute here, so the wrapper element takes the property name, INPUTS,
    ''' while each item is written as INPUT. Renaming this property would therefore change the XML
    ''' and stop existing documents from being read into it.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("INPUT", IsNullable:=false)>  _
    Public Property INPUTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSField
        End Get
        Set
            Me.iNPUTSField = value
        End Set
    End Property
    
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
    ''' PLEASE-SPECIFYS is resolved within CREDIT-TAKEN-ON, so the same name in other classes causes
    ''' no conflict.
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
    ''' As with INPUTS, the wrapper name TOTALS comes from the property name because no XmlArray
    ''' attribute is given. Items are written as TOTAL.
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

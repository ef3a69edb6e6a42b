' Maps ED-CESS-HIGH-ED-CESS-CENVAT-CRS to five independent lists: four of T_GENERAL_DATA_TWO
' entries and one of T_GENERAL_DATA_FOUR closing balances. Unlike the single-list root classes,
' each property here is wrapped, with XmlArray naming an outer element and XmlArrayItem naming
' each entry inside it. The properties share no state and need no call order, and the serializer
' writes the wrappers following their declaration order.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ED-CESS-HIGH-ED-CESS-CENVAT-CRS", Namespace:="", IsNullable:=False)> _
Public Class EDCESSHIGHEDCESSCENVATCRS

    ''' <summary>
    ''' Each backing field stays Nothing until assigned. A Nothing list writes no wrapper element at
    ''' all, while an empty array writes an empty wrapper.
    ''' </summary>
    Private oPBALEDCESSCRSField() As T_GENERAL_DATA_TWO

    Private iNPUTSERVICEEDCESSCRSField() As T_GENERAL_DATA_TWO

    Private eDCESSDSTRBTDCRSField() As T_GENERAL_DATA_TWO

    Private eDCESSNODSTRBTDCRSField() As T_GENERAL_DATA_TWO

    Private cLOSINGBALANCESField() As T_GENERAL_DATA_FOUR

    ''' <summary>
    ''' IsNullable:=False on the item means a Nothing entry inside the array is skipped rather than
    ''' written as an xsi:nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("OP-BAL-ED-CESS-CR", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("OP-BAL-ED-CESS-CRS")> _
    Public Property OPBALEDCESSCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPBALEDCESSCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.oPBALEDCESSCRSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("INPUT-SERVICE-ED-CESS-CR", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("INPUT-SERVICE-ED-CESS-CRS")> _
    Public Property INPUTSERVICEEDCESSCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICEEDCESSCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.iNPUTSERVICEEDCESSCRSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-DSTRBTD-CR", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("ED-CESS-DSTRBTD-CRS")> _
    Public Property EDCESSDSTRBTDCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDCESSDSTRBTDCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eDCESSDSTRBTDCRSField = value
        End Set
    End Property

    ''' <summary>
    ''' The two attributes are listed in the opposite order here, which has no effect, because
    ''' attribute order does not change the mapping.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("ED-CESS-NO-DSTRBTD-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-NO-DSTRBTD-CR", IsNullable:=False)> _
    Public Property EDCESSNODSTRBTDCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDCESSNODSTRBTDCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eDCESSNODSTRBTDCRSField = value
        End Set
    End Property

    ''' <summary>
    ''' The closing balances reuse the wrapper and item names of the CLOSINGBALANCES root class, but
    ''' here they nest inside this element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CLOSING-BALANCE", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("CLOSING-BALANCES")> _
    Public Property CLOSINGBALANCES() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.cLOSINGBALANCESField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.cLOSINGBALANCESField = value
        End Set
    End Property

End Class
End Namespace

' Maps ST-CE-CENVAT-CRS to five wrapped lists. Four hold T_GENERAL_DATA_TWO entries, and the last,
' CLOSING-BALANCES, holds T_GENERAL_DATA_FOUR entries. Each property pairs XmlArray, which names
' the outer element, with XmlArrayItem, which names every entry inside it. The layout matches
' EDCESSHIGHEDCESSCENVATCRS with different element names. The lists share no state and need no
' call order, and the serializer writes them in declaration order.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ST-CE-CENVAT-CRS", Namespace:="", IsNullable:=False)> _
Public Class STCECENVATCRS

    Private oPBALCENVATCRSField() As T_GENERAL_DATA_TWO

    Private iNPUTSERVICECRSField() As T_GENERAL_DATA_TWO

    Private dITRIBUTEDCREDITSField() As T_GENERAL_DATA_TWO

    Private cREDITNOTELIGIBLEDISTRIBUTIONSField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' A Nothing list writes no CLOSING-BALANCES wrapper, while an empty array writes an empty
    ''' wrapper.
    ''' </summary>
    Private cLOSINGBALANCESField() As T_GENERAL_DATA_FOUR

    ''' <summary>
    ''' Nothing items inside the array are skipped, because IsNullable is False on the item
    ''' attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("OP-BAL-CENVAT-CR", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("OP-BAL-CENVAT-CRS")> _
    Public Property OPBALCENVATCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPBALCENVATCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.oPBALCENVATCRSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("INPUT-SERVICE-CR", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("INPUT-SERVICE-CRS")> _
    Public Property INPUTSERVICECRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICECRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.iNPUTSERVICECRSField = value
        End Set
    End Property

    ''' <summary>
    ''' The XML names come only from these attributes, so the property can be renamed, but the
    ''' element strings must match incoming documents letter for letter.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("DITRIBUTED-CREDIT", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("DITRIBUTED-CREDITS")> _
    Public Property DITRIBUTEDCREDITS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.dITRIBUTEDCREDITSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.dITRIBUTEDCREDITSField = value
        End Set
    End Property

    ''' <summary>
    ''' These are the same names as in the CREDITNOTELIGIBLEDISTRIBUTIONS root class, but here the
    ''' wrapper nests inside ST-CE-CENVAT-CRS instead of being a document root.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CREDIT-NOT-ELIGIBLE-DISTRIBUTION", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("CREDIT-NOT-ELIGIBLE-DISTRIBUTIONS")> _
    Public Property CREDITNOTELIGIBLEDISTRIBUTIONS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cREDITNOTELIGIBLEDISTRIBUTIONSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.cREDITNOTELIGIBLEDISTRIBUTIONSField = value
        End Set
    End Property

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
End Namespace

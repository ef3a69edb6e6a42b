' Describes the EDU-CESS-CENVAT-CRS section as five lists. The OP-BAL, INPUT-SERVICE, DSTRBTD and
' NO-DSTRBTD lists hold T_GENERAL_DATA_TWO entries, and EDU-CLOSING-BALANCES holds
' T_GENERAL_DATA_FOUR. Unlike the flat lists elsewhere, each list is written inside its own
' wrapper element; for example, OP-BAL-EDU-CESS-CRS holds OP-BAL-EDU-CESS-CR items. The class has
' the same layout as the SHE-CESS and ST-CE credit classes.
Imports System.Xml.Serialization

Namespace V4
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("EDU-CESS-CENVAT-CRS", Namespace:="", IsNullable:=false)>  _
Partial Public Class EDUCESSCENVATCRS
    
    ''' <summary>
    ''' Four of the five fields share T_GENERAL_DATA_TWO. Only the closing-balance list at the end
    ''' uses T_GENERAL_DATA_FOUR, so entries cannot be moved into it directly.
    ''' </summary>
    Private oPBALEDUCESSCRSField() As T_GENERAL_DATA_TWO
    
    Private iNPUTSERVICEEDUCESSCRSField() As T_GENERAL_DATA_TWO
    
    Private eDUCESSDSTRBTDCRSField() As T_GENERAL_DATA_TWO
    
    Private eDUCESSNODSTRBTDCRSField() As T_GENERAL_DATA_TWO
    
    Private eDUCLOSINGBALANCESField() As T_GENERAL_DATA_FOUR
    
    ''' <summary>
    ''' XmlArray names the wrapper and XmlArrayItem names each item. Because IsNullable is false, a
    ''' Nothing entry inside the array is skipped instead of being written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("OP-BAL-EDU-CESS-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("OP-BAL-EDU-CESS-CR", IsNullable:=false)>  _
    Public Property OPBALEDUCESSCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPBALEDUCESSCRSField
        End Get
        Set
            Me.oPBALEDUCESSCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("INPUT-SERVICE-EDU-CESS-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("INPUT-SERVICE-EDU-CESS-CR", IsNullable:=false)>  _
    Public Property INPUTSERVICEEDUCESSCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICEEDUCESSCRSField
        End Get
        Set
            Me.iNPUTSERVICEEDUCESSCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("EDU-CESS-DSTRBTD-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-CESS-DSTRBTD-CR", IsNullable:=false)>  _
    Public Property EDUCESSDSTRBTDCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUCESSDSTRBTDCRSField
        End Get
        Set
            Me.eDUCESSDSTRBTDCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("EDU-CESS-NO-DSTRBTD-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-CESS-NO-DSTRBTD-CR", IsNullable:=false)>  _
    Public Property EDUCESSNODSTRBTDCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUCESSNODSTRBTDCRSField
        End Get
        Set
            Me.eDUCESSNODSTRBTDCRSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Nothing array leaves out the EDU-CLOSING-BALANCES wrapper entirely. An empty array writes
    ''' the wrapper with no items inside.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("EDU-CLOSING-BALANCES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-CLOSING-BALANCE", IsNullable:=false)>  _
    Public Property EDUCLOSINGBALANCES() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.eDUCLOSINGBALANCESField
        End Get
        Set
            Me.eDUCLOSINGBALANCESField = value
        End Set
    End Property
    
End Class
End Namespace

' Models the KK-CESS-CENVAT-CRS element as five independent lists, each serialized inside its own
' wrapper element rather than as loose siblings. The root holds up to five wrapper elements, one
' for each non-null property. Every list uses the same T_GENERAL_DATA_TWO item type, so only the
' wrapper and item names tell the lists apart in the XML.
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Serialization

Namespace V6
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("KK-CESS-CENVAT-CRS", [Namespace]:="", IsNullable:=false)>  _
    Public Class KKCESSCENVATCRS
        
        ''' <summary>
        ''' Each backing array is returned and stored by reference, so a caller that edits an
        ''' element it got from a getter changes this object's data too.
        ''' </summary>
        Private oPBALKKCESSCRSField() As T_GENERAL_DATA_TWO
        
        Private iNPUTSERVICEKKCESSCRSField() As T_GENERAL_DATA_TWO
        
        Private kKCESSDSTRBTDCRSField() As T_GENERAL_DATA_TWO
        
        Private kKCESSNODSTRBTDCRSField() As T_GENERAL_DATA_TWO
        
        Private kKCLOSINGBALANCESField() As T_GENERAL_DATA_TWO
        
        ''' <summary>
        ''' XmlArray names the wrapper and XmlArrayItem names each entry, so a two-entry array gives
        ''' an OP-BAL-KK-CESS-CRS element containing two OP-BAL-KK-CESS-CR children. IsNullable
        ''' false makes the serializer skip Nothing entries instead of writing them with xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("OP-BAL-KK-CESS-CR", IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute("OP-BAL-KK-CESS-CRS")>  _
        Public Property OPBALKKCESSCRS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.oPBALKKCESSCRSField
            End Get
            Set
                Me.oPBALKKCESSCRSField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty array still writes an empty INPUT-SERVICE-KK-CESS-CRS wrapper, while Nothing
        ''' writes no wrapper at all, so the two cases produce different XML.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("INPUT-SERVICE-KK-CESS-CR", IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute("INPUT-SERVICE-KK-CESS-CRS")>  _
        Public Property INPUTSERVICEKKCESSCRS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.iNPUTSERVICEKKCESSCRSField
            End Get
            Set
                Me.iNPUTSERVICEKKCESSCRSField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("KK-CESS-DSTRBTD-CR", IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute("KK-CESS-DSTRBTD-CRS")>  _
        Public Property KKCESSDSTRBTDCRS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.kKCESSDSTRBTDCRSField
            End Get
            Set
                Me.kKCESSDSTRBTDCRSField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("KK-CESS-NO-DSTRBTD-CR", IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute("KK-CESS-NO-DSTRBTD-CRS")>  _
        Public Property KKCESSNODSTRBTDCRS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.kKCESSNODSTRBTDCRSField
            End Get
            Set
                Me.kKCESSNODSTRBTDCRSField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The closing-balance list is built like the others, with the same item type and its own
        ''' wrapper; it is serialized on its own, and nothing here checks it against the other four
        ''' lists.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("KK-CLOSING-BALANCE", IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute("KK-CLOSING-BALANCES")>  _
        Public Property KKCLOSINGBALANCES() As T_GENERAL_DATA_TWO()
            Get
                Return Me.kKCLOSINGBALANCESField
            End Get
            Set
                Me.kKCLOSINGBALANCESField = value
            End Set
        End Property
    End Class
End Namespace

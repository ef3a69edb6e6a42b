' Describes the SHE-CESS-CENVAT-CRS section with the same five-list layout as EDU-CESS-CENVAT-CRS:
' four wrapped lists of T_GENERAL_DATA_TWO entries, then a final SHE-CLOSING-BALANCES list of
' T_GENERAL_DATA_FOUR. XmlSerializer writes each list as a wrapper element around its items, in
' the order the properties are declared. DISTRIBUTOR reaches this class through its
' SHECESSCENVATCRS property.
Namespace V4
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SHE-CESS-CENVAT-CRS", Namespace:="", IsNullable:=false)>  _
Partial Public Class SHECESSCENVATCRS
    
    ''' <summary>
    ''' The fields default to Nothing, so a list that is never assigned produces no wrapper element
    ''' at all.
    ''' </summary>
    Private oPBALSHECESSCRSField() As T_GENERAL_DATA_TWO
    
    Private iNPUTSERVICESHECESSCRSField() As T_GENERAL_DATA_TWO
    
    Private sHECESSDSTRBTDCRSField() As T_GENERAL_DATA_TWO
    
    Private sHECESSNODSTRBTDCRSField() As T_GENERAL_DATA_TWO
    
    Private sHECLOSINGBALANCESField() As T_GENERAL_DATA_FOUR
    
    ''' <summary>
    ''' Reading an OP-BAL-SHE-CESS-CRS wrapper builds a new array that holds one T_GENERAL_DATA_TWO
    ''' for each OP-BAL-SHE-CESS-CR item found inside it.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("OP-BAL-SHE-CESS-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("OP-BAL-SHE-CESS-CR", IsNullable:=false)>  _
    Public Property OPBALSHECESSCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.oPBALSHECESSCRSField
        End Get
        Set
            Me.oPBALSHECESSCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("INPUT-SERVICE-SHE-CESS-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("INPUT-SERVICE-SHE-CESS-CR", IsNullable:=false)>  _
    Public Property INPUTSERVICESHECESSCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICESHECESSCRSField
        End Get
        Set
            Me.iNPUTSERVICESHECESSCRSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SHE-CESS-DSTRBTD-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHE-CESS-DSTRBTD-CR", IsNullable:=false)>  _
    Public Property SHECESSDSTRBTDCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECESSDSTRBTDCRSField
        End Get
        Set
            Me.sHECESSDSTRBTDCRSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The item names end in CR while the wrapper names end in CRS, so renaming either attribute
    ''' changes which XML is accepted.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("SHE-CESS-NO-DSTRBTD-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHE-CESS-NO-DSTRBTD-CR", IsNullable:=false)>  _
    Public Property SHECESSNODSTRBTDCRS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECESSNODSTRBTDCRSField
        End Get
        Set
            Me.sHECESSNODSTRBTDCRSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' An empty array writes a bare SHE-CLOSING-BALANCES element, whereas Nothing writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("SHE-CLOSING-BALANCES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHE-CLOSING-BALANCE", IsNullable:=false)>  _
    Public Property SHECLOSINGBALANCES() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.sHECLOSINGBALANCESField
        End Get
        Set
            Me.sHECLOSINGBALANCESField = value
        End Set
    End Property
End Class
End Namespace

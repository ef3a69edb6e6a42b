' Describes the SHEC-CREDIT-UTILIZED section as six wrapped lists, which XmlSerializer writes in
' the order the properties are declared. Four lists hold T_GENERAL_DATA_TWO entries,
' PLEASE-SPECIFYS holds T_GENERAL_DATA_SPEC and SHEC-TOTAL-UT-CRS holds T_GENERAL_DATA_FOUR. Each
' list is a wrapper element whose children are its items; for example,
' SHEC-IP-CAPITAL-GOODS-REM-CLEARANCES surrounds SHEC-IP-CAPITAL-GOODS-REM-CLEARANCE elements.
Namespace V4
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SHEC-CREDIT-UTILIZED", Namespace:="", IsNullable:=false)>  _
Public Partial Class SHECCREDITUTILIZED
    
    ''' <summary>
    ''' All six fields start as Nothing, so each list is left out of the output until it is
    ''' assigned.
    ''' </summary>
    Private pYMNTSHECCESSGOODSSERVICESField() As T_GENERAL_DATA_TWO
    
    Private sHECIPCAPITALGOODSREMCLEARANCESField() As T_GENERAL_DATA_TWO
    
    Private sHECINTERUNITTRANSFERLTUSField() As T_GENERAL_DATA_TWO
    
    ''' <summary>
    ''' This is the only field typed T_GENERAL_DATA_SPEC, so its items cannot be copied directly
    ''' into the T_GENERAL_DATA_TWO lists around it.
    ''' </summary>
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC
    
    Private sHECCENVATUTILISEDOTHERSField() As T_GENERAL_DATA_TWO
    
    Private sHECTOTALUTCRSField() As T_GENERAL_DATA_FOUR
    
    ''' <summary>
    ''' Because IsNullable is false on the item, a Nothing slot in the array is dropped on output.
    ''' For example, an array of three entries whose middle entry is Nothing writes two
    ''' PYMNT-SHEC-CESS-GOODS-SERVICE items.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("PYMNT-SHEC-CESS-GOODS-SERVICES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-SHEC-CESS-GOODS-SERVICE", IsNullable:=false)>  _
    Public Property PYMNTSHECCESSGOODSSERVICES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTSHECCESSGOODSSERVICESField
        End Get
        Set
            Me.pYMNTSHECCESSGOODSSERVICESField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-IP-CAPITAL-GOODS-REM-CLEARANCES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-IP-CAPITAL-GOODS-REM-CLEARANCE", IsNullable:=false)>  _
    Public Property SHECIPCAPITALGOODSREMCLEARANCES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECIPCAPITALGOODSREMCLEARANCESField
        End Get
        Set
            Me.sHECIPCAPITALGOODSREMCLEARANCESField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-INTER-UNIT-TRANSFER-LTUS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-INTER-UNIT-TRANSFER-LTU", IsNullable:=false)>  _
    Public Property SHECINTERUNITTRANSFERLTUS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECINTERUNITTRANSFERLTUSField
        End Get
        Set
            Me.sHECINTERUNITTRANSFERLTUSField = value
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
    
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-CENVAT-UTILISED-OTHERS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-CENVAT-UTILISED-OTHER", IsNullable:=false)>  _
    Public Property SHECCENVATUTILISEDOTHERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECCENVATUTILISEDOTHERSField
        End Get
        Set
            Me.sHECCENVATUTILISEDOTHERSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Here the wrapper is SHEC-TOTAL-UT-CRS and each item is SHEC-TOTAL-UT-CR. A Nothing array
    ''' leaves out both, while an empty array writes only the wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-TOTAL-UT-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-TOTAL-UT-CR", IsNullable:=false)>  _
    Public Property SHECTOTALUTCRS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.sHECTOTALUTCRSField
        End Get
        Set
            Me.sHECTOTALUTCRSField = value
        End Set
    End Property
End Class

End Namespace

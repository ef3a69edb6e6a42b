' Maps the CREDIT-UTILIZED XML element for XmlSerializer as a set of payment and utilization
' lists. They are mostly T_GENERAL_DATA_TWO items, with T_GENERAL_DATA_SPEC for PLEASESPECIFYS and
' T_GENERAL_DATA_FOUR for the total. Each property only reads or writes its private field, so
' nothing is validated, summed or defaulted here. An unset list stays Nothing and its wrapper
' element is omitted when written.
Imports System.Xml.Serialization

''' <summary>
''' XmlRoot gives CREDIT-UTILIZED as the unqualified root name when this class is serialized on its
''' own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("CREDIT-UTILIZED", [Namespace]:="", IsNullable:=false)>  _
Public Class CREDITUTILIZED
    
    ''' <summary>
    ''' These fields hold the arrays exactly as assigned. The setters keep the caller's reference
    ''' rather than a copy.
    ''' </summary>
    Private sTPYMNTSField() As T_GENERAL_DATA_TWO
    
    Private eDCESSPYMNTSField() As T_GENERAL_DATA_TWO
    
    Private sHECCESSPYMNTSField() As T_GENERAL_DATA_TWO
    
    Private eXCISEPYMNTSField() As T_GENERAL_DATA_TWO
    
    Private pYMNTEDCESSSERVICESField() As T_GENERAL_DATA_TWO
    
    Private pYMNTEDCESSGOODSField() As T_GENERAL_DATA_TWO
    
    Private iPCAPITALGOODSREMCLEARANCESField() As T_GENERAL_DATA_TWO
    
    Private iNTERUNITTRANSFERLTUSField() As T_GENERAL_DATA_TWO
    
    Private fIVEBPAYMENTRULESIXSField() As T_GENERAL_DATA_TWO
    
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC
    
    Private cENVATUTILISEDOTHERSField() As T_GENERAL_DATA_TWO
    
    Private tOTALUTCRSField() As T_GENERAL_DATA_FOUR
    
    ''' <summary>
    ''' Here XmlArrayItem is listed before XmlArray, the reverse of the other properties. Attribute
    ''' order has no effect, and the output is still an ST-PYMNTS wrapper with ST-PYMNT items.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("ST-PYMNT", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("ST-PYMNTS")>  _
    Public Property STPYMNTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sTPYMNTSField
        End Get
        Set
            Me.sTPYMNTSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("ED-CESS-PYMNTS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-PYMNT", IsNullable:=false)>  _
    Public Property EDCESSPYMNTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDCESSPYMNTSField
        End Get
        Set
            Me.eDCESSPYMNTSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' ED-CESS-PYMNTS and SHEC-CESS-PYMNTS are separate lists of the same item type. Nothing links
    ''' or totals them here.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("SHEC-CESS-PYMNTS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SHEC-CESS-PYMNT", IsNullable:=false)>  _
    Public Property SHECCESSPYMNTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECCESSPYMNTSField
        End Get
        Set
            Me.sHECCESSPYMNTSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' EXCISE-PYMNTS, PYMNT-ED-CESS-SERVICES, PYMNT-ED-CESS-GOODS and FIVE-B-PAYMENT-RULE-SIXS use
    ''' the same element names as in EDUCREDITUTILIZED. They are distinguished only by their parent
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("EXCISE-PYMNTS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("EXCISE-PYMNT", IsNullable:=false)>  _
    Public Property EXCISEPYMNTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eXCISEPYMNTSField
        End Get
        Set
            Me.eXCISEPYMNTSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("PYMNT-ED-CESS-SERVICES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-ED-CESS-SERVICE", IsNullable:=false)>  _
    Public Property PYMNTEDCESSSERVICES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTEDCESSSERVICESField
        End Get
        Set
            Me.pYMNTEDCESSSERVICESField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("PYMNT-ED-CESS-GOODS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-ED-CESS-GOOD", IsNullable:=false)>  _
    Public Property PYMNTEDCESSGOODS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTEDCESSGOODSField
        End Get
        Set
            Me.pYMNTEDCESSGOODSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Compared with EDUCREDITUTILIZED, this element name drops the EDU- prefix. Input that uses
    ''' the prefixed name here is skipped by default as an unknown node, which leaves the property
    ''' Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("IP-CAPITAL-GOODS-REM-CLEARANCES"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("IP-CAPITAL-GOODS-REM-CLEARANCE", IsNullable:=false)>  _
    Public Property IPCAPITALGOODSREMCLEARANCES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iPCAPITALGOODSREMCLEARANCESField
        End Get
        Set
            Me.iPCAPITALGOODSREMCLEARANCESField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("INTER-UNIT-TRANSFER-LTUS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("INTER-UNIT-TRANSFER-LTU", IsNullable:=false)>  _
    Public Property INTERUNITTRANSFERLTUS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNTERUNITTRANSFERLTUSField
        End Get
        Set
            Me.iNTERUNITTRANSFERLTUSField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute("FIVE-B-PAYMENT-RULE-SIXS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("FIVE-B-PAYMENT-RULE-SIX", IsNullable:=false)>  _
    Public Property FIVEBPAYMENTRULESIXS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.fIVEBPAYMENTRULESIXSField
        End Get
        Set
            Me.fIVEBPAYMENTRULESIXSField = value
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
    
    <System.Xml.Serialization.XmlArrayAttribute("CENVAT-UTILISED-OTHERS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-UTILISED-OTHER", IsNullable:=false)>  _
    Public Property CENVATUTILISEDOTHERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cENVATUTILISEDOTHERSField
        End Get
        Set
            Me.cENVATUTILISEDOTHERSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The total is a stored T_GENERAL_DATA_FOUR list, kept apart from the line-item lists. Callers
    ''' must fill it themselves.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-UT-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-UT-CR", IsNullable:=false)>  _
    Public Property TOTALUTCRS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.tOTALUTCRSField
        End Get
        Set
            Me.tOTALUTCRSField = value
        End Set
    End Property
End Class

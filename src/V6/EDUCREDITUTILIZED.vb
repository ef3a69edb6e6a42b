Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EDU-CREDIT-UTILIZED", Namespace:="", IsNullable:=False)> _
Partial Public Class EDUCREDITUTILIZED

    ''' <summary>
    ''' These ten arrays are written in this declaration order, which differs from CREDITUTILIZED:
    ''' the combined cess payment and the capital goods removal come first.
    ''' </summary>
    Private pYMNTEDUCESSGOODSSERVICESField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' Second in output order here, while its CREDITUTILIZED counterpart comes seventh. The EDU-
    ''' prefix keeps its wrapper and item names distinct from IP-CAPITAL-GOODS-REM-CLEARANCES.
    ''' </summary>
    Private eDUIPCAPITALGOODSREMCLEARANCESField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' Excise and the two ED-CESS payment arrays have no EDU prefix and reuse the element names
    ''' from CREDIT-UTILIZED.
    ''' </summary>
    Private eXCISEPYMNTSField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' Fourth in output order here, whereas the same PYMNT-ED-CESS-SERVICES wrapper comes fifth in
    ''' CREDITUTILIZED.
    ''' </summary>
    Private pYMNTEDCESSSERVICESField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' Fifth here and sixth in CREDITUTILIZED, so the two parents never place the goods payments at
    ''' the same position.
    ''' </summary>
    Private pYMNTEDCESSGOODSField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' Written after the three shared arrays. In CREDITUTILIZED, by contrast,
    ''' INTER-UNIT-TRANSFER-LTUS directly follows the capital goods removal.
    ''' </summary>
    Private eDUINTERUNITTRANSFERLTUSField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' FIVE-B-PAYMENT-RULE-SIXS has no EDU prefix either, so its wrapper and item names also match
    ''' CREDITUTILIZED, beyond the three arrays listed above.
    ''' </summary>
    Private fIVEBPAYMENTRULESIXSField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' Free-text entries use T_GENERAL_DATA_SPEC.
    ''' </summary>
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC

    ''' <summary>
    ''' Prefixed with EDU-, unlike the neighbouring rule-six and PLEASE-SPECIFYS arrays, so its
    ''' element names differ from CENVAT-UTILISED-OTHERS.
    ''' </summary>
    Private eDUCENVATUTILISEDOTHERSField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' The total uses T_GENERAL_DATA_FOUR, so each entry may carry a Duration attribute.
    ''' </summary>
    Private eDUTOTALUTCRSField() As T_GENERAL_DATA_FOUR

    ''' <summary>
    ''' This class holds the combined goods-and-services array as well as the separate
    ''' PYMNT-ED-CESS-GOODS and PYMNT-ED-CESS-SERVICES arrays. Each is written under its own
    ''' wrapper, and nothing keeps them consistent with one another.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("PYMNT-EDU-CESS-GOODS-SERVICES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-EDU-CESS-GOODS-SERVICE", IsNullable:=False)> _
    Public Property PYMNTEDUCESSGOODSSERVICES() As T_GENERAL_DATA_TWO()
        Get
            ' Returns the stored array itself, so element changes made through this getter reach
            ' the output without a new assignment.
            Return Me.pYMNTEDUCESSGOODSSERVICESField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            ' The array is stored by reference, not copied. Later changes to its elements show up
            ' in the output.
            Me.pYMNTEDUCESSGOODSSERVICESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("EDU-IP-CAPITAL-GOODS-REM-CLEARANCE", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("EDU-IP-CAPITAL-GOODS-REM-CLEARANCES")> _
    Public Property EDUIPCAPITALGOODSREMCLEARANCES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUIPCAPITALGOODSREMCLEARANCESField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.eDUIPCAPITALGOODSREMCLEARANCESField = value
        End Set
    End Property

    ''' <summary>
    ''' The names match CREDITUTILIZED.EXCISEPYMNTS, so an EXCISE-PYMNTS fragment is read the same
    ''' way under either parent element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("EXCISE-PYMNT", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("EXCISE-PYMNTS")> _
    Public Property EXCISEPYMNTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eXCISEPYMNTSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.eXCISEPYMNTSField = value
        End Set
    End Property

    ''' <summary>
    ''' Because items have IsNullable False, Nothing entries are left out. For example, an array of
    ''' three with one Nothing writes only two PYMNT-ED-CESS-SERVICE elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("PYMNT-ED-CESS-SERVICES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-ED-CESS-SERVICE", IsNullable:=False)> _
    Public Property PYMNTEDCESSSERVICES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTEDCESSSERVICESField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.pYMNTEDCESSSERVICESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("PYMNT-ED-CESS-GOODS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-ED-CESS-GOOD", IsNullable:=False)> _
    Public Property PYMNTEDCESSGOODS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTEDCESSGOODSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.pYMNTEDCESSGOODSField = value
        End Set
    End Property

    ''' <summary>
    ''' The EDU- prefix means INTER-UNIT-TRANSFER-LTU entries are not matched here, so such elements
    ''' are not loaded into this property.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("EDU-INTER-UNIT-TRANSFER-LTU", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("EDU-INTER-UNIT-TRANSFER-LTUS")> _
    Public Property EDUINTERUNITTRANSFERLTUS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUINTERUNITTRANSFERLTUSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.eDUINTERUNITTRANSFERLTUSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("FIVE-B-PAYMENT-RULE-SIX", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("FIVE-B-PAYMENT-RULE-SIXS")> _
    Public Property FIVEBPAYMENTRULESIXS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.fIVEBPAYMENTRULESIXSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.fIVEBPAYMENTRULESIXSField = value
        End Set
    End Property

    ''' <summary>
    ''' Null handling matches the other arrays: Nothing omits PLEASE-SPECIFYS, while an empty array
    ''' writes an empty wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=False)> _
    Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.pLEASESPECIFYSField
        End Get
        Set(value As T_GENERAL_DATA_SPEC())
            Me.pLEASESPECIFYSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("EDU-CENVAT-UTILISED-OTHERS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-CENVAT-UTILISED-OTHER", IsNullable:=False)> _
    Public Property EDUCENVATUTILISEDOTHERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUCENVATUTILISEDOTHERSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.eDUCENVATUTILISEDOTHERSField = value
        End Set
    End Property

    ''' <summary>
    ''' Last in declaration order, so EDU-TOTAL-UT-CRS closes the element after the nine other
    ''' arrays.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("EDU-TOTAL-UT-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("EDU-TOTAL-UT-CR", IsNullable:=False)> _
    Public Property EDUTOTALUTCRS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.eDUTOTALUTCRSField
        End Get
        Set(value As T_GENERAL_DATA_FOUR())
            ' Assigning Nothing removes the whole total from the output. Unlike the Duration
            ' attribute on each entry, the array itself has no Specified flag.
            Me.eDUTOTALUTCRSField = value
        End Set
    End Property
End Class
End Namespace

Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CREDIT-UTILIZED", Namespace:="", IsNullable:=False)> _
Partial Public Class CREDITUTILIZED

    ''' <summary>
    ''' These twelve arrays are written in declaration order. Every wrapper name is set with
    ''' XmlArrayAttribute, so renaming a property leaves the XML unchanged, but moving a declaration
    ''' does not.
    ''' </summary>
    Private sTPYMNTSField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' ED-CESS-PYMNTS is written second, straight after ST-PYMNTS. As with every array here, a
    ''' field left as Nothing omits its wrapper element entirely, while a zero-length array still
    ''' writes an empty wrapper.
    ''' </summary>
    Private eDCESSPYMNTSField() As T_GENERAL_DATA_TWO

    Private sHECCESSPYMNTSField() As T_GENERAL_DATA_TWO

    Private eXCISEPYMNTSField() As T_GENERAL_DATA_TWO

    Private pYMNTEDCESSSERVICESField() As T_GENERAL_DATA_TWO

    Private pYMNTEDCESSGOODSField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' Seventh in output order, directly before INTER-UNIT-TRANSFER-LTUS, whereas EDUCREDITUTILIZED
    ''' writes its EDU-prefixed counterpart second.
    ''' </summary>
    Private iPCAPITALGOODSREMCLEARANCESField() As T_GENERAL_DATA_TWO

    Private iNTERUNITTRANSFERLTUSField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' The wrapper name FIVE-B-PAYMENT-RULE-SIXS is also used by EDUCREDITUTILIZED, as is
    ''' PLEASE-SPECIFYS. The sharing is not limited to the three arrays named in the comment on
    ''' EXCISEPYMNTS.
    ''' </summary>
    Private fIVEBPAYMENTRULESIXSField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' This is the only field typed T_GENERAL_DATA_SPEC, and its place between the rule-six
    ''' payments and the other CENVAT entries fixes where PLEASE-SPECIFYS appears in the output.
    ''' </summary>
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC

    Private cENVATUTILISEDOTHERSField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' Last in declaration order, so TOTAL-UT-CRS closes the CREDIT-UTILIZED element after all
    ''' eleven detail arrays.
    ''' </summary>
    Private tOTALUTCRSField() As T_GENERAL_DATA_FOUR

    <System.Xml.Serialization.XmlArrayAttribute("ST-PYMNTS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("ST-PYMNT", IsNullable:=False)> _
    Public Property STPYMNTS() As T_GENERAL_DATA_TWO()
        Get
            ' Returns the stored array itself, so a caller that changes an element through this
            ' getter alters what is serialized without ever calling the setter.
            Return Me.sTPYMNTSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            ' The array is stored by reference, not copied. Later changes to its elements show up
            ' in the output.
            Me.sTPYMNTSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("ED-CESS-PYMNTS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-PYMNT", IsNullable:=False)> _
    Public Property EDCESSPYMNTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDCESSPYMNTSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            ' When XML is read, the serializer builds the whole array and assigns it here. A
            ' document without ED-CESS-PYMNTS never reaches this setter, so the field stays
            ' Nothing.
            Me.eDCESSPYMNTSField = value
        End Set
    End Property

    ''' <summary>
    ''' Listing the item attribute before the array attribute makes no difference, because the order
    ''' of attributes in the list does not affect the XML, only the names they give.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("SHEC-CESS-PYMNT", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("SHEC-CESS-PYMNTS")> _
    Public Property SHECCESSPYMNTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECCESSPYMNTSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.sHECCESSPYMNTSField = value
        End Set
    End Property

    ''' <summary>
    ''' EXCISE-PYMNTS, PYMNT-ED-CESS-SERVICES and PYMNT-ED-CESS-GOODS appear under the same names in
    ''' EDU-CREDIT-UTILIZED. Only the parent element separates them.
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
    ''' Each array element becomes one PYMNT-ED-CESS-SERVICE child inside the PYMNT-ED-CESS-SERVICES
    ''' wrapper. Because IsNullable is False on the item, a Nothing element in the array is skipped
    ''' rather than written as a nil entry.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-ED-CESS-SERVICE", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("PYMNT-ED-CESS-SERVICES")> _
    Public Property PYMNTEDCESSSERVICES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTEDCESSSERVICESField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.pYMNTEDCESSSERVICESField = value
        End Set
    End Property

    ''' <summary>
    ''' The item name is the singular PYMNT-ED-CESS-GOOD. An array of three entries produces one
    ''' PYMNT-ED-CESS-GOODS wrapper holding three PYMNT-ED-CESS-GOOD elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-ED-CESS-GOOD", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("PYMNT-ED-CESS-GOODS")> _
    Public Property PYMNTEDCESSGOODS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTEDCESSGOODSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.pYMNTEDCESSGOODSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("IP-CAPITAL-GOODS-REM-CLEARANCES"), _
     System.Xml.Serialization.XmlArrayItemAttribute("IP-CAPITAL-GOODS-REM-CLEARANCE", IsNullable:=False)> _
    Public Property IPCAPITALGOODSREMCLEARANCES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iPCAPITALGOODSREMCLEARANCESField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.iPCAPITALGOODSREMCLEARANCESField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("INTER-UNIT-TRANSFER-LTUS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("INTER-UNIT-TRANSFER-LTU", IsNullable:=False)> _
    Public Property INTERUNITTRANSFERLTUS() As T_GENERAL_DATA_TWO()
        Get
            ' Returns Nothing until the setter or the deserializer assigns an array, since no
            ' field initializer creates an empty one.
            Return Me.iNTERUNITTRANSFERLTUSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.iNTERUNITTRANSFERLTUSField = value
        End Set
    End Property

    ''' <summary>
    ''' Each array element is written as its own entry, and duplicates are not merged. Two entries
    ''' for the same period both appear.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("FIVE-B-PAYMENT-RULE-SIXS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("FIVE-B-PAYMENT-RULE-SIX", IsNullable:=False)> _
    Public Property FIVEBPAYMENTRULESIXS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.fIVEBPAYMENTRULESIXSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.fIVEBPAYMENTRULESIXSField = value
        End Set
    End Property

    ''' <summary>
    ''' Free-text entries use T_GENERAL_DATA_SPEC rather than the two-value type.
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

    ''' <summary>
    ''' Both wrapper and item spell UTILISED with an S. Incoming XML must use exactly that spelling,
    ''' or its entries are not read into this property.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("CENVAT-UTILISED-OTHERS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-UTILISED-OTHER", IsNullable:=False)> _
    Public Property CENVATUTILISEDOTHERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cENVATUTILISEDOTHERSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.cENVATUTILISEDOTHERSField = value
        End Set
    End Property

    ''' <summary>
    ''' The total uses T_GENERAL_DATA_FOUR, whose Duration attribute is written only when
    ''' DurationSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-UT-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-UT-CR", IsNullable:=False)> _
    Public Property TOTALUTCRS() As T_GENERAL_DATA_FOUR()
        Get
            ' An empty array still writes an empty TOTAL-UT-CRS wrapper, whereas Nothing omits the
            ' total altogether.
            Return Me.tOTALUTCRSField
        End Get
        Set(value As T_GENERAL_DATA_FOUR())
            ' A total assigned here is not checked against the other arrays. Whatever entries it
            ' holds are written as they are.
            Me.tOTALUTCRSField = value
        End Set
    End Property
End Class
End Namespace

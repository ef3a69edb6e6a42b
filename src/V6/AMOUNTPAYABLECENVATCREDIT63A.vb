' Maps the AMOUNT-PAYABLE-CENVAT-CREDIT-63A XML element to an object that System.Xml.Serialization
' can read and write. The element has five wrapper elements, each holding repeated item elements:
' four hold T_GENERAL_DATA_TWO items and the last, TOTAL-AMOUNT-RULE-CENVATS, holds
' T_GENERAL_DATA_FOUR items. The class has no logic of its own. XmlSerializer reaches the private
' arrays through the property accessors, which store and return the same array reference with no
' copy or check. A property left as Nothing drops its wrapper element from the output, while an
' empty array writes an empty wrapper.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMOUNT-PAYABLE-CENVAT-CREDIT-63A", Namespace:="", IsNullable:=False)> _
Partial Public Class AMOUNTPAYABLECENVATCREDIT63A

    ''' <summary>
    ''' Each backing array stays Nothing until the caller assigns it or until deserialization finds
    ''' the matching wrapper element in the input.
    ''' </summary>
    Private vALUEEXEMPTEDGOODSCLEAREDSField() As T_GENERAL_DATA_TWO

    Private vALUEEXEMPTEDSERVICESPROVIDEDSField() As T_GENERAL_DATA_TWO

    Private aMOUNTPAIDRULESIXCENVATCREDITSField() As T_GENERAL_DATA_TWO

    Private aMOUNTPAIDRULESIXCASHSField() As T_GENERAL_DATA_TWO

    Private tOTALAMOUNTRULECENVATSField() As T_GENERAL_DATA_FOUR

    ''' <summary>
    ''' XmlArray names the wrapper and XmlArrayItem names each entry. A two-element array, for
    ''' example, is written as VALUE-EXEMPTED-GOODS-CLEAREDS with two VALUE-EXEMPTED-GOODS-CLEARED
    ''' children. With IsNullable:=False, a Nothing entry is left out rather than written as a nil
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("VALUE-EXEMPTED-GOODS-CLEARED", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("VALUE-EXEMPTED-GOODS-CLEAREDS")> _
    Public Property VALUEEXEMPTEDGOODSCLEAREDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.vALUEEXEMPTEDGOODSCLEAREDSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            ' The caller's array is kept by reference, so changing its elements later also changes
            ' what gets serialized.
            Me.vALUEEXEMPTEDGOODSCLEAREDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("VALUE-EXEMPTED-SERVICES-PROVIDEDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("VALUE-EXEMPTED-SERVICES-PROVIDED", IsNullable:=False)> _
    Public Property VALUEEXEMPTEDSERVICESPROVIDEDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.vALUEEXEMPTEDSERVICESPROVIDEDSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.vALUEEXEMPTEDSERVICESPROVIDEDSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("AMOUNT-PAID-RULE-SIX-CENVAT-CREDITS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("AMOUNT-PAID-RULE-SIX-CENVAT-CREDIT", IsNullable:=False)> _
    Public Property AMOUNTPAIDRULESIXCENVATCREDITS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.aMOUNTPAIDRULESIXCENVATCREDITSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.aMOUNTPAIDRULESIXCENVATCREDITSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("AMOUNT-PAID-RULE-SIX-CASH", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("AMOUNT-PAID-RULE-SIX-CASHS")> _
    Public Property AMOUNTPAIDRULESIXCASHS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.aMOUNTPAIDRULESIXCASHSField
        End Get
        Set(value As T_GENERAL_DATA_TWO())
            Me.aMOUNTPAIDRULESIXCASHSField = value
        End Set
    End Property

    ''' <summary>
    ''' The totals use T_GENERAL_DATA_FOUR rather than T_GENERAL_DATA_TWO, so each
    ''' TOTAL-AMOUNT-RULE-CENVAT item can carry an optional Duration attribute next to its text
    ''' value.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-AMOUNT-RULE-CENVATS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-AMOUNT-RULE-CENVAT", IsNullable:=False)> _
    Public Property TOTALAMOUNTRULECENVATS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.tOTALAMOUNTRULECENVATSField
        End Get
        Set(value As T_GENERAL_DATA_FOUR())
            Me.tOTALAMOUNTRULECENVATSField = value
        End Set
    End Property
End Class
End Namespace

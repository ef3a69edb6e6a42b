' Maps two return sections onto classes for XmlSerializer. ADVANCEPAYMENT holds three amount lists
' and a list of challan entries. PAIDSERVICE nests four single sections, two of which (STPAID and
' EDCESSPAID) declare the same eight lists with the same element names. No property holds logic:
' each one reads or writes its private backing field, so element names, wrapping and omission come
' entirely from the attributes. Callers may fill the object graph in any order before passing the
' root to the serializer, because no member depends on another being set first.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

''' <summary>
''' XmlRoot takes effect only when an ADVANCEPAYMENT instance is the top object given to
''' XmlSerializer. It then writes an ADVANCE-PAYMENT element in no namespace. AnonymousType makes
''' schema export emit this type inline rather than as a named type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", ElementName:="ADVANCE-PAYMENT", IsNullable:=False)> _
Public Class ADVANCEPAYMENT

    ''' <summary>
    ''' Stores the caller's array reference, not a copy. Changing an entry after assignment changes
    ''' what is serialized next, and the same holds for the other array fields in these classes.
    ''' </summary>
    Private aDVANCEPAYMENTAMOUNTDEPOSITEDSField() As T_GENERAL_DATA_ONE

    Private aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDSField() As T_GENERAL_DATA_ONE

    Private aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDSField() As T_GENERAL_DATA_ONE

    Private aDVANCEPAYMENTCHALLANNUMBERSField() As ADVANCEPAYMENTCHALLANNUMBER

    ''' <summary>
    ''' The array becomes one wrapper element with one child per entry. For example, two entries
    ''' give an ADVANCE-PAYMENT-AMOUNT-DEPOSITEDS element holding two
    ''' ADVANCE-PAYMENT-AMOUNT-DEPOSITED children. A Nothing array omits the wrapper, and an empty
    ''' array writes it with no children. Because IsNullable is False, Nothing entries are skipped:
    ''' three entries with a Nothing in the middle read back as two, with shifted indexes.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITEDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITED", IsNullable:=False)> _
    Public Property ADVANCEPAYMENTAMOUNTDEPOSITEDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCEPAYMENTAMOUNTDEPOSITEDSField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.aDVANCEPAYMENTAMOUNTDEPOSITEDSField = value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same wrapper and item rules under its own names. The three amount lists are
    ''' independent, so nothing requires their lengths to match.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITED", IsNullable:=False)> _
    Public Property ADVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDSField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDSField = value
        End Set
    End Property

    ''' <summary>
    ''' These element names differ from the previous list only by the SEC- prefix. A one-character
    ''' slip in either attribute string changes the element written and read, with no compile error.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("ADVANCE-SEC-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-SEC-EDU-CESS-PAYMENT-AMOUNT-DEPOSITED", IsNullable:=False)> _
    Public Property ADVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDSField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDSField = value
        End Set
    End Property

    ''' <summary>
    ''' Each challan entry is a full ADVANCEPAYMENTCHALLANNUMBER object. Inside this list it is
    ''' named by the item attribute here, not by that class's own XmlRoot name.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBERS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBER", IsNullable:=False)> _
    Public Property ADVANCEPAYMENTCHALLANNUMBERS() As ADVANCEPAYMENTCHALLANNUMBER()
        Get
            Return Me.aDVANCEPAYMENTCHALLANNUMBERSField
        End Get
        Set(value As ADVANCEPAYMENTCHALLANNUMBER())
            Me.aDVANCEPAYMENTCHALLANNUMBERSField = value
        End Set
    End Property
End Class

''' <summary>
''' Both values are strings, so no parsing, rounding or numeric check happens in either direction.
''' Whatever text is set is written unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", ElementName:="ADVANCE-PAYMENT-CHALLAN-NUMBER", IsNullable:=False)> _
Public Class ADVANCEPAYMENTCHALLANNUMBER

    Private cHALNNUMBERField As String

    Private aMOUNTField As String

    ''' <summary>
    ''' The hyphenated name must be given explicitly, because a VB identifier cannot contain a
    ''' hyphen.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CHALN-NUMBER")> _
    Public Property CHALNNUMBER() As String
        Get
            Return Me.cHALNNUMBERField
        End Get
        Set(value As String)
            Me.cHALNNUMBERField = value
        End Set
    End Property

    ''' <summary>
    ''' With no XmlElement attribute, the element name is taken from the property, so renaming the
    ''' property renames the XML element. A Nothing value omits the element, while an empty string
    ''' writes an empty one.
    ''' </summary>
    Public Property AMOUNT() As String
        Get
            Return Me.aMOUNTField
        End Get
        Set(value As String)
            Me.aMOUNTField = value
        End Set
    End Property
End Class

''' <summary>
''' Each of the four sections is a single nested object, not a list. A Nothing section is left out
''' of the output. A section absent from the input stays Nothing after reading, so code that reads
''' it must check before dereferencing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", ElementName:="PAID-SERVICE", IsNullable:=False)> _
Public Class PAIDSERVICE

    Private sTPAIDField As STPAID

    Private eDCESSPAIDField As EDCESSPAID

    Private hIGHEREDCESSPAIDField As HIGHEREDCESSPAID

    Private oTHERAMTSPAIDField As OTHERAMTSPAID

    ''' <summary>
    ''' Inside PAID-SERVICE, the name set here is the one used. The STPAID class's XmlRoot name
    ''' applies only when that class is serialized on its own, and changing one string does not
    ''' change the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ST-PAID")> _
    Public Property STPAID() As STPAID
        Get
            Return Me.sTPAIDField
        End Get
        Set(value As STPAID)
            Me.sTPAIDField = value
        End Set
    End Property

    ''' <summary>
    ''' EDCESSPAID has the same member list as STPAID, so the same breakdown appears under
    ''' ED-CESS-PAID with identical child element names.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-PAID")> _
    Public Property EDCESSPAID() As EDCESSPAID
        Get
            Return Me.eDCESSPAIDField
        End Get
        Set(value As EDCESSPAID)
            Me.eDCESSPAIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Like the two sections above, the element name comes from this attribute, and a Nothing value
    ''' writes nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("HIGHER-ED-CESS-PAID")> _
    Public Property HIGHEREDCESSPAID() As HIGHEREDCESSPAID
        Get
            Return Me.hIGHEREDCESSPAIDField
        End Get
        Set(value As HIGHEREDCESSPAID)
            Me.hIGHEREDCESSPAIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("OTHER-AMTS-PAID")> _
    Public Property OTHERAMTSPAID() As OTHERAMTSPAID
        Get
            Return Me.oTHERAMTSPAIDField
        End Get
        Set(value As OTHERAMTSPAID)
            Me.oTHERAMTSPAIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds eight independent wrapped lists: seven of T_GENERAL_DATA_ONE items and one of
''' T_GENERAL_DATA_THREE items. Nothing here computes TOTAL-TAX-PAIDS or checks it against the other
''' seven.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", ElementName:="ST-PAID", IsNullable:=False)> _
Public Class STPAID

    Private cASHSField() As T_GENERAL_DATA_ONE

    Private cENVATCRSField() As T_GENERAL_DATA_ONE

    Private tAXRULESIXONEASField() As T_GENERAL_DATA_ONE

    Private rULE63EXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private rULE64AEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private rULE64CEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private bOOK_GOVT_DEPT_ADJSField() As T_GENERAL_DATA_ONE

    Private tOTALTAXPAIDSField() As T_GENERAL_DATA_THREE

    ''' <summary>
    ''' With no XmlArray attribute, the wrapper takes the property name CASHS while each item is
    ''' named CASH. Renaming this property would change the wrapper and stop existing XML from being
    ''' read into it.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CASH", IsNullable:=False)> _
    Public Property CASHS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cASHSField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.cASHSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("CENVAT-CRS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CR", IsNullable:=False)> _
    Public Property CENVATCRS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cENVATCRSField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.cENVATCRSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("TAX-RULE-SIX-ONE-AS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("TAX-RULE-SIX-ONE-A", IsNullable:=False)> _
    Public Property TAXRULESIXONEAS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.tAXRULESIXONEASField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.tAXRULESIXONEASField = value
        End Set
    End Property

    ''' <summary>
    ''' The three RULE lists differ only in the rule segment of their names. Each is written and
    ''' read on its own, and a Nothing list writes no wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)> _
    Public Property RULE63EXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE63EXCESSPAIDEARLIERADJSField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.rULE63EXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)> _
    Public Property RULE64AEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64AEXCESSPAIDEARLIERADJSField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.rULE64AEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)> _
    Public Property RULE64CEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64CEXCESSPAIDEARLIERADJSField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.rULE64CEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    ''' <summary>
    ''' Again the wrapper name comes from the property, giving the underscored BOOK_GOVT_DEPT_ADJS
    ''' among hyphenated siblings. The item name keeps its underscores exactly as written.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("BOOK_GOVT_DEPT_ADJ", IsNullable:=False)> _
    Public Property BOOK_GOVT_DEPT_ADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.bOOK_GOVT_DEPT_ADJSField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.bOOK_GOVT_DEPT_ADJSField = value
        End Set
    End Property

    ''' <summary>
    ''' This is the only list in the class with T_GENERAL_DATA_THREE items, so entries from the
    ''' other lists cannot be assigned to it without conversion.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-TAX-PAIDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-TAX-PAID", IsNullable:=False)> _
    Public Property TOTALTAXPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALTAXPAIDSField
        End Get
        Set(value As T_GENERAL_DATA_THREE())
            Me.tOTALTAXPAIDSField = value
        End Set
    End Property
End Class

''' <summary>
''' Mirrors STPAID property for property, including the same element names and item types. The two
''' classes share no base type or interface, so code that fills both must handle each type
''' separately.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", ElementName:="ED-CESS-PAID", IsNullable:=False)> _
Public Class EDCESSPAID

    Private cASHSField() As T_GENERAL_DATA_ONE

    Private cENVATCRSField() As T_GENERAL_DATA_ONE

    Private tAXRULESIXONEASField() As T_GENERAL_DATA_ONE

    Private rULE63EXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private rULE64AEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private rULE64CEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private bOOK_GOVT_DEPT_ADJSField() As T_GENERAL_DATA_ONE

    Private tOTALTAXPAIDSField() As T_GENERAL_DATA_THREE

    <System.Xml.Serialization.XmlArrayItemAttribute("CASH", IsNullable:=False)> _
    Public Property CASHS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cASHSField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.cASHSField = value
        End Set
    End Property

    ''' <summary>
    ''' The attribute order is reversed compared with STPAID, which has no effect: the wrapper is
    ''' still CENVAT-CRS and each item CENVAT-CR.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CR", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("CENVAT-CRS")> _
    Public Property CENVATCRS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cENVATCRSField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.cENVATCRSField = value
        End Set
    End Property

    ''' <summary>
    ''' The same reversal applies here, and the output is still TAX-RULE-SIX-ONE-AS wrapping
    ''' TAX-RULE-SIX-ONE-A items.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("TAX-RULE-SIX-ONE-A", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute("TAX-RULE-SIX-ONE-AS")> _
    Public Property TAXRULESIXONEAS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.tAXRULESIXONEASField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.tAXRULESIXONEASField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)> _
    Public Property RULE63EXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE63EXCESSPAIDEARLIERADJSField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.rULE63EXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)> _
    Public Property RULE64AEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64AEXCESSPAIDEARLIERADJSField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.rULE64AEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)> _
    Public Property RULE64CEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64CEXCESSPAIDEARLIERADJSField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.rULE64CEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    ''' <summary>
    ''' The wrapper name again comes from the property, giving the same BOOK_GOVT_DEPT_ADJS element
    ''' as in STPAID.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("BOOK_GOVT_DEPT_ADJ", IsNullable:=False)> _
    Public Property BOOK_GOVT_DEPT_ADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.bOOK_GOVT_DEPT_ADJSField
        End Get
        Set(value As T_GENERAL_DATA_ONE())
            Me.bOOK_GOVT_DEPT_ADJSField = value
        End Set
    End Property

    ''' <summary>
    ''' As in STPAID, the totals use T_GENERAL_DATA_THREE items and are not derived from the other
    ''' lists.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-TAX-PAIDS"), _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-TAX-PAID", IsNullable:=False)> _
    Public Property TOTALTAXPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALTAXPAIDSField
        End Get
        Set(value As T_GENERAL_DATA_THREE())
            Me.tOTALTAXPAIDSField = value
        End Set
    End Property
End Class

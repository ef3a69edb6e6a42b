' Defines XML-serializable container types. Each one maps a root element in no namespace to a
' single array of repeated child elements. Every class holds one private array field behind a
' read/write property, and XmlSerializer works only through that property. On writing, it emits
' one child per array item in index order, named by the property's XmlElement attribute. On
' reading, it collects the matching children in document order into an array and assigns it
' through the setter. The classes share no state and need no call order, and the T_GENERAL_DATA_
' types and CHALLANNUMBER decide what each child contains.
Option Explicit On
Option Strict On

Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMT-RECD-PURE-AGENTS", [Namespace]:="", IsNullable:=False)> _
Public Class AMTRECDPUREAGENTS

    ''' <summary>
    ''' Holds the AMT-RECD-PURE-AGENT items. It starts as Nothing and changes only through the
    ''' property setter, so code that reads it must check for Nothing before using Length or
    ''' looping.
    ''' </summary>
    Private aMTRECDPUREAGENTField() As T_GENERAL_DATA_PAYABLE

    ''' <summary>
    ''' The hyphenated name cannot be a VB identifier, so this attribute supplies the element name.
    ''' There is no wrapper element, so the items sit directly under the root: two items serialize
    ''' as AMT-RECD-PURE-AGENTS holding two sibling AMT-RECD-PURE-AGENT elements. Renaming the
    ''' property leaves the XML unchanged, but editing this string stops existing documents from
    ''' being read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AMT-RECD-PURE-AGENT")> _
    Public Property AMTRECDPUREAGENT() As T_GENERAL_DATA_PAYABLE()
        Get
            ' Returns the stored array itself, not a copy. Assigning to an element of the returned
            ' array therefore changes this object's content directly.
            Return Me.aMTRECDPUREAGENTField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            ' Replaces the whole array reference. Arrays have a fixed length, so adding an item
            ' means building a larger array and assigning it back here. For example, ReDim
            ' Preserve from length 2 to 3 allocates a new array.
            Me.aMTRECDPUREAGENTField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("NET-TAXABLE-VALUES", [Namespace]:="", IsNullable:=False)> _
Public Class NETTAXABLEVALUES

    ''' <summary>
    ''' Holds T_GENERAL_DATA_FIVE items, the same item type used by LESSRDCESSPAYABLES and
    ''' EDCESSPAYABLES. An array can be handed between those wrappers without conversion, but it
    ''' then serializes under the other wrapper's element names.
    ''' </summary>
    Private nETTAXABLEVALUEField() As T_GENERAL_DATA_FIVE

    ''' <summary>
    ''' Each array item becomes one NET-TAXABLE-VALUE element directly under NET-TAXABLE-VALUES. An
    ''' empty array and Nothing both produce no children, so the XML alone cannot tell those two
    ''' cases apart after a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("NET-TAXABLE-VALUE")> _
    Public Property NETTAXABLEVALUE() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.nETTAXABLEVALUEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FIVE())
            Me.nETTAXABLEVALUEField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("LESS-RD-CESS-PAYABLES", [Namespace]:="", IsNullable:=False)> _
Public Class LESSRDCESSPAYABLES

    ''' <summary>
    ''' Keeps LESS-RD-CESS-PAYABLE entries in document order. Duplicates stay as separate items,
    ''' because neither this class nor XmlSerializer merges or sorts them.
    ''' </summary>
    Private lESSRDCESSPAYABLEField() As T_GENERAL_DATA_FIVE

    ''' <summary>
    ''' The class-level XmlRootAttribute fixes the root as LESS-RD-CESS-PAYABLES. A serializer built
    ''' for this type throws on Deserialize when the document's root element has any other name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("LESS-RD-CESS-PAYABLE")> _
    Public Property LESSRDCESSPAYABLE() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.lESSRDCESSPAYABLEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FIVE())
            Me.lESSRDCESSPAYABLEField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("NET-TAX-PAYABLES", [Namespace]:="", IsNullable:=False)> _
Public Class NETTAXPAYABLES

    ''' <summary>
    ''' This is the only wrapper here whose items are T_GENERAL_DATA_THREE. Output order follows the
    ''' array index, so index 0 becomes the first NET-TAX-PAYABLE child.
    ''' </summary>
    Private nETTAXPAYABLEField() As T_GENERAL_DATA_THREE

    ''' <summary>
    ''' XmlElement keeps the items flat under NET-TAX-PAYABLES. Changing it to XmlArray with
    ''' XmlArrayItem would add an intermediate element and change the document shape.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("NET-TAX-PAYABLE")> _
    Public Property NETTAXPAYABLE() As T_GENERAL_DATA_THREE()
        Get
            Return Me.nETTAXPAYABLEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            ' Assigning Nothing leaves the next serialization with no NET-TAX-PAYABLE children
            ' instead of raising an error.
            Me.nETTAXPAYABLEField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SPECIFIC-CLAMD-DETAILS", [Namespace]:="", IsNullable:=False)> _
Public Class SPECIFICCLAMDDETAILS

    ''' <summary>
    ''' Items are T_GENERAL_DATA_SPEC, which no other wrapper in this file uses. The child's name
    ''' comes from the attribute below, not from the item type's own name.
    ''' </summary>
    Private sPECIFICCLAMDDETAILField() As T_GENERAL_DATA_SPEC

    ''' <summary>
    ''' Two items serialize as SPECIFIC-CLAMD-DETAILS containing two SPECIFIC-CLAMD-DETAIL siblings,
    ''' each holding whatever T_GENERAL_DATA_SPEC writes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SPECIFIC-CLAMD-DETAIL")> _
    Public Property SPECIFICCLAMDDETAIL() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.sPECIFICCLAMDDETAILField
        End Get
        Set(ByVal value As T_GENERAL_DATA_SPEC())
            Me.sPECIFICCLAMDDETAILField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SPECIFIC-CLAMD-AMOUNTS", [Namespace]:="", IsNullable:=False)> _
Public Class SPECIFICCLAMDAMOUNTS

    ''' <summary>
    ''' Shares the T_GENERAL_DATA_PAYABLE item type with AMTRECDPUREAGENTS. In XML, only the root
    ''' and child element names tell the two wrappers apart.
    ''' </summary>
    Private sPECIFICCLAMDAMOUNTField() As T_GENERAL_DATA_PAYABLE

    ''' <summary>
    ''' XML names are case-sensitive, so incoming documents must match this string exactly. A
    ''' lowercase specific-clamd-amount child would not be collected into the array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SPECIFIC-CLAMD-AMOUNT")> _
    Public Property SPECIFICCLAMDAMOUNT() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sPECIFICCLAMDAMOUNTField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.sPECIFICCLAMDAMOUNTField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTNS", [Namespace]:="", IsNullable:=False)> _
Public Class TOTALAMOUNTCLAMDDEDUCTNS

    ''' <summary>
    ''' TOTAL-AMOUNT-CLAMD-DEDUCTN items use T_GENERAL_DATA_TWO, the item type shared by the largest
    ''' group of wrappers in this file. Code that processes one of these arrays can handle the
    ''' others the same way.
    ''' </summary>
    Private tOTALAMOUNTCLAMDDEDUCTNField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' Children with any other name under this root are skipped rather than raising an error, and
    ''' the array is built from the remaining matches. For example, three matching children plus one
    ''' misspelled one give an array of length 3.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTN")> _
    Public Property TOTALAMOUNTCLAMDDEDUCTN() As T_GENERAL_DATA_TWO()
        Get
            Return Me.tOTALAMOUNTCLAMDDEDUCTNField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.tOTALAMOUNTCLAMDDEDUCTNField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CAPITAL-GOODS", [Namespace]:="", IsNullable:=False)> _
Public Class CAPITALGOODS

    ''' <summary>
    ''' One CAPITALGOODS object carries any number of CAPITAL-GOOD items, including none.
    ''' </summary>
    Private cAPITALGOODField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("CAPITAL-GOOD")> _
    Public Property CAPITALGOOD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cAPITALGOODField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            ' Assigning a different array drops the previous items from this object. The old array
            ' itself is left untouched for any code that still holds it.
            Me.cAPITALGOODField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class CASHS

    ''' <summary>
    ''' This class's XmlRootAttribute, unlike the others, names no element, so XmlSerializer uses
    ''' the class name and the root element is CASHS. Renaming this class changes the XML root,
    ''' whereas renaming the other classes here would not.
    ''' </summary>
    Private cASHField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' Items are T_GENERAL_DATA_ONE written as CASH elements. For example, a three-item array gives
    ''' CASHS containing three CASH siblings in index order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CASH")> _
    Public Property CASH() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cASHField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.cASHField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SHEC-CENVAT-CLO-BALS", [Namespace]:="", IsNullable:=False)> _
Public Class SHECCENVATCLOBALS

    ''' <summary>
    ''' Items are T_GENERAL_DATA_FOUR, the type shared with EDUCENVATCLOBALS, CENVATCLOBALS and
    ''' three more wrappers further down.
    ''' </summary>
    Private sHECCENVATCLOBALField() As T_GENERAL_DATA_FOUR

    ''' <summary>
    ''' SerializableAttribute on the class lets formatter-based serialization copy this private
    ''' field by its name, separately from the XML attributes. The field name matters on that path,
    ''' while the element name here matters to XmlSerializer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SHEC-CENVAT-CLO-BAL")> _
    Public Property SHECCENVATCLOBAL() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.sHECCENVATCLOBALField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.sHECCENVATCLOBALField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EDU-CENVAT-CLO-BALS", [Namespace]:="", IsNullable:=False)> _
Public Class EDUCENVATCLOBALS

    ''' <summary>
    ''' Deserializing builds a new array and new item objects. Nothing from an earlier instance is
    ''' reused, even when the XML content is identical.
    ''' </summary>
    Private eDUCENVATCLOBALField() As T_GENERAL_DATA_FOUR

    ''' <summary>
    ''' Because of DebuggerStepThroughAttribute on the class, stepping through code in a debugger
    ''' passes over this accessor. Inspect it with a breakpoint inside the accessor.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("EDU-CENVAT-CLO-BAL")> _
    Public Property EDUCENVATCLOBAL() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.eDUCENVATCLOBALField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.eDUCENVATCLOBALField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CENVAT-CLO-BALS", [Namespace]:="", IsNullable:=False)> _
Public Class CENVATCLOBALS

    ''' <summary>
    ''' Has the same layout as the two wrappers above. Only the CENVAT-CLO-BAL child name and the
    ''' CENVAT-CLO-BALS root separate its XML from theirs.
    ''' </summary>
    Private cENVATCLOBALField() As T_GENERAL_DATA_FOUR

    <System.Xml.Serialization.XmlElementAttribute("CENVAT-CLO-BAL")> _
    Public Property CENVATCLOBAL() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.cENVATCLOBALField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            ' The setter does no validation, so any array, including one with Nothing entries, is
            ' stored as given.
            Me.cENVATCLOBALField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CENVAT-CRS", [Namespace]:="", IsNullable:=False)> _
Public Class CENVATCRS

    ''' <summary>
    ''' CENVAT-CR items use T_GENERAL_DATA_ONE, the same type as CASHS and the two arrear wrappers
    ''' further down.
    ''' </summary>
    Private cENVATCRField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' One item serializes as CENVAT-CRS holding a single CENVAT-CR element. Zero items give a
    ''' CENVAT-CRS root with no children.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CENVAT-CR")> _
    Public Property CENVATCR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cENVATCRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.cENVATCRField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CHALLAN-NUMBERS", [Namespace]:="", IsNullable:=False)> _
Public Class CHALLANNUMBERS

    ''' <summary>
    ''' This is the only wrapper here whose items are not one of the T_GENERAL_DATA_ types. Each
    ''' entry is a CHALLANNUMBER object.
    ''' </summary>
    Private cHALLANNUMBERField() As CHALLANNUMBER

    ''' <summary>
    ''' The property and its item type share the name CHALLANNUMBER, and the As clause resolves to
    ''' the type. The attribute keeps the XML child named CHALLAN-NUMBER whatever the property is
    ''' called.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CHALLAN-NUMBER")> _
    Public Property CHALLANNUMBER() As CHALLANNUMBER()
        Get
            Return Me.cHALLANNUMBERField
        End Get
        Set(ByVal value As CHALLANNUMBER())
            Me.cHALLANNUMBERField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EDU-CLOSING-BALANCES", [Namespace]:="", IsNullable:=False)> _
Public Class EDUCLOSINGBALANCES

    ''' <summary>
    ''' EDU-CLOSING-BALANCE items are T_GENERAL_DATA_FOUR, like the CLO-BAL wrappers above. Values
    ''' can be copied between these arrays item by item without conversion.
    ''' </summary>
    Private eDUCLOSINGBALANCEField() As T_GENERAL_DATA_FOUR

    ''' <summary>
    ''' Each item becomes one EDU-CLOSING-BALANCE child under EDU-CLOSING-BALANCES, in index order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("EDU-CLOSING-BALANCE")> _
    Public Property EDUCLOSINGBALANCE() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.eDUCLOSINGBALANCEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.eDUCLOSINGBALANCEField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SHE-CLOSING-BALANCES", [Namespace]:="", IsNullable:=False)> _
Public Class SHECLOSINGBALANCES

    ''' <summary>
    ''' A new SHECLOSINGBALANCES has no array at all, so callers must check for Nothing before
    ''' reading Length.
    ''' </summary>
    Private sHECLOSINGBALANCEField() As T_GENERAL_DATA_FOUR

    <System.Xml.Serialization.XmlElementAttribute("SHE-CLOSING-BALANCE")> _
    Public Property SHECLOSINGBALANCE() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.sHECLOSINGBALANCEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.sHECLOSINGBALANCEField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CLOSING-BALANCES", [Namespace]:="", IsNullable:=False)> _
Public Class CLOSINGBALANCES

    ''' <summary>
    ''' Item count equals the array's Length. For example, a CLOSING-BALANCES root containing four
    ''' CLOSING-BALANCE children reads back as an array of length 4.
    ''' </summary>
    Private cLOSINGBALANCEField() As T_GENERAL_DATA_FOUR

    <System.Xml.Serialization.XmlElementAttribute("CLOSING-BALANCE")> _
    Public Property CLOSINGBALANCE() As T_GENERAL_DATA_FOUR()
        Get
            ' Returns Nothing until something is assigned, so a For Each over this property on a
            ' fresh instance throws NullReferenceException.
            Return Me.cLOSINGBALANCEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.cLOSINGBALANCEField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EDU-CESS-NO-DSTRBTD-CRS", [Namespace]:="", IsNullable:=False)> _
Public Class EDUCESSNODSTRBTDCRS

    ''' <summary>
    ''' Holds T_GENERAL_DATA_TWO items. The child name EDU-CESS-NO-DSTRBTD-CR differs from the root
    ''' only by the root's trailing S.
    ''' </summary>
    Private eDUCESSNODSTRBTDCRField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("EDU-CESS-NO-DSTRBTD-CR")> _
    Public Property EDUCESSNODSTRBTDCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUCESSNODSTRBTDCRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eDUCESSNODSTRBTDCRField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SHE-CESS-NO-DSTRBTD-CRS", [Namespace]:="", IsNullable:=False)> _
Public Class SHECESSNODSTRBTDCRS

    ''' <summary>
    ''' Has the same shape as EDUCESSNODSTRBTDCRS, and only the element names keep the two apart.
    ''' Swapping their arrays swaps which root the data is written under.
    ''' </summary>
    Private sHECESSNODSTRBTDCRField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("SHE-CESS-NO-DSTRBTD-CR")> _
    Public Property SHECESSNODSTRBTDCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECESSNODSTRBTDCRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECESSNODSTRBTDCRField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CREDIT-NOT-ELIGIBLE-DISTRIBUTIONS", [Namespace]:="", IsNullable:=False)> _
Public Class CREDITNOTELIGIBLEDISTRIBUTIONS

    ''' <summary>
    ''' A document carrying five CREDIT-NOT-ELIGIBLE-DISTRIBUTION children yields an array of length
    ''' 5 in the same order.
    ''' </summary>
    Private cREDITNOTELIGIBLEDISTRIBUTIONField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("CREDIT-NOT-ELIGIBLE-DISTRIBUTION")> _
    Public Property CREDITNOTELIGIBLEDISTRIBUTION() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cREDITNOTELIGIBLEDISTRIBUTIONField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            ' The new array is stored by reference, so later changes the caller makes to that same
            ' array also show up here.
            Me.cREDITNOTELIGIBLEDISTRIBUTIONField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("DIRECT-INPUT-SERVICES-RECDS", [Namespace]:="", IsNullable:=False)> _
Public Class DIRECTINPUTSERVICESRECDS

    ''' <summary>
    ''' The array is this class's only content, so the DIRECT-INPUT-SERVICES-RECDS root carries no
    ''' attributes or text of its own.
    ''' </summary>
    Private dIRECTINPUTSERVICESRECDField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("DIRECT-INPUT-SERVICES-RECD")> _
    Public Property DIRECTINPUTSERVICESRECD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.dIRECTINPUTSERVICESRECDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.dIRECTINPUTSERVICESRECDField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EDU-CESS-DSTRBTD-CRS", [Namespace]:="", IsNullable:=False)> _
Public Class EDUCESSDSTRBTDCRS

    ''' <summary>
    ''' EDU-CESS-DSTRBTD-CR items pair with SHECESSDSTRBTDCRS below, which has the same item type
    ''' under different names.
    ''' </summary>
    Private eDUCESSDSTRBTDCRField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' AnonymousType on the class means a schema exported from these types describes this root's
    ''' content inline rather than as a named type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("EDU-CESS-DSTRBTD-CR")> _
    Public Property EDUCESSDSTRBTDCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUCESSDSTRBTDCRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eDUCESSDSTRBTDCRField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SHE-CESS-DSTRBTD-CRS", [Namespace]:="", IsNullable:=False)> _
Public Class SHECESSDSTRBTDCRS

    ''' <summary>
    ''' If the array holds the same object twice, it is written as two separate SHE-CESS-DSTRBTD-CR
    ''' children and reads back as two distinct objects. XmlSerializer does not keep shared
    ''' references.
    ''' </summary>
    Private sHECESSDSTRBTDCRField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("SHE-CESS-DSTRBTD-CR")> _
    Public Property SHECESSDSTRBTDCR() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECESSDSTRBTDCRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECESSDSTRBTDCRField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("DITRIBUTED-CREDITS", [Namespace]:="", IsNullable:=False)> _
Public Class DITRIBUTEDCREDITS

    ''' <summary>
    ''' DITRIBUTED-CREDIT items of T_GENERAL_DATA_TWO, held in document order.
    ''' </summary>
    Private dITRIBUTEDCREDITField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' Documents must spell the child exactly as this string does for the items to be collected.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DITRIBUTED-CREDIT")> _
    Public Property DITRIBUTEDCREDIT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.dITRIBUTEDCREDITField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.dITRIBUTEDCREDITField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ED-CESS-CASH-ARREARS", [Namespace]:="", IsNullable:=False)> _
Public Class EDCESSCASHARREARS

    ''' <summary>
    ''' ED-CESS-CASH-ARREAR items share T_GENERAL_DATA_ONE with CASHS and CENVATCRS.
    ''' </summary>
    Private eDCESSCASHARREARField() As T_GENERAL_DATA_ONE

    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-CASH-ARREAR")> _
    Public Property EDCESSCASHARREAR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.eDCESSCASHARREARField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.eDCESSCASHARREARField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ED-CESS-CR-ARREARS", [Namespace]:="", IsNullable:=False)> _
Public Class EDCESSCRARREARS

    ''' <summary>
    ''' Has the same shape as EDCESSCASHARREARS, and only the element names set them apart.
    ''' </summary>
    Private eDCESSCRARREARField() As T_GENERAL_DATA_ONE

    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-CR-ARREAR")> _
    Public Property EDCESSCRARREAR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.eDCESSCRARREARField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.eDCESSCRARREARField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ED-CESS-PAYABLES", [Namespace]:="", IsNullable:=False)> _
Public Class EDCESSPAYABLES

    ''' <summary>
    ''' ED-CESS-PAYABLE items are T_GENERAL_DATA_FIVE, the same type as NETTAXABLEVALUES and
    ''' LESSRDCESSPAYABLES near the top of the file.
    ''' </summary>
    Private eDCESSPAYABLEField() As T_GENERAL_DATA_FIVE

    ''' <summary>
    ''' The root is declared with an empty namespace. An input whose ED-CESS-PAYABLES root declares
    ''' a default namespace does not match, and Deserialize throws.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-PAYABLE")> _
    Public Property EDCESSPAYABLE() As T_GENERAL_DATA_FIVE()
        Get
            Return Me.eDCESSPAYABLEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FIVE())
            Me.eDCESSPAYABLEField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SHEC-IP-CAPITAL-GOODS-REM-CLEARANCES", [Namespace]:="", IsNullable:=False)> _
Public Class SHECIPCAPITALGOODSREMCLEARANCES

    ''' <summary>
    ''' SHEC-IP-CAPITAL-GOODS-REM-CLEARANCE items of T_GENERAL_DATA_TWO, matched by the exact name
    ''' in the attribute below.
    ''' </summary>
    Private sHECIPCAPITALGOODSREMCLEARANCEField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' Two items serialize as one SHEC-IP-CAPITAL-GOODS-REM-CLEARANCES root with two sibling
    ''' SHEC-IP-CAPITAL-GOODS-REM-CLEARANCE children.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SHEC-IP-CAPITAL-GOODS-REM-CLEARANCE")> _
    Public Property SHECIPCAPITALGOODSREMCLEARANCE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECIPCAPITALGOODSREMCLEARANCEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECIPCAPITALGOODSREMCLEARANCEField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("EDU-IP-CAPITAL-GOODS-REM-CLEARANCES", [Namespace]:="", IsNullable:=False)> _
Public Class EDUIPCAPITALGOODSREMCLEARANCES

    ''' <summary>
    ''' Pairs with SHECIPCAPITALGOODSREMCLEARANCES above, using the same item type under EDU- names.
    ''' </summary>
    Private eDUIPCAPITALGOODSREMCLEARANCEField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("EDU-IP-CAPITAL-GOODS-REM-CLEARANCE")> _
    Public Property EDUIPCAPITALGOODSREMCLEARANCE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUIPCAPITALGOODSREMCLEARANCEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eDUIPCAPITALGOODSREMCLEARANCEField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SHEC-CESS-PYMNTS", [Namespace]:="", IsNullable:=False)> _
Public Class SHECCESSPYMNTS

    ''' <summary>
    ''' SHEC-CESS-PYMNT items of T_GENERAL_DATA_TWO, kept in document order.
    ''' </summary>
    Private sHECCESSPYMNTField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("SHEC-CESS-PYMNT")> _
    Public Property SHECCESSPYMNT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECCESSPYMNTField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.sHECCESSPYMNTField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ED-CESS-PYMNTS", [Namespace]:="", IsNullable:=False)> _
Public Class EDCESSPYMNTS

    ''' <summary>
    ''' ED-CESS-PYMNT items use the same type as SHECCESSPYMNTS, so their arrays are interchangeable
    ''' apart from the element names they serialize under.
    ''' </summary>
    Private eDCESSPYMNTField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-PYMNT")> _
    Public Property EDCESSPYMNT() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDCESSPYMNTField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.eDCESSPYMNTField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("PYMNT-SHEC-CESS-GOODS-SERVICES", [Namespace]:="", IsNullable:=False)> _
Public Class PYMNTSHECCESSGOODSSERVICES

    ''' <summary>
    ''' PYMNT-SHEC-CESS-GOODS-SERVICE items of T_GENERAL_DATA_TWO. An empty array and Nothing both
    ''' write a root with no children.
    ''' </summary>
    Private pYMNTSHECCESSGOODSSERVICEField() As T_GENERAL_DATA_TWO

    <System.Xml.Serialization.XmlElementAttribute("PYMNT-SHEC-CESS-GOODS-SERVICE")> _
    Public Property PYMNTSHECCESSGOODSSERVICE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTSHECCESSGOODSSERVICEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            ' Stores the caller's array as given, with no copy or check. The next serialization
            ' reflects its contents at that moment.
            Me.pYMNTSHECCESSGOODSSERVICEField = value
        End Set
    End Property

End Class

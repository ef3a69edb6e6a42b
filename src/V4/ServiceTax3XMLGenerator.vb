' Maps sections of a service-tax XML document onto classes that XmlSerializer reads and writes.
' Each public property stores its value in one private field and returns it unchanged, and its
' attributes set the hyphenated element name that appears in the XML. Objects nest: ADVANCEPAYMENT
' holds lists of deposited amounts and ADVANCEPAYMENTCHALLANNUMBER rows, PAIDSERVICE holds STPAID,
' EDCESSPAID and two further children, and SERVICETAXPAYABLERECEPIENT holds a
' GRAMTRECDMNYRECEPIENT, a VALSTEXEMPTRECEPIENT and eight lists. Callers fill the graph through
' setters and hand the top object to the serializer, or deserialize and read back through getters.
' The backing fields are the only state, and no call order is required.
Imports System.Xml.Serialization

Namespace V4

    ''' <summary>
    ''' AnonymousType:=True stops the serializer from emitting a named schema type for this class.
    ''' The XmlRoot name applies only when an ADVANCEPAYMENT is the document root, and the empty
    ''' namespace keeps the root unqualified. DebuggerStepThrough makes the debugger step over these
    ''' simple accessors. Each class in the file has no explicit constructor and so relies on the
    ''' implicit public parameterless one, which the serializer needs in order to create instances
    ''' during deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("ADVANCE-PAYMENT", [Namespace]:="", IsNullable:=False)> _
    Public Class ADVANCEPAYMENT

        ''' <summary>
        ''' Holds the deposited-amount list. It starts as Nothing, and while it stays Nothing the
        ''' serializer writes no ADVANCE-PAYMENT-AMOUNT-DEPOSITEDS wrapper element at all.
        ''' </summary>
        Private aDVANCEPAYMENTAMOUNTDEPOSITEDSField() As T_GENERAL_DATA_ONE

        ''' <summary>
        ''' Holds the education-cess counterpart of the deposited-amount list and uses the same item
        ''' type.
        ''' </summary>
        Private aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDSField() As T_GENERAL_DATA_ONE

        ''' <summary>
        ''' Holds the secondary-education-cess counterpart. All three amount lists share
        ''' T_GENERAL_DATA_ONE, so the three arrays are interchangeable in type but are written
        ''' under different element names.
        ''' </summary>
        Private aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDSField() As T_GENERAL_DATA_ONE

        ''' <summary>
        ''' Holds challan rows. These are full ADVANCEPAYMENTCHALLANNUMBER objects rather than
        ''' T_GENERAL_DATA_ONE entries.
        ''' </summary>
        Private aDVANCEPAYMENTCHALLANNUMBERSField() As ADVANCEPAYMENTCHALLANNUMBER

        ''' <summary>
        ''' XmlArray names the wrapper element and XmlArrayItem names each entry. An array of two
        ''' entries therefore writes one ADVANCE-PAYMENT-AMOUNT-DEPOSITEDS element containing two
        ''' ADVANCE-PAYMENT-AMOUNT-DEPOSITED elements. IsNullable:=False on the item means a Nothing
        ''' slot in the array is skipped rather than written as an xsi:nil placeholder.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITEDS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITED", IsNullable:=False)> _
        Public Property ADVANCEPAYMENTAMOUNTDEPOSITEDS() As T_GENERAL_DATA_ONE()
            Get
                ' Returns the stored array reference itself. Edits a caller makes to its elements
                ' after reading it are therefore seen by the next serialization.
                Return Me.aDVANCEPAYMENTAMOUNTDEPOSITEDSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                ' Stores the given array as-is, with no copy and no check. Nothing removes the
                ' wrapper element from the output, while an empty array still produces an empty
                ' wrapper element.
                Me.aDVANCEPAYMENTAMOUNTDEPOSITEDSField = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same wrapper-and-item pattern as the deposited amounts. The item tag is the
        ''' singular of the wrapper tag, with the trailing S dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITED", IsNullable:=False)> _
        Public Property ADVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDS() As T_GENERAL_DATA_ONE()
            Get
                Return Me.aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDSField = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same pattern again. The SEC in both tag strings must match the XML exactly,
        ''' because deserialization looks elements up by these names.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("ADVANCE-SEC-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-SEC-EDU-CESS-PAYMENT-AMOUNT-DEPOSITED", IsNullable:=False)> _
        Public Property ADVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDS() As T_GENERAL_DATA_ONE()
            Get
                Return Me.aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDSField = value
            End Set
        End Property

        ''' <summary>
        ''' Each entry is written under the ADVANCE-PAYMENT-CHALLAN-NUMBER item name set here. Its
        ''' CHALN-NUMBER and AMOUNT children come from the row class. The row class's own XmlRoot is
        ''' used only when a row is serialized on its own as a document.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBERS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBER", IsNullable:=False)> _
        Public Property ADVANCEPAYMENTCHALLANNUMBERS() As ADVANCEPAYMENTCHALLANNUMBER()
            Get
                Return Me.aDVANCEPAYMENTCHALLANNUMBERSField
            End Get
            Set(ByVal value As ADVANCEPAYMENTCHALLANNUMBER())
                Me.aDVANCEPAYMENTCHALLANNUMBERSField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Represents one challan row with two text values, written as child elements in the order
    ''' their properties are declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBER", [Namespace]:="", IsNullable:=False)> _
    Public Class ADVANCEPAYMENTCHALLANNUMBER

        ''' <summary>
        ''' The challan number is kept as a string. It is written verbatim, and when it is Nothing
        ''' its element is left out.
        ''' </summary>
        Private cHALNNUMBERField As String

        ''' <summary>
        ''' The amount is also kept as text. No numeric parsing, rounding or formatting happens
        ''' here, so a value such as "1500.00" is written exactly as set.
        ''' </summary>
        Private aMOUNTField As String

        ''' <summary>
        ''' Renames the element to CHALN-NUMBER. Without this attribute the tag would be
        ''' CHALNNUMBER.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CHALN-NUMBER")> _
        Public Property CHALNNUMBER() As String
            Get
                Return Me.cHALNNUMBERField
            End Get
            Set(ByVal value As String)
                Me.cHALNNUMBERField = value
            End Set
        End Property

        ''' <summary>
        ''' Has no XmlElement attribute, so the serializer uses the property name itself and writes
        ''' an AMOUNT element. Renaming this property would change the XML tag.
        ''' </summary>
        Public Property AMOUNT() As String
            Get
                Return Me.aMOUNTField
            End Get
            Set(ByVal value As String)
                Me.aMOUNTField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Groups four child sections. Each child is a single nested element rather than a list, and a
    ''' child left as Nothing produces no element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("PAID-SERVICE", [Namespace]:="", IsNullable:=False)> _
    Public Class PAIDSERVICE

        ''' <summary>
        ''' Holds a single object reference, not an array. The whole ST-PAID section is therefore
        ''' present or absent as a unit.
        ''' </summary>
        Private sTPAIDField As STPAID

        Private eDCESSPAIDField As EDCESSPAID

        Private hIGHEREDCESSPAIDField As HIGHEREDCESSPAID

        Private oTHERAMTSPAIDField As OTHERAMTSPAID

        ''' <summary>
        ''' XmlElement on a class-typed property writes the STPAID object's own properties nested
        ''' inside an ST-PAID element. When the object is nested, this name governs, although it
        ''' matches STPAID's XmlRoot.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ST-PAID")> _
        Public Property STPAID() As STPAID
            Get
                Return Me.sTPAIDField
            End Get
            Set(ByVal value As STPAID)
                Me.sTPAIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Writes the EDCESSPAID object under ED-CESS-PAID. That class has the same inner layout as
        ''' STPAID.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ED-CESS-PAID")> _
        Public Property EDCESSPAID() As EDCESSPAID
            Get
                Return Me.eDCESSPAIDField
            End Get
            Set(ByVal value As EDCESSPAID)
                Me.eDCESSPAIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Maps the higher-education-cess section to a single HIGHER-ED-CESS-PAID element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("HIGHER-ED-CESS-PAID")> _
        Public Property HIGHEREDCESSPAID() As HIGHEREDCESSPAID
            Get
                Return Me.hIGHEREDCESSPAIDField
            End Get
            Set(ByVal value As HIGHEREDCESSPAID)
                Me.hIGHEREDCESSPAIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Maps the remaining paid amounts to a single OTHER-AMTS-PAID element. Like its siblings,
        ''' it is omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("OTHER-AMTS-PAID")> _
        Public Property OTHERAMTSPAID() As OTHERAMTSPAID
            Get
                Return Me.oTHERAMTSPAIDField
            End Get
            Set(ByVal value As OTHERAMTSPAID)
                Me.oTHERAMTSPAIDField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Lists the payment sources for the tax paid. It declares the same eight members and the same
    ''' element names as EDCESSPAID, but the two classes are separate types, so a change to one
    ''' leaves the other's XML unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("ST-PAID", [Namespace]:="", IsNullable:=False)> _
    Public Class STPAID

        ''' <summary>
        ''' No Order is set on any member, so element order comes from member order rather than an
        ''' explicit index. Moving a property declaration can change the element sequence in the
        ''' output.
        ''' </summary>
        Private cASHSField() As T_GENERAL_DATA_ONE

        Private cENVATCRSField() As T_GENERAL_DATA_ONE

        Private tAXRULESIXONEASField() As T_GENERAL_DATA_ONE

        Private rULE63EXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

        Private rULE64AEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

        Private rULE64CEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

        Private bOOK_GOVT_DEPT_ADJSField() As T_GENERAL_DATA_ONE

        ''' <summary>
        ''' Holds the totals, which use T_GENERAL_DATA_THREE. The seven source lists above all use
        ''' T_GENERAL_DATA_ONE.
        ''' </summary>
        Private tOTALTAXPAIDSField() As T_GENERAL_DATA_THREE

        ''' <summary>
        ''' Only XmlArrayItem is given, so the wrapper element takes the property name CASHS and
        ''' each entry is written as CASH. Renaming the property changes the wrapper tag.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("CASH", IsNullable:=False)> _
        Public Property CASHS() As T_GENERAL_DATA_ONE()
            Get
                Return Me.cASHSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.cASHSField = value
            End Set
        End Property

        ''' <summary>
        ''' CENVAT-CRS wraps CENVAT-CR entries. These follow the same hyphenated naming used by the
        ''' other explicit wrappers.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("CENVAT-CRS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CR", IsNullable:=False)> _
        Public Property CENVATCRS() As T_GENERAL_DATA_ONE()
            Get
                Return Me.cENVATCRSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.cENVATCRSField = value
            End Set
        End Property

        ''' <summary>
        ''' The wrapper and item names spell the rule number out in words (SIX-ONE), unlike the
        ''' digit-based RULE-6-... names that follow.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("TAX-RULE-SIX-ONE-AS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("TAX-RULE-SIX-ONE-A", IsNullable:=False)> _
        Public Property TAXRULESIXONEAS() As T_GENERAL_DATA_ONE()
            Get
                Return Me.tAXRULESIXONEASField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.tAXRULESIXONEASField = value
            End Set
        End Property

        ''' <summary>
        ''' In the tag text, the digits 6 and 3 are separated by hyphens, while the property name
        ''' runs them together as 63.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)> _
        Public Property RULE63EXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
            Get
                Return Me.rULE63EXCESSPAIDEARLIERADJSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.rULE63EXCESSPAIDEARLIERADJSField = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same naming scheme for the 6-4A adjustment list, with the letter suffix kept
        ''' in both the wrapper and the item names.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)> _
        Public Property RULE64AEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
            Get
                Return Me.rULE64AEXCESSPAIDEARLIERADJSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.rULE64AEXCESSPAIDEARLIERADJSField = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same naming scheme for the 6-4C adjustment list.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)> _
        Public Property RULE64CEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
            Get
                Return Me.rULE64CEXCESSPAIDEARLIERADJSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.rULE64CEXCESSPAIDEARLIERADJSField = value
            End Set
        End Property

        ''' <summary>
        ''' Like CASHS, this has no XmlArray attribute. The wrapper is therefore named
        ''' BOOK_GOVT_DEPT_ADJS, with underscores, unlike the hyphenated names of its siblings, and
        ''' its items are BOOK_GOVT_DEPT_ADJ.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("BOOK_GOVT_DEPT_ADJ", IsNullable:=False)> _
        Public Property BOOK_GOVT_DEPT_ADJS() As T_GENERAL_DATA_ONE()
            Get
                Return Me.bOOK_GOVT_DEPT_ADJSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.bOOK_GOVT_DEPT_ADJSField = value
            End Set
        End Property

        ''' <summary>
        ''' The totals list is the last member declared and so comes after the source lists.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("TOTAL-TAX-PAIDS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-TAX-PAID", IsNullable:=False)> _
        Public Property TOTALTAXPAIDS() As T_GENERAL_DATA_THREE()
            Get
                Return Me.tOTALTAXPAIDSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_THREE())
                Me.tOTALTAXPAIDSField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Has the same member layout and element names as STPAID. When nested, it appears under the
    ''' ED-CESS-PAID tag set in PAIDSERVICE.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("ED-CESS-PAID", [Namespace]:="", IsNullable:=False)> _
    Public Class EDCESSPAID

        ''' <summary>
        ''' Holds cash payments for the education cess. This list uses the same item type as the
        ''' STPAID cash list.
        ''' </summary>
        Private cASHSField() As T_GENERAL_DATA_ONE

        Private cENVATCRSField() As T_GENERAL_DATA_ONE

        Private tAXRULESIXONEASField() As T_GENERAL_DATA_ONE

        Private rULE63EXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

        Private rULE64AEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

        Private rULE64CEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

        Private bOOK_GOVT_DEPT_ADJSField() As T_GENERAL_DATA_ONE

        ''' <summary>
        ''' Holds the education-cess totals, which use T_GENERAL_DATA_THREE like the STPAID totals.
        ''' </summary>
        Private tOTALTAXPAIDSField() As T_GENERAL_DATA_THREE

        ''' <summary>
        ''' As in STPAID, the missing XmlArray attribute leaves the wrapper named CASHS.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("CASH", IsNullable:=False)> _
        Public Property CASHS() As T_GENERAL_DATA_ONE()
            Get
                Return Me.cASHSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.cASHSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("CENVAT-CRS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CR", IsNullable:=False)> _
        Public Property CENVATCRS() As T_GENERAL_DATA_ONE()
            Get
                Return Me.cENVATCRSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.cENVATCRSField = value
            End Set
        End Property

        ''' <summary>
        ''' Repeats the SIX-ONE spelled-out tag used in STPAID, so both sections produce identical
        ''' element names for this list.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("TAX-RULE-SIX-ONE-AS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("TAX-RULE-SIX-ONE-A", IsNullable:=False)> _
        Public Property TAXRULESIXONEAS() As T_GENERAL_DATA_ONE()
            Get
                Return Me.tAXRULESIXONEASField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.tAXRULESIXONEASField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)> _
        Public Property RULE63EXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
            Get
                Return Me.rULE63EXCESSPAIDEARLIERADJSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.rULE63EXCESSPAIDEARLIERADJSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)> _
        Public Property RULE64AEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
            Get
                Return Me.rULE64AEXCESSPAIDEARLIERADJSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.rULE64AEXCESSPAIDEARLIERADJSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)> _
        Public Property RULE64CEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
            Get
                Return Me.rULE64CEXCESSPAIDEARLIERADJSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.rULE64CEXCESSPAIDEARLIERADJSField = value
            End Set
        End Property

        ''' <summary>
        ''' The wrapper tag comes from the property name BOOK_GOVT_DEPT_ADJS, exactly as in STPAID.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("BOOK_GOVT_DEPT_ADJ", IsNullable:=False)> _
        Public Property BOOK_GOVT_DEPT_ADJS() As T_GENERAL_DATA_ONE()
            Get
                Return Me.bOOK_GOVT_DEPT_ADJSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.bOOK_GOVT_DEPT_ADJSField = value
            End Set
        End Property

        ''' <summary>
        ''' The two attributes are listed in the reverse order from STPAID, but attribute order has
        ''' no effect. The output is still a TOTAL-TAX-PAIDS wrapper with TOTAL-TAX-PAID items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-TAX-PAID", IsNullable:=False), _
         System.Xml.Serialization.XmlArrayAttribute("TOTAL-TAX-PAIDS")> _
        Public Property TOTALTAXPAIDS() As T_GENERAL_DATA_THREE()
            Get
                Return Me.tOTALTAXPAIDSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_THREE())
                Me.tOTALTAXPAIDSField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Combines two single nested sections with eight lists. The RECEPIENT spelling in the tag
    ''' strings is what deserialization matches, so changing these strings changes which XML
    ''' elements are recognised.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("SERVICE-TAX-PAYABLE-RECEPIENT", [Namespace]:="", IsNullable:=False)> _
    Public Class SERVICETAXPAYABLERECEPIENT

        ''' <summary>
        ''' Holds a single object written as GR-AMT-RECD-MNY-RECEPIENT. It is omitted when Nothing.
        ''' </summary>
        Private gRAMTRECDMNYRECEPIENTField As GRAMTRECDMNYRECEPIENT

        Private vALSTEXEMPTRECEPIENTField As VALSTEXEMPTRECEPIENT

        ''' <summary>
        ''' The lists mix three item types: T_GENERAL_DATA_FIVE for values and cess amounts,
        ''' T_GENERAL_DATA_THREE for tax payable and net tax payable, and the two rate-wise breakup
        ''' types.
        ''' </summary>
        Private nETTAXABLEVALUESField() As T_GENERAL_DATA_FIVE

        ''' <summary>
        ''' The rate-wise lists hold dedicated breakup objects rather than the shared T_GENERAL_DATA
        ''' types.
        ''' </summary>
        Private sTADVLRMRATEWISEBREAKUPSField() As STADVLRMRATEWISEBREAKUP

        Private sTSPECRATEWISEBREAKUPSField() As STSPECRATEWISEBREAKUP

        Private tAXPAYABLESField() As T_GENERAL_DATA_THREE

        Private lESSRDCESSPAYABLESField() As T_GENERAL_DATA_FIVE

        Private nETTAXPAYABLESField() As T_GENERAL_DATA_THREE

        Private eDCESSPAYABLESField() As T_GENERAL_DATA_FIVE

        Private hIGHEREDCESSPAYABLESField() As T_GENERAL_DATA_FIVE

        ''' <summary>
        ''' As a child, the nested object's properties are written inside this element, and its own
        ''' XmlRoot is not consulted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("GR-AMT-RECD-MNY-RECEPIENT")> _
        Public Property GRAMTRECDMNYRECEPIENT() As GRAMTRECDMNYRECEPIENT
            Get
                Return Me.gRAMTRECDMNYRECEPIENTField
            End Get
            Set(ByVal value As GRAMTRECDMNYRECEPIENT)
                Me.gRAMTRECDMNYRECEPIENTField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as a single VAL-ST-EXEMPT-RECEPIENT element containing that class's exemption
        ''' and deduction lists.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("VAL-ST-EXEMPT-RECEPIENT")> _
        Public Property VALSTEXEMPTRECEPIENT() As VALSTEXEMPTRECEPIENT
            Get
                Return Me.vALSTEXEMPTRECEPIENTField
            End Get
            Set(ByVal value As VALSTEXEMPTRECEPIENT)
                Me.vALSTEXEMPTRECEPIENTField = value
            End Set
        End Property

        ''' <summary>
        ''' NET-TAXABLE-VALUES wraps NET-TAXABLE-VALUE entries, each a T_GENERAL_DATA_FIVE.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("NET-TAXABLE-VALUES"), _
         System.Xml.Serialization.XmlArrayItemAttribute("NET-TAXABLE-VALUE", IsNullable:=False)> _
        Public Property NETTAXABLEVALUES() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.nETTAXABLEVALUESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_FIVE())
                Me.nETTAXABLEVALUESField = value
            End Set
        End Property

        ''' <summary>
        ''' Each ST-ADVLRM-RATEWISE-BREAKUP entry is an STADVLRMRATEWISEBREAKUP object, and its
        ''' inner element names come from that class.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("ST-ADVLRM-RATEWISE-BREAKUPS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("ST-ADVLRM-RATEWISE-BREAKUP", IsNullable:=False)> _
        Public Property STADVLRMRATEWISEBREAKUPS() As STADVLRMRATEWISEBREAKUP()
            Get
                Return Me.sTADVLRMRATEWISEBREAKUPSField
            End Get
            Set(ByVal value As STADVLRMRATEWISEBREAKUP())
                Me.sTADVLRMRATEWISEBREAKUPSField = value
            End Set
        End Property

        ''' <summary>
        ''' Each ST-SPEC-RATEWISE-BREAKUP entry is an STSPECRATEWISEBREAKUP object.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("ST-SPEC-RATEWISE-BREAKUPS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("ST-SPEC-RATEWISE-BREAKUP", IsNullable:=False)> _
        Public Property STSPECRATEWISEBREAKUPS() As STSPECRATEWISEBREAKUP()
            Get
                Return Me.sTSPECRATEWISEBREAKUPSField
            End Get
            Set(ByVal value As STSPECRATEWISEBREAKUP())
                Me.sTSPECRATEWISEBREAKUPSField = value
            End Set
        End Property

        ''' <summary>
        ''' TAX-PAYABLES uses T_GENERAL_DATA_THREE, the same item type as NET-TAX-PAYABLES further
        ''' down.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("TAX-PAYABLES"), _
         System.Xml.Serialization.XmlArrayItemAttribute("TAX-PAYABLE", IsNullable:=False)> _
        Public Property TAXPAYABLES() As T_GENERAL_DATA_THREE()
            Get
                Return Me.tAXPAYABLESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_THREE())
                Me.tAXPAYABLESField = value
            End Set
        End Property

        ''' <summary>
        ''' LESS-RD-CESS-PAYABLES uses T_GENERAL_DATA_FIVE. Swapping it with a THREE-typed list
        ''' would fail to compile, because the property types differ.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("LESS-RD-CESS-PAYABLES"), _
         System.Xml.Serialization.XmlArrayItemAttribute("LESS-RD-CESS-PAYABLE", IsNullable:=False)> _
        Public Property LESSRDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.lESSRDCESSPAYABLESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_FIVE())
                Me.lESSRDCESSPAYABLESField = value
            End Set
        End Property

        ''' <summary>
        ''' Holds the net tax payable entries. It is declared after the cess deduction, so it is
        ''' written after it.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("NET-TAX-PAYABLES"), _
         System.Xml.Serialization.XmlArrayItemAttribute("NET-TAX-PAYABLE", IsNullable:=False)> _
        Public Property NETTAXPAYABLES() As T_GENERAL_DATA_THREE()
            Get
                Return Me.nETTAXPAYABLESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_THREE())
                Me.nETTAXPAYABLESField = value
            End Set
        End Property

        ''' <summary>
        ''' Holds the education-cess payable entries, each a T_GENERAL_DATA_FIVE.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("ED-CESS-PAYABLES"), _
         System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-PAYABLE", IsNullable:=False)> _
        Public Property EDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.eDCESSPAYABLESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_FIVE())
                Me.eDCESSPAYABLESField = value
            End Set
        End Property

        ''' <summary>
        ''' Holds the higher-education-cess payable entries. This is the last element written for
        ''' this section.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("HIGHER-ED-CESS-PAYABLES"), _
         System.Xml.Serialization.XmlArrayItemAttribute("HIGHER-ED-CESS-PAYABLE", IsNullable:=False)> _
        Public Property HIGHEREDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.hIGHEREDCESSPAYABLESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_FIVE())
                Me.hIGHEREDCESSPAYABLESField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Holds the gross-amount lists. Seven lists use T_GENERAL_DATA_PAYABLE, followed by one
    ''' T_GENERAL_DATA_TWO list of gross taxable values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("GR-AMT-RECD-MNY-RECEPIENT", [Namespace]:="", IsNullable:=False)> _
    Public Class GRAMTRECDMNYRECEPIENT

        ''' <summary>
        ''' Each backing field starts as Nothing. A section the caller never sets is absent from the
        ''' XML, not written as an empty tag.
        ''' </summary>
        Private sRVPROVIDEDSField() As T_GENERAL_DATA_PAYABLE

        Private sRVTOBEPROVIDEDSField() As T_GENERAL_DATA_PAYABLE

        Private aMTTAXPROVISORULESIXONESERVICESField() As T_GENERAL_DATA_PAYABLE

        Private mNYEQUIVCONSRECVDOTHTHANMNYSField() As T_GENERAL_DATA_PAYABLE

        Private aMTCHRDRECVDNONTAXTERITRYSField() As T_GENERAL_DATA_PAYABLE

        Private aMTCHRDRECVDNONTAXOTHRTERITRYSField() As T_GENERAL_DATA_PAYABLE

        Private aMTSTPAYBLPRCSField() As T_GENERAL_DATA_PAYABLE

        Private gRTAXABLEVALUESField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' SRV-PROVIDEDS wraps SRV-PROVIDED entries. Nothing entries inside the array are skipped
        ''' because IsNullable is False.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("SRV-PROVIDEDS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("SRV-PROVIDED", IsNullable:=False)> _
        Public Property SRVPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.sRVPROVIDEDSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.sRVPROVIDEDSField = value
            End Set
        End Property

        ''' <summary>
        ''' The TOBE segment in the tag has no hyphen between TO and BE. This string must match the
        ''' XML exactly.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("SRV-TOBE-PROVIDEDS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("SRV-TOBE-PROVIDED", IsNullable:=False)> _
        Public Property SRVTOBEPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.sRVTOBEPROVIDEDSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.sRVTOBEPROVIDEDSField = value
            End Set
        End Property

        ''' <summary>
        ''' Reuses the spelled-out SIX-ONE style seen in the paid sections.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICES"), _
         System.Xml.Serialization.XmlArrayItemAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICE", IsNullable:=False)> _
        Public Property AMTTAXPROVISORULESIXONESERVICES() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTTAXPROVISORULESIXONESERVICESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aMTTAXPROVISORULESIXONESERVICESField = value
            End Set
        End Property

        ''' <summary>
        ''' Holds non-money consideration amounts. The tag abbreviations are written exactly as the
        ''' XML expects.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNYS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNY", IsNullable:=False)> _
        Public Property MNYEQUIVCONSRECVDOTHTHANMNYS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.mNYEQUIVCONSRECVDOTHTHANMNYSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.mNYEQUIVCONSRECVDOTHTHANMNYSField = value
            End Set
        End Property

        ''' <summary>
        ''' The TERITRY spelling here and in the next list is part of the tag text that
        ''' deserialization matches.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("AMT-CHRD-RECVD-NON-TAX-TERITRYS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("AMT-CHRD-RECVD-NON-TAX-TERITRY", IsNullable:=False)> _
        Public Property AMTCHRDRECVDNONTAXTERITRYS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTCHRDRECVDNONTAXTERITRYSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aMTCHRDRECVDNONTAXTERITRYSField = value
            End Set
        End Property

        ''' <summary>
        ''' Differs from the previous list only by the OTHR segment in both the wrapper and the item
        ''' names.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("AMT-CHRD-RECVD-NON-TAX-OTHR-TERITRYS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("AMT-CHRD-RECVD-NON-TAX-OTHR-TERITRY", IsNullable:=False)> _
        Public Property AMTCHRDRECVDNONTAXOTHRTERITRYS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTCHRDRECVDNONTAXOTHRTERITRYSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aMTCHRDRECVDNONTAXOTHRTERITRYSField = value
            End Set
        End Property

        ''' <summary>
        ''' Holds AMT-ST-PAYBL-PRC entries. This is the last PAYABLE-typed list before the gross
        ''' totals.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("AMT-ST-PAYBL-PRCS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("AMT-ST-PAYBL-PRC", IsNullable:=False)> _
        Public Property AMTSTPAYBLPRCS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTSTPAYBLPRCSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aMTSTPAYBLPRCSField = value
            End Set
        End Property

        ''' <summary>
        ''' The gross taxable values switch to T_GENERAL_DATA_TWO, matching the total-deduction list
        ''' in VALSTEXEMPTRECEPIENT.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("GR-TAXABLE-VALUES"), _
         System.Xml.Serialization.XmlArrayItemAttribute("GR-TAXABLE-VALUE", IsNullable:=False)> _
        Public Property GRTAXABLEVALUES() As T_GENERAL_DATA_TWO()
            Get
                Return Me.gRTAXABLEVALUESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_TWO())
                Me.gRTAXABLEVALUESField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Holds exemption and deduction lists. Five use T_GENERAL_DATA_PAYABLE, one uses
    ''' T_GENERAL_DATA_SPEC for details, and one uses T_GENERAL_DATA_TWO for the total.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("VAL-ST-EXEMPT-RECEPIENT", [Namespace]:="", IsNullable:=False)> _
    Public Class VALSTEXEMPTRECEPIENT

        Private aMTRECDEXPSRVSField() As T_GENERAL_DATA_PAYABLE

        Private aMTRECDEXEMPTSRVSField() As T_GENERAL_DATA_PAYABLE

        Private aMTPAIDPUREAGENTSField() As T_GENERAL_DATA_PAYABLE

        Private aBTMTAMTCLAIMEDSField() As T_GENERAL_DATA_PAYABLE

        ''' <summary>
        ''' This is the only field in the file typed as T_GENERAL_DATA_SPEC.
        ''' </summary>
        Private sPECIFICCLAMDDETAILSField() As T_GENERAL_DATA_SPEC

        Private sPECIFICCLAMDAMOUNTSField() As T_GENERAL_DATA_PAYABLE

        Private tOTALAMOUNTCLAMDDEDUCTNSField() As T_GENERAL_DATA_TWO

        <System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-EXP-SRVS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-EXP-SRV", IsNullable:=False)> _
        Public Property AMTRECDEXPSRVS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTRECDEXPSRVSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aMTRECDEXPSRVSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-EXEMPT-SRVS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-EXEMPT-SRV", IsNullable:=False)> _
        Public Property AMTRECDEXEMPTSRVS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTRECDEXEMPTSRVSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aMTRECDEXEMPTSRVSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayAttribute("AMT-PAID-PURE-AGENTS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("AMT-PAID-PURE-AGENT", IsNullable:=False)> _
        Public Property AMTPAIDPUREAGENTS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTPAIDPUREAGENTSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aMTPAIDPUREAGENTSField = value
            End Set
        End Property

        ''' <summary>
        ''' As with EDCESSPAID's totals, the attributes appear in reverse order, which does not
        ''' change the ABTMT-AMT-CLAIMEDS wrapper or the ABTMT-AMT-CLAIMED items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ABTMT-AMT-CLAIMED", IsNullable:=False), _
         System.Xml.Serialization.XmlArrayAttribute("ABTMT-AMT-CLAIMEDS")> _
        Public Property ABTMTAMTCLAIMEDS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aBTMTAMTCLAIMEDSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aBTMTAMTCLAIMEDSField = value
            End Set
        End Property

        ''' <summary>
        ''' The details list comes before the matching SPECIFIC-CLAMD-AMOUNTS list, so details are
        ''' written first.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("SPECIFIC-CLAMD-DETAILS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("SPECIFIC-CLAMD-DETAIL", IsNullable:=False)> _
        Public Property SPECIFICCLAMDDETAILS() As T_GENERAL_DATA_SPEC()
            Get
                Return Me.sPECIFICCLAMDDETAILSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_SPEC())
                Me.sPECIFICCLAMDDETAILSField = value
            End Set
        End Property

        ''' <summary>
        ''' Holds the claimed amounts that sit alongside the details above, using the PAYABLE item
        ''' type.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("SPECIFIC-CLAMD-AMOUNTS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("SPECIFIC-CLAMD-AMOUNT", IsNullable:=False)> _
        Public Property SPECIFICCLAMDAMOUNTS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.sPECIFICCLAMDAMOUNTSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.sPECIFICCLAMDAMOUNTSField = value
            End Set
        End Property

        ''' <summary>
        ''' This is the closing total of the deductions, typed T_GENERAL_DATA_TWO, and it is written
        ''' last in this section.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTNS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTN", IsNullable:=False)> _
        Public Property TOTALAMOUNTCLAMDDEDUCTNS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.tOTALAMOUNTCLAMDDEDUCTNSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_TWO())
                Me.tOTALAMOUNTCLAMDDEDUCTNSField = value
            End Set
        End Property

    End Class

End Namespace

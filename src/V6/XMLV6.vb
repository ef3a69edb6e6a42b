' Maps ADVANCE-PAYMENT and PAID-SERVICE XML onto plain object graphs that
' System.Xml.Serialization.XmlSerializer reads and writes, in the empty namespace. ADVANCE-PAYMENT
' holds six wrapped lists: five of T_GENERAL_DATA_ONE entries and one of challan number and amount
' pairs. PAID-SERVICE holds one child object per head, and each head class shown here holds
' wrapped T_GENERAL_DATA_ONE lists, closed by a TOTAL-TAX-PAIDS list of T_GENERAL_DATA_THREE. No
' member computes, validates or converts anything, because every property only stores or returns
' its field, so the whole XML shape lives in the attributes. Element names, wrapper names and
' nesting must match the XML text exactly, because XmlSerializer binds by name and, by default,
' skips elements it cannot match.
Namespace V6

<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false, ElementName:="ADVANCE-PAYMENT")>  _
Partial Public Class ADVANCEPAYMENT

    ''' <summary>
    ''' Backing store for the ADVANCE-PAYMENT-AMOUNT-DEPOSITEDS wrapper. After deserialization it
    ''' stays Nothing when that wrapper is absent and becomes a zero-length array when the wrapper
    ''' is present with no items, so callers must test for both before indexing.
    ''' </summary>
    Private aDVANCEPAYMENTAMOUNTDEPOSITEDSField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' This field and the three cess fields after it follow the same pattern as the main deposit
    ''' list, each bound to its own wrapper and item names. All of them use the T_GENERAL_DATA_ONE
    ''' item type, so an entry can be placed in any of these lists without conversion.
    ''' </summary>
    Private aDVANCESBCCESSPAYMENTAMOUNTDEPOSITEDSField() As T_GENERAL_DATA_ONE

    Private aDVANCEKKCESSPAYMENTAMOUNTDEPOSITEDSField() As T_GENERAL_DATA_ONE

    Private aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDSField() As T_GENERAL_DATA_ONE

    Private aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDSField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' Unlike the five amount lists, this one holds ADVANCEPAYMENTCHALLANNUMBER objects, whose
    ''' class is declared next in this namespace.
    ''' </summary>
    Private aDVANCEPAYMENTCHALLANNUMBERSField() As ADVANCEPAYMENTCHALLANNUMBER

    ''' <summary>
    ''' XmlArrayAttribute names the outer wrapper and XmlArrayItemAttribute names each child
    ''' element. The order in which the two attributes are written on a property makes no
    ''' difference, which is why the pair appears in either order in this class. IsNullable:=False
    ''' means a Nothing entry inside the array is left out on write instead of being written with
    ''' xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITED", IsNullable:=False),  _
     System.Xml.Serialization.XmlArrayAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITEDS")>  _
    Public Property ADVANCEPAYMENTAMOUNTDEPOSITEDS() As T_GENERAL_DATA_ONE()
        Get
            ' Returns the stored array reference itself, so changing an element through the
            ' returned array also changes this object's state.
            Return Me.aDVANCEPAYMENTAMOUNTDEPOSITEDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            ' Stores the caller's array as given, with no copy or check. Assigning Nothing makes
            ' the serializer omit the whole ADVANCE-PAYMENT-AMOUNT-DEPOSITEDS wrapper on write.
            Me.aDVANCEPAYMENTAMOUNTDEPOSITEDSField = value
        End Set
    End Property

    ''' <summary>
    ''' For example, a two-element array is written as one
    ''' ADVANCE-SBC-CESS-PAYMENT-AMOUNT-DEPOSITEDS wrapper holding two
    ''' ADVANCE-SBC-CESS-PAYMENT-AMOUNT-DEPOSITED items, in array index order.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("ADVANCE-SBC-CESS-PAYMENT-AMOUNT-DEPOSITEDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-SBC-CESS-PAYMENT-AMOUNT-DEPOSITED", IsNullable:=False)>  _
    Public Property ADVANCESBCCESSPAYMENTAMOUNTDEPOSITEDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCESBCCESSPAYMENTAMOUNTDEPOSITEDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            ' Replaces the whole list reference. Nothing here merges the new list with earlier
            ' entries or compares it with the other deposit lists.
            Me.aDVANCESBCCESSPAYMENTAMOUNTDEPOSITEDSField = value
        End Set
    End Property

    ''' <summary>
    ''' The KK cess deposits use their own wrapper and item names, so entries written here are never
    ''' read back into the SBC or EDU lists, even though all these lists share one item type.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("ADVANCE-KK-CESS-PAYMENT-AMOUNT-DEPOSITEDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-KK-CESS-PAYMENT-AMOUNT-DEPOSITED", IsNullable:=False)>  _
    Public Property ADVANCEKKCESSPAYMENTAMOUNTDEPOSITEDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCEKKCESSPAYMENTAMOUNTDEPOSITEDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.aDVANCEKKCESSPAYMENTAMOUNTDEPOSITEDSField = value
        End Set
    End Property

    ''' <summary>
    ''' An empty array writes an empty ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS wrapper, while
    ''' Nothing writes no wrapper at all, so the two cases produce different XML.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITED", IsNullable:=False),  _
     System.Xml.Serialization.XmlArrayAttribute("ADVANCE-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS")>  _
    Public Property ADVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.aDVANCEEDUCESSPAYMENTAMOUNTDEPOSITEDSField = value
        End Set
    End Property

    ''' <summary>
    ''' The SEC-EDU list is a separate wrapper from the EDU list above; reading or writing one never
    ''' touches the other.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("ADVANCE-SEC-EDU-CESS-PAYMENT-AMOUNT-DEPOSITEDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-SEC-EDU-CESS-PAYMENT-AMOUNT-DEPOSITED", IsNullable:=False)>  _
    Public Property ADVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.aDVANCESECEDUCESSPAYMENTAMOUNTDEPOSITEDSField = value
        End Set
    End Property

    ''' <summary>
    ''' Each ADVANCE-PAYMENT-CHALLAN-NUMBER item carries CHALN-NUMBER and AMOUNT children. Because
    ''' XmlSerializer writes members in declaration order, this list is the last child written under
    ''' ADVANCE-PAYMENT.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBER", IsNullable:=False),  _
     System.Xml.Serialization.XmlArrayAttribute("ADVANCE-PAYMENT-CHALLAN-NUMBERS")>  _
    Public Property ADVANCEPAYMENTCHALLANNUMBERS() As ADVANCEPAYMENTCHALLANNUMBER()
        Get
            Return Me.aDVANCEPAYMENTCHALLANNUMBERSField
        End Get
        Set(ByVal value As ADVANCEPAYMENTCHALLANNUMBER())
            ' Holds the caller's array reference with no copy, so later edits to that array still
            ' show through this property.
            Me.aDVANCEPAYMENTCHALLANNUMBERSField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false, ElementName:="ADVANCE-PAYMENT-CHALLAN-NUMBER")>  _
Partial Public Class ADVANCEPAYMENTCHALLANNUMBER

    ''' <summary>
    ''' Stored as text, so a challan number with leading zeros such as 0012 round-trips unchanged.
    ''' No format or length rule is enforced here.
    ''' </summary>
    Private cHALNNUMBERField As String

    ''' <summary>
    ''' The amount is also text, not a number: 1500.00 and 1,500 are both stored exactly as given,
    ''' and any parsing, rounding or summing must happen in calling code.
    ''' </summary>
    Private aMOUNTField As String

    ''' <summary>
    ''' The XML element is CHALN-NUMBER. It is set here because CLR property names cannot contain
    ''' hyphens, so the property name alone could not produce it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CHALN-NUMBER")>  _
    Public Property CHALNNUMBER() As String
        Get
            Return Me.cHALNNUMBERField
        End Get
        Set(ByVal value As String)
            ' Accepts any string, including Nothing. A Nothing value makes XmlSerializer omit the
            ' CHALN-NUMBER element on write.
            Me.cHALNNUMBERField = value
        End Set
    End Property

    ''' <summary>
    ''' This property has no XmlElementAttribute, so XmlSerializer takes the element name AMOUNT
    ''' from the property name; renaming the property would silently rename the element.
    ''' </summary>
    Public Property AMOUNT() As String
        Get
            Return Me.aMOUNTField
        End Get
        Set(ByVal value As String)
            ' No numeric check happens on assignment, so a non-numeric string is accepted here and
            ' written out as is.
            Me.aMOUNTField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false, ElementName:="PAID-SERVICE")>  _
Partial Public Class PAIDSERVICE

    ''' <summary>
    ''' Each field holds one child object for its head rather than a list. A Nothing value omits
    ''' that child element on write, and the field stays Nothing when the element is absent on read.
    ''' </summary>
    Private sTPAIDField As STPAID

    Private sBCCESSPAIDField As SBCCESSPAID

    Private kKCESSPAIDField As KKCESSPAID

    Private eDCESSPAIDField As EDCESSPAID

    Private hIGHEREDCESSPAIDField As HIGHEREDCESSPAID

    Private oTHERAMTSPAIDField As OTHERAMTSPAID

    ''' <summary>
    ''' A single ST-PAID element maps here, not an array, so PAID-SERVICE can carry only one ST-PAID
    ''' object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ST-PAID")>  _
    Public Property STPAID() As STPAID
        Get
            Return Me.sTPAIDField
        End Get
        Set(ByVal value As STPAID)
            ' Stores the reference without copying, so the same STPAID instance may be shared with
            ' other code that still holds it.
            Me.sTPAIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Maps the SBC-CESS-PAID child. Its class carries one list fewer than the other head classes
    ''' that follow.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SBC-CESS-PAID")>  _
    Public Property SBCCESSPAID() As SBCCESSPAID
        Get
            Return Me.sBCCESSPAIDField
        End Get
        Set(ByVal value As SBCCESSPAID)
            Me.sBCCESSPAIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Maps KK-CESS-PAID, whose class has the same list layout as ST-PAID.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("KK-CESS-PAID")>  _
    Public Property KKCESSPAID() As KKCESSPAID
        Get
            Return Me.kKCESSPAIDField
        End Get
        Set(ByVal value As KKCESSPAID)
            Me.kKCESSPAIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Maps ED-CESS-PAID. The element and the property both use ED, not EDU as in the
    ''' advance-payment lists, so the XML must use ED-CESS-PAID here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ED-CESS-PAID")>  _
    Public Property EDCESSPAID() As EDCESSPAID
        Get
            Return Me.eDCESSPAIDField
        End Get
        Set(ByVal value As EDCESSPAID)
            Me.eDCESSPAIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Maps HIGHER-ED-CESS-PAID. Its element name keeps the hyphen between HIGHER and ED, which the
    ''' property name drops.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("HIGHER-ED-CESS-PAID")>  _
    Public Property HIGHEREDCESSPAID() As HIGHEREDCESSPAID
        Get
            Return Me.hIGHEREDCESSPAIDField
        End Get
        Set(ByVal value As HIGHEREDCESSPAID)
            Me.hIGHEREDCESSPAIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Written last under PAID-SERVICE because XmlSerializer emits members in declaration order;
    ''' moving a property in this class changes the output element order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("OTHER-AMTS-PAID")>  _
    Public Property OTHERAMTSPAID() As OTHERAMTSPAID
        Get
            Return Me.oTHERAMTSPAIDField
        End Get
        Set(ByVal value As OTHERAMTSPAID)
            ' Like the other setters here, this assigns the reference only, with no check that any
            ' other head is present.
            Me.oTHERAMTSPAIDField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false, ElementName:="ST-PAID")>  _
Partial Public Class STPAID

    ''' <summary>
    ''' Each list under ST-PAID is a separate wrapped array of T_GENERAL_DATA_ONE, and
    ''' TOTAL-TAX-PAIDS comes last with the T_GENERAL_DATA_THREE item type.
    ''' </summary>
    Private cASHSField() As T_GENERAL_DATA_ONE

    Private cENVATCRSField() As T_GENERAL_DATA_ONE

    Private tAXRULESIXONEASField() As T_GENERAL_DATA_ONE

    Private rULE63EXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private rULE64AEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private rULE64CEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private bOOK_GOVT_DEPT_ADJSField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' Nothing in this class keeps the totals equal to the sum of the other lists; the value is
    ''' whatever the XML or the caller supplies.
    ''' </summary>
    Private tOTALTAXPAIDSField() As T_GENERAL_DATA_THREE

    ''' <summary>
    ''' Only XmlArrayItemAttribute is set here, so the wrapper takes the property name. The XML
    ''' therefore reads CASHS containing CASH items.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CASH", IsNullable:=False)>  _
    Public Property CASHS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cASHSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.cASHSField = value
        End Set
    End Property

    ''' <summary>
    ''' The wrapper is CENVAT-CRS and each item is CENVAT-CR. This pair appears in ST-PAID,
    ''' KK-CESS-PAID, ED-CESS-PAID and HIGHER-ED-CESS-PAID, but not in SBC-CESS-PAID.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("CENVAT-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CR", IsNullable:=False)>  _
    Public Property CENVATCRS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cENVATCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.cENVATCRSField = value
        End Set
    End Property

    ''' <summary>
    ''' The element names spell the rule as SIX-ONE-A in words, while the rules in the following
    ''' lists are written with digits, so each name must be matched exactly as written here.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TAX-RULE-SIX-ONE-AS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TAX-RULE-SIX-ONE-A", IsNullable:=False)>  _
    Public Property TAXRULESIXONEAS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.tAXRULESIXONEASField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.tAXRULESIXONEASField = value
        End Set
    End Property

    ''' <summary>
    ''' The element name keeps the digits and hyphens, as in RULE-6-3, while the property drops the
    ''' hyphens. When editing, match the XML text, not the property name.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)>  _
    Public Property RULE63EXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE63EXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE63EXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    ''' <summary>
    ''' The 6-4A and 6-4C lists differ by one letter in both the wrapper and the item name;
    ''' confusing them would make entries land in the wrong list on read.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)>  _
    Public Property RULE64AEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64AEXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE64AEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)>  _
    Public Property RULE64CEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64CEXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE64CEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    ''' <summary>
    ''' Both the wrapper BOOK_GOVT_DEPT_ADJS and the item BOOK_GOVT_DEPT_ADJ use underscores instead
    ''' of hyphens. The wrapper name comes from the property name because no XmlArrayAttribute is
    ''' set.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("BOOK_GOVT_DEPT_ADJ", IsNullable:=False)>  _
    Public Property BOOK_GOVT_DEPT_ADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.bOOK_GOVT_DEPT_ADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.bOOK_GOVT_DEPT_ADJSField = value
        End Set
    End Property

    ''' <summary>
    ''' Items are read and written as T_GENERAL_DATA_THREE, so they are not interchangeable with the
    ''' T_GENERAL_DATA_ONE lists above.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-TAX-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-TAX-PAID", IsNullable:=False)>  _
    Public Property TOTALTAXPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALTAXPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            ' Replaces the totals array reference only; nothing recomputes it when the other lists
            ' change.
            Me.tOTALTAXPAIDSField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false, ElementName:="SBC-CESS-PAID")>  _
Partial Public Class SBCCESSPAID

    ''' <summary>
    ''' SBC-CESS-PAID has no CENVAT-CRS list, so seven lists follow here instead of eight. A
    ''' CENVAT-CRS element under SBC-CESS-PAID has no member to bind to and is skipped on read.
    ''' </summary>
    Private cASHSField() As T_GENERAL_DATA_ONE

    Private tAXRULESIXONEASField() As T_GENERAL_DATA_ONE

    Private rULE63EXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private rULE64AEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private rULE64CEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private bOOK_GOVT_DEPT_ADJSField() As T_GENERAL_DATA_ONE

    Private tOTALTAXPAIDSField() As T_GENERAL_DATA_THREE

    ''' <summary>
    ''' As in ST-PAID, the wrapper takes the property name CASHS because only the item name CASH is
    ''' set.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CASH", IsNullable:=False)>  _
    Public Property CASHS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cASHSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.cASHSField = value
        End Set
    End Property

    ''' <summary>
    ''' Because CENVAT-CRS is absent, TAX-RULE-SIX-ONE-AS is the second list written under
    ''' SBC-CESS-PAID.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TAX-RULE-SIX-ONE-AS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TAX-RULE-SIX-ONE-A", IsNullable:=False)>  _
    Public Property TAXRULESIXONEAS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.tAXRULESIXONEASField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.tAXRULESIXONEASField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)>  _
    Public Property RULE63EXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE63EXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE63EXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)>  _
    Public Property RULE64AEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64AEXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE64AEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)>  _
    Public Property RULE64CEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64CEXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE64CEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    ''' <summary>
    ''' Uses the same underscore spelling as the other head classes, so shared code can fill this
    ''' list in every head.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("BOOK_GOVT_DEPT_ADJ", IsNullable:=False)>  _
    Public Property BOOK_GOVT_DEPT_ADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.bOOK_GOVT_DEPT_ADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.bOOK_GOVT_DEPT_ADJSField = value
        End Set
    End Property

    ''' <summary>
    ''' The totals list is typed T_GENERAL_DATA_THREE here as in every other head class, and it is
    ''' still the last child written.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-TAX-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-TAX-PAID", IsNullable:=False)>  _
    Public Property TOTALTAXPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALTAXPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            ' Stores the reference with no copy and no check against the other lists in this head.
            Me.tOTALTAXPAIDSField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false, ElementName:="KK-CESS-PAID")>  _
Partial Public Class KKCESSPAID

    ''' <summary>
    ''' KK-CESS-PAID repeats the eight-list layout of ST-PAID with the same names, types and order,
    ''' so values move between the two classes by copying each property in turn.
    ''' </summary>
    Private cASHSField() As T_GENERAL_DATA_ONE

    Private cENVATCRSField() As T_GENERAL_DATA_ONE

    Private tAXRULESIXONEASField() As T_GENERAL_DATA_ONE

    Private rULE63EXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private rULE64AEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private rULE64CEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private bOOK_GOVT_DEPT_ADJSField() As T_GENERAL_DATA_ONE

    Private tOTALTAXPAIDSField() As T_GENERAL_DATA_THREE

    ''' <summary>
    ''' An empty CASHS array writes an empty wrapper, while Nothing leaves the wrapper out entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CASH", IsNullable:=False)>  _
    Public Property CASHS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cASHSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.cASHSField = value
        End Set
    End Property

    ''' <summary>
    ''' The CENVAT-CRS list is present in this head, unlike in SBC-CESS-PAID.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("CENVAT-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CR", IsNullable:=False)>  _
    Public Property CENVATCRS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cENVATCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.cENVATCRSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("TAX-RULE-SIX-ONE-AS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TAX-RULE-SIX-ONE-A", IsNullable:=False)>  _
    Public Property TAXRULESIXONEAS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.tAXRULESIXONEASField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.tAXRULESIXONEASField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)>  _
    Public Property RULE63EXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE63EXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE63EXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)>  _
    Public Property RULE64AEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64AEXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE64AEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)>  _
    Public Property RULE64CEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64CEXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE64CEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    ''' <summary>
    ''' The underscore names match the other heads, so XML that differs only in the parent element
    ''' maps the same way here.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("BOOK_GOVT_DEPT_ADJ", IsNullable:=False)>  _
    Public Property BOOK_GOVT_DEPT_ADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.bOOK_GOVT_DEPT_ADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.bOOK_GOVT_DEPT_ADJSField = value
        End Set
    End Property

    ''' <summary>
    ''' The KK totals are kept apart from the ST totals; nothing links them or compares them.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-TAX-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-TAX-PAID", IsNullable:=False)>  _
    Public Property TOTALTAXPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALTAXPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.tOTALTAXPAIDSField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false, ElementName:="ED-CESS-PAID")>  _
Partial Public Class EDCESSPAID

    ''' <summary>
    ''' ED-CESS-PAID uses the same eight lists as ST-PAID and KK-CESS-PAID, in the same declaration
    ''' order, which fixes the order in which its children are written.
    ''' </summary>
    Private cASHSField() As T_GENERAL_DATA_ONE

    Private cENVATCRSField() As T_GENERAL_DATA_ONE

    Private tAXRULESIXONEASField() As T_GENERAL_DATA_ONE

    Private rULE63EXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private rULE64AEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private rULE64CEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private bOOK_GOVT_DEPT_ADJSField() As T_GENERAL_DATA_ONE

    Private tOTALTAXPAIDSField() As T_GENERAL_DATA_THREE

    ''' <summary>
    ''' The wrapper is named CASHS after the property, as in the other heads.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CASH", IsNullable:=False)>  _
    Public Property CASHS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cASHSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.cASHSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("CENVAT-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CR", IsNullable:=False)>  _
    Public Property CENVATCRS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cENVATCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.cENVATCRSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("TAX-RULE-SIX-ONE-AS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TAX-RULE-SIX-ONE-A", IsNullable:=False)>  _
    Public Property TAXRULESIXONEAS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.tAXRULESIXONEASField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.tAXRULESIXONEASField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)>  _
    Public Property RULE63EXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE63EXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE63EXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)>  _
    Public Property RULE64AEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64AEXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE64AEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    ''' <summary>
    ''' The 6-4C list sits after 6-4A and before the underscore-named list, following the
    ''' declaration order shared by every head class shown.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)>  _
    Public Property RULE64CEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64CEXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE64CEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("BOOK_GOVT_DEPT_ADJ", IsNullable:=False)>  _
    Public Property BOOK_GOVT_DEPT_ADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.bOOK_GOVT_DEPT_ADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.bOOK_GOVT_DEPT_ADJSField = value
        End Set
    End Property

    ''' <summary>
    ''' The totals for this head are stored, not calculated, and are written last under
    ''' ED-CESS-PAID.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-TAX-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-TAX-PAID", IsNullable:=False)>  _
    Public Property TOTALTAXPAIDS() As T_GENERAL_DATA_THREE()
        Get
            Return Me.tOTALTAXPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            Me.tOTALTAXPAIDSField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false, ElementName:="HIGHER-ED-CESS-PAID")>  _
Partial Public Class HIGHEREDCESSPAID

    ''' <summary>
    ''' HIGHER-ED-CESS-PAID is the last head class and has the same eight-list layout, so a change
    ''' to one head's lists usually has to be repeated in each class that shares the layout.
    ''' </summary>
    Private cASHSField() As T_GENERAL_DATA_ONE

    Private cENVATCRSField() As T_GENERAL_DATA_ONE

    Private tAXRULESIXONEASField() As T_GENERAL_DATA_ONE

    Private rULE63EXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private rULE64AEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private rULE64CEXCESSPAIDEARLIERADJSField() As T_GENERAL_DATA_ONE

    Private bOOK_GOVT_DEPT_ADJSField() As T_GENERAL_DATA_ONE

    Private tOTALTAXPAIDSField() As T_GENERAL_DATA_THREE

    ''' <summary>
    ''' Same CASHS wrapper with CASH items as in the other heads; a Nothing array omits the wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CASH", IsNullable:=False)>  _
    Public Property CASHS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cASHSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.cASHSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("CENVAT-CRS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CR", IsNullable:=False)>  _
    Public Property CENVATCRS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cENVATCRSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.cENVATCRSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("TAX-RULE-SIX-ONE-AS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TAX-RULE-SIX-ONE-A", IsNullable:=False)>  _
    Public Property TAXRULESIXONEAS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.tAXRULESIXONEASField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.tAXRULESIXONEASField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)>  _
    Public Property RULE63EXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE63EXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE63EXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)>  _
    Public Property RULE64AEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64AEXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE64AEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJ", IsNullable:=False)>  _
    Public Property RULE64CEXCESSPAIDEARLIERADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.rULE64CEXCESSPAIDEARLIERADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.rULE64CEXCESSPAIDEARLIERADJSField = value
        End Set
    End Property

    ''' <summary>
    ''' The wrapper name BOOK_GOVT_DEPT_ADJS comes from the property name here too, so renaming the
    ''' property would change the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("BOOK_GOVT_DEPT_ADJ", IsNullable:=False)>  _
    Public Property BOOK_GOVT_DEPT_ADJS() As T_GENERAL_DATA_ONE()
        Get
            Return Me.bOOK_GOVT_DEPT_ADJSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.bOOK_GOVT_DEPT_ADJSField = value
        End Set
    End Property

    ''' <summary>
    ''' The final list of the final head: a TOTAL-TAX-PAIDS wrapper with TOTAL-TAX-PAID items typed
    ''' T_GENERAL_DATA_THREE.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute("TOTAL-TAX-PAIDS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-TAX-PAID", IsNullable:=False)>  _
    Public Property TOTALTAXPAIDS() As T_GENERAL_DATA_THREE()
        Get
            ' Returns the live array reference, so element edits made by a caller change this
            ' object.
            Return Me.tOTALTAXPAIDSField
        End Get
        Set(ByVal value As T_GENERAL_DATA_THREE())
            ' Assigns the caller's array as given; assigning Nothing removes TOTAL-TAX-PAIDS from
            ' the next write.
            Me.tOTALTAXPAIDSField = value
        End Set
    End Property
End Class

End Namespace

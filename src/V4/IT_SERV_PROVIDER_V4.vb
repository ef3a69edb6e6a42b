Namespace V4
    ''' <summary>
    ''' Order number and date are both stored as plain strings. The date is never parsed, so its
    ''' format is whatever the caller supplies. Either one left as Nothing is omitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
  <System.SerializableAttribute()> _
  <System.Diagnostics.DebuggerStepThroughAttribute()> _
  <System.ComponentModel.DesignerCategoryAttribute("code")> _
  <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), System.Xml.Serialization.XmlRootAttribute("PA-ORDER-NOS", Namespace:="", IsNullable:=False)> _
    Public Class PAORDERNOS

        ''' <summary>
        ''' Set only through PAORDERNO. Nothing in this class trims or checks the text, so whatever
        ''' is assigned, or read from PA-ORDER-NO, is returned and written back as it stands.
        ''' </summary>
        Private pAORDERNOField As String

        ''' <summary>
        ''' Since the value stays a string, comparing two of these compares characters rather than
        ''' calendar positions, and two spellings of the same day count as different values.
        ''' </summary>
        Private pAORDERDATEField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("PA-ORDER-NO")> _
        Public Property PAORDERNO() As String
            Get
                ' Returns Nothing on a new instance, because the field has no initializer, and
                ' also after reading a file that has no PA-ORDER-NO element.
                Return Me.pAORDERNOField
            End Get
            Set(ByVal value As String)
                ' An empty string is not treated like Nothing: it still produces a PA-ORDER-NO
                ' element with no text.
                Me.pAORDERNOField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("PA-ORDER-DATE")> _
        Public Property PAORDERDATE() As String
            Get
                ' Code that calls string methods on the result must check for Nothing first,
                ' because a file without PA-ORDER-DATE reads back with this still unset.
                Return Me.pAORDERDATEField
            End Get
            Set(ByVal value As String)
                ' Nothing ties this to the order number, so a date can be written without a
                ' number, and the reverse.
                Me.pAORDERDATEField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps one SERVICE-TAX-PAYABLE element. If that member is Nothing, an empty SERVICE-PROVIDER
    ''' element is still written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), System.Xml.Serialization.XmlRootAttribute("SERVICE-PROVIDER", Namespace:="", IsNullable:=False)> _
    Public Class SERVICEPROVIDER

        ''' <summary>
        ''' Holds a reference rather than a copy, so one SERVICETAXPAYABLE instance attached to two
        ''' providers is written out in full under each of them.
        ''' </summary>
        Private sERVICETAXPAYABLEField As SERVICETAXPAYABLE

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SERVICE-TAX-PAYABLE")> _
        Public Property SERVICETAXPAYABLE() As SERVICETAXPAYABLE
            Get
                ' Hands out the live object, so changing its lists through this reference alters
                ' the next serialization without calling the setter again.
                Return Me.sERVICETAXPAYABLEField
            End Get
            Set(ByVal value As SERVICETAXPAYABLE)
                ' Assigning a different instance replaces the old one outright; no values from the
                ' previous section are kept or merged.
                Me.sERVICETAXPAYABLEField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Element names must match the filing XML exactly, including case and spelling. Keep
    ''' "RECEPIENT" as it stands, or existing files will no longer read into this member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
   <System.SerializableAttribute()> _
   <System.Diagnostics.DebuggerStepThroughAttribute()> _
   <System.ComponentModel.DesignerCategoryAttribute("code")> _
   <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), System.Xml.Serialization.XmlRootAttribute("SERVICE-RECEPIENT", Namespace:="", IsNullable:=False)> _
    Public Class SERVICERECEPIENT

        ''' <summary>
        ''' On reading, this is filled only when the child is named SERVICE-TAX-PAYABLE-RECEPIENT
        ''' exactly; a child under any other name is skipped and the member stays Nothing.
        ''' </summary>
        Private sERVICETAXPAYABLERECEPIENTField As SERVICETAXPAYABLERECEPIENT

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SERVICE-TAX-PAYABLE-RECEPIENT")> _
        Public Property SERVICETAXPAYABLERECEPIENT() As SERVICETAXPAYABLERECEPIENT
            Get
                ' Returns the stored reference itself, so edits made through it appear in later
                ' output without setting it again.
                Return Me.sERVICETAXPAYABLERECEPIENTField
            End Get
            Set(ByVal value As SERVICETAXPAYABLERECEPIENT)
                ' Accepting Nothing here leaves the SERVICE-RECEPIENT root with no child element
                ' on output.
                Me.sERVICETAXPAYABLERECEPIENTField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Two single sections followed by eight wrapped lists. Elements are written in member order,
    ''' so keep these properties in the same sequence as the filing XML when editing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
   <System.SerializableAttribute()> _
   <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), System.Xml.Serialization.XmlRootAttribute("SERVICE-TAX-PAYABLE", Namespace:="", IsNullable:=False)> _
   <System.ComponentModel.DesignerCategoryAttribute("code")> _
   <System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class SERVICETAXPAYABLE

        ''' <summary>
        ''' A single element, not a list. Nothing leaves out the whole GR-AMT-RECD-MNY section.
        ''' </summary>
        Private gRAMTRECDMNYField As GRAMTRECDMNY

        ''' <summary>
        ''' Written after GR-AMT-RECD-MNY because its property is declared second. Like that section
        ''' it is a single element, and Nothing leaves VAL-ST-EXEMPT out.
        ''' </summary>
        Private vALSTEXEMPTField As VALSTEXEMPT

        ''' <summary>
        ''' A Nothing array leaves out the NET-TAXABLE-VALUES wrapper, while a zero-length array
        ''' writes an empty wrapper element. Because IsNullable is False, Nothing entries are
        ''' skipped. For example, an array of 3 with a Nothing in the middle writes 2 items and
        ''' reads back with length 2, so positions are not preserved.
        ''' </summary>
        Private nETTAXABLEVALUESField() As T_GENERAL_DATA_FIVE

        ''' <summary>
        ''' The ST-ADVLRM and ST-SPEC breakups use different item types, so entries cannot be moved
        ''' between these two lists without converting, and nothing here relates their lengths.
        ''' </summary>
        Private sTADVLRMRATEWISEBREAKUPSField() As STADVLRMRATEWISEBREAKUP

        ''' <summary>
        ''' On reading, a file without ST-SPEC-RATEWISE-BREAKUPS leaves this Nothing, so test it
        ''' before using Length or For Each.
        ''' </summary>
        Private sTSPECRATEWISEBREAKUPSField() As STSPECRATEWISEBREAKUP

        ''' <summary>
        ''' TAX-PAYABLES and NET-TAX-PAYABLES share T_GENERAL_DATA_THREE, so a change to that class
        ''' affects both lists.
        ''' </summary>
        Private tAXPAYABLESField() As T_GENERAL_DATA_THREE

        ''' <summary>
        ''' This list and the net-taxable and both cess lists all share T_GENERAL_DATA_FIVE. No
        ''' total here is computed from the others, and each holds whatever strings the caller
        ''' stores.
        ''' </summary>
        Private lESSRDCESSPAYABLESField() As T_GENERAL_DATA_FIVE

        ''' <summary>
        ''' Not computed from TAXPAYABLES. The two arrays can differ in length, and no entry in one
        ''' points to an entry in the other.
        ''' </summary>
        Private nETTAXPAYABLESField() As T_GENERAL_DATA_THREE

        ''' <summary>
        ''' Items must sit under ED-CESS-PAYABLE. On reading, child elements of the wrapper under
        ''' any other name are ignored instead of being added.
        ''' </summary>
        Private eDCESSPAYABLESField() As T_GENERAL_DATA_FIVE

        ''' <summary>
        ''' Shares its item type with ED-CESS-PAYABLES, so one array can be assigned to both
        ''' properties, and it is then written out once under each wrapper.
        ''' </summary>
        Private hIGHEREDCESSPAYABLESField() As T_GENERAL_DATA_FIVE

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("GR-AMT-RECD-MNY")> _
        Public Property GRAMTRECDMNY() As GRAMTRECDMNY
            Get
                ' A new SERVICETAXPAYABLE has neither section, since no field is initialized; the
                ' caller must create and assign one before filling it.
                Return Me.gRAMTRECDMNYField
            End Get
            Set(ByVal value As GRAMTRECDMNY)
                Me.gRAMTRECDMNYField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("VAL-ST-EXEMPT")> _
        Public Property VALSTEXEMPT() As VALSTEXEMPT
            Get
                ' Returns Nothing until a section is assigned or read, so nested access such as
                ' VALSTEXEMPT.AMTRECDEXPSRVS needs a check first.
                Return Me.vALSTEXEMPTField
            End Get
            Set(ByVal value As VALSTEXEMPT)
                ' Set independently of GRAMTRECDMNY; this class keeps no rule that both sections
                ' be present together.
                Me.vALSTEXEMPTField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("NET-TAXABLE-VALUES"), System.Xml.Serialization.XmlArrayItemAttribute("NET-TAXABLE-VALUE", IsNullable:=False)> _
        Public Property NETTAXABLEVALUES() As T_GENERAL_DATA_FIVE()
            Get
                ' Returns the stored array, not a copy, so writing into an element of the returned
                ' array changes this object's contents directly.
                Return Me.nETTAXABLEVALUESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_FIVE())
                ' Keeps the caller's array reference. If an array of 2 is assigned and index 1 of
                ' that same array is later replaced, the next serialization writes the
                ' replacement.
                Me.nETTAXABLEVALUESField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("ST-ADVLRM-RATEWISE-BREAKUPS"), System.Xml.Serialization.XmlArrayItemAttribute("ST-ADVLRM-RATEWISE-BREAKUP", IsNullable:=False)> _
        Public Property STADVLRMRATEWISEBREAKUPS() As STADVLRMRATEWISEBREAKUP()
            Get
                ' After reading, the length equals the number of ST-ADVLRM-RATEWISE-BREAKUP items
                ' found inside the wrapper.
                Return Me.sTADVLRMRATEWISEBREAKUPSField
            End Get
            Set(ByVal value As STADVLRMRATEWISEBREAKUP())
                ' Arrays are fixed in size, so adding a breakup means building a longer array and
                ' assigning it here. Resizing a copy without setting it back leaves this member
                ' unchanged.
                Me.sTADVLRMRATEWISEBREAKUPSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("ST-SPEC-RATEWISE-BREAKUPS"), System.Xml.Serialization.XmlArrayItemAttribute("ST-SPEC-RATEWISE-BREAKUP", IsNullable:=False)> _
        Public Property STSPECRATEWISEBREAKUPS() As STSPECRATEWISEBREAKUP()
            Get
                Return Me.sTSPECRATEWISEBREAKUPSField
            End Get
            Set(ByVal value As STSPECRATEWISEBREAKUP())
                ' Replacing the array through this setter is the only way this class changes the
                ' list, and it runs no checks on the items.
                Me.sTSPECRATEWISEBREAKUPSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("TAX-PAYABLE", IsNullable:=False), System.Xml.Serialization.XmlArrayAttribute("TAX-PAYABLES")> _
        Public Property TAXPAYABLES() As T_GENERAL_DATA_THREE()
            Get
                ' A file lacking TAX-PAYABLES reads back with this set to Nothing, so test it
                ' before taking Length.
                Return Me.tAXPAYABLESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_THREE())
                ' Items here are written as TAX-PAYABLE. The same T_GENERAL_DATA_THREE items
                ' placed in NETTAXPAYABLES come out as NET-TAX-PAYABLE instead.
                Me.tAXPAYABLESField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("LESS-RD-CESS-PAYABLE", IsNullable:=False), System.Xml.Serialization.XmlArrayAttribute("LESS-RD-CESS-PAYABLES")> _
        Public Property LESSRDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.lESSRDCESSPAYABLESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_FIVE())
                ' Each assigned item becomes one LESS-RD-CESS-PAYABLE element in array order, so
                ' an array of 4 writes 4 items in that sequence.
                Me.lESSRDCESSPAYABLESField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("NET-TAX-PAYABLES"), System.Xml.Serialization.XmlArrayItemAttribute("NET-TAX-PAYABLE", IsNullable:=False)> _
        Public Property NETTAXPAYABLES() As T_GENERAL_DATA_THREE()
            Get
                Return Me.nETTAXPAYABLESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_THREE())
                ' Stores whatever array is given; nothing checks it against TAXPAYABLES or any
                ' cess list.
                Me.nETTAXPAYABLESField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("ED-CESS-PAYABLES"), System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-PAYABLE", IsNullable:=False)> _
        Public Property EDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.eDCESSPAYABLESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_FIVE())
                ' The stored array can be shared with other lists, so changing one of its items
                ' changes every list that holds the same array.
                Me.eDCESSPAYABLESField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("HIGHER-ED-CESS-PAYABLE", IsNullable:=False), System.Xml.Serialization.XmlArrayAttribute("HIGHER-ED-CESS-PAYABLES")> _
        Public Property HIGHEREDCESSPAYABLES() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.hIGHEREDCESSPAYABLESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_FIVE())
                ' This is the last property, so HIGHER-ED-CESS-PAYABLES is the last child written
                ' inside SERVICE-TAX-PAYABLE.
                Me.hIGHEREDCESSPAYABLESField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Six lists of T_GENERAL_DATA_PAYABLE plus one list of T_GENERAL_DATA_TWO. Each list has its
    ''' own wrapper element, and a Nothing array leaves that wrapper out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), System.Xml.Serialization.XmlRootAttribute("GR-AMT-RECD-MNY", Namespace:="", IsNullable:=False)> _
    Public Class GRAMTRECDMNY

        ''' <summary>
        ''' Every list here starts as Nothing, so a new GRAMTRECDMNY writes as an empty
        ''' GR-AMT-RECD-MNY element until arrays are assigned.
        ''' </summary>
        Private sRVPROVIDEDSField() As T_GENERAL_DATA_PAYABLE

        ''' <summary>
        ''' Shares T_GENERAL_DATA_PAYABLE with SRV-PROVIDEDS, so which list an entry reads back into
        ''' depends on its item element name, not its type.
        ''' </summary>
        Private sRVTOBEPROVIDEDSField() As T_GENERAL_DATA_PAYABLE

        Private aMTTAXPROVISORULESIXONESERVICESField() As T_GENERAL_DATA_PAYABLE

        ''' <summary>
        ''' No property here sums or cross-checks this list against the others; each array is stored
        ''' and returned as given.
        ''' </summary>
        Private aMTTAXPROVIDEDSERVICESField() As T_GENERAL_DATA_PAYABLE

        Private mNYEQUIVCONSRECVDOTHTHANMNYSField() As T_GENERAL_DATA_PAYABLE

        ''' <summary>
        ''' Appears on output after the five lists above it and before GR-TAXABLE-VALUES, following
        ''' the order in which the properties are declared.
        ''' </summary>
        Private aMTSTPAYBLPRCSField() As T_GENERAL_DATA_PAYABLE

        ''' <summary>
        ''' Uses T_GENERAL_DATA_TWO rather than T_GENERAL_DATA_PAYABLE, so its items cannot be
        ''' placed in the other six lists without converting.
        ''' </summary>
        Private gRTAXABLEVALUESField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("SRV-PROVIDEDS"), System.Xml.Serialization.XmlArrayItemAttribute("SRV-PROVIDED", IsNullable:=False)> _
        Public Property SRVPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.sRVPROVIDEDSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                ' Stores the reference, so an array assigned here and also to another list of this
                ' class is written under both wrappers.
                Me.sRVPROVIDEDSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("SRV-TOBE-PROVIDEDS"), System.Xml.Serialization.XmlArrayItemAttribute("SRV-TOBE-PROVIDED", IsNullable:=False)> _
        Public Property SRVTOBEPROVIDEDS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.sRVTOBEPROVIDEDSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.sRVTOBEPROVIDEDSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICE", IsNullable:=False), System.Xml.Serialization.XmlArrayAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICES")> _
        Public Property AMTTAXPROVISORULESIXONESERVICES() As T_GENERAL_DATA_PAYABLE()
            Get
                ' Returns Nothing, rather than an empty array, when
                ' AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICES was absent from the file read.
                Return Me.aMTTAXPROVISORULESIXONESERVICESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aMTTAXPROVISORULESIXONESERVICESField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("AMT-TAX-PROVIDED-SERVICE", IsNullable:=False), System.Xml.Serialization.XmlArrayAttribute("AMT-TAX-PROVIDED-SERVICES")> _
        Public Property AMTTAXPROVIDEDSERVICES() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTTAXPROVIDEDSERVICESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aMTTAXPROVIDEDSERVICESField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNYS"), System.Xml.Serialization.XmlArrayItemAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNY", IsNullable:=False)> _
        Public Property MNYEQUIVCONSRECVDOTHTHANMNYS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.mNYEQUIVCONSRECVDOTHTHANMNYSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                ' Growing this list needs a new, longer array passed to the setter, because the
                ' array held cannot change size.
                Me.mNYEQUIVCONSRECVDOTHTHANMNYSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("AMT-ST-PAYBL-PRC", IsNullable:=False), System.Xml.Serialization.XmlArrayAttribute("AMT-ST-PAYBL-PRCS")> _
        Public Property AMTSTPAYBLPRCS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTSTPAYBLPRCSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aMTSTPAYBLPRCSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("GR-TAXABLE-VALUES"), System.Xml.Serialization.XmlArrayItemAttribute("GR-TAXABLE-VALUE", IsNullable:=False)> _
        Public Property GRTAXABLEVALUES() As T_GENERAL_DATA_TWO()
            Get
                ' Returns T_GENERAL_DATA_TWO items, so code that loops over all seven lists with
                ' one variable type needs separate handling for this one.
                Return Me.gRTAXABLEVALUESField
            End Get
            Set(ByVal value As T_GENERAL_DATA_TWO())
                Me.gRTAXABLEVALUESField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Amounts that reduce the taxable value. Every list is independent: nothing here links entries
    ''' across lists by position or count.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), System.Xml.Serialization.XmlRootAttribute("VAL-ST-EXEMPT", Namespace:="", IsNullable:=False)> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class VALSTEXEMPT

        ''' <summary>
        ''' Starts as Nothing like the other lists here, so a new VALSTEXEMPT writes an empty
        ''' VAL-ST-EXEMPT element until arrays are assigned.
        ''' </summary>
        Private aMTRECDEXPSRVSField() As T_GENERAL_DATA_PAYABLE

        Private aMTRECDEXEMPTSRVSField() As T_GENERAL_DATA_PAYABLE

        Private aMTRECDPUREAGENTSField() As T_GENERAL_DATA_PAYABLE

        ''' <summary>
        ''' Read and written only under ABTMT-AMT-CLAIMEDS with ABTMT-AMT-CLAIMED items, and those
        ''' spellings must match the file exactly.
        ''' </summary>
        Private aBTMTAMTCLAIMEDSField() As T_GENERAL_DATA_PAYABLE

        ''' <summary>
        ''' The detail list uses T_GENERAL_DATA_SPEC while the amount list below uses
        ''' T_GENERAL_DATA_PAYABLE. Nothing here ties their lengths or indexes together.
        ''' </summary>
        Private sPECIFICCLAMDDETAILSField() As T_GENERAL_DATA_SPEC

        ''' <summary>
        ''' Although it follows SPECIFIC-CLAMD-DETAILS on output, an entry at index i here has no
        ''' link to index i there; any pairing is left to callers.
        ''' </summary>
        Private sPECIFICCLAMDAMOUNTSField() As T_GENERAL_DATA_PAYABLE

        ''' <summary>
        ''' The total is a stored string, not derived from the lists above. This class does not
        ''' check that it equals their sum.
        ''' </summary>
        Private tOTALAMOUNTCLAMDDEDUCTNSField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-EXP-SRV", IsNullable:=False), System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-EXP-SRVS")> _
        Public Property AMTRECDEXPSRVS() As T_GENERAL_DATA_PAYABLE()
            Get
                ' Returns Nothing if AMT-RECD-EXP-SRVS is missing from the file read, so test it
                ' before indexing.
                Return Me.aMTRECDEXPSRVSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aMTRECDEXPSRVSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-EXEMPT-SRV", IsNullable:=False), System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-EXEMPT-SRVS")> _
        Public Property AMTRECDEXEMPTSRVS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTRECDEXEMPTSRVSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aMTRECDEXEMPTSRVSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("AMT-RECD-PURE-AGENTS"), System.Xml.Serialization.XmlArrayItemAttribute("AMT-RECD-PURE-AGENT", IsNullable:=False)> _
        Public Property AMTRECDPUREAGENTS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTRECDPUREAGENTSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                ' Stores the array without copying, so later changes to the caller's array reach
                ' the output.
                Me.aMTRECDPUREAGENTSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("ABTMT-AMT-CLAIMED", IsNullable:=False), System.Xml.Serialization.XmlArrayAttribute("ABTMT-AMT-CLAIMEDS")> _
        Public Property ABTMTAMTCLAIMEDS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aBTMTAMTCLAIMEDSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.aBTMTAMTCLAIMEDSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("SPECIFIC-CLAMD-DETAIL", IsNullable:=False), System.Xml.Serialization.XmlArrayAttribute("SPECIFIC-CLAMD-DETAILS")> _
        Public Property SPECIFICCLAMDDETAILS() As T_GENERAL_DATA_SPEC()
            Get
                Return Me.sPECIFICCLAMDDETAILSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_SPEC())
                ' Holds T_GENERAL_DATA_SPEC items, the only list in this class with that type, so
                ' payable items cannot be assigned here.
                Me.sPECIFICCLAMDDETAILSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("SPECIFIC-CLAMD-AMOUNTS"), System.Xml.Serialization.XmlArrayItemAttribute("SPECIFIC-CLAMD-AMOUNT", IsNullable:=False)> _
        Public Property SPECIFICCLAMDAMOUNTS() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.sPECIFICCLAMDAMOUNTSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.sPECIFICCLAMDAMOUNTSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTNS"), System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTN", IsNullable:=False)> _
        Public Property TOTALAMOUNTCLAMDDEDUCTNS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.tOTALAMOUNTCLAMDDEDUCTNSField
            End Get
            Set(ByVal value As T_GENERAL_DATA_TWO())
                ' Assigning a new total leaves the other lists untouched, and changing them later
                ' does not update the value stored here.
                Me.tOTALAMOUNTCLAMDDEDUCTNSField = value
            End Set
        End Property
    End Class
End Namespace

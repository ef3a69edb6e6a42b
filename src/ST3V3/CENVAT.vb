' Defines the object tree that XmlSerializer maps to and from a CENVAT element and its nested
' credit sections, with no logic beyond get and set accessors. The root CENVAT object holds six
' AT_BOOLEAN flags and four child sections. Within each credit section, the opening and closing
' balances are arrays of row objects, while credit taken and credit utilized are nested objects
' that group further arrays. Reading a document fills these objects from the top down through the
' setters, and writing walks the getters to produce the elements. Amounts are carried as text, so
' nothing here parses, totals or checks the figures.
Imports System.Xml.Serialization

Namespace ST3V3
''' <summary>
''' XmlRoot gives no element name, so the root element takes the class name CENVAT, in no namespace.
''' Serializable affects only runtime serialization of the private fields, not XmlSerializer.
''' DebuggerStepThrough makes the debugger step over these accessors, so breakpoints inside them are
''' passed by when stepping.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false)>  _
Public Class CENVAT
    
    ''' <summary>
    ''' Backing fields hold values exactly as they were deserialized or assigned. Nothing validates
    ''' or defaults them, so a flag missing from the input keeps the default value of its type.
    ''' </summary>
    Private pROVIDINGEXEMPTEDNONTAXABLESERVICEField As AT_BOOLEAN
    
    Private mANUFACTURINGEXEMPTEDGOODSField As AT_BOOLEAN
    
    Private mNTNGSEPRECPTCNSMPTNACCTField As AT_BOOLEAN
    
    Private rULESIXTHREEONEField As AT_BOOLEAN
    
    Private rULESIXTHREETWOField As AT_BOOLEAN
    
    Private rULESIXTHREETHREEField As AT_BOOLEAN
    
    ''' <summary>
    ''' The four child sections are object references. When its element is missing from the input
    ''' document, a section stays Nothing after reading, so callers must check before drilling into
    ''' it.
    ''' </summary>
    Private aMOUNTPAYABLECENVATCREDIT63AField As AMOUNTPAYABLECENVATCREDIT63A
    
    ''' <summary>
    ''' Serialization writes child elements in the order the properties are declared, so moving a
    ''' property changes where its element lands in the output.
    ''' </summary>
    Private cENVATCRSTCEField As CENVATCRSTCE
    
    Private cENVATCREDUCESSField As CENVATCREDUCESS
    
    Private cENVATCRSHEEDUCESSField As CENVATCRSHEEDUCESS
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PROVIDING-EXEMPTED-NON-TAXABLE-SERVICE")>  _
    Public Property PROVIDINGEXEMPTEDNONTAXABLESERVICE() As AT_BOOLEAN
        Get
            Return Me.pROVIDINGEXEMPTEDNONTAXABLESERVICEField
        End Get
        Set
            Me.pROVIDINGEXEMPTEDNONTAXABLESERVICEField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("MANUFACTURING-EXEMPTED-GOODS")>  _
    Public Property MANUFACTURINGEXEMPTEDGOODS() As AT_BOOLEAN
        Get
            Return Me.mANUFACTURINGEXEMPTEDGOODSField
        End Get
        Set
            Me.mANUFACTURINGEXEMPTEDGOODSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("MNTNG-SEP-RECPT-CNSMPTN-ACCT")>  _
    Public Property MNTNGSEPRECPTCNSMPTNACCT() As AT_BOOLEAN
        Get
            Return Me.mNTNGSEPRECPTCNSMPTNACCTField
        End Get
        Set
            Me.mNTNGSEPRECPTCNSMPTNACCTField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("RULE-SIX-THREE-ONE")>  _
    Public Property RULESIXTHREEONE() As AT_BOOLEAN
        Get
            ' Each of the three rule flags is read and written on its own, and the class keeps no
            ' relation among them.
            Return Me.rULESIXTHREEONEField
        End Get
        Set
            Me.rULESIXTHREEONEField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("RULE-SIX-THREE-TWO")>  _
    Public Property RULESIXTHREETWO() As AT_BOOLEAN
        Get
            Return Me.rULESIXTHREETWOField
        End Get
        Set
            Me.rULESIXTHREETWOField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("RULE-SIX-THREE-THREE")>  _
    Public Property RULESIXTHREETHREE() As AT_BOOLEAN
        Get
            Return Me.rULESIXTHREETHREEField
        End Get
        Set
            Me.rULESIXTHREETHREEField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AMOUNT-PAYABLE-CENVAT-CREDIT-63A")>  _
    Public Property AMOUNTPAYABLECENVATCREDIT63A() As AMOUNTPAYABLECENVATCREDIT63A
        Get
            ' Returns the stored object itself, not a copy, so edits made through the returned
            ' section change this CENVAT instance directly.
            Return Me.aMOUNTPAYABLECENVATCREDIT63AField
        End Get
        Set
            Me.aMOUNTPAYABLECENVATCREDIT63AField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CENVAT-CR-ST-CE")>  _
    Public Property CENVATCRSTCE() As CENVATCRSTCE
        Get
            Return Me.cENVATCRSTCEField
        End Get
        Set
            Me.cENVATCRSTCEField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CENVAT-CR-EDU-CESS")>  _
    Public Property CENVATCREDUCESS() As CENVATCREDUCESS
        Get
            Return Me.cENVATCREDUCESSField
        End Get
        Set
            Me.cENVATCREDUCESSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CENVAT-CR-SHE-EDU-CESS")>  _
    Public Property CENVATCRSHEEDUCESS() As CENVATCRSHEEDUCESS
        Get
            Return Me.cENVATCRSHEEDUCESSField
        End Get
        Set
            ' Assigning Nothing to any of the section properties drops that section's element from
            ' the next serialized output, because these elements are not marked nullable.
            Me.cENVATCRSHEEDUCESSField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("AMOUNT-PAYABLE-CENVAT-CREDIT-63A", [Namespace]:="", IsNullable:=false),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AMOUNTPAYABLECENVATCREDIT63A
    
    ''' <summary>
    ''' Groups five lists of rows. Each array is wrapped in a plural element whose repeated children
    ''' carry the singular item name. For example, VALUEEXEMPTEDGOODSCLEAREDS with two rows becomes
    ''' one VALUE-EXEMPTED-GOODS-CLEAREDS element holding two VALUE-EXEMPTED-GOODS-CLEARED elements.
    ''' </summary>
    Private vALUEEXEMPTEDGOODSCLEAREDSField() As T_GENERAL_DATA_TWO
    
    Private vALUEEXEMPTEDSERVICESPROVIDEDSField() As T_GENERAL_DATA_TWO
    
    Private aMOUNTPAIDRULESIXCENVATCREDITSField() As T_GENERAL_DATA_TWO
    
    Private aMOUNTPAIDRULESIXCASHSField() As T_GENERAL_DATA_TWO
    
    ''' <summary>
    ''' The total rows are T_GENERAL_DATA_FOUR, so each one has the optional Duration attribute and
    ''' the text value defined in that class.
    ''' </summary>
    Private tOTALAMOUNTRULECENVATSField() As T_GENERAL_DATA_FOUR
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("VALUE-EXEMPTED-GOODS-CLEARED", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("VALUE-EXEMPTED-GOODS-CLEAREDS")>  _
    Public Property VALUEEXEMPTEDGOODSCLEAREDS() As T_GENERAL_DATA_TWO()
        Get
            ' Nothing and an empty array produce different output. Nothing omits the wrapper
            ' element entirely, while a zero-length array writes an empty wrapper element. After
            ' reading, the property stays Nothing when the wrapper was absent.
            Return Me.vALUEEXEMPTEDGOODSCLEAREDSField
        End Get
        Set
            ' IsNullable:=False on the item attribute means a Nothing entry inside the array is
            ' skipped rather than written as a nil element. A three-slot array with one Nothing
            ' entry therefore produces two child elements, and reading it back yields a
            ' two-element array.
            Me.vALUEEXEMPTEDGOODSCLEAREDSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("VALUE-EXEMPTED-SERVICES-PROVIDED", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("VALUE-EXEMPTED-SERVICES-PROVIDEDS")>  _
    Public Property VALUEEXEMPTEDSERVICESPROVIDEDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.vALUEEXEMPTEDSERVICESPROVIDEDSField
        End Get
        Set
            Me.vALUEEXEMPTEDSERVICESPROVIDEDSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("AMOUNT-PAID-RULE-SIX-CENVAT-CREDIT", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("AMOUNT-PAID-RULE-SIX-CENVAT-CREDITS")>  _
    Public Property AMOUNTPAIDRULESIXCENVATCREDITS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.aMOUNTPAIDRULESIXCENVATCREDITSField
        End Get
        Set
            Me.aMOUNTPAIDRULESIXCENVATCREDITSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("AMOUNT-PAID-RULE-SIX-CASH", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("AMOUNT-PAID-RULE-SIX-CASHS")>  _
    Public Property AMOUNTPAIDRULESIXCASHS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.aMOUNTPAIDRULESIXCASHSField
        End Get
        Set
            Me.aMOUNTPAIDRULESIXCASHSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-AMOUNT-RULE-CENVAT", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("TOTAL-AMOUNT-RULE-CENVATS")>  _
    Public Property TOTALAMOUNTRULECENVATS() As T_GENERAL_DATA_FOUR()
        Get
            ' A total row's Duration attribute is written only when that row's DurationSpecified
            ' flag is True.
            Return Me.tOTALAMOUNTRULECENVATSField
        End Get
        Set
            Me.tOTALAMOUNTRULECENVATSField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlRootAttribute("SHEC-CENVAT-CLO-BAL", [Namespace]:="", IsNullable:=false)>  _
Public Class T_GENERAL_DATA_FOUR
    
    ''' <summary>
    ''' Represents one text-valued row with an optional Duration attribute. Its XmlRoot name,
    ''' SHEC-CENVAT-CLO-BAL, applies only when an instance is serialized on its own. Inside the
    ''' other classes, the element name comes from the owning property's XmlArrayItem attribute,
    ''' such as TOTAL or CENVAT-CLO-BAL.
    ''' </summary>
    Private durationField As T_GENERAL_DATA_FOURDuration
    
    ''' <summary>
    ''' XmlSerializer pairs this flag with Duration by name. Duration is written only while the flag
    ''' is True, and reading sets the flag True when the attribute is present. A newly built row
    ''' therefore omits Duration, even after Duration is assigned, until DurationSpecified is also
    ''' set.
    ''' </summary>
    Private durationFieldSpecified As Boolean
    
    ''' <summary>
    ''' Element text is held as an unparsed string, so a figure such as 1500.00 is stored and
    ''' written back character for character, escaped as XML. When the value is Nothing, the element
    ''' is written with no text.
    ''' </summary>
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Duration() As T_GENERAL_DATA_FOURDuration
        Get
            ' Returns the stored value even when DurationSpecified is False, so check the flag
            ' before relying on it. When the attribute is absent, the value is the type's default.
            Return Me.durationField
        End Get
        Set
            Me.durationField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DurationSpecified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself from becoming an element or attribute. It exists
            ' only to control whether the Duration attribute is written.
            Return Me.durationFieldSpecified
        End Get
        Set
            Me.durationFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("CENVAT-CR-ST-CE", [Namespace]:="", IsNullable:=false)>  _
Public Class CENVATCRSTCE
    
    ''' <summary>
    ''' Holds one credit section in four parts, written in this order: opening balances, credit
    ''' taken, credit utilized and closing balances. Every figure is a separate string in a separate
    ''' row, and nothing here adds or subtracts them, so a closing balance is stored as given rather
    ''' than derived from the other parts.
    ''' </summary>
    Private oPENINGBALANCESField() As T_GENERAL_DATA_TWO
    
    ''' <summary>
    ''' Credit taken and credit utilized are single nested objects, not arrays, so each appears at
    ''' most once, as a CREDIT-TAKEN-ON or CREDIT-UTILIZED element.
    ''' </summary>
    Private cREDITTAKENONField As CREDITTAKENON
    
    Private cREDITUTILIZEDField As CREDITUTILIZED
    
    Private cENVATCLOBALSField() As T_GENERAL_DATA_FOUR
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("OPENING-BALANCE", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("OPENING-BALANCES")>  _
    Public Property OPENINGBALANCES() As T_GENERAL_DATA_TWO()
        Get
            ' Opening rows are T_GENERAL_DATA_TWO, while closing rows are T_GENERAL_DATA_FOUR and
            ' so carry the optional Duration attribute defined in that class.
            Return Me.oPENINGBALANCESField
        End Get
        Set
            Me.oPENINGBALANCESField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CREDIT-TAKEN-ON")>  _
    Public Property CREDITTAKENON() As CREDITTAKENON
        Get
            Return Me.cREDITTAKENONField
        End Get
        Set
            Me.cREDITTAKENONField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CREDIT-UTILIZED")>  _
    Public Property CREDITUTILIZED() As CREDITUTILIZED
        Get
            Return Me.cREDITUTILIZEDField
        End Get
        Set
            Me.cREDITUTILIZEDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-CLO-BAL", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("CENVAT-CLO-BALS")>  _
    Public Property CENVATCLOBALS() As T_GENERAL_DATA_FOUR()
        Get
            ' Rows are written in array order and read back in document order, so the position of
            ' each closing-balance row survives a round trip.
            Return Me.cENVATCLOBALSField
        End Get
        Set
            Me.cENVATCLOBALSField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("CREDIT-TAKEN-ON", [Namespace]:="", IsNullable:=false)>  _
Public Class CREDITTAKENON
    
    ''' <summary>
    ''' Lists the rows of credit taken, one array per source, followed by a PLEASE-SPECIFYS list, a
    ''' list of other credits and the TOTALS rows, in that order.
    ''' </summary>
    Private iNPUTSField() As T_GENERAL_DATA_TWO
    
    Private cAPITALGOODSField() As T_GENERAL_DATA_TWO
    
    Private dIRECTINPUTSERVICESRECDSField() As T_GENERAL_DATA_TWO
    
    Private iNPUTSERVICEDISTRIBUTORRECDSField() As T_GENERAL_DATA_TWO
    
    Private lTUINTERUNITTRANSFERSField() As T_GENERAL_DATA_TWO
    
    ''' <summary>
    ''' PLEASESPECIFYS holds T_GENERAL_DATA_SPEC rows, so its rows have a different shape from the
    ''' neighbouring lists. The same PLEASE-SPECIFYS and PLEASE-SPECIFY names recur in
    ''' CREDITUTILIZED and EDUCREDITTAKENON, and only the enclosing element tells them apart.
    ''' </summary>
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC
    
    Private cREDITTAKENOTHERSField() As T_GENERAL_DATA_TWO
    
    Private tOTALSField() As T_GENERAL_DATA_FOUR
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("INPUT", IsNullable:=false)>  _
    Public Property INPUTS() As T_GENERAL_DATA_TWO()
        Get
            ' With no XmlArray attribute, the wrapper element takes the property name, INPUTS, and
            ' each row is written as an INPUT element.
            Return Me.iNPUTSField
        End Get
        Set
            Me.iNPUTSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("CAPITAL-GOOD", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("CAPITAL-GOODS")>  _
    Public Property CAPITALGOODS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cAPITALGOODSField
        End Get
        Set
            Me.cAPITALGOODSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("DIRECT-INPUT-SERVICES-RECD", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("DIRECT-INPUT-SERVICES-RECDS")>  _
    Public Property DIRECTINPUTSERVICESRECDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.dIRECTINPUTSERVICESRECDSField
        End Get
        Set
            Me.dIRECTINPUTSERVICESRECDSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("INPUT-SERVICE-DISTRIBUTOR-RECD", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("INPUT-SERVICE-DISTRIBUTOR-RECDS")>  _
    Public Property INPUTSERVICEDISTRIBUTORRECDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNPUTSERVICEDISTRIBUTORRECDSField
        End Get
        Set
            Me.iNPUTSERVICEDISTRIBUTORRECDSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("LTU-INTER-UNIT-TRANSFER", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("LTU-INTER-UNIT-TRANSFERS")>  _
    Public Property LTUINTERUNITTRANSFERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.lTUINTERUNITTRANSFERSField
        End Get
        Set
            Me.lTUINTERUNITTRANSFERSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS")>  _
    Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.pLEASESPECIFYSField
        End Get
        Set
            Me.pLEASESPECIFYSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("CREDIT-TAKEN-OTHER", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("CREDIT-TAKEN-OTHERS")>  _
    Public Property CREDITTAKENOTHERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cREDITTAKENOTHERSField
        End Get
        Set
            Me.cREDITTAKENOTHERSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("TOTAL", IsNullable:=false)>  _
    Public Property TOTALS() As T_GENERAL_DATA_FOUR()
        Get
            ' TOTALS also has no XmlArray attribute, so its wrapper element is named TOTALS and
            ' each row is a TOTAL element.
            Return Me.tOTALSField
        End Get
        Set
            Me.tOTALSField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlRootAttribute("CREDIT-UTILIZED", [Namespace]:="", IsNullable:=false)>  _
Public Class CREDITUTILIZED
    
    ''' <summary>
    ''' Lists the rows of credit utilized, one array per category, ending with the TOTAL-UT-CRS
    ''' rows. Every list follows the same wrapper-and-item layout, and any list left as Nothing is
    ''' omitted from the output.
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
    
    ''' <summary>
    ''' The total rows sit in their own array, and nothing here sums the other lists into them, so
    ''' the total is stored as given rather than derived.
    ''' </summary>
    Private tOTALUTCRSField() As T_GENERAL_DATA_FOUR
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("ED-CESS-PYMNT", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("ED-CESS-PYMNTS")>  _
    Public Property EDCESSPYMNTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDCESSPYMNTSField
        End Get
        Set
            Me.eDCESSPYMNTSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("SHEC-CESS-PYMNT", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("SHEC-CESS-PYMNTS")>  _
    Public Property SHECCESSPYMNTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.sHECCESSPYMNTSField
        End Get
        Set
            Me.sHECCESSPYMNTSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("EXCISE-PYMNT", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("EXCISE-PYMNTS")>  _
    Public Property EXCISEPYMNTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eXCISEPYMNTSField
        End Get
        Set
            Me.eXCISEPYMNTSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-ED-CESS-SERVICE", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("PYMNT-ED-CESS-SERVICES")>  _
    Public Property PYMNTEDCESSSERVICES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTEDCESSSERVICESField
        End Get
        Set
            Me.pYMNTEDCESSSERVICESField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-ED-CESS-GOOD", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("PYMNT-ED-CESS-GOODS")>  _
    Public Property PYMNTEDCESSGOODS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTEDCESSGOODSField
        End Get
        Set
            Me.pYMNTEDCESSGOODSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("IP-CAPITAL-GOODS-REM-CLEARANCE", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("IP-CAPITAL-GOODS-REM-CLEARANCES")>  _
    Public Property IPCAPITALGOODSREMCLEARANCES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iPCAPITALGOODSREMCLEARANCESField
        End Get
        Set
            Me.iPCAPITALGOODSREMCLEARANCESField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("INTER-UNIT-TRANSFER-LTU", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("INTER-UNIT-TRANSFER-LTUS")>  _
    Public Property INTERUNITTRANSFERLTUS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.iNTERUNITTRANSFERLTUSField
        End Get
        Set
            Me.iNTERUNITTRANSFERLTUSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("FIVE-B-PAYMENT-RULE-SIX", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("FIVE-B-PAYMENT-RULE-SIXS")>  _
    Public Property FIVEBPAYMENTRULESIXS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.fIVEBPAYMENTRULESIXSField
        End Get
        Set
            Me.fIVEBPAYMENTRULESIXSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS")>  _
    Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
        Get
            Return Me.pLEASESPECIFYSField
        End Get
        Set
            Me.pLEASESPECIFYSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("CENVAT-UTILISED-OTHER", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("CENVAT-UTILISED-OTHERS")>  _
    Public Property CENVATUTILISEDOTHERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cENVATUTILISEDOTHERSField
        End Get
        Set
            Me.cENVATUTILISEDOTHERSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("TOTAL-UT-CR", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("TOTAL-UT-CRS")>  _
    Public Property TOTALUTCRS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.tOTALUTCRSField
        End Get
        Set
            Me.tOTALUTCRSField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("CENVAT-CR-EDU-CESS", [Namespace]:="", IsNullable:=false)>  _
Public Class CENVATCREDUCESS
    
    ''' <summary>
    ''' Mirrors the four-part layout of CENVATCRSTCE with EDU-prefixed element names and its own
    ''' taken and utilized classes. The two classes share no base type, so any change to the layout
    ''' has to be made in each one separately.
    ''' </summary>
    Private eDUOPENINGBALANCESField() As T_GENERAL_DATA_TWO
    
    Private eDUCREDITTAKENONField As EDUCREDITTAKENON
    
    Private eDUCREDITUTILIZEDField As EDUCREDITUTILIZED
    
    Private eDUCENVATCLOBALSField() As T_GENERAL_DATA_FOUR
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("EDU-OPENING-BALANCE", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("EDU-OPENING-BALANCES")>  _
    Public Property EDUOPENINGBALANCES() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUOPENINGBALANCESField
        End Get
        Set
            Me.eDUOPENINGBALANCESField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("EDU-CREDIT-TAKEN-ON")>  _
    Public Property EDUCREDITTAKENON() As EDUCREDITTAKENON
        Get
            ' A missing EDU-CREDIT-TAKEN-ON element leaves this property Nothing after reading, as
            ' with the other nested sections.
            Return Me.eDUCREDITTAKENONField
        End Get
        Set
            Me.eDUCREDITTAKENONField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("EDU-CREDIT-UTILIZED")>  _
    Public Property EDUCREDITUTILIZED() As EDUCREDITUTILIZED
        Get
            Return Me.eDUCREDITUTILIZEDField
        End Get
        Set
            Me.eDUCREDITUTILIZEDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("EDU-CENVAT-CLO-BAL", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("EDU-CENVAT-CLO-BALS")>  _
    Public Property EDUCENVATCLOBALS() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.eDUCENVATCLOBALSField
        End Get
        Set
            Me.eDUCENVATCLOBALSField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("EDU-CREDIT-TAKEN-ON", [Namespace]:="", IsNullable:=false)>  _
Public Class EDUCREDITTAKENON
    
    ''' <summary>
    ''' Uses the same layout as CREDITTAKENON with EDU-prefixed element names. The exception is the
    ''' PLEASE-SPECIFYS wrapper and item names, which carry no prefix and so match those in
    ''' CREDITTAKENON.
    ''' </summary>
    Private eDUINPUTSField() As T_GENERAL_DATA_TWO
    
    Private eDUCAPITALGOODSField() As T_GENERAL_DATA_TWO
    
    Private eDUDIRECTINPUTSERVICESRECDSField() As T_GENERAL_DATA_TWO
    
    Private eDUINPUTSERVICEDISTRIBUTORRECDSField() As T_GENERAL_DATA_TWO
    
    Private eDULTUINTERUNITTRANSFERSField() As T_GENERAL_DATA_TWO
    
    Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC
    
    Private eDUCREDITTAKENOTHERSField() As T_GENERAL_DATA_TWO
    
    Private eDUTOTALSField() As T_GENERAL_DATA_FOUR
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("EDU-INPUT", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("EDU-INPUTS")>  _
    Public Property EDUINPUTS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUINPUTSField
        End Get
        Set
            Me.eDUINPUTSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("EDU-CAPITAL-GOOD", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("EDU-CAPITAL-GOODS")>  _
    Public Property EDUCAPITALGOODS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUCAPITALGOODSField
        End Get
        Set
            Me.eDUCAPITALGOODSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("EDU-DIRECT-INPUT-SERVICES-RECD", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("EDU-DIRECT-INPUT-SERVICES-RECDS")>  _
    Public Property EDUDIRECTINPUTSERVICESRECDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUDIRECTINPUTSERVICESRECDSField
        End Get
        Set
            Me.eDUDIRECTINPUTSERVICESRECDSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("EDU-INPUT-SERVICE-DISTRIBUTOR-RECD", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("EDU-INPUT-SERVICE-DISTRIBUTOR-RECDS")>  _
    Public Property EDUINPUTSERVICEDISTRIBUTORRECDS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUINPUTSERVICEDISTRIBUTORRECDSField
        End Get
        Set
            Me.eDUINPUTSERVICEDISTRIBUTORRECDSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("EDU-LTU-INTER-UNIT-TRANSFER", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("EDU-LTU-INTER-UNIT-TRANSFERS")>  _
    Public Property EDULTUINTERUNITTRANSFERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDULTUINTERUNITTRANSFERSField
        End Get
        Set
            Me.eDULTUINTERUNITTRANSFERSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS"),  _
     System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=false)>  _
    Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
        Get
            ' The XmlArray and XmlArrayItem attributes are listed here in the opposite order from
            ' the other properties. Attribute order has no effect on the XML produced.
            Return Me.pLEASESPECIFYSField
        End Get
        Set
            Me.pLEASESPECIFYSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("EDU-CREDIT-TAKEN-OTHER", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("EDU-CREDIT-TAKEN-OTHERS")>  _
    Public Property EDUCREDITTAKENOTHERS() As T_GENERAL_DATA_TWO()
        Get
            Return Me.eDUCREDITTAKENOTHERSField
        End Get
        Set
            Me.eDUCREDITTAKENOTHERSField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("EDU-TOTAL", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute("EDU-TOTALS")>  _
    Public Property EDUTOTALS() As T_GENERAL_DATA_FOUR()
        Get
            ' Unlike CREDITTAKENON.TOTALS, this list has an explicit wrapper name, EDU-TOTALS, and
            ' each row is written as EDU-TOTAL.
            Return Me.eDUTOTALSField
        End Get
        Set
            Me.eDUTOTALSField = value
        End Set
    End Property
End Class


End Namespace

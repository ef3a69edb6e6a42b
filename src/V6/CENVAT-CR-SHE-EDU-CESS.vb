' Maps two XML sections onto objects for XmlSerializer: CENVAT-CR-SHE-EDU-CESS and
' CENVAT-CR-KK-CESS. Each section is built from an opening-balance list, a credit-taken section, a
' credit-utilized section and a closing-balance list. The section classes hold lists of
' T_GENERAL_DATA_TWO, T_GENERAL_DATA_FOUR or T_GENERAL_DATA_SPEC. Every property here only stores
' or returns a reference, and nothing computes sums or checks balances. Data enters through
' XmlSerializer.Deserialize and leaves through Serialize, both driven by the attribute strings
' with no XML namespace. The SHE and KKC variants use different list types for balances and
' totals.
Imports System.Xml.Serialization

Namespace V6
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThrough()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("CENVAT-CR-SHE-EDU-CESS", [Namespace]:="", IsNullable:=False)> _
    Public Class CENVATCRSHEEDUCESS

        ''' <summary>
        ''' XmlSerializer works only through the public properties. With SerializableAttribute,
        ''' formatter-based serialization stores these private fields instead, so field names matter
        ''' for that form but not for the XML.
        ''' </summary>
        Private sHECCREDITTAKENONField As SHECCREDITTAKENON

        Private sHECCREDITUTILIZEDField As SHECCREDITUTILIZED

        Private sHECCENVATCLOBALSField() As T_GENERAL_DATA_FOUR

        ''' <summary>
        ''' This class keeps opening balances as T_GENERAL_DATA_TWO and closing balances as
        ''' T_GENERAL_DATA_FOUR. CENVATCRKKCESS uses the opposite pairing, so code copied between
        ''' the two classes needs its types adjusted.
        ''' </summary>
        Private sHECOPENINGBALANCESField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("SHEC-OPENING-BALANCE", IsNullable:=False), _
         System.Xml.Serialization.XmlArray("SHEC-OPENING-BALANCES")> _
        Public Property SHECOPENINGBALANCES() As T_GENERAL_DATA_TWO()
            Get
                ' This property is declared before the two section properties even though its
                ' field is declared last. XmlSerializer takes the property as the member, so the
                ' order of the fields has no bearing on the XML.
                Return Me.sHECOPENINGBALANCESField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                ' XmlArrayItem is listed before XmlArray here, unlike the other properties.
                ' Attribute order does not change the mapping, and XmlArray is the same attribute
                ' as XmlArrayAttribute.
                Me.sHECOPENINGBALANCESField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SHEC-CREDIT-TAKEN-ON")> _
        Public Property SHECCREDITTAKENON() As SHECCREDITTAKENON
            Get
                ' A Nothing section is omitted from the output, and an absent SHEC-CREDIT-TAKEN-ON
                ' element leaves this Nothing after reading. Callers walking into its lists
                ' therefore need a Nothing check at both levels.
                Return Me.sHECCREDITTAKENONField
            End Get
            Set(ByVal value As SHECCREDITTAKENON)
                Me.sHECCREDITTAKENONField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SHEC-CREDIT-UTILIZED")> _
        Public Property SHECCREDITUTILIZED() As SHECCREDITUTILIZED
            Get
                ' This element name matches the XmlRoot name of SHECCREDITUTILIZED, so the section
                ' looks the same whether nested here or serialized alone.
                Return Me.sHECCREDITUTILIZEDField
            End Get
            Set(ByVal value As SHECCREDITUTILIZED)
                Me.sHECCREDITUTILIZEDField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("SHEC-CENVAT-CLO-BALS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("SHEC-CENVAT-CLO-BAL", IsNullable:=False)> _
        Public Property SHECCENVATCLOBALS() As T_GENERAL_DATA_FOUR()
            Get
                ' For example, two entries are written as <SHEC-CENVAT-CLO-BALS> wrapping two
                ' <SHEC-CENVAT-CLO-BAL> elements. A zero-length array gives an empty wrapper, and
                ' Nothing gives no wrapper at all.
                Return Me.sHECCENVATCLOBALSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_FOUR)
                ' The setter keeps the caller's array rather than a copy, so later edits to it
                ' appear in the next Serialize call.
                Me.sHECCENVATCLOBALSField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThrough()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("SHEC-CREDIT-TAKEN-ON", [Namespace]:="", IsNullable:=False)> _
    Public Class SHECCREDITTAKENON

        ''' <summary>
        ''' This section holds eight lists: six of T_GENERAL_DATA_TWO, a PLEASE-SPECIFYS list of
        ''' T_GENERAL_DATA_SPEC, and a closing SHEC-TOTALS list of T_GENERAL_DATA_FOUR.
        ''' </summary>
        Private sHECINPUTSField() As T_GENERAL_DATA_TWO

        Private sHECCAPITALGOODSField() As T_GENERAL_DATA_TWO

        Private sHECDIRECTINPUTSERVICESRECDSField() As T_GENERAL_DATA_TWO

        Private sHECINPUTSERVICEDISTRIBUTORRECDSField() As T_GENERAL_DATA_TWO

        Private sHECLTUINTERUNITTRANSFERSField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' The names PLEASE-SPECIFYS and PLEASE-SPECIFY are also used in SHECCREDITUTILIZED,
        ''' KKCCREDITTAKENON and KKCCREDITUTILIZED. They do not clash because XmlSerializer resolves
        ''' element names within their parent element.
        ''' </summary>
        Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC

        Private sHECCREDITTAKENOTHERSField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' SHEC-TOTALS is stored as given. It is not computed from the lists above, and nothing
        ''' checks that it agrees with them.
        ''' </summary>
        Private sHECTOTALSField() As T_GENERAL_DATA_FOUR

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("SHEC-INPUTS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("SHEC-INPUT", IsNullable:=False)> _
        Public Property SHECINPUTS() As T_GENERAL_DATA_TWO()
            Get
                ' Item entries that are Nothing are skipped because IsNullable is False. For
                ' example, an array of four with one Nothing writes three SHEC-INPUT elements and
                ' reads back as an array of length 3.
                Return Me.sHECINPUTSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.sHECINPUTSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("SHEC-CAPITAL-GOODS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("SHEC-CAPITAL-GOOD", IsNullable:=False)> _
        Public Property SHECCAPITALGOODS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sHECCAPITALGOODSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.sHECCAPITALGOODSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("SHEC-DIRECT-INPUT-SERVICES-RECDS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("SHEC-DIRECT-INPUT-SERVICES-RECD", IsNullable:=False)> _
        Public Property SHECDIRECTINPUTSERVICESRECDS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sHECDIRECTINPUTSERVICESRECDSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.sHECDIRECTINPUTSERVICESRECDSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("SHEC-INPUT-SERVICE-DISTRIBUTOR-RECDS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("SHEC-INPUT-SERVICE-DISTRIBUTOR-RECD", IsNullable:=False)> _
        Public Property SHECINPUTSERVICEDISTRIBUTORRECDS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sHECINPUTSERVICEDISTRIBUTORRECDSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.sHECINPUTSERVICEDISTRIBUTORRECDSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("SHEC-LTU-INTER-UNIT-TRANSFERS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("SHEC-LTU-INTER-UNIT-TRANSFER", IsNullable:=False)> _
        Public Property SHECLTUINTERUNITTRANSFERS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sHECLTUINTERUNITTRANSFERSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.sHECLTUINTERUNITTRANSFERSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=False)> _
        Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
            Get
                ' Because this property is typed T_GENERAL_DATA_SPEC(), its items cannot be placed
                ' in the T_GENERAL_DATA_TWO lists of this class without conversion.
                Return Me.pLEASESPECIFYSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_SPEC)
                Me.pLEASESPECIFYSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("SHEC-CREDIT-TAKEN-OTHERS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("SHEC-CREDIT-TAKEN-OTHER", IsNullable:=False)> _
        Public Property SHECCREDITTAKENOTHERS() As T_GENERAL_DATA_TWO()
            Get
                ' An input SHEC-CREDIT-TAKEN-OTHERS wrapper with no items deserializes to a
                ' zero-length array, while a missing wrapper leaves Nothing.
                Return Me.sHECCREDITTAKENOTHERSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.sHECCREDITTAKENOTHERSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("SHEC-TOTALS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("SHEC-TOTAL", IsNullable:=False)> _
        Public Property SHECTOTALS() As T_GENERAL_DATA_FOUR()
            Get
                ' The getter returns the stored array itself, so in-place edits by a caller change
                ' this object's serialized output.
                Return Me.sHECTOTALSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_FOUR)
                Me.sHECTOTALSField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThrough()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("SHEC-CREDIT-UTILIZED", [Namespace]:="", IsNullable:=False)> _
    Public Class SHECCREDITUTILIZED

        ''' <summary>
        ''' This section holds six lists: four of T_GENERAL_DATA_TWO, a PLEASE-SPECIFYS list of
        ''' T_GENERAL_DATA_SPEC, and SHEC-TOTAL-UT-CRS of T_GENERAL_DATA_FOUR.
        ''' </summary>
        Private pYMNTSHECCESSGOODSSERVICESField() As T_GENERAL_DATA_TWO

        Private sHECIPCAPITALGOODSREMCLEARANCESField() As T_GENERAL_DATA_TWO

        Private sHECINTERUNITTRANSFERLTUSField() As T_GENERAL_DATA_TWO

        Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC

        Private sHECCENVATUTILISEDOTHERSField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' This utilization total is held as supplied. Nothing links it to SHECTOTALS in the
        ''' credit-taken section or to the closing balances.
        ''' </summary>
        Private sHECTOTALUTCRSField() As T_GENERAL_DATA_FOUR

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("PYMNT-SHEC-CESS-GOODS-SERVICES"), _
         System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-SHEC-CESS-GOODS-SERVICE", IsNullable:=False)> _
        Public Property PYMNTSHECCESSGOODSSERVICES() As T_GENERAL_DATA_TWO()
            Get
                ' For example, a zero-length array writes <PYMNT-SHEC-CESS-GOODS-SERVICES/> and
                ' reads back as a zero-length array, whereas Nothing writes no element.
                Return Me.pYMNTSHECCESSGOODSSERVICESField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.pYMNTSHECCESSGOODSSERVICESField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("SHEC-IP-CAPITAL-GOODS-REM-CLEARANCES"), _
         System.Xml.Serialization.XmlArrayItemAttribute("SHEC-IP-CAPITAL-GOODS-REM-CLEARANCE", IsNullable:=False)> _
        Public Property SHECIPCAPITALGOODSREMCLEARANCES() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sHECIPCAPITALGOODSREMCLEARANCESField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.sHECIPCAPITALGOODSREMCLEARANCESField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("SHEC-INTER-UNIT-TRANSFER-LTUS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("SHEC-INTER-UNIT-TRANSFER-LTU", IsNullable:=False)> _
        Public Property SHECINTERUNITTRANSFERLTUS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sHECINTERUNITTRANSFERLTUSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.sHECINTERUNITTRANSFERLTUSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=False)> _
        Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
            Get
                ' The same PLEASE-SPECIFYS names appear in SHECCREDITTAKENON, so a fragment can be
                ' read into either class depending on which parent element holds it.
                Return Me.pLEASESPECIFYSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_SPEC)
                Me.pLEASESPECIFYSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("SHEC-CENVAT-UTILISED-OTHERS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("SHEC-CENVAT-UTILISED-OTHER", IsNullable:=False)> _
        Public Property SHECCENVATUTILISEDOTHERS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sHECCENVATUTILISEDOTHERSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.sHECCENVATUTILISEDOTHERSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("SHEC-TOTAL-UT-CRS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("SHEC-TOTAL-UT-CR", IsNullable:=False)> _
        Public Property SHECTOTALUTCRS() As T_GENERAL_DATA_FOUR()
            Get
                ' A Nothing array here drops the SHEC-TOTAL-UT-CRS wrapper from the output, so a
                ' reader sees no totals rather than an empty list.
                Return Me.sHECTOTALUTCRSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_FOUR)
                ' The setter takes the reference as is, so sharing one array between sections
                ' makes each of them write the same items.
                Me.sHECTOTALUTCRSField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThrough()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("CENVAT-CR-KK-CESS", [Namespace]:="", IsNullable:=False)> _
    Public Class CENVATCRKKCESS

        ''' <summary>
        ''' Unlike CENVATCRSHEEDUCESS, this class puts opening balances first among both its fields
        ''' and its properties. Its opening balances are typed T_GENERAL_DATA_FOUR, while its
        ''' closing balances are T_GENERAL_DATA_TWO.
        ''' </summary>
        Private kKCOPENINGBALANCESField() As T_GENERAL_DATA_FOUR

        ''' <summary>
        ''' If this stays Nothing, the KKC-CREDIT-TAKEN-ON element is left out when writing.
        ''' </summary>
        Private kKCCREDITTAKENONField As KKCCREDITTAKENON

        Private kKCCREDITUTILIZEDField As KKCCREDITUTILIZED

        ''' <summary>
        ''' The closing balances are not derived from the opening, taken or utilized data; they hold
        ''' whatever is assigned or read.
        ''' </summary>
        Private kKCCENVATCLOBALSField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("KKC-OPENING-BALANCES"), _
         System.Xml.Serialization.XmlArrayItemAttribute("KKC-OPENING-BALANCE", IsNullable:=False)> _
        Public Property KKCOPENINGBALANCES() As T_GENERAL_DATA_FOUR()
            Get
                ' For example, three entries are written as <KKC-OPENING-BALANCES> wrapping three
                ' <KKC-OPENING-BALANCE> elements, each shaped by T_GENERAL_DATA_FOUR's mapping.
                Return Me.kKCOPENINGBALANCESField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_FOUR)
                Me.kKCOPENINGBALANCESField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("KKC-CREDIT-TAKEN-ON")> _
        Public Property KKCCREDITTAKENON() As KKCCREDITTAKENON
            Get
                Return Me.kKCCREDITTAKENONField
            End Get
            Set(ByVal value As KKCCREDITTAKENON)
                Me.kKCCREDITTAKENONField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("KKC-CREDIT-UTILIZED")> _
        Public Property KKCCREDITUTILIZED() As KKCCREDITUTILIZED
            Get
                ' An absent KKC-CREDIT-UTILIZED element leaves this Nothing after deserializing,
                ' so its lists cannot be reached without a Nothing check.
                Return Me.kKCCREDITUTILIZEDField
            End Get
            Set(ByVal value As KKCCREDITUTILIZED)
                Me.kKCCREDITUTILIZEDField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("KKC-CENVAT-CLO-BALS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("KKC-CENVAT-CLO-BAL", IsNullable:=False)> _
        Public Property KKCCENVATCLOBALS() As T_GENERAL_DATA_TWO()
            Get
                ' The getter returns the stored array reference, so element edits made through it
                ' change this object.
                Return Me.kKCCENVATCLOBALSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.kKCCENVATCLOBALSField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThrough()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("KKC-CREDIT-TAKEN-ON", [Namespace]:="", IsNullable:=False)> _
    Public Class KKCCREDITTAKENON

        ''' <summary>
        ''' This section holds five lists, all T_GENERAL_DATA_TWO except PLEASE-SPECIFYS. Compared
        ''' with SHECCREDITTAKENON it has no inputs, capital-goods or LTU lists, and its KKC-TOTALS
        ''' list uses T_GENERAL_DATA_TWO rather than T_GENERAL_DATA_FOUR.
        ''' </summary>
        Private kKCDIRECTINPUTSERVICESRECDSField() As T_GENERAL_DATA_TWO

        Private kKCINPUTSERVICEDISTRIBUTORRECDSField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' The same PLEASE-SPECIFY item name as in the SHEC sections, resolved within
        ''' KKC-CREDIT-TAKEN-ON.
        ''' </summary>
        Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC

        Private kKCCREDITTAKENOTHERSField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' KKC-TOTALS is kept as supplied and is not summed from the other lists in this section.
        ''' </summary>
        Private kKCTOTALSField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("KKC-DIRECT-INPUT-SERVICES-RECDS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("KKC-DIRECT-INPUT-SERVICES-RECD", IsNullable:=False)> _
        Public Property KKCDIRECTINPUTSERVICESRECDS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.kKCDIRECTINPUTSERVICESRECDSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.kKCDIRECTINPUTSERVICESRECDSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("KKC-INPUT-SERVICE-DISTRIBUTOR-RECDS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("KKC-INPUT-SERVICE-DISTRIBUTOR-RECD", IsNullable:=False)> _
        Public Property KKCINPUTSERVICEDISTRIBUTORRECDS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.kKCINPUTSERVICEDISTRIBUTORRECDSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.kKCINPUTSERVICEDISTRIBUTORRECDSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=False)> _
        Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
            Get
                Return Me.pLEASESPECIFYSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_SPEC)
                Me.pLEASESPECIFYSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("KKC-CREDIT-TAKEN-OTHERS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("KKC-CREDIT-TAKEN-OTHER", IsNullable:=False)> _
        Public Property KKCCREDITTAKENOTHERS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.kKCCREDITTAKENOTHERSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.kKCCREDITTAKENOTHERSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("KKC-TOTALS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("KKC-TOTAL", IsNullable:=False)> _
        Public Property KKCTOTALS() As T_GENERAL_DATA_TWO()
            Get
                ' Nothing entries in this array are skipped on output, so writing a two-slot array
                ' whose second slot is Nothing produces one KKC-TOTAL element.
                Return Me.kKCTOTALSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.kKCTOTALSField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThrough()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("KKC-CREDIT-UTILIZED", [Namespace]:="", IsNullable:=False)> _
    Public Class KKCCREDITUTILIZED

        ''' <summary>
        ''' This section holds four lists. Compared with SHECCREDITUTILIZED it lacks the
        ''' capital-goods and inter-unit lists, and its KKC-TOTAL-UT-CRS list is T_GENERAL_DATA_TWO.
        ''' </summary>
        Private pYMNTKKCCESSGOODSSERVICESField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' Items are T_GENERAL_DATA_SPEC, as in the other PLEASE-SPECIFYS lists.
        ''' </summary>
        Private pLEASESPECIFYSField() As T_GENERAL_DATA_SPEC

        Private kKCCENVATUTILISEDOTHERSField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' This total is not computed from the payment or other utilization lists; it holds only
        ''' what is assigned or deserialized.
        ''' </summary>
        Private kKCTOTALUTCRSField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("PYMNT-KKC-CESS-GOODS-SERVICES"), _
         System.Xml.Serialization.XmlArrayItemAttribute("PYMNT-KKC-CESS-GOODS-SERVICE", IsNullable:=False)> _
        Public Property PYMNTKKCCESSGOODSSERVICES() As T_GENERAL_DATA_TWO()
            Get
                ' A missing PYMNT-KKC-CESS-GOODS-SERVICES wrapper leaves this Nothing, while an
                ' empty one yields a zero-length array.
                Return Me.pYMNTKKCCESSGOODSSERVICESField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.pYMNTKKCCESSGOODSSERVICESField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("PLEASE-SPECIFYS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("PLEASE-SPECIFY", IsNullable:=False)> _
        Public Property PLEASESPECIFYS() As T_GENERAL_DATA_SPEC()
            Get
                Return Me.pLEASESPECIFYSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_SPEC)
                Me.pLEASESPECIFYSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("KKC-CENVAT-UTILISED-OTHERS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("KKC-CENVAT-UTILISED-OTHER", IsNullable:=False)> _
        Public Property KKCCENVATUTILISEDOTHERS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.kKCCENVATUTILISEDOTHERSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.kKCCENVATUTILISEDOTHERSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("KKC-TOTAL-UT-CRS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("KKC-TOTAL-UT-CR", IsNullable:=False)> _
        Public Property KKCTOTALUTCRS() As T_GENERAL_DATA_TWO()
            Get
                ' The getter hands out the live array, so callers that change items in place alter
                ' what this object writes.
                Return Me.kKCTOTALUTCRSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                ' The setter stores the reference without validation, so the caller decides
                ' whether this list is present, empty or Nothing.
                Me.kKCTOTALUTCRSField = value
            End Set
        End Property
    End Class

End Namespace

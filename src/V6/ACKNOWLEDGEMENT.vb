' Maps a DISTRIBUTOR XML document onto objects that XmlSerializer can read and write. DISTRIBUTOR
' holds five child sections as single elements. Three of those sections are defined here:
' STCECENVATCRS, EDUCESSCENVATCRS and SHECESSCENVATCRS. They share one shape, four
' T_GENERAL_DATA_TWO lists followed by one T_GENERAL_DATA_FOUR list. No member computes or
' validates anything, and each property only stores and returns a reference. Data comes in through
' XmlSerializer.Deserialize, which fills properties by matching element names, and goes out
' through Serialize, which walks the same properties. Element names come from the attribute
' strings, not the property names, and no element carries an XML namespace. Nothing requires a
' section to be present, so any getter can return Nothing.
Imports System.Xml.Serialization

Namespace V6
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThrough()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
    Public Class DISTRIBUTOR

        ''' <summary>
        ''' XmlSerializer sees only the public properties, never these private fields.
        ''' SerializableAttribute makes the fields themselves the payload for formatter-based
        ''' serialization, so renaming a field changes that form but not the XML. XmlRoot gives no
        ''' element name, so when DISTRIBUTOR is the document root its element takes the class name,
        ''' DISTRIBUTOR.
        ''' </summary>
        Private sTCECENVATCRSField As STCECENVATCRS

        Private eDUCESSCENVATCRSField As EDUCESSCENVATCRS

        Private sHECESSCENVATCRSField As SHECESSCENVATCRS

        Private kKCESSCENVATCRSField As KKCESSCENVATCRS

        ''' <summary>
        ''' SELF-ASSESSMENT-MEMORANDUM is carried as one child element, and its content is mapped by
        ''' its own type.
        ''' </summary>
        Private sELFASSESSMENTMEMORANDUMField As SELFASSESSMENTMEMORANDUM

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ST-CE-CENVAT-CRS")> _
        Public Property STCECENVATCRS() As STCECENVATCRS
            Get
                ' This returns Nothing until a setter or deserialization fills the field. An
                ' absent ST-CE-CENVAT-CRS element in the input leaves it Nothing. A Nothing value
                ' is left out of the output entirely rather than written as an empty or nil
                ' element.
                Return Me.sTCECENVATCRSField
            End Get
            Set(ByVal value As STCECENVATCRS)
                ' The setter stores the caller's reference without copying it, so later changes
                ' made through that object show up in whatever is serialized afterwards.
                Me.sTCECENVATCRSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("EDU-CESS-CENVAT-CRS")> _
        Public Property EDUCESSCENVATCRS() As EDUCESSCENVATCRS
            Get
                ' While the section is nested here, the XmlElement name on this property decides
                ' its element name. That name matches the XmlRoot name on EDUCESSCENVATCRS, so the
                ' element looks the same whether the class is serialized alone or inside
                ' DISTRIBUTOR.
                Return Me.eDUCESSCENVATCRSField
            End Get
            Set(ByVal value As EDUCESSCENVATCRS)
                Me.eDUCESSCENVATCRSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SHE-CESS-CENVAT-CRS")> _
        Public Property SHECESSCENVATCRS() As SHECESSCENVATCRS
            Get
                Return Me.sHECESSCENVATCRSField
            End Get
            Set(ByVal value As SHECESSCENVATCRS)
                Me.sHECESSCENVATCRSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("KK-CESS-CENVAT-CRS")> _
        Public Property KKCESSCENVATCRS() As KKCESSCENVATCRS
            Get
                ' Element names are matched exactly and case-sensitively. An input element spelled
                ' any other way is treated by XmlSerializer as unknown and skipped, and this
                ' property stays Nothing without any error.
                Return Me.kKCESSCENVATCRSField
            End Get
            Set(ByVal value As KKCESSCENVATCRS)
                Me.kKCESSCENVATCRSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SELF-ASSESSMENT-MEMORANDUM")> _
        Public Property SELFASSESSMENTMEMORANDUM() As SELFASSESSMENTMEMORANDUM
            Get
                Return Me.sELFASSESSMENTMEMORANDUMField
            End Get
            Set(ByVal value As SELFASSESSMENTMEMORANDUM)
                Me.sELFASSESSMENTMEMORANDUMField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThrough()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("ST-CE-CENVAT-CRS", [Namespace]:="", IsNullable:=False)> _
    Public Class STCECENVATCRS

        ''' <summary>
        ''' The section holds four lists of T_GENERAL_DATA_TWO followed by a closing list of
        ''' T_GENERAL_DATA_FOUR. EDUCESSCENVATCRS and SHECESSCENVATCRS repeat this layout under
        ''' their own element names.
        ''' </summary>
        Private oPBALCENVATCRSField() As T_GENERAL_DATA_TWO

        Private iNPUTSERVICECRSField() As T_GENERAL_DATA_TWO

        Private dITRIBUTEDCREDITSField() As T_GENERAL_DATA_TWO

        Private cREDITNOTELIGIBLEDISTRIBUTIONSField() As T_GENERAL_DATA_TWO

        Private cLOSINGBALANCESField() As T_GENERAL_DATA_FOUR

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("OP-BAL-CENVAT-CRS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("OP-BAL-CENVAT-CR", IsNullable:=False)> _
        Public Property OPBALCENVATCRS() As T_GENERAL_DATA_TWO()
            Get
                ' Each array is written as a wrapper element holding one item element per entry.
                ' For example, an array of two entries becomes <OP-BAL-CENVAT-CRS> containing two
                ' <OP-BAL-CENVAT-CR> children. A Nothing array omits the wrapper. A zero-length
                ' array writes an empty wrapper and reads back as a zero-length array, not
                ' Nothing.
                Return Me.oPBALCENVATCRSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                ' IsNullable:=False on the item means Nothing entries are skipped. A three-element
                ' array whose middle slot is Nothing writes two item elements and reads back as an
                ' array of length 2, so the indexes shift.
                Me.oPBALCENVATCRSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("INPUT-SERVICE-CRS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("INPUT-SERVICE-CR", IsNullable:=False)> _
        Public Property INPUTSERVICECRS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.iNPUTSERVICECRSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.iNPUTSERVICECRSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("DITRIBUTED-CREDITS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("DITRIBUTED-CREDIT", IsNullable:=False)> _
        Public Property DITRIBUTEDCREDITS() As T_GENERAL_DATA_TWO()
            Get
                ' The wrapper and item names are matched exactly as written, DITRIBUTED-CREDITS
                ' and DITRIBUTED-CREDIT. Input using any other spelling is skipped, leaving this
                ' array Nothing.
                Return Me.dITRIBUTEDCREDITSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.dITRIBUTEDCREDITSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("CREDIT-NOT-ELIGIBLE-DISTRIBUTIONS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("CREDIT-NOT-ELIGIBLE-DISTRIBUTION", IsNullable:=False)> _
        Public Property CREDITNOTELIGIBLEDISTRIBUTIONS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.cREDITNOTELIGIBLEDISTRIBUTIONSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.cREDITNOTELIGIBLEDISTRIBUTIONSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("CLOSING-BALANCES"), _
         System.Xml.Serialization.XmlArrayItemAttribute("CLOSING-BALANCE", IsNullable:=False)> _
        Public Property CLOSINGBALANCES() As T_GENERAL_DATA_FOUR()
            Get
                ' Unlike the four lists above, this one carries T_GENERAL_DATA_FOUR items, so each
                ' CLOSING-BALANCE element follows that type's mapping.
                Return Me.cLOSINGBALANCESField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_FOUR)
                ' The getter hands back this same array, so code that edits its elements in place
                ' also changes what this object serializes.
                Me.cLOSINGBALANCESField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThrough()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("EDU-CESS-CENVAT-CRS", [Namespace]:="", IsNullable:=False)> _
    Public Class EDUCESSCENVATCRS

        ''' <summary>
        ''' This section has the same five-part layout as STCECENVATCRS, with EDU-prefixed element
        ''' names. Its XmlRoot name lets it be serialized on its own as EDU-CESS-CENVAT-CRS.
        ''' </summary>
        Private oPBALEDUCESSCRSField() As T_GENERAL_DATA_TWO

        Private iNPUTSERVICEEDUCESSCRSField() As T_GENERAL_DATA_TWO

        Private eDUCESSDSTRBTDCRSField() As T_GENERAL_DATA_TWO

        Private eDUCESSNODSTRBTDCRSField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' Only this closing list uses T_GENERAL_DATA_FOUR; the four lists before it hold
        ''' T_GENERAL_DATA_TWO.
        ''' </summary>
        Private eDUCLOSINGBALANCESField() As T_GENERAL_DATA_FOUR

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("OP-BAL-EDU-CESS-CRS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("OP-BAL-EDU-CESS-CR", IsNullable:=False)> _
        Public Property OPBALEDUCESSCRS() As T_GENERAL_DATA_TWO()
            Get
                ' Like every list in this section, a Nothing value drops the OP-BAL-EDU-CESS-CRS
                ' wrapper from the output, while an empty array keeps it.
                Return Me.oPBALEDUCESSCRSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.oPBALEDUCESSCRSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("INPUT-SERVICE-EDU-CESS-CRS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("INPUT-SERVICE-EDU-CESS-CR", IsNullable:=False)> _
        Public Property INPUTSERVICEEDUCESSCRS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.iNPUTSERVICEEDUCESSCRSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.iNPUTSERVICEEDUCESSCRSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("EDU-CESS-DSTRBTD-CRS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("EDU-CESS-DSTRBTD-CR", IsNullable:=False)> _
        Public Property EDUCESSDSTRBTDCRS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDUCESSDSTRBTDCRSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.eDUCESSDSTRBTDCRSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("EDU-CESS-NO-DSTRBTD-CRS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("EDU-CESS-NO-DSTRBTD-CR", IsNullable:=False)> _
        Public Property EDUCESSNODSTRBTDCRS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDUCESSNODSTRBTDCRSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.eDUCESSNODSTRBTDCRSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("EDU-CLOSING-BALANCES"), _
         System.Xml.Serialization.XmlArrayItemAttribute("EDU-CLOSING-BALANCE", IsNullable:=False)> _
        Public Property EDUCLOSINGBALANCES() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.eDUCLOSINGBALANCESField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_FOUR)
                Me.eDUCLOSINGBALANCESField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThrough()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("SHE-CESS-CENVAT-CRS", [Namespace]:="", IsNullable:=False)> _
    Public Class SHECESSCENVATCRS

        ''' <summary>
        ''' This is the third copy of the layout, with SHE-prefixed element names. DISTRIBUTOR
        ''' reaches it through an XmlElement named SHE-CESS-CENVAT-CRS, which matches the XmlRoot
        ''' name here.
        ''' </summary>
        Private oPBALSHECESSCRSField() As T_GENERAL_DATA_TWO

        Private iNPUTSERVICESHECESSCRSField() As T_GENERAL_DATA_TWO

        Private sHECESSDSTRBTDCRSField() As T_GENERAL_DATA_TWO

        Private sHECESSNODSTRBTDCRSField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' This closing list is typed T_GENERAL_DATA_FOUR, the same as the closing lists of the two
        ''' sibling sections.
        ''' </summary>
        Private sHECLOSINGBALANCESField() As T_GENERAL_DATA_FOUR

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("OP-BAL-SHE-CESS-CRS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("OP-BAL-SHE-CESS-CR", IsNullable:=False)> _
        Public Property OPBALSHECESSCRS() As T_GENERAL_DATA_TWO()
            Get
                ' Reading input with no OP-BAL-SHE-CESS-CRS element leaves this Nothing, so
                ' callers must check for Nothing before iterating.
                Return Me.oPBALSHECESSCRSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.oPBALSHECESSCRSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("INPUT-SERVICE-SHE-CESS-CRS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("INPUT-SERVICE-SHE-CESS-CR", IsNullable:=False)> _
        Public Property INPUTSERVICESHECESSCRS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.iNPUTSERVICESHECESSCRSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.iNPUTSERVICESHECESSCRSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("SHE-CESS-DSTRBTD-CRS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("SHE-CESS-DSTRBTD-CR", IsNullable:=False)> _
        Public Property SHECESSDSTRBTDCRS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sHECESSDSTRBTDCRSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.sHECESSDSTRBTDCRSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("SHE-CESS-NO-DSTRBTD-CRS"), _
         System.Xml.Serialization.XmlArrayItemAttribute("SHE-CESS-NO-DSTRBTD-CR", IsNullable:=False)> _
        Public Property SHECESSNODSTRBTDCRS() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sHECESSNODSTRBTDCRSField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.sHECESSNODSTRBTDCRSField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute("SHE-CLOSING-BALANCES"), _
         System.Xml.Serialization.XmlArrayItemAttribute("SHE-CLOSING-BALANCE", IsNullable:=False)> _
        Public Property SHECLOSINGBALANCES() As T_GENERAL_DATA_FOUR()
            Get
                ' Nothing here derives the closing balances from the four lists above. Whatever
                ' the caller or the input supplies is what is stored and written out.
                Return Me.sHECLOSINGBALANCESField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_FOUR)
                ' The setter assigns the reference directly, so passing the same array to two
                ' sections makes both write the same items.
                Me.sHECLOSINGBALANCESField = value
            End Set
        End Property
    End Class

End Namespace

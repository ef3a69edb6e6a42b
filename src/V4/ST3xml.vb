' Defines XmlSerializer binding classes, each mapping one root element with a plural name to an
' array of repeated child elements. Every class follows the same pattern: a private array field,
' exposed through a public read/write property that the serializer uses in both directions. The
' item types come from the T_GENERAL_DATA_ family (ONE through FIVE, SPEC, PAYABLE) and the
' CHALLANNUMBER class. Classes that share an item type differ only in their element names, so
' picking the wrong class yields XML that is well formed but named wrongly. The classes share no
' state, and no call order is required beyond setting the array before serializing.
Option Strict On

Imports System.Xml.Serialization

Namespace V4

    ''' <summary>
    ''' XmlRoot pins the root element name to AMT-RECD-PURE-AGENTS with no namespace, so renaming
    ''' the class does not change the XML. With IsNullable False the serializer emits no xsi:nil
    ''' marker for this root. AnonymousType True means a schema treats the type as an inline,
    ''' unnamed complex type rather than a named one. DebuggerStepThrough makes the debugger step
    ''' over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="AMT-RECD-PURE-AGENTS")>
    Public Class AMTRECDPUREAGENTS

        ''' <summary>
        ''' Backing array holding the T_GENERAL_DATA_PAYABLE items. It stays Nothing until the
        ''' setter or the serializer fills it. While it is Nothing, serializing writes the root
        ''' element with no children.
        ''' </summary>
        Private aMTRECDPUREAGENTField() As T_GENERAL_DATA_PAYABLE

        ''' <summary>
        ''' XmlElement on an array property writes each entry as its own AMT-RECD-PURE-AGENT element
        ''' directly under the root, with no wrapper element between them. For example, a three-item
        ''' array gives three sibling children in array order. Reading collects the matching
        ''' children in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AMT-RECD-PURE-AGENT")>
        Public Property AMTRECDPUREAGENT() As T_GENERAL_DATA_PAYABLE()
            Get
                ' Returns the stored array itself, not a copy, so changes a caller makes to its
                ' items show up in later serialization.
                Return Me.aMTRECDPUREAGENTField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                ' Keeps the caller's array reference as given. If the caller changes that array
                ' afterwards, the change reaches this object too.
                Me.aMTRECDPUREAGENTField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root NET-TAXABLE-VALUES holds T_GENERAL_DATA_FIVE items. LESSRDCESSPAYABLES and
    ''' EDCESSPAYABLES have the same item type and structure, so only the element names tell the
    ''' three apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="NET-TAXABLE-VALUES")>
    Public Class NETTAXABLEVALUES

        ''' <summary>
        ''' Holds the NET-TAXABLE-VALUE entries in document order. It stays Nothing when none have
        ''' been set or read.
        ''' </summary>
        Private nETTAXABLEVALUEField() As T_GENERAL_DATA_FIVE

        ''' <summary>
        ''' Each array entry becomes one NET-TAXABLE-VALUE child of the root. Changing this name
        ''' breaks reading of existing documents that use the old name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("NET-TAXABLE-VALUE")>
        Public Property NETTAXABLEVALUE() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.nETTAXABLEVALUEField
            End Get
            Set(ByVal value As T_GENERAL_DATA_FIVE())
                Me.nETTAXABLEVALUEField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root LESS-RD-CESS-PAYABLES, again holding T_GENERAL_DATA_FIVE items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="LESS-RD-CESS-PAYABLES")>
    Public Class LESSRDCESSPAYABLES

        Private lESSRDCESSPAYABLEField() As T_GENERAL_DATA_FIVE

        ''' <summary>
        ''' Each entry becomes a LESS-RD-CESS-PAYABLE sibling. Two entries, for example, produce two
        ''' such children with nothing wrapping them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("LESS-RD-CESS-PAYABLE")>
        Public Property LESSRDCESSPAYABLE() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.lESSRDCESSPAYABLEField
            End Get
            Set(ByVal value As T_GENERAL_DATA_FIVE())
                Me.lESSRDCESSPAYABLEField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root NET-TAX-PAYABLES. It is the only class here whose items are T_GENERAL_DATA_THREE.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="NET-TAX-PAYABLES")>
    Public Class NETTAXPAYABLES

        Private nETTAXPAYABLEField() As T_GENERAL_DATA_THREE

        ''' <summary>
        ''' Entries map one-to-one to NET-TAX-PAYABLE children. An empty array and Nothing both
        ''' produce a root with no children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("NET-TAX-PAYABLE")>
        Public Property NETTAXPAYABLE() As T_GENERAL_DATA_THREE()
            Get
                Return Me.nETTAXPAYABLEField
            End Get
            Set(ByVal value As T_GENERAL_DATA_THREE())
                Me.nETTAXPAYABLEField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root SPECIFIC-CLAMD-DETAILS. It is the only class here built on T_GENERAL_DATA_SPEC.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="SPECIFIC-CLAMD-DETAILS")>
    Public Class SPECIFICCLAMDDETAILS

        Private sPECIFICCLAMDDETAILField() As T_GENERAL_DATA_SPEC

        ''' <summary>
        ''' Each T_GENERAL_DATA_SPEC entry becomes one SPECIFIC-CLAMD-DETAIL child, written in array
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SPECIFIC-CLAMD-DETAIL")>
        Public Property SPECIFICCLAMDDETAIL() As T_GENERAL_DATA_SPEC()
            Get
                Return Me.sPECIFICCLAMDDETAILField
            End Get
            Set(ByVal value As T_GENERAL_DATA_SPEC())
                Me.sPECIFICCLAMDDETAILField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root SPECIFIC-CLAMD-AMOUNTS uses T_GENERAL_DATA_PAYABLE, the same item type as
    ''' AMTRECDPUREAGENTS, but with different element names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="SPECIFIC-CLAMD-AMOUNTS")>
    Public Class SPECIFICCLAMDAMOUNTS

        Private sPECIFICCLAMDAMOUNTField() As T_GENERAL_DATA_PAYABLE

        ''' <summary>
        ''' Children are named SPECIFIC-CLAMD-AMOUNT. A document that uses the DETAIL name instead
        ''' will not fill this array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SPECIFIC-CLAMD-AMOUNT")>
        Public Property SPECIFICCLAMDAMOUNT() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.sPECIFICCLAMDAMOUNTField
            End Get
            Set(ByVal value As T_GENERAL_DATA_PAYABLE())
                Me.sPECIFICCLAMDAMOUNTField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root TOTAL-AMOUNT-CLAMD-DEDUCTNS. This is the first of many classes built on
    ''' T_GENERAL_DATA_TWO, and they differ from each other only in element names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="TOTAL-AMOUNT-CLAMD-DEDUCTNS")>
    Public Class TOTALAMOUNTCLAMDDEDUCTNS

        Private tOTALAMOUNTCLAMDDEDUCTNField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' Each entry becomes a TOTAL-AMOUNT-CLAMD-DEDUCTN sibling under the root.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTN")>
        Public Property TOTALAMOUNTCLAMDDEDUCTN() As T_GENERAL_DATA_TWO()
            Get
                Return Me.tOTALAMOUNTCLAMDDEDUCTNField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.tOTALAMOUNTCLAMDDEDUCTNField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root CAPITAL-GOODS holds T_GENERAL_DATA_TWO items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="CAPITAL-GOODS")>
    Public Class CAPITALGOODS

        Private cAPITALGOODField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' The singular child name CAPITAL-GOOD is used for each entry. Order in the array equals
        ''' order in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CAPITAL-GOOD")>
        Public Property CAPITALGOOD() As T_GENERAL_DATA_TWO()
            Get
                Return Me.cAPITALGOODField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.cAPITALGOODField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' No ElementName is given here, so the root element name is taken from the class name, CASHS.
    ''' Unlike the other classes, renaming this class would rename the XML root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False)>
    Public Class CASHS

        ''' <summary>
        ''' Backing array of T_GENERAL_DATA_ONE items for the CASH children.
        ''' </summary>
        Private cASHField() As T_GENERAL_DATA_ONE

        ''' <summary>
        ''' Each entry becomes a CASH child of the CASHS root.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CASH")>
        Public Property CASH() As T_GENERAL_DATA_ONE()
            Get
                Return Me.cASHField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.cASHField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root SHEC-CENVAT-CLO-BALS. It is one of six classes over T_GENERAL_DATA_FOUR, together with
    ''' EDU-CENVAT-CLO-BALS, CENVAT-CLO-BALS and the three CLOSING-BALANCES roots.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="SHEC-CENVAT-CLO-BALS")>
    Public Class SHECCENVATCLOBALS

        Private sHECCENVATCLOBALField() As T_GENERAL_DATA_FOUR

        ''' <summary>
        ''' Entries are written as SHEC-CENVAT-CLO-BAL children. Reading ignores children carrying
        ''' any of the sibling classes' names.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SHEC-CENVAT-CLO-BAL")>
        Public Property SHECCENVATCLOBAL() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.sHECCENVATCLOBALField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_FOUR)
                Me.sHECCENVATCLOBALField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root EDU-CENVAT-CLO-BALS holds T_GENERAL_DATA_FOUR items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="EDU-CENVAT-CLO-BALS")>
    Public Class EDUCENVATCLOBALS

        Private eDUCENVATCLOBALField() As T_GENERAL_DATA_FOUR

        ''' <summary>
        ''' Each entry becomes one EDU-CENVAT-CLO-BAL child.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("EDU-CENVAT-CLO-BAL")>
        Public Property EDUCENVATCLOBAL() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.eDUCENVATCLOBALField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_FOUR)
                Me.eDUCENVATCLOBALField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root CENVAT-CLO-BALS, the version of the two CENVAT closing-balance roots above without a
    ''' prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="CENVAT-CLO-BALS")>
    Public Class CENVATCLOBALS

        Private cENVATCLOBALField() As T_GENERAL_DATA_FOUR

        ''' <summary>
        ''' Children are named CENVAT-CLO-BAL, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CENVAT-CLO-BAL")>
        Public Property CENVATCLOBAL() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.cENVATCLOBALField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_FOUR)
                Me.cENVATCLOBALField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root CENVAT-CRS holds T_GENERAL_DATA_ONE items, the same item type as CASHS,
    ''' ED-CESS-CASH-ARREARS and ED-CESS-CR-ARREARS.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="CENVAT-CRS")>
    Public Class CENVATCRS

        Private cENVATCRField() As T_GENERAL_DATA_ONE

        ''' <summary>
        ''' Each entry becomes a CENVAT-CR sibling with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CENVAT-CR")>
        Public Property CENVATCR() As T_GENERAL_DATA_ONE()
            Get
                Return Me.cENVATCRField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_ONE)
                Me.cENVATCRField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root CHALLAN-NUMBERS is the only class here whose items are the CHALLANNUMBER class rather
    ''' than a T_GENERAL_DATA_ type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="CHALLAN-NUMBERS")>
    Public Class CHALLANNUMBERS

        ''' <summary>
        ''' The property and its element type share the name CHALLANNUMBER. In the As clauses the
        ''' name denotes the class, so this field holds CHALLANNUMBER instances.
        ''' </summary>
        Private cHALLANNUMBERField() As CHALLANNUMBER

        ''' <summary>
        ''' Each CHALLANNUMBER instance becomes one CHALLAN-NUMBER child element. For example, two
        ''' challans produce two sibling children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CHALLAN-NUMBER")>
        Public Property CHALLANNUMBER() As CHALLANNUMBER()
            Get
                Return Me.cHALLANNUMBERField
            End Get
            Set(ByVal value() As CHALLANNUMBER)
                Me.cHALLANNUMBERField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root EDU-CLOSING-BALANCES holds T_GENERAL_DATA_FOUR items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="EDU-CLOSING-BALANCES")>
    Public Class EDUCLOSINGBALANCES

        Private eDUCLOSINGBALANCEField() As T_GENERAL_DATA_FOUR

        ''' <summary>
        ''' Entries map to EDU-CLOSING-BALANCE children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("EDU-CLOSING-BALANCE")>
        Public Property EDUCLOSINGBALANCE() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.eDUCLOSINGBALANCEField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_FOUR)
                Me.eDUCLOSINGBALANCEField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root SHE-CLOSING-BALANCES. Its prefix is SHE, not the SHEC used by the CENVAT balance roots,
    ''' and the two must match their documents exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="SHE-CLOSING-BALANCES")>
    Public Class SHECLOSINGBALANCES

        Private sHECLOSINGBALANCEField() As T_GENERAL_DATA_FOUR

        ''' <summary>
        ''' Children are named SHE-CLOSING-BALANCE.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SHE-CLOSING-BALANCE")>
        Public Property SHECLOSINGBALANCE() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.sHECLOSINGBALANCEField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_FOUR)
                Me.sHECLOSINGBALANCEField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root CLOSING-BALANCES is the unprefixed closing-balance list over T_GENERAL_DATA_FOUR.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="CLOSING-BALANCES")>
    Public Class CLOSINGBALANCES

        Private cLOSINGBALANCEField() As T_GENERAL_DATA_FOUR

        ''' <summary>
        ''' Each entry becomes one CLOSING-BALANCE child.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CLOSING-BALANCE")>
        Public Property CLOSINGBALANCE() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.cLOSINGBALANCEField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_FOUR)
                Me.cLOSINGBALANCEField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root EDU-CESS-NO-DSTRBTD-CRS holds T_GENERAL_DATA_TWO items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="EDU-CESS-NO-DSTRBTD-CRS")>
    Public Class EDUCESSNODSTRBTDCRS

        Private eDUCESSNODSTRBTDCRField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' Entries become EDU-CESS-NO-DSTRBTD-CR siblings. This name differs from
        ''' EDU-CESS-DSTRBTD-CR only by the NO part.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("EDU-CESS-NO-DSTRBTD-CR")>
        Public Property EDUCESSNODSTRBTDCR() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDUCESSNODSTRBTDCRField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.eDUCESSNODSTRBTDCRField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root SHE-CESS-NO-DSTRBTD-CRS is the SHE counterpart of the class above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="SHE-CESS-NO-DSTRBTD-CRS")>
    Public Class SHECESSNODSTRBTDCRS

        Private sHECESSNODSTRBTDCRField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' Each entry becomes a SHE-CESS-NO-DSTRBTD-CR child.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SHE-CESS-NO-DSTRBTD-CR")>
        Public Property SHECESSNODSTRBTDCR() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sHECESSNODSTRBTDCRField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.sHECESSNODSTRBTDCRField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root CREDIT-NOT-ELIGIBLE-DISTRIBUTIONS holds T_GENERAL_DATA_TWO items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="CREDIT-NOT-ELIGIBLE-DISTRIBUTIONS")>
    Public Class CREDITNOTELIGIBLEDISTRIBUTIONS

        Private cREDITNOTELIGIBLEDISTRIBUTIONField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' Each entry becomes one CREDIT-NOT-ELIGIBLE-DISTRIBUTION child.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CREDIT-NOT-ELIGIBLE-DISTRIBUTION")>
        Public Property CREDITNOTELIGIBLEDISTRIBUTION() As T_GENERAL_DATA_TWO()
            Get
                Return Me.cREDITNOTELIGIBLEDISTRIBUTIONField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.cREDITNOTELIGIBLEDISTRIBUTIONField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root DIRECT-INPUT-SERVICES-RECDS holds T_GENERAL_DATA_TWO items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="DIRECT-INPUT-SERVICES-RECDS")>
    Public Class DIRECTINPUTSERVICESRECDS

        Private dIRECTINPUTSERVICESRECDField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' Children are named DIRECT-INPUT-SERVICES-RECD, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DIRECT-INPUT-SERVICES-RECD")>
        Public Property DIRECTINPUTSERVICESRECD() As T_GENERAL_DATA_TWO()
            Get
                Return Me.dIRECTINPUTSERVICESRECDField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.dIRECTINPUTSERVICESRECDField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root EDU-CESS-DSTRBTD-CRS, paired with the EDU-CESS-NO-DSTRBTD-CRS class but with its own
    ''' element names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="EDU-CESS-DSTRBTD-CRS")>
    Public Class EDUCESSDSTRBTDCRS

        Private eDUCESSDSTRBTDCRField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' Each entry becomes an EDU-CESS-DSTRBTD-CR child.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("EDU-CESS-DSTRBTD-CR")>
        Public Property EDUCESSDSTRBTDCR() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDUCESSDSTRBTDCRField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.eDUCESSDSTRBTDCRField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root SHE-CESS-DSTRBTD-CRS holds T_GENERAL_DATA_TWO items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="SHE-CESS-DSTRBTD-CRS")>
    Public Class SHECESSDSTRBTDCRS

        Private sHECESSDSTRBTDCRField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' Entries map to SHE-CESS-DSTRBTD-CR children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SHE-CESS-DSTRBTD-CR")>
        Public Property SHECESSDSTRBTDCR() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sHECESSDSTRBTDCRField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.sHECESSDSTRBTDCRField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' The root name DITRIBUTED-CREDITS is matched exactly as spelled, so documents must use this
    ''' spelling to be read into this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="DITRIBUTED-CREDITS")>
    Public Class DITRIBUTEDCREDITS

        Private dITRIBUTEDCREDITField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' Each entry becomes a DITRIBUTED-CREDIT child, spelled the same way as the root.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DITRIBUTED-CREDIT")>
        Public Property DITRIBUTEDCREDIT() As T_GENERAL_DATA_TWO()
            Get
                Return Me.dITRIBUTEDCREDITField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.dITRIBUTEDCREDITField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root ED-CESS-CASH-ARREARS holds T_GENERAL_DATA_ONE items. It uses the ED prefix, not EDU.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="ED-CESS-CASH-ARREARS")>
    Public Class EDCESSCASHARREARS

        Private eDCESSCASHARREARField() As T_GENERAL_DATA_ONE

        ''' <summary>
        ''' Each entry becomes an ED-CESS-CASH-ARREAR child.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ED-CESS-CASH-ARREAR")>
        Public Property EDCESSCASHARREAR() As T_GENERAL_DATA_ONE()
            Get
                Return Me.eDCESSCASHARREARField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_ONE)
                Me.eDCESSCASHARREARField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root ED-CESS-CR-ARREARS is the credit counterpart of the cash arrears list, with the same
    ''' item type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="ED-CESS-CR-ARREARS")>
    Public Class EDCESSCRARREARS

        Private eDCESSCRARREARField() As T_GENERAL_DATA_ONE

        ''' <summary>
        ''' Children are named ED-CESS-CR-ARREAR.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ED-CESS-CR-ARREAR")>
        Public Property EDCESSCRARREAR() As T_GENERAL_DATA_ONE()
            Get
                Return Me.eDCESSCRARREARField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_ONE)
                Me.eDCESSCRARREARField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root ED-CESS-PAYABLES holds T_GENERAL_DATA_FIVE items, the same shape as NET-TAXABLE-VALUES.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="ED-CESS-PAYABLES")>
    Public Class EDCESSPAYABLES

        Private eDCESSPAYABLEField() As T_GENERAL_DATA_FIVE

        ''' <summary>
        ''' Each entry becomes one ED-CESS-PAYABLE child.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ED-CESS-PAYABLE")>
        Public Property EDCESSPAYABLE() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.eDCESSPAYABLEField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_FIVE)
                Me.eDCESSPAYABLEField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root SHEC-IP-CAPITAL-GOODS-REM-CLEARANCES holds T_GENERAL_DATA_TWO items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="SHEC-IP-CAPITAL-GOODS-REM-CLEARANCES")>
    Public Class SHECIPCAPITALGOODSREMCLEARANCES

        Private sHECIPCAPITALGOODSREMCLEARANCEField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' Each entry becomes a SHEC-IP-CAPITAL-GOODS-REM-CLEARANCE child.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SHEC-IP-CAPITAL-GOODS-REM-CLEARANCE")>
        Public Property SHECIPCAPITALGOODSREMCLEARANCE() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sHECIPCAPITALGOODSREMCLEARANCEField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.sHECIPCAPITALGOODSREMCLEARANCEField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root EDU-IP-CAPITAL-GOODS-REM-CLEARANCES is the EDU counterpart of the SHEC class above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="EDU-IP-CAPITAL-GOODS-REM-CLEARANCES")>
    Public Class EDUIPCAPITALGOODSREMCLEARANCES

        Private eDUIPCAPITALGOODSREMCLEARANCEField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' Children are named EDU-IP-CAPITAL-GOODS-REM-CLEARANCE.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("EDU-IP-CAPITAL-GOODS-REM-CLEARANCE")>
        Public Property EDUIPCAPITALGOODSREMCLEARANCE() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDUIPCAPITALGOODSREMCLEARANCEField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.eDUIPCAPITALGOODSREMCLEARANCEField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root SHEC-CESS-PYMNTS holds T_GENERAL_DATA_TWO items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="SHEC-CESS-PYMNTS")>
    Public Class SHECCESSPYMNTS

        Private sHECCESSPYMNTField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' Each entry becomes a SHEC-CESS-PYMNT child.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SHEC-CESS-PYMNT")>
        Public Property SHECCESSPYMNT() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sHECCESSPYMNTField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.sHECCESSPYMNTField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root ED-CESS-PYMNTS uses the ED prefix, matching the ED-CESS arrears and payables roots.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="ED-CESS-PYMNTS")>
    Public Class EDCESSPYMNTS

        Private eDCESSPYMNTField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' Each entry becomes an ED-CESS-PYMNT child, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ED-CESS-PYMNT")>
        Public Property EDCESSPYMNT() As T_GENERAL_DATA_TWO()
            Get
                Return Me.eDCESSPYMNTField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                Me.eDCESSPYMNTField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root PYMNT-SHEC-CESS-GOODS-SERVICES holds T_GENERAL_DATA_TWO items. Its PYMNT part leads the
    ''' name, unlike SHEC-CESS-PYMNTS.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="PYMNT-SHEC-CESS-GOODS-SERVICES")>
    Public Class PYMNTSHECCESSGOODSSERVICES

        Private pYMNTSHECCESSGOODSSERVICEField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' Each entry becomes one PYMNT-SHEC-CESS-GOODS-SERVICE child. When the array is Nothing,
        ''' the root is written with no children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PYMNT-SHEC-CESS-GOODS-SERVICE")>
        Public Property PYMNTSHECCESSGOODSSERVICE() As T_GENERAL_DATA_TWO()
            Get
                Return Me.pYMNTSHECCESSGOODSSERVICEField
            End Get
            Set(ByVal value() As T_GENERAL_DATA_TWO)
                ' Stores the given array reference directly, with no copy, the same as every other
                ' setter in the file.
                Me.pYMNTSHECCESSGOODSSERVICEField = value
            End Set
        End Property

    End Class
End Namespace

' Maps a set of XML list wrappers to classes that XmlSerializer can read and write. Each class is
' the root of one wrapper element with no namespace and holds one array whose items become
' repeated child elements directly under that root. Items are typed as T_GENERAL_DATA_ONE,
' T_GENERAL_DATA_TWO, T_GENERAL_DATA_THREE, T_GENERAL_DATA_PAYABLE or a row type of their own.
' STRATEWISEBREAKUPS nests STRATEWISEBREAKUP rows, which carry their own VALUE children and
' attributes. No accessor validates, copies or defaults anything, so the arrays hold exactly what
' the caller or the deserializer puts there.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace V5
     
    ''' <summary>
    ''' Root PENALTY-PAIDS holding a flat list of PENALTY-PAID items. Because the property uses
    ''' XmlElement rather than XmlArray, no extra container sits between the root and its items. For
    ''' example, a two-item array writes one PENALTY-PAIDS element with two PENALTY-PAID children in
    ''' array order, and reading that back gives an array of length 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("PENALTY-PAIDS", Namespace:="", IsNullable:=false)>  _
    Public Class PENALTYPAIDS
         
        ''' <summary>
        ''' Backing array for the PENALTY-PAID list; a Nothing value makes the serializer write the
        ''' root with no children.
        ''' </summary>
        Private pENALTYPAIDField() As T_GENERAL_DATA_ONE
         
        <System.Xml.Serialization.XmlElementAttribute("PENALTY-PAID", Order:=0)>  _
        Public Property PENALTYPAID() As T_GENERAL_DATA_ONE()
            Get
                ' Hands out the stored array itself, so element changes made through the returned
                ' reference show up in this object too.
                Return Me.pENALTYPAIDField
            End Get
            Set
                ' Keeps the caller's array reference as given; later edits to that array by the
                ' caller also change what gets serialized.
                Me.pENALTYPAIDField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root PYMNT-ED-CESS-GOODS with repeated PYMNT-ED-CESS-GOOD children. It takes
    ''' T_GENERAL_DATA_TWO items, the same item type as the services, GR-TAXABLE-VALUES and
    ''' ST-PYMNTS lists, so one item can be placed in any of these wrappers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("PYMNT-ED-CESS-GOODS", Namespace:="", IsNullable:=false)>  _
    Public Class PYMNTEDCESSGOODS
         
        ''' <summary>
        ''' Items appear as direct children in array order, and the serializer preserves that order
        ''' when reading and writing.
        ''' </summary>
        Private pYMNTEDCESSGOODField() As T_GENERAL_DATA_TWO
         
        ''' <summary>
        ''' Order:=0 fixes this element as the first and only ordered child of the root.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PYMNT-ED-CESS-GOOD", Order:=0)>  _
        Public Property PYMNTEDCESSGOOD() As T_GENERAL_DATA_TWO()
            Get
                Return Me.pYMNTEDCESSGOODField
            End Get
            Set
                Me.pYMNTEDCESSGOODField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root PYMNT-ED-CESS-SERVICES, the services counterpart of PYMNT-ED-CESS-GOODS with the same
    ''' item type and layout; only the root and child element names differ.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("PYMNT-ED-CESS-SERVICES", Namespace:="", IsNullable:=false)>  _
    Public Class PYMNTEDCESSSERVICES
         
        ''' <summary>
        ''' Holds the PYMNT-ED-CESS-SERVICE items; the array is never resized or copied here.
        ''' </summary>
        Private pYMNTEDCESSSERVICEField() As T_GENERAL_DATA_TWO
         
        <System.Xml.Serialization.XmlElementAttribute("PYMNT-ED-CESS-SERVICE", Order:=0)>  _
        Public Property PYMNTEDCESSSERVICE() As T_GENERAL_DATA_TWO()
            Get
                Return Me.pYMNTEDCESSSERVICEField
            End Get
            Set
                Me.pYMNTEDCESSSERVICEField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root REV-CASH-ARREARS listing REV-CASH-ARREAR items of type T_GENERAL_DATA_ONE.
    ''' AnonymousType:=true maps the class to an element with an inline schema type rather than a
    ''' named one, so only the root element name identifies it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("REV-CASH-ARREARS", Namespace:="", IsNullable:=false)>  _
    Public Class REVCASHARREARS
         
        ''' <summary>
        ''' Stored as given; a zero-length array and Nothing both produce a root element with no
        ''' children.
        ''' </summary>
        Private rEVCASHARREARField() As T_GENERAL_DATA_ONE
         
        <System.Xml.Serialization.XmlElementAttribute("REV-CASH-ARREAR", Order:=0)>  _
        Public Property REVCASHARREAR() As T_GENERAL_DATA_ONE()
            Get
                Return Me.rEVCASHARREARField
            End Get
            Set
                Me.rEVCASHARREARField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root REV-CR-ARREARS, laid out like REV-CASH-ARREARS with T_GENERAL_DATA_ONE items under
    ''' REV-CR-ARREAR.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("REV-CR-ARREARS", Namespace:="", IsNullable:=false)>  _
    Public Class REVCRARREARS
         
        ''' <summary>
        ''' Backing array for REV-CR-ARREAR; the class keeps no other state.
        ''' </summary>
        Private rEVCRARREARField() As T_GENERAL_DATA_ONE
         
        ''' <summary>
        ''' The child element name is set explicitly because it has hyphens that a Visual Basic
        ''' identifier cannot contain.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("REV-CR-ARREAR", Order:=0)>  _
        Public Property REVCRARREAR() As T_GENERAL_DATA_ONE()
            Get
                Return Me.rEVCRARREARField
            End Get
            Set
                Me.rEVCRARREARField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root RULE-6-3-EXCESS-PAID-EARLIER-ADJS with repeated RULE-6-3-EXCESS-PAID-EARLIER-ADJ
    ''' children. It shares T_GENERAL_DATA_ONE with the 6-4A and 6-4C variants, which differ only in
    ''' element names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJS", Namespace:="", IsNullable:=false)>  _
    Public Class RULE63EXCESSPAIDEARLIERADJS
         
        ''' <summary>
        ''' Array of adjustment items, written and read in array order.
        ''' </summary>
        Private rULE63EXCESSPAIDEARLIERADJField() As T_GENERAL_DATA_ONE
         
        <System.Xml.Serialization.XmlElementAttribute("RULE-6-3-EXCESS-PAID-EARLIER-ADJ", Order:=0)>  _
        Public Property RULE63EXCESSPAIDEARLIERADJ() As T_GENERAL_DATA_ONE()
            Get
                Return Me.rULE63EXCESSPAIDEARLIERADJField
            End Get
            Set
                Me.rULE63EXCESSPAIDEARLIERADJField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root RULE-6-4A-EXCESS-PAID-EARLIER-ADJS; the element names keep the digits and letter
    ''' exactly, and matching them is case-sensitive.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJS", Namespace:="", IsNullable:=false)>  _
    Public Class RULE64AEXCESSPAIDEARLIERADJS
         
        ''' <summary>
        ''' Holds the RULE-6-4A-EXCESS-PAID-EARLIER-ADJ items as a plain shared array reference.
        ''' </summary>
        Private rULE64AEXCESSPAIDEARLIERADJField() As T_GENERAL_DATA_ONE
         
        <System.Xml.Serialization.XmlElementAttribute("RULE-6-4A-EXCESS-PAID-EARLIER-ADJ", Order:=0)>  _
        Public Property RULE64AEXCESSPAIDEARLIERADJ() As T_GENERAL_DATA_ONE()
            Get
                Return Me.rULE64AEXCESSPAIDEARLIERADJField
            End Get
            Set
                Me.rULE64AEXCESSPAIDEARLIERADJField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root RULE-6-4C-EXCESS-PAID-EARLIER-ADJS, a copy of the 6-4A wrapper apart from the element
    ''' names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJS", Namespace:="", IsNullable:=false)>  _
    Public Class RULE64CEXCESSPAIDEARLIERADJS
         
        ''' <summary>
        ''' Stores the RULE-6-4C-EXCESS-PAID-EARLIER-ADJ items; the setter accepts Nothing without
        ''' complaint.
        ''' </summary>
        Private rULE64CEXCESSPAIDEARLIERADJField() As T_GENERAL_DATA_ONE
         
        <System.Xml.Serialization.XmlElementAttribute("RULE-6-4C-EXCESS-PAID-EARLIER-ADJ", Order:=0)>  _
        Public Property RULE64CEXCESSPAIDEARLIERADJ() As T_GENERAL_DATA_ONE()
            Get
                Return Me.rULE64CEXCESSPAIDEARLIERADJField
            End Get
            Set
                Me.rULE64CEXCESSPAIDEARLIERADJField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Unlike the other wrappers, XmlRoot gives no element name here, so the root takes the class
    ''' name BOOK_GOVT_DEPT_ADJS with underscores instead of hyphens. Renaming the class would
    ''' therefore change the XML it reads and writes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=false)>  _
    Public Class BOOK_GOVT_DEPT_ADJS
         
        ''' <summary>
        ''' Items are written as BOOK_GOVT_DEPT_ADJ children, also with underscores, matching the
        ''' explicit name on the property below.
        ''' </summary>
        Private bOOK_GOVT_DEPT_ADJField() As T_GENERAL_DATA_ONE
         
        ''' <summary>
        ''' This explicit element name differs from the backing field's casing, and only this name
        ''' is used in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("BOOK_GOVT_DEPT_ADJ", Order:=0)>  _
        Public Property BOOK_GOVT_DEPT_ADJ() As T_GENERAL_DATA_ONE()
            Get
                Return Me.bOOK_GOVT_DEPT_ADJField
            End Get
            Set
                Me.bOOK_GOVT_DEPT_ADJField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root TOTAL-TAX-PAIDS holding T_GENERAL_DATA_THREE items, the item type shared with the other
    ''' total, SBC, penalty, interest, cash-arrear and TAX-PAYABLES lists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("TOTAL-TAX-PAIDS", Namespace:="", IsNullable:=false)>  _
    Public Class TOTALTAXPAIDS
         
        ''' <summary>
        ''' Backing array for TOTAL-TAX-PAID items; nothing here sums or checks the entries.
        ''' </summary>
        Private tOTALTAXPAIDField() As T_GENERAL_DATA_THREE
         
        <System.Xml.Serialization.XmlElementAttribute("TOTAL-TAX-PAID", Order:=0)>  _
        Public Property TOTALTAXPAID() As T_GENERAL_DATA_THREE()
            Get
                Return Me.tOTALTAXPAIDField
            End Get
            Set
                Me.tOTALTAXPAIDField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root SEC-EDU-CESS-RULE-SIX-ONE-AS, whose plural form is the single element name plus a
    ''' trailing S, with T_GENERAL_DATA_ONE items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("SEC-EDU-CESS-RULE-SIX-ONE-AS", Namespace:="", IsNullable:=false)>  _
    Public Class SECEDUCESSRULESIXONEAS
         
        ''' <summary>
        ''' The items are serialized as SEC-EDU-CESS-RULE-SIX-ONE-A elements, and the trailing S
        ''' belongs to the root element only.
        ''' </summary>
        Private sECEDUCESSRULESIXONEAField() As T_GENERAL_DATA_ONE
         
        <System.Xml.Serialization.XmlElementAttribute("SEC-EDU-CESS-RULE-SIX-ONE-A", Order:=0)>  _
        Public Property SECEDUCESSRULESIXONEA() As T_GENERAL_DATA_ONE()
            Get
                Return Me.sECEDUCESSRULESIXONEAField
            End Get
            Set
                Me.sECEDUCESSRULESIXONEAField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root SOURCE-DOCUMENT-DETAILS. Its items use the SOURCEDOCUMENTDETAIL type rather than one of
    ''' the general data types, so that type's members set what each child contains.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("SOURCE-DOCUMENT-DETAILS", Namespace:="", IsNullable:=false)>  _
    Public Class SOURCEDOCUMENTDETAILS
         
        ''' <summary>
        ''' Array of SOURCEDOCUMENTDETAIL rows, written in order as SOURCE-DOCUMENT-DETAIL children.
        ''' </summary>
        Private sOURCEDOCUMENTDETAILField() As SOURCEDOCUMENTDETAIL
         
        ''' <summary>
        ''' The property has the same name as its item type; the As clause still refers to the type,
        ''' and the result is an array of it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOURCE-DOCUMENT-DETAIL", Order:=0)>  _
        Public Property SOURCEDOCUMENTDETAIL() As SOURCEDOCUMENTDETAIL()
            Get
                Return Me.sOURCEDOCUMENTDETAILField
            End Get
            Set
                Me.sOURCEDOCUMENTDETAILField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root TOTAL-OTH-PAIDS with TOTAL-OTH-PAID children of type T_GENERAL_DATA_THREE, laid out the
    ''' same way as TOTAL-TAX-PAIDS.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("TOTAL-OTH-PAIDS", Namespace:="", IsNullable:=false)>  _
    Public Class TOTALOTHPAIDS
         
        ''' <summary>
        ''' Stored reference to the TOTAL-OTH-PAID list; replacing it through the setter discards
        ''' the previous array from this object.
        ''' </summary>
        Private tOTALOTHPAIDField() As T_GENERAL_DATA_THREE
         
        <System.Xml.Serialization.XmlElementAttribute("TOTAL-OTH-PAID", Order:=0)>  _
        Public Property TOTALOTHPAID() As T_GENERAL_DATA_THREE()
            Get
                Return Me.tOTALOTHPAIDField
            End Get
            Set
                Me.tOTALOTHPAIDField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root TOTAL-SBC-OTH-PAIDS, another T_GENERAL_DATA_THREE list that differs from
    ''' TOTAL-OTH-PAIDS only in its element names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("TOTAL-SBC-OTH-PAIDS", Namespace:="", IsNullable:=false)>  _
    Public Class TOTALSBCOTHPAIDS
         
        ''' <summary>
        ''' Holds TOTAL-SBC-OTH-PAID items, which the serializer reads as repeated siblings under
        ''' the root.
        ''' </summary>
        Private tOTALSBCOTHPAIDField() As T_GENERAL_DATA_THREE
         
        <System.Xml.Serialization.XmlElementAttribute("TOTAL-SBC-OTH-PAID", Order:=0)>  _
        Public Property TOTALSBCOTHPAID() As T_GENERAL_DATA_THREE()
            Get
                Return Me.tOTALSBCOTHPAIDField
            End Get
            Set
                Me.tOTALSBCOTHPAIDField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root PENALTY-SBC-PAIDS. Note that it uses T_GENERAL_DATA_THREE, while PENALTY-PAIDS uses
    ''' T_GENERAL_DATA_ONE, so items cannot simply be moved between the two lists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("PENALTY-SBC-PAIDS", Namespace:="", IsNullable:=false)>  _
    Public Class PENALTYSBCPAIDS
         
        ''' <summary>
        ''' Backing array for PENALTY-SBC-PAID children.
        ''' </summary>
        Private pENALTYSBCPAIDField() As T_GENERAL_DATA_THREE
         
        <System.Xml.Serialization.XmlElementAttribute("PENALTY-SBC-PAID", Order:=0)>  _
        Public Property PENALTYSBCPAID() As T_GENERAL_DATA_THREE()
            Get
                Return Me.pENALTYSBCPAIDField
            End Get
            Set
                Me.pENALTYSBCPAIDField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root INTEREST-SBC-PAIDS with INTEREST-SBC-PAID items of type T_GENERAL_DATA_THREE.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("INTEREST-SBC-PAIDS", Namespace:="", IsNullable:=false)>  _
    Public Class INTERESTSBCPAIDS
         
        ''' <summary>
        ''' An empty array and Nothing serialize the same way, with no INTEREST-SBC-PAID children,
        ''' so a reader cannot tell them apart.
        ''' </summary>
        Private iNTERESTSBCPAIDField() As T_GENERAL_DATA_THREE
         
        <System.Xml.Serialization.XmlElementAttribute("INTEREST-SBC-PAID", Order:=0)>  _
        Public Property INTERESTSBCPAID() As T_GENERAL_DATA_THREE()
            Get
                Return Me.iNTERESTSBCPAIDField
            End Get
            Set
                Me.iNTERESTSBCPAIDField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root SBC-CASH-ARREARS. Its items are T_GENERAL_DATA_THREE, unlike REV-CASH-ARREARS, which
    ''' uses T_GENERAL_DATA_ONE.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("SBC-CASH-ARREARS", Namespace:="", IsNullable:=false)>  _
    Public Class SBCCASHARREARS
         
        ''' <summary>
        ''' Holds SBC-CASH-ARREAR items exactly as assigned.
        ''' </summary>
        Private sBCCASHARREARField() As T_GENERAL_DATA_THREE
         
        <System.Xml.Serialization.XmlElementAttribute("SBC-CASH-ARREAR", Order:=0)>  _
        Public Property SBCCASHARREAR() As T_GENERAL_DATA_THREE()
            Get
                Return Me.sBCCASHARREARField
            End Get
            Set
                Me.sBCCASHARREARField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root SPECIFIED-AMOUNT-PAIDS holding SPECIFIED-AMOUNT-PAID items of type T_GENERAL_DATA_ONE.
    ''' Despite the word Specified in its name, it has no XmlSerializer presence flag, unlike
    ''' STRATEWISEBREAKUP.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("SPECIFIED-AMOUNT-PAIDS", Namespace:="", IsNullable:=false)>  _
    Public Class SPECIFIEDAMOUNTPAIDS
         
        ''' <summary>
        ''' Backing array, written in array order.
        ''' </summary>
        Private sPECIFIEDAMOUNTPAIDField() As T_GENERAL_DATA_ONE
         
        <System.Xml.Serialization.XmlElementAttribute("SPECIFIED-AMOUNT-PAID", Order:=0)>  _
        Public Property SPECIFIEDAMOUNTPAID() As T_GENERAL_DATA_ONE()
            Get
                Return Me.sPECIFIEDAMOUNTPAIDField
            End Get
            Set
                Me.sPECIFIEDAMOUNTPAIDField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root SRV-PROVIDEDS with SRV-PROVIDED items of type T_GENERAL_DATA_PAYABLE, the item type
    ''' shared with the to-be-provided, proviso, provided-service and PRC lists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("SRV-PROVIDEDS", Namespace:="", IsNullable:=false)>  _
    Public Class SRVPROVIDEDS
         
        ''' <summary>
        ''' Stores the SRV-PROVIDED items; the array reference is shared with whoever set or read
        ''' it.
        ''' </summary>
        Private sRVPROVIDEDField() As T_GENERAL_DATA_PAYABLE
         
        <System.Xml.Serialization.XmlElementAttribute("SRV-PROVIDED", Order:=0)>  _
        Public Property SRVPROVIDED() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.sRVPROVIDEDField
            End Get
            Set
                Me.sRVPROVIDEDField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root SRV-TOBE-PROVIDEDS, the same layout as SRV-PROVIDEDS with SRV-TOBE-PROVIDED children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("SRV-TOBE-PROVIDEDS", Namespace:="", IsNullable:=false)>  _
    Public Class SRVTOBEPROVIDEDS
         
        ''' <summary>
        ''' Holds the SRV-TOBE-PROVIDED items.
        ''' </summary>
        Private sRVTOBEPROVIDEDField() As T_GENERAL_DATA_PAYABLE
         
        <System.Xml.Serialization.XmlElementAttribute("SRV-TOBE-PROVIDED", Order:=0)>  _
        Public Property SRVTOBEPROVIDED() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.sRVTOBEPROVIDEDField
            End Get
            Set
                Me.sRVTOBEPROVIDEDField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICES with AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICE items
    ''' of type T_GENERAL_DATA_PAYABLE.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICES", Namespace:="", IsNullable:=false)>  _
    Public Class AMTTAXPROVISORULESIXONESERVICES
         
        ''' <summary>
        ''' Backing array; element names here must match the XML exactly, because a misspelled child
        ''' is skipped on read rather than added to this array.
        ''' </summary>
        Private aMTTAXPROVISORULESIXONESERVICEField() As T_GENERAL_DATA_PAYABLE
         
        <System.Xml.Serialization.XmlElementAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICE", Order:=0)>  _
        Public Property AMTTAXPROVISORULESIXONESERVICE() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTTAXPROVISORULESIXONESERVICEField
            End Get
            Set
                Me.aMTTAXPROVISORULESIXONESERVICEField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root AMT-TAX-PROVIDED-SERVICES, a T_GENERAL_DATA_PAYABLE list with AMT-TAX-PROVIDED-SERVICE
    ''' children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("AMT-TAX-PROVIDED-SERVICES", Namespace:="", IsNullable:=false)>  _
    Public Class AMTTAXPROVIDEDSERVICES
         
        ''' <summary>
        ''' Holds the AMT-TAX-PROVIDED-SERVICE items in document order.
        ''' </summary>
        Private aMTTAXPROVIDEDSERVICEField() As T_GENERAL_DATA_PAYABLE
         
        <System.Xml.Serialization.XmlElementAttribute("AMT-TAX-PROVIDED-SERVICE", Order:=0)>  _
        Public Property AMTTAXPROVIDEDSERVICE() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTTAXPROVIDEDSERVICEField
            End Get
            Set
                Me.aMTTAXPROVIDEDSERVICEField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root AMT-ST-PAYBL-PRCS with AMT-ST-PAYBL-PRC children; the abbreviated names are used
    ''' exactly as written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("AMT-ST-PAYBL-PRCS", Namespace:="", IsNullable:=false)>  _
    Public Class AMTSTPAYBLPRCS
         
        ''' <summary>
        ''' Stored array of T_GENERAL_DATA_PAYABLE items, with no copy on get or set.
        ''' </summary>
        Private aMTSTPAYBLPRCField() As T_GENERAL_DATA_PAYABLE
         
        <System.Xml.Serialization.XmlElementAttribute("AMT-ST-PAYBL-PRC", Order:=0)>  _
        Public Property AMTSTPAYBLPRC() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTSTPAYBLPRCField
            End Get
            Set
                Me.aMTSTPAYBLPRCField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root GR-TAXABLE-VALUES listing GR-TAXABLE-VALUE items of type T_GENERAL_DATA_TWO.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("GR-TAXABLE-VALUES", Namespace:="", IsNullable:=false)>  _
    Public Class GRTAXABLEVALUES
         
        ''' <summary>
        ''' Backing array for the GR-TAXABLE-VALUE children.
        ''' </summary>
        Private gRTAXABLEVALUEField() As T_GENERAL_DATA_TWO
         
        <System.Xml.Serialization.XmlElementAttribute("GR-TAXABLE-VALUE", Order:=0)>  _
        Public Property GRTAXABLEVALUE() As T_GENERAL_DATA_TWO()
            Get
                Return Me.gRTAXABLEVALUEField
            End Get
            Set
                Me.gRTAXABLEVALUEField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root ST-PYMNTS with ST-PYMNT items, the last T_GENERAL_DATA_TWO list here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("ST-PYMNTS", Namespace:="", IsNullable:=false)>  _
    Public Class STPYMNTS
         
        ''' <summary>
        ''' Holds the ST-PYMNT items as given.
        ''' </summary>
        Private sTPYMNTField() As T_GENERAL_DATA_TWO
         
        <System.Xml.Serialization.XmlElementAttribute("ST-PYMNT", Order:=0)>  _
        Public Property STPYMNT() As T_GENERAL_DATA_TWO()
            Get
                Return Me.sTPYMNTField
            End Get
            Set
                Me.sTPYMNTField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' One row of a rate-wise breakup. It is a root element in its own right and also the item type
    ''' of ST-RATEWISE-BREAKUPS. It combines repeated VALUE child elements with four XML attributes,
    ''' Rate, EduCess, SecEduCess and Specified, so one row can carry several T_GENERAL_DATA_ONE
    ''' values under one set of attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("ST-RATEWISE-BREAKUP", Namespace:="", IsNullable:=false)>  _
    Public Class STRATEWISEBREAKUP
         
        ''' <summary>
        ''' VALUE children, written as direct children of the row in array order.
        ''' </summary>
        Private vALUEField() As T_GENERAL_DATA_ONE
         
        ''' <summary>
        ''' Raw text of the Rate attribute. Keeping it as a String means any text round-trips
        ''' unchanged and nothing here parses or range-checks it; Nothing omits the attribute.
        ''' </summary>
        Private rateField As String
         
        ''' <summary>
        ''' Raw EduCess attribute text, handled like Rate.
        ''' </summary>
        Private eduCessField As String
         
        ''' <summary>
        ''' Raw SecEduCess attribute text, handled like Rate.
        ''' </summary>
        Private secEduCessField As String
         
        ''' <summary>
        ''' Value behind the XML attribute named Specified. The property is called Specified1 so
        ''' that it does not clash with the Specified suffix that XmlSerializer reserves for
        ''' presence flags.
        ''' </summary>
        Private specified1Field As STRATEWISEBREAKUPSpecified
         
        ''' <summary>
        ''' Presence flag paired with specified1Field; see Specified1Specified.
        ''' </summary>
        Private specified1FieldSpecified As Boolean
         
        ''' <summary>
        ''' Order:=0 applies only to elements; the attributes below are not ordered and are written
        ''' on the row's start tag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("VALUE", Order:=0)>  _
        Public Property VALUE() As T_GENERAL_DATA_ONE()
            Get
                Return Me.vALUEField
            End Get
            Set
                Me.vALUEField = value
            End Set
        End Property
         
        ''' <summary>
        ''' With no name given, the attribute is written as Rate, taken from the property name.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Rate() As String
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property
         
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property EduCess() As String
            Get
                Return Me.eduCessField
            End Get
            Set
                Me.eduCessField = value
            End Set
        End Property
         
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SecEduCess() As String
            Get
                Return Me.secEduCessField
            End Get
            Set
                Me.secEduCessField = value
            End Set
        End Property
         
        ''' <summary>
        ''' Maps Specified1 back to the XML attribute name Specified.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute("Specified")>  _
        Public Property Specified1() As STRATEWISEBREAKUPSpecified
            Get
                Return Me.specified1Field
            End Get
            Set
                Me.specified1Field = value
            End Set
        End Property
         
        ''' <summary>
        ''' XmlSerializer treats a Boolean named after a property plus Specified as that property's
        ''' presence flag. The Specified attribute is written only while this is True, and reading a
        ''' row that carries the attribute sets it to True. If this stays False, a value assigned to
        ''' Specified1 is silently dropped on output.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Specified1Specified() As Boolean
            Get
                Return Me.specified1FieldSpecified
            End Get
            Set
                Me.specified1FieldSpecified = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root ST-RATEWISE-BREAKUPS wrapping repeated ST-RATEWISE-BREAKUP rows. For example, two rows
    ''' with Rate values 12 and 14 give two ST-RATEWISE-BREAKUP children, each with its own Rate
    ''' attribute and VALUE list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("ST-RATEWISE-BREAKUPS", Namespace:="", IsNullable:=false)>  _
    Public Class STRATEWISEBREAKUPS
         
        ''' <summary>
        ''' Array of STRATEWISEBREAKUP rows, kept in document order.
        ''' </summary>
        Private sTRATEWISEBREAKUPField() As STRATEWISEBREAKUP
         
        <System.Xml.Serialization.XmlElementAttribute("ST-RATEWISE-BREAKUP", Order:=0)>  _
        Public Property STRATEWISEBREAKUP() As STRATEWISEBREAKUP()
            Get
                Return Me.sTRATEWISEBREAKUPField
            End Get
            Set
                Me.sTRATEWISEBREAKUPField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root ST-ADVLRM-RATEWISE-BREAKUPS. Its rows are STADVLRMRATEWISEBREAKUP, a separate type from
    ''' STRATEWISEBREAKUP, so the two lists cannot share rows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("ST-ADVLRM-RATEWISE-BREAKUPS", Namespace:="", IsNullable:=false)>  _
    Public Class STADVLRMRATEWISEBREAKUPS
         
        ''' <summary>
        ''' Backing array for the ST-ADVLRM-RATEWISE-BREAKUP rows.
        ''' </summary>
        Private sTADVLRMRATEWISEBREAKUPField() As STADVLRMRATEWISEBREAKUP
         
        <System.Xml.Serialization.XmlElementAttribute("ST-ADVLRM-RATEWISE-BREAKUP", Order:=0)>  _
        Public Property STADVLRMRATEWISEBREAKUP() As STADVLRMRATEWISEBREAKUP()
            Get
                Return Me.sTADVLRMRATEWISEBREAKUPField
            End Get
            Set
                Me.sTADVLRMRATEWISEBREAKUPField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root ST-SPEC-RATEWISE-BREAKUPS holding STSPECRATEWISEBREAKUP rows, which are again separate
    ''' from the other two breakup row types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("ST-SPEC-RATEWISE-BREAKUPS", Namespace:="", IsNullable:=false)>  _
    Public Class STSPECRATEWISEBREAKUPS
         
        ''' <summary>
        ''' Stores the ST-SPEC-RATEWISE-BREAKUP rows in the order written.
        ''' </summary>
        Private sTSPECRATEWISEBREAKUPField() As STSPECRATEWISEBREAKUP
         
        <System.Xml.Serialization.XmlElementAttribute("ST-SPEC-RATEWISE-BREAKUP", Order:=0)>  _
        Public Property STSPECRATEWISEBREAKUP() As STSPECRATEWISEBREAKUP()
            Get
                Return Me.sTSPECRATEWISEBREAKUPField
            End Get
            Set
                Me.sTSPECRATEWISEBREAKUPField = value
            End Set
        End Property
    End Class
     
    ''' <summary>
    ''' Root TAX-PAYABLES with TAX-PAYABLE items of type T_GENERAL_DATA_THREE, not
    ''' T_GENERAL_DATA_PAYABLE as the name might suggest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("TAX-PAYABLES", Namespace:="", IsNullable:=false)>  _
    Public Class TAXPAYABLES
         
        ''' <summary>
        ''' Backing array for the TAX-PAYABLE children; it is returned and stored by reference.
        ''' </summary>
        Private tAXPAYABLEField() As T_GENERAL_DATA_THREE
         
        <System.Xml.Serialization.XmlElementAttribute("TAX-PAYABLE", Order:=0)>  _
        Public Property TAXPAYABLE() As T_GENERAL_DATA_THREE()
            Get
                Return Me.tAXPAYABLEField
            End Get
            Set
                Me.tAXPAYABLEField = value
            End Set
        End Property
    End Class
     
End Namespace

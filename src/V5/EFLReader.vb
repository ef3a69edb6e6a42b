' Maps a set of XML documents onto classes for XmlSerializer. Each class stands for one root
' element in no namespace and holds a single array property whose items are the repeated child
' elements directly under that root. When reading, the serializer matches child elements by their
' exact names and fills the array in document order. When writing, it emits one child element per
' array item. The classes hold no logic and share no state, so they can be used in any order. The
' layout of each item comes from the element type the array holds, such as T_GENERAL_DATA_TWO.
Namespace V5

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("SHEC-CAPITAL-GOODS", [Namespace]:="", IsNullable:=False)>
    Public Class SHECCAPITALGOODS

        Inherits Object

        ''' <summary>
        ''' Backs the SHEC-CAPITAL-GOOD items. For example, a root holding three SHEC-CAPITAL-GOOD
        ''' elements reads back as an array of length 3, with item 0 being the first of them in the
        ''' document. The field stays Nothing until something assigns it.
        ''' </summary>
        Private sHECCAPITALGOODField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("SHEC-CAPITAL-GOOD", Order:=0)>
        Public Property SHECCAPITALGOOD() As T_GENERAL_DATA_TWO()
            Get
                ' Returns the stored array itself, not a copy, so writing to an element of the
                ' returned array changes this object's data.
                Return Me.sHECCAPITALGOODField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Keeps the caller's array by reference with no check. Nothing is accepted, and
                ' edits the caller makes to that array later show up here too.
                Me.sHECCAPITALGOODField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("SHEC-DIRECT-INPUT-SERVICES-RECDS", [Namespace]:="", IsNullable:=False)>
    Public Class SHECDIRECTINPUTSERVICESRECDS

        Inherits Object

        ''' <summary>
        ''' Holds SHEC-DIRECT-INPUT-SERVICES-RECD items. The property's Order:=0 matters when
        ''' members are added: once any element member of a type has an Order, XmlSerializer
        ''' requires one on every element member, and it throws InvalidOperationException when the
        ''' serializer is built if one is missing.
        ''' </summary>
        Private sHECDIRECTINPUTSERVICESRECDField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("SHEC-DIRECT-INPUT-SERVICES-RECD", Order:=0)>
        Public Property SHECDIRECTINPUTSERVICESRECD() As T_GENERAL_DATA_TWO()
            Get
                ' Returns the live array. Callers that need more items must build a new, longer
                ' array and pass it to the setter, because .NET arrays cannot grow in place.
                Return Me.sHECDIRECTINPUTSERVICESRECDField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Replaces the whole collection at once, since there is no per-item add. Assigning
                ' a shorter array drops the missing items from the next serialization.
                Me.sHECDIRECTINPUTSERVICESRECDField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("SHEC-INPUT-SERVICE-DISTRIBUTOR-RECDS", [Namespace]:="", IsNullable:=False)>
    Public Class SHECINPUTSERVICEDISTRIBUTORRECDS

        Inherits Object

        ''' <summary>
        ''' Array for SHEC-INPUT-SERVICE-DISTRIBUTOR-RECD items. XML names are case-sensitive, so a
        ''' tag spelled in lower case in the input is not mapped here. It goes to the serializer's
        ''' unknown-element handling instead.
        ''' </summary>
        Private sHECINPUTSERVICEDISTRIBUTORRECDField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("SHEC-INPUT-SERVICE-DISTRIBUTOR-RECD", Order:=0)>
        Public Property SHECINPUTSERVICEDISTRIBUTORRECD() As T_GENERAL_DATA_TWO()
            Get
                ' Nothing is created lazily, so code that reads Length or loops over the result
                ' must check for Nothing first.
                Return Me.sHECINPUTSERVICEDISTRIBUTORRECDField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Storing Nothing and storing an empty array give the same output: a root element
                ' with no children.
                Me.sHECINPUTSERVICEDISTRIBUTORRECDField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("SHEC-LTU-INTER-UNIT-TRANSFERS", [Namespace]:="", IsNullable:=False)>
    Public Class SHECLTUINTERUNITTRANSFERS

        Inherits Object

        ''' <summary>
        ''' Items of SHEC-LTU-INTER-UNIT-TRANSFER, each read as T_GENERAL_DATA_TWO. Most of the
        ''' lists in this namespace use that same item type, so changing that type changes how all
        ''' of them read and write.
        ''' </summary>
        Private sHECLTUINTERUNITTRANSFERField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("SHEC-LTU-INTER-UNIT-TRANSFER", Order:=0)>
        Public Property SHECLTUINTERUNITTRANSFER() As T_GENERAL_DATA_TWO()
            Get
                ' Returns exactly what was stored, including Nothing.
                Return Me.sHECLTUINTERUNITTRANSFERField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Assigning one array to two of these objects makes them share it, so an edit made
                ' through one is seen through the other.
                Me.sHECLTUINTERUNITTRANSFERField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("SHEC-CREDIT-TAKEN-OTHERS", [Namespace]:="", IsNullable:=False)>
    Public Class SHECCREDITTAKENOTHERS

        Inherits Object

        ''' <summary>
        ''' Array of SHEC-CREDIT-TAKEN-OTHER items. The root is declared with an empty namespace, so
        ''' the SHEC-CREDIT-TAKEN-OTHERS root must carry no xmlns. A root with a different name or
        ''' namespace makes Deserialize throw InvalidOperationException.
        ''' </summary>
        Private sHECCREDITTAKENOTHERField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("SHEC-CREDIT-TAKEN-OTHER", Order:=0)>
        Public Property SHECCREDITTAKENOTHER() As T_GENERAL_DATA_TWO()
            Get
                ' Plain read of the field, with no conversion or filtering of items.
                Return Me.sHECCREDITTAKENOTHERField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' No item-level checks are made here. Any validation of the T_GENERAL_DATA_TWO
                ' contents has to happen in the caller.
                Me.sHECCREDITTAKENOTHERField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("SHEC-TOTALS", [Namespace]:="", IsNullable:=False)>
    Public Class SHECTOTALS

        Inherits Object

        ''' <summary>
        ''' Unlike most of its neighbours, this list holds T_GENERAL_DATA_FOUR items. SHEC-TOTAL
        ''' children are therefore read with that type's layout rather than with
        ''' T_GENERAL_DATA_TWO's.
        ''' </summary>
        Private sHECTOTALField() As T_GENERAL_DATA_FOUR

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("SHEC-TOTAL", Order:=0)>
        Public Property SHECTOTAL() As T_GENERAL_DATA_FOUR()
            Get
                ' Callers get the T_GENERAL_DATA_FOUR array by reference.
                Return Me.sHECTOTALField
            End Get
            Set(value As T_GENERAL_DATA_FOUR())
                ' The item type must stay T_GENERAL_DATA_FOUR on both the field and the property,
                ' or the class will not compile.
                Me.sHECTOTALField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)>
    Public Class INPUTS

        Inherits Object

        ''' <summary>
        ''' Neither the root attribute nor the item attribute gives an element name, so
        ''' XmlSerializer uses the class and property names: the root is INPUTS and each item is an
        ''' INPUT element. Renaming the class or the property therefore changes the XML it reads and
        ''' writes. For example, renaming INPUT to ITEM would leave existing INPUT children
        ''' unmapped.
        ''' </summary>
        Private iNPUTField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property INPUT() As T_GENERAL_DATA_TWO()
            Get
                ' Returns the INPUT items in the order they appeared under INPUTS.
                Return Me.iNPUTField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' The order of the assigned array is the order in which INPUT elements are
                ' written.
                Me.iNPUTField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("EDU-INTER-UNIT-TRANSFER-LTUS", [Namespace]:="", IsNullable:=False)>
    Public Class EDUINTERUNITTRANSFERLTUS

        Inherits Object

        ''' <summary>
        ''' Because the array carries XmlElement rather than XmlArray, its items sit directly under
        ''' the root with no wrapper. Setting a two-item array and serializing writes an
        ''' EDU-INTER-UNIT-TRANSFER-LTUS root with two EDU-INTER-UNIT-TRANSFER-LTU children inside
        ''' it.
        ''' </summary>
        Private eDUINTERUNITTRANSFERLTUField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("EDU-INTER-UNIT-TRANSFER-LTU", Order:=0)>
        Public Property EDUINTERUNITTRANSFERLTU() As T_GENERAL_DATA_TWO()
            Get
                ' Returns the same reference each time it is read.
                Return Me.eDUINTERUNITTRANSFERLTUField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Stores the reference. The next Serialize call writes whatever the array holds at
                ' that moment.
                Me.eDUINTERUNITTRANSFERLTUField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("SHEC-INTER-UNIT-TRANSFER-LTUS", [Namespace]:="", IsNullable:=False)>
    Public Class SHECINTERUNITTRANSFERLTUS

        Inherits Object

        ''' <summary>
        ''' The item name SHEC-INTER-UNIT-TRANSFER-LTU differs from SHEC-LTU-INTER-UNIT-TRANSFER
        ''' only in word order. They are separate elements, and children named one way are not read
        ''' by the class that expects the other.
        ''' </summary>
        Private sHECINTERUNITTRANSFERLTUField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("SHEC-INTER-UNIT-TRANSFER-LTU", Order:=0)>
        Public Property SHECINTERUNITTRANSFERLTU() As T_GENERAL_DATA_TWO()
            Get
                ' Gives back the stored array of SHEC-INTER-UNIT-TRANSFER-LTU items.
                Return Me.sHECINTERUNITTRANSFERLTUField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Accepts any T_GENERAL_DATA_TWO array, including one with zero length.
                Me.sHECINTERUNITTRANSFERLTUField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("INTER-UNIT-TRANSFER-LTUS", [Namespace]:="", IsNullable:=False)>
    Public Class INTERUNITTRANSFERLTUS

        Inherits Object

        ''' <summary>
        ''' INTER-UNIT-TRANSFER-LTU items with no prefix. The item type is the same as in the EDU-
        ''' and SHEC- variants above, so the three classes differ only in element names.
        ''' </summary>
        Private iNTERUNITTRANSFERLTUField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("INTER-UNIT-TRANSFER-LTU", Order:=0)>
        Public Property INTERUNITTRANSFERLTU() As T_GENERAL_DATA_TWO()
            Get
                ' Returns the field as it stands.
                Return Me.iNTERUNITTRANSFERLTUField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Overwrites any earlier array, and the old one is no longer referenced by this
                ' object.
                Me.iNTERUNITTRANSFERLTUField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("INTEREST-PAIDS", [Namespace]:="", IsNullable:=False)>
    Public Class INTERESTPAIDS

        Inherits Object

        ''' <summary>
        ''' This list and the AMOUNT-LATE-FEE-PAIDS list are the ones that hold T_GENERAL_DATA_ONE
        ''' items, so INTEREST-PAID children follow that type's layout.
        ''' </summary>
        Private iNTERESTPAIDField() As T_GENERAL_DATA_ONE

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("INTEREST-PAID", Order:=0)>
        Public Property INTERESTPAID() As T_GENERAL_DATA_ONE()
            Get
                ' Returns the T_GENERAL_DATA_ONE array without copying it.
                Return Me.iNTERESTPAIDField
            End Get
            Set(value As T_GENERAL_DATA_ONE())
                ' Assigning Nothing clears the list for the next write.
                Me.iNTERESTPAIDField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("IP-CAPITAL-GOODS-REM-CLEARANCES", [Namespace]:="", IsNullable:=False)>
    Public Class IPCAPITALGOODSREMCLEARANCES

        Inherits Object

        ''' <summary>
        ''' Holds IP-CAPITAL-GOODS-REM-CLEARANCE children of the IP-CAPITAL-GOODS-REM-CLEARANCES
        ''' root, in document order.
        ''' </summary>
        Private iPCAPITALGOODSREMCLEARANCEField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("IP-CAPITAL-GOODS-REM-CLEARANCE", Order:=0)>
        Public Property IPCAPITALGOODSREMCLEARANCE() As T_GENERAL_DATA_TWO()
            Get
                ' Reads the stored clearances array.
                Return Me.iPCAPITALGOODSREMCLEARANCEField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Stores the array as given.
                Me.iPCAPITALGOODSREMCLEARANCEField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("CREDIT-TAKEN-OTHERS", [Namespace]:="", IsNullable:=False)>
    Public Class CREDITTAKENOTHERS

        Inherits Object

        ''' <summary>
        ''' Same item type and shape as the SHEC-CREDIT-TAKEN-OTHERS list. Only the root and item
        ''' names differ, so a document is routed to one class or the other purely by its root name.
        ''' </summary>
        Private cREDITTAKENOTHERField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("CREDIT-TAKEN-OTHER", Order:=0)>
        Public Property CREDITTAKENOTHER() As T_GENERAL_DATA_TWO()
            Get
                ' Returns the CREDIT-TAKEN-OTHER items.
                Return Me.cREDITTAKENOTHERField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Replaces the CREDIT-TAKEN-OTHER items.
                Me.cREDITTAKENOTHERField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("SHEC-CENVAT-UTILISED-OTHERS", [Namespace]:="", IsNullable:=False)>
    Public Class SHECCENVATUTILISEDOTHERS

        Inherits Object

        ''' <summary>
        ''' SHEC-CENVAT-UTILISED-OTHER items. Child elements under this root with any other name are
        ''' not stored in this array.
        ''' </summary>
        Private sHECCENVATUTILISEDOTHERField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("SHEC-CENVAT-UTILISED-OTHER", Order:=0)>
        Public Property SHECCENVATUTILISEDOTHER() As T_GENERAL_DATA_TWO()
            Get
                ' The caller sees the array itself, so sorting it in place reorders the items that
                ' are written later.
                Return Me.sHECCENVATUTILISEDOTHERField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Stores the caller's array without copying it.
                Me.sHECCENVATUTILISEDOTHERField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("EDU-CENVAT-UTILISED-OTHERS", [Namespace]:="", IsNullable:=False)>
    Public Class EDUCENVATUTILISEDOTHERS

        Inherits Object

        ''' <summary>
        ''' EDU-CENVAT-UTILISED-OTHER items, one array entry per child element.
        ''' </summary>
        Private eDUCENVATUTILISEDOTHERField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("EDU-CENVAT-UTILISED-OTHER", Order:=0)>
        Public Property EDUCENVATUTILISEDOTHER() As T_GENERAL_DATA_TWO()
            Get
                ' Returns the stored EDU-CENVAT-UTILISED-OTHER array.
                Return Me.eDUCENVATUTILISEDOTHERField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Sets the EDU-CENVAT-UTILISED-OTHER array.
                Me.eDUCENVATUTILISEDOTHERField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("CENVAT-UTILISED-OTHERS", [Namespace]:="", IsNullable:=False)>
    Public Class CENVATUTILISEDOTHERS

        Inherits Object

        ''' <summary>
        ''' CENVAT-UTILISED-OTHER items. This is the unprefixed form of the two lists above, with
        ''' the same T_GENERAL_DATA_TWO item type.
        ''' </summary>
        Private cENVATUTILISEDOTHERField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("CENVAT-UTILISED-OTHER", Order:=0)>
        Public Property CENVATUTILISEDOTHER() As T_GENERAL_DATA_TWO()
            Get
                ' Returns the stored array, or Nothing.
                Return Me.cENVATUTILISEDOTHERField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Keeps whatever array is given.
                Me.cENVATUTILISEDOTHERField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("PLEASE-SPECIFYS", [Namespace]:="", IsNullable:=False)>
    Public Class PLEASESPECIFYS

        Inherits Object

        ''' <summary>
        ''' The only list here that holds T_GENERAL_DATA_SPEC items. Each PLEASE-SPECIFY child is
        ''' read with that type's layout.
        ''' </summary>
        Private pLEASESPECIFYField() As T_GENERAL_DATA_SPEC

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("PLEASE-SPECIFY", Order:=0)>
        Public Property PLEASESPECIFY() As T_GENERAL_DATA_SPEC()
            Get
                ' Returns the PLEASE-SPECIFY items by reference.
                Return Me.pLEASESPECIFYField
            End Get
            Set(value As T_GENERAL_DATA_SPEC())
                ' Replaces the PLEASE-SPECIFY items. The element type must match
                ' T_GENERAL_DATA_SPEC exactly.
                Me.pLEASESPECIFYField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("LTU-INTER-UNIT-TRANSFERS", [Namespace]:="", IsNullable:=False)>
    Public Class LTUINTERUNITTRANSFERS

        Inherits Object

        ''' <summary>
        ''' LTU-INTER-UNIT-TRANSFER items. The SHEC-LTU-INTER-UNIT-TRANSFERS class has the same
        ''' shape with a SHEC- prefix on both names.
        ''' </summary>
        Private lTUINTERUNITTRANSFERField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("LTU-INTER-UNIT-TRANSFER", Order:=0)>
        Public Property LTUINTERUNITTRANSFER() As T_GENERAL_DATA_TWO()
            Get
                ' Plain read of the stored array.
                Return Me.lTUINTERUNITTRANSFERField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Plain write of the stored array.
                Me.lTUINTERUNITTRANSFERField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("AMT-CHRD-RECVD-NON-TAX-OTHR-TERITRYS", [Namespace]:="", IsNullable:=False)>
    Public Class AMTCHRDRECVDNONTAXOTHRTERITRYS

        Inherits Object

        ''' <summary>
        ''' Holds T_GENERAL_DATA_PAYABLE items, as do the two lists that follow. The item name here
        ''' includes OTHR, which is the only thing that separates it from
        ''' AMT-CHRD-RECVD-NON-TAX-TERITRY.
        ''' </summary>
        Private aMTCHRDRECVDNONTAXOTHRTERITRYField() As T_GENERAL_DATA_PAYABLE

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("AMT-CHRD-RECVD-NON-TAX-OTHR-TERITRY", Order:=0)>
        Public Property AMTCHRDRECVDNONTAXOTHRTERITRY() As T_GENERAL_DATA_PAYABLE()
            Get
                ' Returns the stored payable items.
                Return Me.aMTCHRDRECVDNONTAXOTHRTERITRYField
            End Get
            Set(value As T_GENERAL_DATA_PAYABLE())
                ' Stores the payable items without copying them.
                Me.aMTCHRDRECVDNONTAXOTHRTERITRYField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("AMT-CHRD-RECVD-NON-TAX-TERITRYS", [Namespace]:="", IsNullable:=False)>
    Public Class AMTCHRDRECVDNONTAXTERITRYS

        Inherits Object

        ''' <summary>
        ''' AMT-CHRD-RECVD-NON-TAX-TERITRY items of type T_GENERAL_DATA_PAYABLE. A child spelled
        ''' with the extra OTHR token belongs to the class above and is not picked up here.
        ''' </summary>
        Private aMTCHRDRECVDNONTAXTERITRYField() As T_GENERAL_DATA_PAYABLE

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("AMT-CHRD-RECVD-NON-TAX-TERITRY", Order:=0)>
        Public Property AMTCHRDRECVDNONTAXTERITRY() As T_GENERAL_DATA_PAYABLE()
            Get
                ' Returns the array as last set or read.
                Return Me.aMTCHRDRECVDNONTAXTERITRYField
            End Get
            Set(value As T_GENERAL_DATA_PAYABLE())
                ' Stores the array as given.
                Me.aMTCHRDRECVDNONTAXTERITRYField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNYS", [Namespace]:="", IsNullable:=False)>
    Public Class MNYEQUIVCONSRECVDOTHTHANMNYS

        Inherits Object

        ''' <summary>
        ''' MNY-EQUIV-CONS-RECVD-OTH-THAN-MNY items. This is the third list in this namespace that
        ''' uses T_GENERAL_DATA_PAYABLE.
        ''' </summary>
        Private mNYEQUIVCONSRECVDOTHTHANMNYField() As T_GENERAL_DATA_PAYABLE

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("MNY-EQUIV-CONS-RECVD-OTH-THAN-MNY", Order:=0)>
        Public Property MNYEQUIVCONSRECVDOTHTHANMNY() As T_GENERAL_DATA_PAYABLE()
            Get
                ' Returns the items by reference.
                Return Me.mNYEQUIVCONSRECVDOTHTHANMNYField
            End Get
            Set(value As T_GENERAL_DATA_PAYABLE())
                ' Stores the items by reference.
                Me.mNYEQUIVCONSRECVDOTHTHANMNYField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("NOTIFICATION-ABT-NUMBERS", [Namespace]:="", IsNullable:=False)>
    Public Class NOTIFICATIONABTNUMBERS

        Inherits Object

        ''' <summary>
        ''' The property shares its name with its element type, ABTNOTIFICATIONNUMBERDET. In the As
        ''' clauses, that name refers to the type. The item name ABT-NOTIFICATION-NUMBER-DET
        ''' reorders the words of the root NOTIFICATION-ABT-NUMBERS, so one name cannot be derived
        ''' from the other.
        ''' </summary>
        Private aBTNOTIFICATIONNUMBERDETField() As ABTNOTIFICATIONNUMBERDET

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("ABT-NOTIFICATION-NUMBER-DET", Order:=0)>
        Public Property ABTNOTIFICATIONNUMBERDET() As ABTNOTIFICATIONNUMBERDET()
            Get
                ' Returns the ABTNOTIFICATIONNUMBERDET items stored in this field.
                Return Me.aBTNOTIFICATIONNUMBERDETField
            End Get
            Set(value As ABTNOTIFICATIONNUMBERDET())
                ' Stores the assigned ABTNOTIFICATIONNUMBERDET array.
                Me.aBTNOTIFICATIONNUMBERDETField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("NOTIFICATION-NUMBERS", [Namespace]:="", IsNullable:=False)>
    Public Class NOTIFICATIONNUMBERS

        Inherits Object

        ''' <summary>
        ''' As in the class above, the property and its element type are both named
        ''' ENOTIFICATIONNUMBERDET. Each item is an E-NOTIFICATION-NUMBER-DET child under a
        ''' NOTIFICATION-NUMBERS root.
        ''' </summary>
        Private eNOTIFICATIONNUMBERDETField() As ENOTIFICATIONNUMBERDET

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("E-NOTIFICATION-NUMBER-DET", Order:=0)>
        Public Property ENOTIFICATIONNUMBERDET() As ENOTIFICATIONNUMBERDET()
            Get
                ' Returns the stored ENOTIFICATIONNUMBERDET array.
                Return Me.eNOTIFICATIONNUMBERDETField
            End Get
            Set(value As ENOTIFICATIONNUMBERDET())
                ' Assigns the ENOTIFICATIONNUMBERDET array.
                Me.eNOTIFICATIONNUMBERDETField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("OP-BAL-SHE-CESS-CRS", [Namespace]:="", IsNullable:=False)>
    Public Class OPBALSHECESSCRS

        Inherits Object

        ''' <summary>
        ''' OP-BAL-SHE-CESS-CR items. Note that the token here is SHE, not SHEC as in the other
        ''' prefixed names, so the exact spelling matters when matching input.
        ''' </summary>
        Private oPBALSHECESSCRField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("OP-BAL-SHE-CESS-CR", Order:=0)>
        Public Property OPBALSHECESSCR() As T_GENERAL_DATA_TWO()
            Get
                ' Returns the OP-BAL-SHE-CESS-CR items.
                Return Me.oPBALSHECESSCRField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Sets the OP-BAL-SHE-CESS-CR items.
                Me.oPBALSHECESSCRField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("OP-BAL-EDU-CESS-CRS", [Namespace]:="", IsNullable:=False)>
    Public Class OPBALEDUCESSCRS

        Inherits Object

        ''' <summary>
        ''' OP-BAL-EDU-CESS-CR items, stored as T_GENERAL_DATA_TWO like the SHE variant above.
        ''' </summary>
        Private oPBALEDUCESSCRField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("OP-BAL-EDU-CESS-CR", Order:=0)>
        Public Property OPBALEDUCESSCR() As T_GENERAL_DATA_TWO()
            Get
                ' Returns the stored array.
                Return Me.oPBALEDUCESSCRField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Stores the array.
                Me.oPBALEDUCESSCRField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("OP-BAL-CENVAT-CRS", [Namespace]:="", IsNullable:=False)>
    Public Class OPBALCENVATCRS

        Inherits Object

        ''' <summary>
        ''' OP-BAL-CENVAT-CR items under an OP-BAL-CENVAT-CRS root.
        ''' </summary>
        Private oPBALCENVATCRField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("OP-BAL-CENVAT-CR", Order:=0)>
        Public Property OPBALCENVATCR() As T_GENERAL_DATA_TWO()
            Get
                ' Returns the OP-BAL-CENVAT-CR array.
                Return Me.oPBALCENVATCRField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Sets the OP-BAL-CENVAT-CR array.
                Me.oPBALCENVATCRField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("EDU-OPENING-BALANCES", [Namespace]:="", IsNullable:=False)>
    Public Class EDUOPENINGBALANCES

        Inherits Object

        ''' <summary>
        ''' EDU-OPENING-BALANCE items. This list and the next two share the T_GENERAL_DATA_TWO item
        ''' type and differ only in the EDU-, SHEC- or missing prefix.
        ''' </summary>
        Private eDUOPENINGBALANCEField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("EDU-OPENING-BALANCE", Order:=0)>
        Public Property EDUOPENINGBALANCE() As T_GENERAL_DATA_TWO()
            Get
                ' Returns the EDU-OPENING-BALANCE items.
                Return Me.eDUOPENINGBALANCEField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Stores the EDU-OPENING-BALANCE items.
                Me.eDUOPENINGBALANCEField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("SHEC-OPENING-BALANCES", [Namespace]:="", IsNullable:=False)>
    Public Class SHECOPENINGBALANCES

        Inherits Object

        ''' <summary>
        ''' SHEC-OPENING-BALANCE items, one array entry per child element.
        ''' </summary>
        Private sHECOPENINGBALANCEField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("SHEC-OPENING-BALANCE", Order:=0)>
        Public Property SHECOPENINGBALANCE() As T_GENERAL_DATA_TWO()
            Get
                ' Returns the SHEC-OPENING-BALANCE array.
                Return Me.sHECOPENINGBALANCEField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Stores the SHEC-OPENING-BALANCE array.
                Me.sHECOPENINGBALANCEField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("OPENING-BALANCES", [Namespace]:="", IsNullable:=False)>
    Public Class OPENINGBALANCES

        Inherits Object

        ''' <summary>
        ''' OPENING-BALANCE items with no prefix, under an OPENING-BALANCES root.
        ''' </summary>
        Private oPENINGBALANCEField() As T_GENERAL_DATA_TWO

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("OPENING-BALANCE", Order:=0)>
        Public Property OPENINGBALANCE() As T_GENERAL_DATA_TWO()
            Get
                ' Returns the OPENING-BALANCE array.
                Return Me.oPENINGBALANCEField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Stores the OPENING-BALANCE array.
                Me.oPENINGBALANCEField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <Global.System.SerializableAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCode("xsd", "4.0.30319.1"),
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),
     Global.System.Xml.Serialization.XmlRootAttribute("AMOUNT-LATE-FEE-PAIDS", [Namespace]:="", IsNullable:=False)>
    Public Class AMOUNTLATEFEEPAIDS

        Inherits Object

        ''' <summary>
        ''' AMOUNT-LATE-FEE-PAID items of type T_GENERAL_DATA_ONE, the same type used by
        ''' INTEREST-PAIDS. A change to that type affects both lists.
        ''' </summary>
        Private aMOUNTLATEFEEPAIDField() As T_GENERAL_DATA_ONE

        '''<remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute("AMOUNT-LATE-FEE-PAID", Order:=0)>
        Public Property AMOUNTLATEFEEPAID() As T_GENERAL_DATA_ONE()
            Get
                ' Returns the late-fee items by reference.
                Return Me.aMOUNTLATEFEEPAIDField
            End Get
            Set(value As T_GENERAL_DATA_ONE())
                ' Stores the late-fee items. Nothing leaves the root empty when the object is
                ' serialized.
                Me.aMOUNTLATEFEEPAIDField = value
            End Set
        End Property
    End Class

End Namespace

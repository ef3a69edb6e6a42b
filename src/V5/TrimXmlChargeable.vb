Namespace V5

    ''' <summary>
    ''' Root wrapper for TAX-RULE-SIX-ONE-AS. It holds only the repeated TAX-RULE-SIX-ONE-A
    ''' children, each read into a T_GENERAL_DATA_ONE.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.Xml.Serialization.XmlRootAttribute("TAX-RULE-SIX-ONE-AS", Namespace:="", IsNullable:=False)> _
    Public Class TAXRULESIXONEAS
        ''' <summary>
        ''' Stays Nothing until assigned; with no items, the root element is written with no
        ''' children.
        ''' </summary>
        Private tAXRULESIXONEAField() As T_GENERAL_DATA_ONE

        ''' <summary>
        ''' XmlElement on an array writes each item as a sibling TAX-RULE-SIX-ONE-A directly under
        ''' the root, with no inner wrapper. Once one member carries Order, every serialized member
        ''' of the class must carry one, or building the XmlSerializer throws; give any new member
        ''' its own Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TAX-RULE-SIX-ONE-A", Order:=0)> _
        Public Property TAXRULESIXONEA() As T_GENERAL_DATA_ONE()
            Get
                ' Returns the stored array itself, not a copy, so a caller that changes an element
                ' or an item's fields changes what this object serializes next.
                Return Me.tAXRULESIXONEAField
            End Get
            Set(value As T_GENERAL_DATA_ONE())
                ' Keeps the caller's array reference rather than copying it, so later writes into
                ' that array by the caller also change this object.
                Me.tAXRULESIXONEAField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Root wrapper for TAXABLE-SERVICES; each TAXABLE-SERVICE child becomes one array item, in
    ''' document order.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlRootAttribute("TAXABLE-SERVICES", Namespace:="", IsNullable:=False)> _
    Public Class TAXABLESERVICES
        ''' <summary>
        ''' On read, XmlSerializer builds this array from the TAXABLE-SERVICE children, and their
        ''' count sets its length: three children give a three-item array.
        ''' </summary>
        Private tAXABLESERVICEField() As TAXABLESERVICE

        ''' <summary>
        ''' Elements are written in ascending Order, so a new member given Order:=1 would be written
        ''' after every TAXABLE-SERVICE item, not mixed among them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TAXABLE-SERVICE", Order:=0)> _
        Public Property TAXABLESERVICE() As TAXABLESERVICE()
            Get
                ' Returns the array itself, so callers see and change the same instance.
                Return Me.tAXABLESERVICEField
            End Get
            Set(value As TAXABLESERVICE())
                Me.tAXABLESERVICEField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same shape and item type as TAXRULESIXONEAS, with only the element names different, so a
    ''' T_GENERAL_DATA_ONE from one list fits the other.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.Xml.Serialization.XmlRootAttribute("TAXABLE-VALUES", Namespace:="", IsNullable:=False), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TAXABLEVALUES
        ''' <summary>
        ''' Assigning the same array instance to this wrapper and to a TAXRULESIXONEAS makes them
        ''' share items, so editing one item changes both outputs.
        ''' </summary>
        Private tAXABLEVALUEField() As T_GENERAL_DATA_ONE

        ''' <summary>
        ''' Serialized on its own, two items give one TAXABLE-VALUES element holding two sibling
        ''' TAXABLE-VALUE elements, each written from one T_GENERAL_DATA_ONE.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TAXABLE-VALUE", Order:=0)> _
        Public Property TAXABLEVALUE() As T_GENERAL_DATA_ONE()
            Get
                Return Me.tAXABLEVALUEField
            End Get
            Set(value As T_GENERAL_DATA_ONE())
                ' Stores the reference as given; Nothing is accepted.
                Me.tAXABLEVALUEField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' TOTAL-AMOUNT-RULE-CENVATS, SHEC-TOTAL-UT-CRS, EDU-TOTAL-UT-CRS and TOTAL-UT-CRS all carry
    ''' T_GENERAL_DATA_FOUR items. Only the element name tells which list a row belongs to.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlRootAttribute("TOTAL-AMOUNT-RULE-CENVATS", Namespace:="", IsNullable:=False), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class TOTALAMOUNTRULECENVATS
        ''' <summary>
        ''' Output with no TOTAL-AMOUNT-RULE-CENVAT children looks the same whether the array was
        ''' Nothing or empty, so code reading it back should handle both.
        ''' </summary>
        Private tOTALAMOUNTRULECENVATField() As T_GENERAL_DATA_FOUR

        ''' <summary>
        ''' Each item becomes one TOTAL-AMOUNT-RULE-CENVAT element, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TOTAL-AMOUNT-RULE-CENVAT", Order:=0)> _
        Public Property TOTALAMOUNTRULECENVAT() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.tOTALAMOUNTRULECENVATField
            End Get
            Set(value As T_GENERAL_DATA_FOUR())
                Me.tOTALAMOUNTRULECENVATField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' AnonymousType:=True keeps this class from being a named schema type; the XmlRoot name
    ''' applies only when an instance is serialized as the top-level object, since a member of
    ''' another class that holds it takes its element name from that member.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute("SHEC-TOTAL-UT-CRS", Namespace:="", IsNullable:=False), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    Public Class SHECTOTALUTCRS
        Private sHECTOTALUTCRField() As T_GENERAL_DATA_FOUR

        ''' <summary>
        ''' Items are written as SHEC-TOTAL-UT-CR siblings with no inner wrapper, like the other
        ''' lists here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SHEC-TOTAL-UT-CR", Order:=0)> _
        Public Property SHECTOTALUTCR() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.sHECTOTALUTCRField
            End Get
            Set(value As T_GENERAL_DATA_FOUR())
                ' Stores the caller's reference; the same T_GENERAL_DATA_FOUR array could also be
                ' assigned to another of the four wrappers and would then be shared.
                Me.sHECTOTALUTCRField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Namespace:="" leaves EDU-TOTAL-UT-CRS and its children in no namespace, so on read an input
    ''' whose elements declare a default namespace does not match the root, and XmlSerializer
    ''' throws.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.Xml.Serialization.XmlRootAttribute("EDU-TOTAL-UT-CRS", Namespace:="", IsNullable:=False), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class EDUTOTALUTCRS
        Private eDUTOTALUTCRField() As T_GENERAL_DATA_FOUR

        ''' <summary>
        ''' Only children named EDU-TOTAL-UT-CR fill this array on read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("EDU-TOTAL-UT-CR", Order:=0)> _
        Public Property EDUTOTALUTCR() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.eDUTOTALUTCRField
            End Get
            Set(value As T_GENERAL_DATA_FOUR())
                Me.eDUTOTALUTCRField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' DebuggerStepThrough on each of these classes makes the debugger step over their accessors
    ''' when stepping through code.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlRootAttribute("TOTAL-UT-CRS", Namespace:="", IsNullable:=False), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    Public Class TOTALUTCRS
        Private tOTALUTCRField() As T_GENERAL_DATA_FOUR

        ''' <summary>
        ''' The element name TOTAL-UT-CR is set here and does not depend on the property name, so
        ''' renaming the property leaves the XML unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TOTAL-UT-CR", Order:=0)> _
        Public Property TOTALUTCR() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.tOTALUTCRField
            End Get
            Set(value As T_GENERAL_DATA_FOUR())
                Me.tOTALUTCRField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' XmlRoot gives no element name, so the root takes the class name, TOTALS, and holds repeated
    ''' TOTAL items.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    Public Class TOTALS
        ''' <summary>
        ''' Because XmlRoot names no element, renaming the class changes both the root element
        ''' written and the root that reading expects; the TOTAL item name stays fixed by its
        ''' XmlElement.
        ''' </summary>
        Private tOTALField() As T_GENERAL_DATA_FOUR

        <System.Xml.Serialization.XmlElementAttribute("TOTAL", Order:=0)> _
        Public Property TOTAL() As T_GENERAL_DATA_FOUR()
            Get
                ' Returns the shared array, not a copy.
                Return Me.tOTALField
            End Get
            Set(value As T_GENERAL_DATA_FOUR())
                Me.tOTALField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Both exemption wrappers carry T_GENERAL_DATA_TWO items; one lists goods cleared, the other
    ''' services provided.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlRootAttribute("VALUE-EXEMPTED-GOODS-CLEAREDS", Namespace:="", IsNullable:=False), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    Public Class VALUEEXEMPTEDGOODSCLEAREDS
        ''' <summary>
        ''' Serializable lets the runtime's binary and SOAP formatters copy this private field
        ''' directly, while XmlSerializer goes only through the public property.
        ''' </summary>
        Private vALUEEXEMPTEDGOODSCLEAREDField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' Each T_GENERAL_DATA_TWO item is written as one VALUE-EXEMPTED-GOODS-CLEARED element, in
        ''' array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("VALUE-EXEMPTED-GOODS-CLEARED", Order:=0)> _
        Public Property VALUEEXEMPTEDGOODSCLEARED() As T_GENERAL_DATA_TWO()
            Get
                Return Me.vALUEEXEMPTEDGOODSCLEAREDField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Stores the caller's reference; the same T_GENERAL_DATA_TWO array could be
                ' assigned to VALUEEXEMPTEDSERVICESPROVIDEDS too and would then be shared.
                Me.vALUEEXEMPTEDGOODSCLEAREDField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Serializable and DesignerCategory("code") carry no XML meaning; element names, namespace and
    ''' order come only from the XmlRoot and XmlElement attributes.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlRootAttribute("VALUE-EXEMPTED-SERVICES-PROVIDEDS", Namespace:="", IsNullable:=False), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class VALUEEXEMPTEDSERVICESPROVIDEDS
        Private vALUEEXEMPTEDSERVICESPROVIDEDField() As T_GENERAL_DATA_TWO

        ''' <summary>
        ''' Order:=0 matches every other list member in this file; each class has a single
        ''' serialized member, so no second Order is needed yet.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("VALUE-EXEMPTED-SERVICES-PROVIDED", Order:=0)> _
        Public Property VALUEEXEMPTEDSERVICESPROVIDED() As T_GENERAL_DATA_TWO()
            Get
                ' Returns the array instance itself, so changes made through it show in the next
                ' serialization.
                Return Me.vALUEEXEMPTEDSERVICESPROVIDEDField
            End Get
            Set(value As T_GENERAL_DATA_TWO())
                ' Stores the reference as given; Nothing writes no
                ' VALUE-EXEMPTED-SERVICES-PROVIDED children.
                Me.vALUEEXEMPTEDSERVICESPROVIDEDField = value
            End Set
        End Property
    End Class

End Namespace

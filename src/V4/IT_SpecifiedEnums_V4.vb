' Defines XmlSerializer classes for several XML elements with no namespace. Two rate-wise breakup
' elements carry rate and cess attributes plus a list of VALUE children. Five value holders each
' keep a string as element text, with optional Duration and Description attributes.
' T_GENERAL_DATA_ONE is the item type of both breakups' VALUE lists, so the value holders' root
' names apply only when one is serialized on its own. Every Duration, Description and Specified1
' property is paired with a Boolean ending in Specified. The serializer reads that Boolean to
' decide whether to write the attribute, and sets it when it finds the attribute while reading.
Namespace V4

    ''' <summary>
    ''' Maps ST-ADVLRM-RATEWISE-BREAKUP. Its members match STSPECRATEWISEBREAKUP one for one, and
    ''' only the type of Specified1 differs, so code can treat the two breakups alike apart from
    ''' that attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
   <System.SerializableAttribute()> _
   <System.Diagnostics.DebuggerStepThroughAttribute()> _
   <System.ComponentModel.DesignerCategoryAttribute("code")> _
   <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), System.Xml.Serialization.XmlRootAttribute("ST-ADVLRM-RATEWISE-BREAKUP", Namespace:="", IsNullable:=False)> _
    Public Class STADVLRMRATEWISEBREAKUP

        ''' <summary>
        ''' Items are written as repeated VALUE elements directly inside the breakup, with no
        ''' wrapping element. An array of two items gives two sibling VALUE elements, each with its
        ''' own text and attributes. A Nothing array writes no VALUE elements at all.
        ''' </summary>
        Private vALUEField() As T_GENERAL_DATA_ONE

        ''' <summary>
        ''' Rate, EduCess and SecEduCess are plain string attributes kept exactly as read. A rate of
        ''' 12.5 stays the string 12.5, and any parsing or arithmetic is left to callers. A Nothing
        ''' value leaves the attribute out.
        ''' </summary>
        Private rateField As String

        Private eduCessField As String

        Private secEduCessField As String

        ''' <summary>
        ''' Backs the XML attribute named Specified. The property name Specified1 comes from the
        ''' XmlAttribute argument, not from the name itself, so renaming the property would leave
        ''' the XML unchanged.
        ''' </summary>
        Private specified1Field As STADVLRMRATEWISEBREAKUPSpecified

        ''' <summary>
        ''' Decides whether Specified1 is written. While this is False, the Specified attribute is
        ''' left out whatever Specified1 holds. On reading, the serializer sets it True when the
        ''' attribute is present.
        ''' </summary>
        Private specified1FieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("VALUE")> _
        Public Property VALUE() As T_GENERAL_DATA_ONE()
            Get
                Return Me.vALUEField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.vALUEField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Rate() As String
            Get
                Return Me.rateField
            End Get
            Set(ByVal value As String)
                Me.rateField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property EduCess() As String
            Get
                Return Me.eduCessField
            End Get
            Set(ByVal value As String)
                Me.eduCessField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SecEduCess() As String
            Get
                Return Me.secEduCessField
            End Get
            Set(ByVal value As String)
                Me.secEduCessField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute("Specified")> _
        Public Property Specified1() As STADVLRMRATEWISEBREAKUPSpecified
            Get
                Return Me.specified1Field
            End Get
            Set(ByVal value As STADVLRMRATEWISEBREAKUPSpecified)
                Me.specified1Field = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property Specified1Specified() As Boolean
            Get
                Return Me.specified1FieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Assigning Specified1 does not change this flag, because each setter only stores
                ' its own value. Writers must set both, or the Specified attribute never appears
                ' in the output.
                Me.specified1FieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds a string as the element's text plus optional Duration and Description attributes, and
    ''' is written as NET-TAXABLE-VALUE when it is the top object. T_GENERAL_DATA_ONE, TWO, THREE
    ''' and SPEC share this layout and differ only in root name and attribute types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlRootAttribute("NET-TAXABLE-VALUE", Namespace:="", IsNullable:=False)> _
    Public Class T_GENERAL_DATA_FIVE

        Private durationField As T_GENERAL_DATA_FIVEDuration

        ''' <summary>
        ''' Pairs with Duration. When False, the Duration attribute is not written even if a value
        ''' was assigned. After reading, it shows whether the attribute appeared in the input.
        ''' </summary>
        Private durationFieldSpecified As Boolean

        Private descriptionField As T_GENERAL_DATA_FIVEDescription

        ''' <summary>
        ''' Follows the same rule for Description. The two flags are independent, so an element may
        ''' carry either attribute, both, or neither.
        ''' </summary>
        Private descriptionFieldSpecified As Boolean

        ''' <summary>
        ''' Mapped by XmlText, so this string becomes the element's content rather than a child
        ''' element. A Value of 1500 with both flags False gives an element whose only content is
        ''' the text 1500.
        ''' </summary>
        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Duration() As T_GENERAL_DATA_FIVEDuration
            Get
                Return Me.durationField
            End Get
            Set(ByVal value As T_GENERAL_DATA_FIVEDuration)
                Me.durationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DurationSpecified() As Boolean
            Get
                Return Me.durationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.durationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Description() As T_GENERAL_DATA_FIVEDescription
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As T_GENERAL_DATA_FIVEDescription)
                Me.descriptionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DescriptionSpecified() As Boolean
            Get
                Return Me.descriptionFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.descriptionFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Written as ADVANCE-PAYMENT-AMOUNT-DEPOSITED only when serialized as the top object. Inside
    ''' either rate-wise breakup, each instance is written as a VALUE element, because the
    ''' XmlElement name on the containing property sets the element name there.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlRootAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITED", Namespace:="", IsNullable:=False)> _
    Public Class T_GENERAL_DATA_ONE

        Private durationField As T_GENERAL_DATA_ONEDuration

        ''' <summary>
        ''' Worked example: Duration set with DurationSpecified True, Description set but
        ''' DescriptionSpecified False, and Value 300. This gives a VALUE element with a Duration
        ''' attribute, no Description attribute and the text 300.
        ''' </summary>
        Private durationFieldSpecified As Boolean

        Private descriptionField As T_GENERAL_DATA_ONEDescription

        Private descriptionFieldSpecified As Boolean

        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Duration() As T_GENERAL_DATA_ONEDuration
            Get
                Return Me.durationField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONEDuration)
                Me.durationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DurationSpecified() As Boolean
            Get
                Return Me.durationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Assigning Duration does not set this flag, because the two setters only store
                ' what they are given. Code that builds objects for output must set both.
                Me.durationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Description() As T_GENERAL_DATA_ONEDescription
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONEDescription)
                Me.descriptionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DescriptionSpecified() As Boolean
            Get
                Return Me.descriptionFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.descriptionFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As String)
                ' Whatever string is assigned is written as the element text with no check that it
                ' is numeric. Callers must format amounts before assigning them.
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Maps ST-SPEC-RATEWISE-BREAKUP with the same members as STADVLRMRATEWISEBREAKUP. Both reuse
    ''' T_GENERAL_DATA_ONE for their VALUE items, so a change to that class alters the items of both
    ''' breakups.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), System.Xml.Serialization.XmlRootAttribute("ST-SPEC-RATEWISE-BREAKUP", Namespace:="", IsNullable:=False)> _
    Public Class STSPECRATEWISEBREAKUP

        ''' <summary>
        ''' The property returns the stored array reference itself, so changes made to elements of
        ''' the returned array show up in later serialization. Adding an item means assigning a new,
        ''' longer array.
        ''' </summary>
        Private vALUEField() As T_GENERAL_DATA_ONE

        Private rateField As String

        Private eduCessField As String

        Private secEduCessField As String

        Private specified1Field As STSPECRATEWISEBREAKUPSpecified

        ''' <summary>
        ''' As in the other breakup, Specified1 reaches the XML only when this flag is True. The
        ''' serializer also sets it True on reading when the Specified attribute is present.
        ''' </summary>
        Private specified1FieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("VALUE")> _
        Public Property VALUE() As T_GENERAL_DATA_ONE()
            Get
                Return Me.vALUEField
            End Get
            Set(ByVal value As T_GENERAL_DATA_ONE())
                Me.vALUEField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Rate() As String
            Get
                Return Me.rateField
            End Get
            Set(ByVal value As String)
                Me.rateField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property EduCess() As String
            Get
                Return Me.eduCessField
            End Get
            Set(ByVal value As String)
                Me.eduCessField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property SecEduCess() As String
            Get
                Return Me.secEduCessField
            End Get
            Set(ByVal value As String)
                Me.secEduCessField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute("Specified")> _
        Public Property Specified1() As STSPECRATEWISEBREAKUPSpecified
            Get
                Return Me.specified1Field
            End Get
            Set(ByVal value As STSPECRATEWISEBREAKUPSpecified)
                Me.specified1Field = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property Specified1Specified() As Boolean
            Get
                Return Me.specified1FieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.specified1FieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Written as NET-TAX-PAYABLE when it is the top object. It keeps the same text plus two
    ''' optional attributes as the other value holders, but its Duration and Description use their
    ''' own types. So a value of another class's attribute type cannot be assigned here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlRootAttribute("NET-TAX-PAYABLE", Namespace:="", IsNullable:=False)> _
    Public Class T_GENERAL_DATA_THREE

        Private durationField As T_GENERAL_DATA_THREEDuration

        ''' <summary>
        ''' Pairs with Duration. When False, the Duration attribute is not written, whatever
        ''' Duration holds.
        ''' </summary>
        Private durationFieldSpecified As Boolean

        Private descriptionField As T_GENERAL_DATA_THREEDescription

        Private descriptionFieldSpecified As Boolean

        ''' <summary>
        ''' Serialized as element text via XmlText. The string is not checked or converted, so what
        ''' is assigned is exactly what appears between the element's tags.
        ''' </summary>
        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Duration() As T_GENERAL_DATA_THREEDuration
            Get
                Return Me.durationField
            End Get
            Set(ByVal value As T_GENERAL_DATA_THREEDuration)
                Me.durationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DurationSpecified() As Boolean
            Get
                Return Me.durationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.durationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Description() As T_GENERAL_DATA_THREEDescription
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As T_GENERAL_DATA_THREEDescription)
                Me.descriptionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DescriptionSpecified() As Boolean
            Get
                Return Me.descriptionFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.descriptionFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Written as SPECIFIC-CLAMD-DETAIL when it is the top object. The root name must match the
    ''' input exactly as spelled, since XmlSerializer compares element names by exact,
    ''' case-sensitive text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlRootAttribute("SPECIFIC-CLAMD-DETAIL", Namespace:="", IsNullable:=False)> _
    Public Class T_GENERAL_DATA_SPEC

        Private durationField As T_GENERAL_DATA_SPECDuration

        ''' <summary>
        ''' Controls whether Duration is written, and reports after reading whether the input
        ''' carried it.
        ''' </summary>
        Private durationFieldSpecified As Boolean

        Private descriptionField As T_GENERAL_DATA_SPECDescription

        ''' <summary>
        ''' Controls whether Description is written, independently of the Duration flag.
        ''' </summary>
        Private descriptionFieldSpecified As Boolean

        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Duration() As T_GENERAL_DATA_SPECDuration
            Get
                Return Me.durationField
            End Get
            Set(ByVal value As T_GENERAL_DATA_SPECDuration)
                Me.durationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DurationSpecified() As Boolean
            Get
                Return Me.durationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.durationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Description() As T_GENERAL_DATA_SPECDescription
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As T_GENERAL_DATA_SPECDescription)
                Me.descriptionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DescriptionSpecified() As Boolean
            Get
                Return Me.descriptionFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.descriptionFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Written as AMOUNT-PAID-RULE-SIX-CASH when it is the top object. It follows the same layout
    ''' and flag rules as the other value holders, with its own Duration and Description types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <System.SerializableAttribute()> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    <System.Xml.Serialization.XmlRootAttribute("AMOUNT-PAID-RULE-SIX-CASH", Namespace:="", IsNullable:=False)> _
    Public Class T_GENERAL_DATA_TWO

        Private durationField As T_GENERAL_DATA_TWODuration

        ''' <summary>
        ''' While False, Duration is left out of the output even after Duration has been assigned.
        ''' </summary>
        Private durationFieldSpecified As Boolean

        Private descriptionField As T_GENERAL_DATA_TWODescription

        ''' <summary>
        ''' While False, Description is left out of the output. On reading, it becomes True only
        ''' when the Description attribute is present.
        ''' </summary>
        Private descriptionFieldSpecified As Boolean

        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Duration() As T_GENERAL_DATA_TWODuration
            Get
                Return Me.durationField
            End Get
            Set(ByVal value As T_GENERAL_DATA_TWODuration)
                Me.durationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DurationSpecified() As Boolean
            Get
                Return Me.durationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.durationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Description() As T_GENERAL_DATA_TWODescription
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As T_GENERAL_DATA_TWODescription)
                Me.descriptionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DescriptionSpecified() As Boolean
            Get
                Return Me.descriptionFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.descriptionFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As String)
                ' Stores the element text as given. Value carries no Specified flag, so only the
                ' two attributes are optional here.
                Me.valueField = value
            End Set
        End Property
    End Class

End Namespace

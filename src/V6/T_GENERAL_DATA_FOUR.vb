' Holds a text value with an optional Duration attribute and serves as the item type for the
' totals and closing-balance arrays in the other classes. When it is serialized as the document
' root, the element is named SHEC-CENVAT-CLO-BAL. Inside an array, the containing property's
' XmlArrayItem name is used instead.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlRootAttribute("SHEC-CENVAT-CLO-BAL", Namespace:="", IsNullable:=False)> _
Partial Public Class T_GENERAL_DATA_FOUR

    Private durationField As T_GENERAL_DATA_FOURDuration

    ''' <summary>
    ''' XmlSerializer writes the Duration attribute only when this flag is True, and sets the flag
    ''' on reading when the attribute is present. Setting Duration alone does not make the attribute
    ''' appear.
    ''' </summary>
    Private durationFieldSpecified As Boolean

    Private valueField As String

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Duration() As T_GENERAL_DATA_FOURDuration
        Get
            Return Me.durationField
        End Get
        Set(value As T_GENERAL_DATA_FOURDuration)
            Me.durationField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML, since it only controls whether Duration is
    ''' emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property DurationSpecified() As Boolean
        Get
            Return Me.durationFieldSpecified
        End Get
        Set(value As Boolean)
            Me.durationFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The element's text content maps to this string unchanged. No number or format is parsed or
    ''' checked here, and a Nothing value writes no text.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()> _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set(value As String)
            Me.valueField = value
        End Set
    End Property
End Class
End Namespace

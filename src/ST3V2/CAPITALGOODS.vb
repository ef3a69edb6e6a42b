' Binds CAPITAL-GOODS and its repeated CAPITAL-GOOD children to a T_GENERAL_DATA_TWO array for
' XmlSerializer.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CAPITAL-GOODS", Namespace:="", IsNullable:=False)> _
Public Class CAPITALGOODS

    Private cAPITALGOODField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' The XML name of each child comes from this attribute, not from the property, so the singular
    ''' element name is set here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CAPITAL-GOOD")> _
    Public Property CAPITALGOOD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cAPITALGOODField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.cAPITALGOODField = value
        End Set
    End Property

End Class
End Namespace

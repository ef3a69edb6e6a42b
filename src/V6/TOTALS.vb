' Maps a root XML element named TOTALS, taken from the class name because the root attribute gives
' no ElementName, so that each TOTAL child becomes one T_GENERAL_DATA_FOUR array item.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False)> _
Public Class TOTALS

    ''' <summary>
    ''' Renaming this class would rename the root element, since no ElementName pins it, unlike the
    ''' child name TOTAL set here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("TOTAL")> _
    Public Property TOTAL() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.tOTALField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.tOTALField = value
        End Set
    End Property
    Private tOTALField() As T_GENERAL_DATA_FOUR
End Class
End Namespace

' Maps a root element named after the class, CASHS, to a T_GENERAL_DATA_ONE array of its CASH
' children.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False)> _
Public Class CASHS

    Private cASHField() As T_GENERAL_DATA_ONE

    <System.Xml.Serialization.XmlElementAttribute("CASH")> _
    Public Property CASH() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cASHField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.cASHField = value
        End Set
    End Property

End Class
End Namespace

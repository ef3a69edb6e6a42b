' Binds CHALLAN-NUMBERS to an array of CHALLANNUMBER objects, each of which is parsed from, or
' written as, one CHALLAN-NUMBER child.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CHALLAN-NUMBERS", Namespace:="", IsNullable:=False)> _
Public Class CHALLANNUMBERS

    Private cHALLANNUMBERField() As CHALLANNUMBER

    <System.Xml.Serialization.XmlElementAttribute("CHALLAN-NUMBER")> _
    Public Property CHALLANNUMBER() As CHALLANNUMBER()
        Get
            Return Me.cHALLANNUMBERField
        End Get
        Set(ByVal value As CHALLANNUMBER())
            ' The setter keeps the caller's array itself, so later changes to that array alter
            ' what gets serialized.
            Me.cHALLANNUMBERField = value
        End Set
    End Property

End Class
End Namespace

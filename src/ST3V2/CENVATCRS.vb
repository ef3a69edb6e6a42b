' Holds the CENVAT-CR children of CENVAT-CRS as T_GENERAL_DATA_ONE entries, so that XmlSerializer
' can read and write the element.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CENVAT-CRS", Namespace:="", IsNullable:=False)> _
Public Class CENVATCRS

    Private cENVATCRField() As T_GENERAL_DATA_ONE

    ''' <summary>
    ''' Entries are emitted in array order as sibling CENVAT-CR elements directly under the root.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CENVAT-CR")> _
    Public Property CENVATCR() As T_GENERAL_DATA_ONE()
        Get
            Return Me.cENVATCRField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.cENVATCRField = value
        End Set
    End Property

End Class
End Namespace

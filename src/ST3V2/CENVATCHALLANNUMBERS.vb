' XmlSerializer form of CENVAT-CHALLAN-NUMBERS, which holds its CHALLAN-NUMBER-CENVAT children as
' an array of CHALLANNUMBERCENVAT objects rather than a T_GENERAL_DATA type.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CENVAT-CHALLAN-NUMBERS", Namespace:="", IsNullable:=False)> _
Public Class CENVATCHALLANNUMBERS

    Private cHALLANNUMBERCENVATField() As CHALLANNUMBERCENVAT

    ''' <summary>
    ''' The property and its element type share one name, but the XML child name comes only from the
    ''' attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CHALLAN-NUMBER-CENVAT")> _
    Public Property CHALLANNUMBERCENVAT() As CHALLANNUMBERCENVAT()
        Get
            Return Me.cHALLANNUMBERCENVATField
        End Get
        Set(ByVal value As CHALLANNUMBERCENVAT())
            Me.cHALLANNUMBERCENVATField = value
        End Set
    End Property

End Class
End Namespace

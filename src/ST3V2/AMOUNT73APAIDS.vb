' Serializes AMOUNT-73A-PAIDS as a flat list of AMOUNT-73A-PAID elements. Each element is read
' into, or written from, one T_GENERAL_DATA_ONE entry of the backing array.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMOUNT-73A-PAIDS", Namespace:="", IsNullable:=False)> _
Public Class AMOUNT73APAIDS

    ''' <summary>
    ''' This stays Nothing until something assigns it, because the accessors neither allocate nor
    ''' validate it.
    ''' </summary>
    Private aMOUNT73APAIDField() As T_GENERAL_DATA_ONE

    <System.Xml.Serialization.XmlElementAttribute("AMOUNT-73A-PAID")> _
    Public Property AMOUNT73APAID() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aMOUNT73APAIDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.aMOUNT73APAIDField = value
        End Set
    End Property

End Class
End Namespace

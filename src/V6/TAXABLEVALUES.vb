' Maps the TAXABLE-VALUES XML element, in no namespace, for XmlSerializer, so that each
' TAXABLE-VALUE child element becomes one item of a T_GENERAL_DATA_ONE array.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="TAXABLE-VALUES")> _
Public Class TAXABLEVALUES

    <System.Xml.Serialization.XmlElementAttribute("TAXABLE-VALUE")> _
    Public Property TAXABLEVALUE() As T_GENERAL_DATA_ONE()
        Get
            Return Me.tAXABLEVALUEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.tAXABLEVALUEField = value
        End Set
    End Property
    ''' <summary>
    ''' Get returns the very array that Set stored, without copying it, so editing its items changes
    ''' this object.
    ''' </summary>
    Private tAXABLEVALUEField() As T_GENERAL_DATA_ONE
End Class

End Namespace

' Maps the VALUE-EXEMPTED-GOODS-CLEAREDS XML element, in no namespace, for XmlSerializer, so that
' each VALUE-EXEMPTED-GOODS-CLEARED child element becomes one item of a T_GENERAL_DATA_TWO array.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="VALUE-EXEMPTED-GOODS-CLEAREDS")> _
Public Class VALUEEXEMPTEDGOODSCLEAREDS

    <System.Xml.Serialization.XmlElementAttribute("VALUE-EXEMPTED-GOODS-CLEARED")> _
    Public Property VALUEEXEMPTEDGOODSCLEARED() As T_GENERAL_DATA_TWO()
        Get
            Return Me.vALUEEXEMPTEDGOODSCLEAREDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.vALUEEXEMPTEDGOODSCLEAREDField = value
        End Set
    End Property
    ''' <summary>
    ''' The array is stored and returned by reference, with no copy made, so the caller and this
    ''' object see the same items.
    ''' </summary>
    Private vALUEEXEMPTEDGOODSCLEAREDField() As T_GENERAL_DATA_TWO
End Class
End Namespace

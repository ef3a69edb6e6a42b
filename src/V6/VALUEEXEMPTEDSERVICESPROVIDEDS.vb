' Maps the VALUE-EXEMPTED-SERVICES-PROVIDEDS XML element, in no namespace, for XmlSerializer, so
' that each VALUE-EXEMPTED-SERVICES-PROVIDED child element becomes one item of a
' T_GENERAL_DATA_TWO array.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="VALUE-EXEMPTED-SERVICES-PROVIDEDS")> _
Public Class VALUEEXEMPTEDSERVICESPROVIDEDS

    ''' <summary>
    ''' This attribute fixes the child element name, and because it sits on an array, each item
    ''' becomes a sibling VALUE-EXEMPTED-SERVICES-PROVIDED element under the root.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("VALUE-EXEMPTED-SERVICES-PROVIDED")> _
    Public Property VALUEEXEMPTEDSERVICESPROVIDED() As T_GENERAL_DATA_TWO()
        Get
            Return Me.vALUEEXEMPTEDSERVICESPROVIDEDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.vALUEEXEMPTEDSERVICESPROVIDEDField = value
        End Set
    End Property
    Private vALUEEXEMPTEDSERVICESPROVIDEDField() As T_GENERAL_DATA_TWO
End Class
End Namespace

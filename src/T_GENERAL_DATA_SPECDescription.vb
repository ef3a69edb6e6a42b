''' <summary>
''' Only "Total" is accepted, and with no attribute the member name itself is the XML text.
''' </summary>
<System.Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
Public Enum T_GENERAL_DATA_SPECDescription
    Total
End Enum

''' <summary>
''' This enum has a single member whose serialized text is simply its name, "Total".
''' </summary>
<System.Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
Public Enum T_GENERAL_DATA_TWODescription
    Total
End Enum

''' <summary>
''' This enum has one member, whose XML text is its own name, "Total".
''' </summary>
<System.Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
Public Enum T_GENERAL_DATA_THREEDescription
    Total
End Enum

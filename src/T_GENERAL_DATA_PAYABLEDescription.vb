''' <summary>
''' Its single member has no attribute, so it serializes by name as the text "Total".
''' </summary>
<System.Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
Public Enum T_GENERAL_DATA_PAYABLEDescription
    Total
End Enum

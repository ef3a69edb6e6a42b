''' <summary>
''' Lets XmlSerializer exchange hyphenated texts such as "Apr-Oct" with legal member names, and any
''' other text in the XML makes deserialization fail.
''' </summary>
<System.Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
Public Enum T_GENERAL_DATA_ONEDuration
    ''' <summary>
    ''' AprOct is declared first, so it has value 0 and is what an unset field of this type holds.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("Apr-Oct")> _
    AprOct

    <System.Xml.Serialization.XmlEnumAttribute("Aug-Feb")> _
    AugFeb

    <System.Xml.Serialization.XmlEnumAttribute("Jul-Jan")> _
    JulJan

    <System.Xml.Serialization.XmlEnumAttribute("Jun-Dec")> _
    JunDec

    <System.Xml.Serialization.XmlEnumAttribute("May-Nov")> _
    MayNov

    <System.Xml.Serialization.XmlEnumAttribute("Sep-Mar")> _
    SepMar
End Enum

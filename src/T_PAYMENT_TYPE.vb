''' <summary>
''' Maps payment-description texts to identifiers for XmlSerializer, and the XmlRoot attribute names
''' the element DESC-PAYMENT-TYPE with no namespace and forbids a nil root when the enum is
''' serialized on its own. Members carry the default integer values 0 to 26 in declaration order, so
''' inserting or reordering members shifts the number of every later member. Reading succeeds only
''' when the text matches an attribute value character for character.
''' </summary>
<System.Serializable(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlRootAttribute("DESC-PAYMENT-TYPE", [Namespace]:="", IsNullable:=False)> _
Public Enum T_PAYMENT_TYPE

    ''' <summary>
    ''' Item maps the empty string, so an empty value reads as Item, and as value 0 it is also the
    ''' default.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("")> _
    Item

    ''' <summary>
    ''' D3 to D7 share their wording with the E and F groups and differ only in the tax named.
    ''' Member names keep the code letters and digits but drop brackets, dots and spaces.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("D3-Advance Service Tax utilized [Rule 6(1A)]")> _
    D3AdvanceServiceTaxutilizedRule61A

    <System.Xml.Serialization.XmlEnumAttribute("D4-Service Tax paid [Rule 6(3)]")> _
    D4ServiceTaxpaidRule63

    <System.Xml.Serialization.XmlEnumAttribute("D5-Service Tax paid [Rule 6(4A)]")> _
    D5ServiceTaxpaidRule64A

    <System.Xml.Serialization.XmlEnumAttribute("D6-Service Tax paid [Rule 6(4C)]")> _
    D6ServiceTaxpaidRule64C

    <System.Xml.Serialization.XmlEnumAttribute("D7-Service Tax paid [Book Adjustment]")> _
    D7ServiceTaxpaidBookAdjustment

    ''' <summary>
    ''' The E and F texts contain two spaces before the following word, and those spaces are part of
    ''' the value that must match.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("E3-Advance Educess  utilized [Rule 6(1A)]")> _
    E3AdvanceEducessutilizedRule61A

    <System.Xml.Serialization.XmlEnumAttribute("E4-Educess  paid [Rule 6(3)]")> _
    E4EducesspaidRule63

    <System.Xml.Serialization.XmlEnumAttribute("E5-Educess  paid [Rule 6(4A)]")> _
    E5EducesspaidRule64A

    <System.Xml.Serialization.XmlEnumAttribute("E6-Educess  paid [Rule 6(4C)]")> _
    E6EducesspaidRule64C

    <System.Xml.Serialization.XmlEnumAttribute("E7-Educess  paid [Book Adjustment]")> _
    E7EducesspaidBookAdjustment

    <System.Xml.Serialization.XmlEnumAttribute("F3-Advance Sec. and High. Educess  utilized [Rule 6(1A)]")> _
    F3AdvanceSecandHighEducessutilizedRule61A

    <System.Xml.Serialization.XmlEnumAttribute("F4-Sec. and High. Educess  paid [Rule 6(3)]")> _
    F4SecandHighEducesspaidRule63

    <System.Xml.Serialization.XmlEnumAttribute("F5-Sec. and High. Educess  paid [Rule 6(4A)]")> _
    F5SecandHighEducesspaidRule64A

    <System.Xml.Serialization.XmlEnumAttribute("F6-Sec. and High. Educess  paid [Rule 6(4C)]")> _
    F6SecandHighEducesspaidRule64C

    <System.Xml.Serialization.XmlEnumAttribute("F7-Sec. and High. Educess  paid [Book Adjustment]")> _
    F7SecandHighEducesspaidBookAdjustment

    ''' <summary>
    ''' The G group runs from G1 to G11, and G3 to G6 wrap the cess name in parentheses, which the
    ''' member names omit.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("G1-Other amounts paid - Arrears Cash")> _
    G1OtheramountspaidArrearsCash

    <System.Xml.Serialization.XmlEnumAttribute("G2-Other amounts paid - Arrears Credit")> _
    G2OtheramountspaidArrearsCredit

    <System.Xml.Serialization.XmlEnumAttribute("G3-Other amounts paid - Arrears (Educess) Cash")> _
    G3OtheramountspaidArrearsEducessCash

    <System.Xml.Serialization.XmlEnumAttribute("G4-Other amounts paid - Arrears (Educess) Credit")> _
    G4OtheramountspaidArrearsEducessCredit

    <System.Xml.Serialization.XmlEnumAttribute("G5-Other amounts paid - Arrears (Sec and Higher Educess) Cash")> _
    G5OtheramountspaidArrearsSecandHigherEducessCash

    <System.Xml.Serialization.XmlEnumAttribute("G6-Other amounts paid - Arrears (Sec and Higher Educess) Credit")> _
    G6OtheramountspaidArrearsSecandHigherEducessCredit

    <System.Xml.Serialization.XmlEnumAttribute("G7-Other amounts paid - [Rule (73A)]")> _
    G7OtheramountspaidRule73A

    <System.Xml.Serialization.XmlEnumAttribute("G8-Other amounts paid - Interest")> _
    G8OtheramountspaidInterest

    <System.Xml.Serialization.XmlEnumAttribute("G9-Other amounts paid - Penalty")> _
    G9OtheramountspaidPenalty

    <System.Xml.Serialization.XmlEnumAttribute("G10-Other amounts paid - (Late Fee)")> _
    G10OtheramountspaidLateFee

    ''' <summary>
    ''' G11 is the last member, with value 26, so members appended after it leave the earlier values
    ''' unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("G11-Any other amounts paid")> _
    G11Anyotheramountspaid
End Enum

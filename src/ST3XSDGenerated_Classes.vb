' Fixes the text values XmlSerializer accepts for enum-typed attributes and elements. Each member
' is written as its own name unless an XmlEnum attribute supplies other text, and reading text
' that matches no member makes deserialization throw an InvalidOperationException. Several enums
' repeat the same members but remain separate types.
Imports System
Imports System.Xml.Serialization


#Region "VEnums"

''' <summary>
''' The XmlRoot name matters only when an enum value is serialized as the document root. Yes is
''' member 0, so an unset field of this type holds Yes.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlRootAttribute("BENEFIT-EXEMPTION-NOTIFICATION", [Namespace]:="", IsNullable:=False)> _
Public Enum AT_BOOLEAN
    Yes
    No
End Enum

<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlRootAttribute("RULE-SIX-THREE-ONE", [Namespace]:="", IsNullable:=False)> _
Public Enum AT_BOOLEAN_V4
    Yes
    No
    ''' <summary>
    ''' Maps empty text to Item, so an empty attribute deserializes instead of failing; Item is
    ''' value 2.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("")> _
    Item
End Enum

<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
Public Enum AT_BOOLEAN_YN
    ''' <summary>
    ''' Written as the single letters Y and N, not Yes and No.
    ''' </summary>
    Y
    N
End Enum

<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("FOR-MONTH", [Namespace]:="", IsNullable:=False)> _
Public Enum FORMONTH
    ''' <summary>
    ''' Item comes first, so it is value 0 and the default; an unset FORMONTH field writes empty
    ''' text. Months follow as 1 to 12, so CType(3, FORMONTH) is March.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("")> _
    Item
    January
    February
    March
    April
    May
    June
    July
    August
    September
    October
    November
    December
    ''' <summary>
    ''' Quarter members take values 13 to 16 in the order AprJun, OctDec, JulSep, JanMar, which is
    ''' not calendar order, so comparing them numerically gives no time ordering.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("Apr-Jun")> _
    AprJun
    <System.Xml.Serialization.XmlEnumAttribute("Oct-Dec")> _
    OctDec
    <System.Xml.Serialization.XmlEnumAttribute("Jul-Sep")> _
    JulSep
    <System.Xml.Serialization.XmlEnumAttribute("Jan-Mar")> _
    JanMar
End Enum

<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("LARGE-TAXPAYER", [Namespace]:="", IsNullable:=False)> _
Public Enum LARGETAXPAYER
    Yes
    No
End Enum

''' <summary>
''' Same members and values as FORMONTH but a distinct type; with no root name given, the root
''' element is MONTH_QUARTER.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Enum MONTH_QUARTER
    <System.Xml.Serialization.XmlEnumAttribute("")> _
    Item
    January
    February
    March
    April
    May
    June
    July
    August
    September
    October
    November
    December
    <System.Xml.Serialization.XmlEnumAttribute("Apr-Jun")> _
    AprJun
    <System.Xml.Serialization.XmlEnumAttribute("Oct-Dec")> _
    OctDec
    <System.Xml.Serialization.XmlEnumAttribute("Jul-Sep")> _
    JulSep
    <System.Xml.Serialization.XmlEnumAttribute("Jan-Mar")> _
    JanMar
End Enum

<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ORIGINAL-RET-IND", [Namespace]:="", IsNullable:=False)> _
Public Enum ORIGINALRETIND
    Yes
    No
End Enum

''' <summary>
''' Its only member is ST3, so any other text in the attribute fails deserialization.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Enum RETURNReturnType
    ST3
End Enum

<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("REVISED-RET-IND", [Namespace]:="", IsNullable:=False)> _
Public Enum REVISEDRETIND
    Yes
    No
End Enum

<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Enum STADVLRMRATEWISEBREAKUPSpecified
    Yes
    No
End Enum

''' <summary>
''' Type of STRATEWISEBREAKUP.Specified1; Yes is 0, the value a new instance holds before its
''' presence flag is set.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Enum STRATEWISEBREAKUPSpecified
    Yes
    No
End Enum

<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Enum STSPECRATEWISEBREAKUPSpecified
    Yes
    No
End Enum

''' <summary>
''' TypeName sets the schema type name, which contains a hyphen; the members write as
''' April-September and October-March.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(TypeName:="ST_RETURN-PERIOD")> _
Public Enum ST_RETURNPERIOD
    <System.Xml.Serialization.XmlEnumAttribute("April-September")> _
    AprilSeptember
    <System.Xml.Serialization.XmlEnumAttribute("October-March")> _
    OctoberMarch
End Enum

<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Enum T_GENERAL_DATA_FIVEDescription
    Total
End Enum

''' <summary>
''' Six spans with values 0 to 5, so a default value is AprOct, written as Apr-Oct.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Enum T_GENERAL_DATA_FIVEDuration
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

''' <summary>
''' Same members and values as T_GENERAL_DATA_FIVEDuration, but a separate type.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Enum T_GENERAL_DATA_FOURDuration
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

''' <summary>
''' Only Total is accepted; as the sole member it is also the default.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
Public Enum T_GENERAL_DATA_ONEDescription
    Total
End Enum

#End Region

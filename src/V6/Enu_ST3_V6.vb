' Defines the value lists that XmlSerializer uses for return XML in namespace V6: yes/no flags,
' month and quarter choices, the return period, the return type, the assessee constitution, and
' duration and Total lists for the general data groups. XmlEnum sets a member's exact text, and
' members without it are written by name. Several enums share names with ones in namespace V5, so
' a file that imports both namespaces must qualify them. An unset field holds the 0 member, which
' is Yes or Y for every yes/no list here.
Imports System.CodeDom.Compiler

Namespace V6

    ''' <summary>
    ''' Yes/No flag whose XmlRoot names the root element BENEFIT-EXEMPTION-NOTIFICATION when a value
    ''' is serialized alone. Yes is 0, so an unset field writes Yes.
    ''' </summary>
    <Serializable()> _
    <Xml.Serialization.XmlRootAttribute("BENEFIT-EXEMPTION-NOTIFICATION", Namespace:="", IsNullable:=False)> _
    <GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    Public Enum AT_BOOLEAN

        '''<remarks/>
        Yes

        '''<remarks/>
        No
    End Enum

    ''' <summary>
    ''' Yes/No flag that also accepts empty text through Item. Item comes last, so the numbers are
    ''' Yes 0, No 1, Item 2. An unset field therefore writes Yes rather than an empty element, and
    ''' an empty element read from XML becomes Item.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlRootAttribute("RULE-SIX-THREE-TWO", Namespace:="", IsNullable:=False)> _
    Public Enum AT_BOOLEAN_V5

        '''<remarks/>
        Yes

        '''<remarks/>
        No

        '''<remarks/>
        <Xml.Serialization.XmlEnumAttribute("")> _
        Item
    End Enum

    ''' <summary>
    ''' Single-letter flag written as Y or N, with root name QUATERLY-RET-IND. Y is 0, so an unset
    ''' field writes Y.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlRootAttribute("QUATERLY-RET-IND", Namespace:="", IsNullable:=False)> _
    Public Enum AT_BOOLEAN_YN

        '''<remarks/>
        Y

        '''<remarks/>
        N
    End Enum

    ''' <summary>
    ''' Month or quarter choice. Item maps to empty text and is 0, so January through December take
    ''' 1 to 12, and CInt on a month gives its calendar number; for example, CInt(FORMONTH.March) =
    ''' 3. The quarters follow as AprJun 13, OctDec 14, JulSep 15, JanMar 16, which is not calendar
    ''' order, so range checks on these numbers need care.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <Xml.Serialization.XmlRootAttribute("FOR-MONTH", Namespace:="", IsNullable:=False)> _
    Public Enum FORMONTH

        '''<remarks/>
        <Xml.Serialization.XmlEnumAttribute("")> _
        Item

        '''<remarks/>
        January

        '''<remarks/>
        February

        '''<remarks/>
        March

        '''<remarks/>
        April

        '''<remarks/>
        May

        '''<remarks/>
        June

        '''<remarks/>
        July

        '''<remarks/>
        August

        '''<remarks/>
        September

        '''<remarks/>
        October

        '''<remarks/>
        November

        '''<remarks/>
        December

        '''<remarks/>
        <Xml.Serialization.XmlEnumAttribute("Apr-Jun")> _
        AprJun

        '''<remarks/>
        <Xml.Serialization.XmlEnumAttribute("Oct-Dec")> _
        OctDec

        '''<remarks/>
        <Xml.Serialization.XmlEnumAttribute("Jul-Sep")> _
        JulSep

        '''<remarks/>
        <Xml.Serialization.XmlEnumAttribute("Jan-Mar")> _
        JanMar
    End Enum

    ''' <summary>
    ''' Yes/No flag serialized alone as LARGE-TAXPAYER. Yes is 0, so a field that is never assigned
    ''' writes Yes.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <Xml.Serialization.XmlRootAttribute("LARGE-TAXPAYER", Namespace:="", IsNullable:=False)> _
    Public Enum LARGETAXPAYER

        '''<remarks/>
        Yes

        '''<remarks/>
        No
    End Enum

    ''' <summary>
    ''' Has the same members in the same order as FORMONTH, so an integer cast between the two keeps
    ''' the meaning; for example, FORMONTH.OctDec (14) becomes MONTH_QUARTER.OctDec. XmlRoot gives
    ''' no element name, so a value serialized alone uses the type name as its root element.
    ''' </summary>
    <SerializableAttribute(), Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False), GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    Public Enum MONTH_QUARTER

        '''<remarks/>
        <Xml.Serialization.XmlEnum("")> _
        Item

        '''<remarks/>
        January

        '''<remarks/>
        February

        '''<remarks/>
        March

        '''<remarks/>
        April

        '''<remarks/>
        May

        '''<remarks/>
        June

        '''<remarks/>
        July

        '''<remarks/>
        August

        '''<remarks/>
        September

        '''<remarks/>
        October

        '''<remarks/>
        November

        '''<remarks/>
        December

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Apr-Jun")> _
        AprJun

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Oct-Dec")> _
        OctDec

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Jul-Sep")> _
        JulSep

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Jan-Mar")> _
        JanMar
    End Enum

    ''' <summary>
    ''' Yes/No flag with root ORIGINAL-RET-IND, written by member name. Renaming Yes or No changes
    ''' the XML text.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <Xml.Serialization.XmlRootAttribute("ORIGINAL-RET-IND", Namespace:="", IsNullable:=False)> _
    Public Enum ORIGINALRETIND

        '''<remarks/>
        Yes

        '''<remarks/>
        No
    End Enum

    ''' <summary>
    ''' Return type with a single member, ST3, at 0. Any field of this type that is never set is
    ''' still written as ST3.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Enum RETURNReturnType

        '''<remarks/>
        ST3
    End Enum

    ''' <summary>
    ''' Yes/No flag with root REVISED-RET-IND. An unset value is Yes (0), so a No must be set
    ''' explicitly.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <Xml.Serialization.XmlRootAttribute("REVISED-RET-IND", Namespace:="", IsNullable:=False)> _
    Public Enum REVISEDRETIND

        '''<remarks/>
        Yes

        '''<remarks/>
        No
    End Enum

    ''' <summary>
    ''' Despite its name, this is an enum, not a Boolean. Its values are written as the text Yes or
    ''' No, and Yes (0) is the default.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Enum STADVLRMRATEWISEBREAKUPSpecified

        '''<remarks/>
        Yes

        '''<remarks/>
        No
    End Enum

    ''' <summary>
    ''' Has the same Yes/No layout as the neighbouring flags but is a distinct type, so converting
    ''' between them needs a cast under Option Strict On.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Enum STRATEWISEBREAKUPSpecified

        '''<remarks/>
        Yes

        '''<remarks/>
        No
    End Enum

    ''' <summary>
    ''' Uses the same numbering as the other Yes/No flags. XML text other than exactly Yes or No,
    ''' such as yes or Y, fails to deserialize.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Enum STSPECRATEWISEBREAKUPSpecified

        '''<remarks/>
        Yes

        '''<remarks/>
        No
    End Enum

    ''' <summary>
    ''' Half-year return period. XmlType gives the hyphenated XML type name ST_RETURN-PERIOD. Unlike
    ''' the anonymous lists here, it is a named type.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlTypeAttribute("ST_RETURN-PERIOD")> _
    Public Enum ST_RETURNPERIOD
        ''' <summary>
        ''' AprilSeptember is 0, so an unset period is written as April-September. OctoberMarch is
        ''' 1.
        ''' </summary>
        <Xml.Serialization.XmlEnumAttribute("April-September")> _
        AprilSeptember

        '''<remarks/>
        <Xml.Serialization.XmlEnumAttribute("October-March")> _
        OctoberMarch
    End Enum

    ''' <summary>
    ''' Assessee constitution, using the same XML type and root names as the enum of this name in
    ''' namespace V5, but with different texts for values 0 and 1. Value 0 is written as
    ''' Proprietorship/Individual/One Person Company and value 1 as Partnership/Limited Liability
    ''' Partnership. An integer cast from the V5 type keeps the position but changes the written
    ''' text for those two values. Government (8) is written by name.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlTypeAttribute("T_ASSESSEE-CONSTITUTION")> _
    <Xml.Serialization.XmlRootAttribute("ASSESSEE-CONSTITUTION", Namespace:="", IsNullable:=False)> _
    Public Enum T_ASSESSEECONSTITUTION

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Proprietorship/Individual/One Person Company")> _
        ProprietorshipIndividualOnePersonCompany

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Partnership/Limited Liability Partnership")> _
        PartnershipLimitedLiabilityPartnership

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Registered Public Limited Company")> _
        RegisteredPublicLimitedCompany

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Registered Private Limited Company")> _
        RegisteredPrivateLimitedCompany

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Registered Trust")> _
        RegisteredTrust

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Society/Co-operative Society")> _
        SocietyCooperativeSociety

        '''<remarks/>
        <Xml.Serialization.XmlEnum("A Firm")> _
        AFirm

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Hindu Undivided Family")> _
        HinduUndividedFamily

        '''<remarks/>
        Government

        '''<remarks/>
        <Xml.Serialization.XmlEnum("An Association of Persons or Body of Individuals, whether incorporated or not")> _
        AnAssociationofPersonsorBodyofIndividualswhetherincorporatedornot

        '''<remarks/>
        <Xml.Serialization.XmlEnum("A Local Authority")> _
        ALocalAuthority

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Every Artificial Juridical Person, not falling within any of the preceding sub-clauses")> _
        EveryArtificialJuridicalPersonnotfallingwithinanyoftheprecedingsubclauses
    End Enum

    ''' <summary>
    ''' One-value Total description for the FIVE group. Total is 0, so it is also the default.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Enum T_GENERAL_DATA_FIVEDescription

        '''<remarks/>
        Total
    End Enum

    ''' <summary>
    ''' Duration labels numbered alphabetically: AprOct 0, AugFeb 1, JulJan 2, JunDec 3, MayNov 4,
    ''' SepMar 5. This numbering matches the V5 lists of the same name, so casts between them keep
    ''' the label.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Enum T_GENERAL_DATA_FIVEDuration

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Apr-Oct")> _
        AprOct

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Aug-Feb")> _
        AugFeb

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Jul-Jan")> _
        JulJan

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Jun-Dec")> _
        JunDec

        '''<remarks/>
        <Xml.Serialization.XmlEnum("May-Nov")> _
        MayNov

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Sep-Mar")> _
        SepMar
    End Enum

    ''' <summary>
    ''' Duration list for the FOUR group, with the same texts and numbers as the other duration
    ''' lists, so an unset field writes Apr-Oct.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Enum T_GENERAL_DATA_FOURDuration

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Apr-Oct")> _
        AprOct

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Aug-Feb")> _
        AugFeb

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Jul-Jan")> _
        JulJan

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Jun-Dec")> _
        JunDec

        '''<remarks/>
        <Xml.Serialization.XmlEnum("May-Nov")> _
        MayNov

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Sep-Mar")> _
        SepMar
    End Enum

    ''' <summary>
    ''' Total description for the ONE group. It has no empty-text member, so an empty element of
    ''' this type cannot be read.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Enum T_GENERAL_DATA_ONEDescription

        '''<remarks/>
        Total
    End Enum

    ''' <summary>
    ''' Duration list for the ONE group. The XML text must match one of the six exactly, including
    ''' the hyphen and capital letters, or XmlSerializer throws InvalidOperationException.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Enum T_GENERAL_DATA_ONEDuration

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Apr-Oct")> _
        AprOct

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Aug-Feb")> _
        AugFeb

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Jul-Jan")> _
        JulJan

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Jun-Dec")> _
        JunDec

        '''<remarks/>
        <Xml.Serialization.XmlEnum("May-Nov")> _
        MayNov

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Sep-Mar")> _
        SepMar
    End Enum

    ''' <summary>
    ''' Total description for the PAYABLE group. It has no XmlEnum, so renaming the member changes
    ''' the written text.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Enum T_GENERAL_DATA_PAYABLEDescription

        '''<remarks/>
        Total
    End Enum

    ''' <summary>
    ''' Duration list for the PAYABLE group. Renaming a member such as MayNov changes only the VB
    ''' name, because its XmlEnum text May-Nov fixes the XML.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Enum T_GENERAL_DATA_PAYABLEDuration

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Apr-Oct")> _
        AprOct

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Aug-Feb")> _
        AugFeb

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Jul-Jan")> _
        JulJan

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Jun-Dec")> _
        JunDec

        '''<remarks/>
        <Xml.Serialization.XmlEnum("May-Nov")> _
        MayNov

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Sep-Mar")> _
        SepMar
    End Enum

    ''' <summary>
    ''' Total description for the SPEC group, with the same single 0 value as the other Description
    ''' lists.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Enum T_GENERAL_DATA_SPECDescription

        '''<remarks/>
        Total
    End Enum

    ''' <summary>
    ''' Duration list for the SPEC group. It is a separate type from the other group lists, so
    ''' converting needs a cast under Option Strict On.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Enum T_GENERAL_DATA_SPECDuration

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Apr-Oct")> _
        AprOct

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Aug-Feb")> _
        AugFeb

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Jul-Jan")> _
        JulJan

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Jun-Dec")> _
        JunDec

        '''<remarks/>
        <Xml.Serialization.XmlEnum("May-Nov")> _
        MayNov

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Sep-Mar")> _
        SepMar
    End Enum

    ''' <summary>
    ''' Total description for the THREE group. Only Total is defined, so any field of this type
    ''' defaults to it.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Enum T_GENERAL_DATA_THREEDescription

        '''<remarks/>
        Total
    End Enum

    ''' <summary>
    ''' Duration list for the THREE group. Values come from position, so a new member shifts the
    ''' numbering only if it is inserted before existing ones.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Enum T_GENERAL_DATA_THREEDuration

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Apr-Oct")> _
        AprOct

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Aug-Feb")> _
        AugFeb

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Jul-Jan")> _
        JulJan

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Jun-Dec")> _
        JunDec

        '''<remarks/>
        <Xml.Serialization.XmlEnum("May-Nov")> _
        MayNov

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Sep-Mar")> _
        SepMar
    End Enum

    ''' <summary>
    ''' Total description for the TWO group, written as Total.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Enum T_GENERAL_DATA_TWODescription

        '''<remarks/>
        Total
    End Enum

    ''' <summary>
    ''' Duration list for the TWO group. A change made to one duration copy alone leaves integer
    ''' casts between copies mapping to different labels.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <SerializableAttribute()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Enum T_GENERAL_DATA_TWODuration

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Apr-Oct")> _
        AprOct

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Aug-Feb")> _
        AugFeb

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Jul-Jan")> _
        JulJan

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Jun-Dec")> _
        JunDec

        '''<remarks/>
        <Xml.Serialization.XmlEnum("May-Nov")> _
        MayNov

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Sep-Mar")> _
        SepMar
    End Enum
End Namespace

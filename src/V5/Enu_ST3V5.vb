' Defines the fixed value lists that XmlSerializer uses to read and write return XML in namespace
' V5: the assessee constitution, a six-value duration list and a one-value Total description for
' each general data group, and the payment type codes. The enums hold no state and call nothing,
' so all of their behaviour comes from their attributes. A member with XmlEnum is written and read
' as that exact text, and a member without one is written as its own name. Text that matches no
' member makes deserialization throw InvalidOperationException. In the payment type list, several
' codes have two spaces before paid or utilized, and those spaces must match exactly.
Namespace V5


    ''' <summary>
    ''' Constitution of the assessee. XmlType gives a hyphenated XML type name, which a VB
    ''' identifier cannot hold, and XmlRoot lets a value be serialized alone as an
    ''' ASSESSEE-CONSTITUTION element. Values run from 0 in declared order, so
    ''' ProprietorshipIndividual is 0 and is also the value of any unassigned field. Government (8)
    ''' has no XmlEnum, so its text is simply Government. Renaming a member that has XmlEnum leaves
    ''' the XML unchanged, but renaming Government or reordering members changes the XML text or the
    ''' stored numbers.
    ''' </summary>
    <Xml.Serialization.XmlType("T_ASSESSEE-CONSTITUTION")> _
    <Serializable()> _
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <Xml.Serialization.XmlRootAttribute("ASSESSEE-CONSTITUTION", Namespace:="", IsNullable:=False)> _
    Public Enum T_ASSESSEECONSTITUTION

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Proprietorship/Individual")> _
        ProprietorshipIndividual

        '''<remarks/>
        <Xml.Serialization.XmlEnum("Limited Liability Partnership")> _
        LimitedLiabilityPartnership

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
    ''' Single-member description list. Total is 0, so a field of this type holds Total unless an
    ''' undefined number is cast into it, and it is written as the text Total. AnonymousType:=True
    ''' keeps it from becoming a named XML schema type.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    <Serializable()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Enum T_GENERAL_DATA_FIVEDescription

        '''<remarks/>
        Total
    End Enum

    ''' <summary>
    ''' Six-month duration labels, numbered 0 to 5 in declared order: AprOct 0, AugFeb 1, JulJan 2,
    ''' JunDec 3, MayNov 4, SepMar 5. The order is alphabetical, not by calendar, so comparing these
    ''' numbers does not order the spans in time. A field left unassigned reads AprOct.
    ''' </summary>
    <Serializable()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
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
    ''' Has the same six labels and numbering as the FIVE duration list but is a distinct type, so
    ''' with Option Strict On a value must be cast from one to the other. Because the order matches,
    ''' CType(T_GENERAL_DATA_FIVEDuration.JulJan, T_GENERAL_DATA_FOURDuration) yields JulJan (2).
    ''' </summary>
    <Serializable()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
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
    ''' One-value Total list for the ONE group. Values are written by member name, so renaming Total
    ''' changes the XML text and stops existing documents from being read.
    ''' </summary>
    <Serializable()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    Public Enum T_GENERAL_DATA_ONEDescription

        '''<remarks/>
        Total
    End Enum

    ''' <summary>
    ''' Duration list for the ONE group, identical in text and numbering to the others in this
    ''' namespace. Adding or reordering members here alone would make integer casts between the
    ''' copies map to different labels.
    ''' </summary>
    <Serializable()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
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
    ''' Total description for the PAYABLE group. Only value 0 is defined, so a new field already
    ''' equals Total and nothing needs to set it before writing.
    ''' </summary>
    <Serializable()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    Public Enum T_GENERAL_DATA_PAYABLEDescription

        '''<remarks/>
        Total
    End Enum

    ''' <summary>
    ''' Duration list for the PAYABLE group. The XmlEnum text, such as Sep-Mar, is what appears in
    ''' the XML, and the member name SepMar exists only on the VB side. Matching is exact, so
    ''' sep-mar or Sep - Mar fails to deserialize.
    ''' </summary>
    <Serializable()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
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
    ''' Total description for the SPEC group. It is a separate type with the same single member, so
    ''' converting from another Description type needs a cast.
    ''' </summary>
    <Serializable()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    Public Enum T_GENERAL_DATA_SPECDescription

        '''<remarks/>
        Total
    End Enum

    ''' <summary>
    ''' Duration list for the SPEC group. A field of this type that was never set is written as
    ''' Apr-Oct, since AprOct is 0.
    ''' </summary>
    <Serializable()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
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
    ''' Total description for the THREE group, numbered and written the same way as the other
    ''' Description lists.
    ''' </summary>
    <Serializable()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    Public Enum T_GENERAL_DATA_THREEDescription

        '''<remarks/>
        Total
    End Enum

    ''' <summary>
    ''' Duration list for the THREE group. Reading XML with a value outside the six listed texts,
    ''' including an empty element, makes XmlSerializer throw InvalidOperationException, because no
    ''' member here maps to empty text.
    ''' </summary>
    <Serializable()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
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
    ''' Total description for the TWO group. Like the others, it has no member for empty text, so an
    ''' empty element of this type cannot be read.
    ''' </summary>
    <Serializable()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    Public Enum T_GENERAL_DATA_TWODescription

        '''<remarks/>
        Total
    End Enum

    ''' <summary>
    ''' Duration list for the TWO group. The payment type list that follows differs from these
    ''' lists: its empty-text Item is its 0 value, so its default writes an empty element rather
    ''' than a code.
    ''' </summary>
    <Serializable()> _
    <Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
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


    '''<remarks/>
    <Serializable()> _
    <Xml.Serialization.XmlRootAttribute("DESC-PAYMENT-TYPE", Namespace:="", IsNullable:=False)> _
    <CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
    Public Enum T_PAYMENT_TYPE

        '''<remarks/>
        <Xml.Serialization.XmlEnum("")> _
        Item

        '''<remarks/>
        <Xml.Serialization.XmlEnum("D3-Advance Service Tax utilized [Rule 6(1A)]")> _
        D3AdvanceServiceTaxutilizedRule61A

        '''<remarks/>
        <Xml.Serialization.XmlEnum("D4-Service Tax paid [Rule 6(3)]")> _
        D4ServiceTaxpaidRule63

        '''<remarks/>
        <Xml.Serialization.XmlEnum("D5-Service Tax paid [Rule 6(4A)]")> _
        D5ServiceTaxpaidRule64A

        '''<remarks/>
        <Xml.Serialization.XmlEnum("D6-Service Tax paid [Rule 6(4C)]")> _
        D6ServiceTaxpaidRule64C

        '''<remarks/>
        <Xml.Serialization.XmlEnum("D7-Service Tax paid [Book Adjustment]")> _
        D7ServiceTaxpaidBookAdjustment

        '''<remarks/>
        <Xml.Serialization.XmlEnum("DA2-Advance SB Cess utilized [Rule 6(1A)]")> _
        DA2AdvanceSBCessutilizedRule61A

        '''<remarks/>
        <Xml.Serialization.XmlEnum("DA3-SB Cess paid [Rule 6(3)]")> _
        DA3SBCesspaidRule63

        '''<remarks/>
        <Xml.Serialization.XmlEnum("DA4-SB Cess paid [Rule 6(4A)]")> _
        DA4SBCesspaidRule64A

        '''<remarks/>
        <Xml.Serialization.XmlEnum("DA5-SB Cess paid [Book Adjustment]")> _
        DA5SBCesspaidBookAdjustment

        '''<remarks/>
        <Xml.Serialization.XmlEnum("E3-Advance Educess  utilized [Rule 6(1A)]")> _
        E3AdvanceEducessutilizedRule61A

        '''<remarks/>
        <Xml.Serialization.XmlEnum("E4-Educess  paid [Rule 6(3)]")> _
        E4EducesspaidRule63

        '''<remarks/>
        <Xml.Serialization.XmlEnum("E5-Educess  paid [Rule 6(4A)]")> _
        E5EducesspaidRule64A

        '''<remarks/>
        <Xml.Serialization.XmlEnum("E6-Educess  paid [Rule 6(4C)]")> _
        E6EducesspaidRule64C

        '''<remarks/>
        <Xml.Serialization.XmlEnum("E7-Educess  paid [Book Adjustment]")> _
        E7EducesspaidBookAdjustment

        '''<remarks/>
        <Xml.Serialization.XmlEnum("F3-Advance Sec. and High. Educess  utilized [Rule 6(1A)]")> _
        F3AdvanceSecandHighEducessutilizedRule61A

        '''<remarks/>
        <Xml.Serialization.XmlEnum("F4-Sec. and High. Educess  paid [Rule 6(3)]")> _
        F4SecandHighEducesspaidRule63

        '''<remarks/>
        <Xml.Serialization.XmlEnum("F5-Sec. and High. Educess  paid [Rule 6(4A)]")> _
        F5SecandHighEducesspaidRule64A

        '''<remarks/>
        <Xml.Serialization.XmlEnum("F6-Sec. and High. Educess  paid [Rule 6(4C)]")> _
        F6SecandHighEducesspaidRule64C

        '''<remarks/>
        <Xml.Serialization.XmlEnum("F7-Sec. and High. Educess  paid [Book Adjustment]")> _
        F7SecandHighEducesspaidBookAdjustment

        '''<remarks/>
        <Xml.Serialization.XmlEnum("G1-Other amounts paid - Arrears Cash")> _
        G1OtheramountspaidArrearsCash

        '''<remarks/>
        <Xml.Serialization.XmlEnum("G2-Other amounts paid - Arrears Credit")> _
        G2OtheramountspaidArrearsCredit

        '''<remarks/>
        <Xml.Serialization.XmlEnum("G3-Other amounts paid - Arrears (Educess) Cash")> _
        G3OtheramountspaidArrearsEducessCash

        '''<remarks/>
        <Xml.Serialization.XmlEnum("G4-Other amounts paid - Arrears (Educess) Credit")> _
        G4OtheramountspaidArrearsEducessCredit

        '''<remarks/>
        <Xml.Serialization.XmlEnum("G5-Other amounts paid - Arrears (Sec and Higher Educess) Cash")> _
        G5OtheramountspaidArrearsSecandHigherEducessCash

        '''<remarks/>
        <Xml.Serialization.XmlEnum("G6-Other amounts paid - Arrears (Sec and Higher Educess) Credit")> _
        G6OtheramountspaidArrearsSecandHigherEducessCredit

        '''<remarks/>
        <Xml.Serialization.XmlEnum("G7-Other amounts paid - [Rule (73A)]")> _
        G7OtheramountspaidRule73A

        '''<remarks/>
        <Xml.Serialization.XmlEnum("G8-Other amounts paid - Interest")> _
        G8OtheramountspaidInterest

        '''<remarks/>
        <Xml.Serialization.XmlEnum("G9-Other amounts paid - Penalty")> _
        G9OtheramountspaidPenalty

        '''<remarks/>
        <Xml.Serialization.XmlEnum("G10-Other amounts paid - (Late Fee)")> _
        G10OtheramountspaidLateFee

        '''<remarks/>
        <Xml.Serialization.XmlEnum("G11-Any other amounts paid")> _
        G11Anyotheramountspaid

        '''<remarks/>
        <Xml.Serialization.XmlEnum("G13-Other amounts paid - Arrears (SB Cess) Cash")> _
        G13OtheramountspaidArrearsSBCessCash

        '''<remarks/>
        <Xml.Serialization.XmlEnum("G14-Other amounts paid - Interest(SB Cess)")> _
        G14OtheramountspaidInterestSBCess

        '''<remarks/>
        <Xml.Serialization.XmlEnum("G15-Other amounts paid - Penalty(SB Cess)")> _
        G15OtheramountspaidPenaltySBCess
    End Enum

End Namespace

' Declares the enums that XmlSerializer uses to turn fixed XML texts into numbers and back. A
' member with XmlEnumAttribute reads and writes that exact text, and a member without one uses its
' own name. Any text outside an enum's list makes reading throw InvalidOperationException. Each
' member's number is its place in the list from 0, and 0 is what an unset field holds, so the
' first member is what gets written when nothing is set. AnonymousType marks an enum used as an
' element's inline type, and XmlRootAttribute names the element used when the enum is serialized
' alone.
Imports System.Xml.Serialization

Namespace V4
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlRootAttribute("BENEFIT-EXEMPTION-NOTIFICATION", [Namespace]:="", IsNullable:=False),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    Public Enum AT_BOOLEAN
        
        ''' <summary>
        ''' Yes is 0, so an unset field of this type writes Yes. The type has no empty member, so an
        ''' empty element fails to read.
        ''' </summary>
        Yes
        
        No
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlRootAttribute("RULE-SIX-THREE-ONE", [Namespace]:="", IsNullable:=False),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    Public Enum AT_BOOLEAN_V4
        
        ''' <summary>
        ''' Yes and No keep 0 and 1 as in AT_BOOLEAN, so those two values carry the same numbers in
        ''' both types.
        ''' </summary>
        Yes
        
        No
        
        ''' <summary>
        ''' Item is 2, not 0, so an unset field still writes Yes. Item is written as empty text only
        ''' when it is set explicitly, and empty text reads back as Item.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("")>  _
        Item
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    Public Enum AT_BOOLEAN_YN
        
        ''' <summary>
        ''' No XmlType or root name is given, so the type keeps its own name and the texts are the
        ''' single letters Y and N. Y is 0 and is the default.
        ''' </summary>
        Y
        
        N
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
     System.Xml.Serialization.XmlRootAttribute("FOR-MONTH", [Namespace]:="", IsNullable:=False),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    Public Enum FORMONTH
        
        ''' <summary>
        ''' Item is 0 and writes empty text, so an unset field writes an empty value rather than a
        ''' month.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("")>  _
        Item
        
        ''' <summary>
        ''' January to December are 1 to 12, so a month member's number equals its place in the
        ''' year: January is 1 and December is 12.
        ''' </summary>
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
        ''' The quarter members follow the months at 13 to 16 in the order Apr-Jun, Oct-Dec,
        ''' Jul-Sep, Jan-Mar, which is not calendar order. Oct-Dec is 14 and Jul-Sep is 15, so code
        ''' that steps through quarters by number meets them in this order.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("Apr-Jun")>  _
        AprJun
        
        <System.Xml.Serialization.XmlEnumAttribute("Oct-Dec")>  _
        OctDec
        
        <System.Xml.Serialization.XmlEnumAttribute("Jul-Sep")>  _
        JulSep
        
        <System.Xml.Serialization.XmlEnumAttribute("Jan-Mar")>  _
        JanMar
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.Xml.Serialization.XmlRootAttribute("LARGE-TAXPAYER", [Namespace]:="", IsNullable:=False),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
    Public Enum LARGETAXPAYER
        
        ''' <summary>
        ''' Yes is 0 and is the default. There is no empty member, so empty text for this enum fails
        ''' to read.
        ''' </summary>
        Yes
        
        No
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    Public Enum MONTH_QUARTER
        
        ''' <summary>
        ''' XmlRootAttribute here sets no element name, so a MONTH_QUARTER serialized alone uses the
        ''' type name as its element. The members and numbers match FORMONTH: Item is 0, January to
        ''' December are 1 to 12 and the quarters are 13 to 16, so values line up by number between
        ''' the two types.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("")>  _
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
        
        <System.Xml.Serialization.XmlEnumAttribute("Apr-Jun")>  _
        AprJun
        
        <System.Xml.Serialization.XmlEnumAttribute("Oct-Dec")>  _
        OctDec
        
        <System.Xml.Serialization.XmlEnumAttribute("Jul-Sep")>  _
        JulSep
        
        <System.Xml.Serialization.XmlEnumAttribute("Jan-Mar")>  _
        JanMar
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
     System.Xml.Serialization.XmlRootAttribute("ORIGINAL-RET-IND", [Namespace]:="", IsNullable:=False),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    Public Enum ORIGINALRETIND
        
        ''' <summary>
        ''' Yes is 0, so an unset field of this type writes Yes rather than No.
        ''' </summary>
        Yes
        
        No
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
    Public Enum RETURNReturnType
        
        ''' <summary>
        ''' ST3 is the only member and is 0, so every field of this type writes ST3. Any other text,
        ''' including empty text, fails to read.
        ''' </summary>
        ST3
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.Xml.Serialization.XmlRootAttribute("REVISED-RET-IND", [Namespace]:="", IsNullable:=False)>  _
    Public Enum REVISEDRETIND
        
        ''' <summary>
        ''' Yes is 0 here too, so writing No requires setting the field explicitly.
        ''' </summary>
        Yes
        
        No
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
    Public Enum STADVLRMRATEWISEBREAKUPSpecified
        
        ''' <summary>
        ''' Although the name ends in Specified, this is an enum that is read and written as Yes or
        ''' No text. XmlSerializer treats only a Boolean member with such a name as a presence flag.
        ''' Yes is 0 and is the default.
        ''' </summary>
        Yes
        
        No
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
    Public Enum STRATEWISEBREAKUPSpecified
        
        ''' <summary>
        ''' This type has the same two texts and numbers as STADVLRMRATEWISEBREAKUPSpecified but is
        ''' a separate type; Yes is 0 and No is 1 in both.
        ''' </summary>
        Yes
        
        No
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    Public Enum STSPECRATEWISEBREAKUPSpecified
        
        ''' <summary>
        ''' Yes is 0, so an unset field writes Yes; there is no empty member.
        ''' </summary>
        Yes
        
        No
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="ST_RETURN-PERIOD")>  _
    Public Enum ST_RETURNPERIOD
        
        ''' <summary>
        ''' XmlTypeAttribute gives the XML type name ST_RETURN-PERIOD, whose hyphen a VB name cannot
        ''' hold. AprilSeptember is 0, so an unset period writes April-September, and there is no
        ''' empty member.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("April-September")>  _
        AprilSeptember
        
        <System.Xml.Serialization.XmlEnumAttribute("October-March")>  _
        OctoberMarch
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="T_ASSESSEE-CONSTITUTION"),  _
     System.Xml.Serialization.XmlRootAttribute("ASSESSEE-CONSTITUTION", [Namespace]:="", IsNullable:=False),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    Public Enum T_ASSESSEECONSTITUTION
        
        ''' <summary>
        ''' The XML type and root names carry hyphens that the VB names drop.
        ''' ProprietorshipIndividual is 0 and is written when nothing is set. The twelve members run
        ''' from 0 to 11 in declaration order, with Government at 8.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("Proprietorship/Individual")>  _
        ProprietorshipIndividual
        
        <System.Xml.Serialization.XmlEnumAttribute("Limited Liability Partnership")>  _
        LimitedLiabilityPartnership
        
        <System.Xml.Serialization.XmlEnumAttribute("Registered Public Limited Company")>  _
        RegisteredPublicLimitedCompany
        
        <System.Xml.Serialization.XmlEnumAttribute("Registered Private Limited Company")>  _
        RegisteredPrivateLimitedCompany
        
        <System.Xml.Serialization.XmlEnumAttribute("Registered Trust")>  _
        RegisteredTrust
        
        <System.Xml.Serialization.XmlEnumAttribute("Society/Co-operative Society")>  _
        SocietyCooperativeSociety
        
        <System.Xml.Serialization.XmlEnumAttribute("A Firm")>  _
        AFirm
        
        <System.Xml.Serialization.XmlEnumAttribute("Hindu Undivided Family")>  _
        HinduUndividedFamily
        
        ''' <summary>
        ''' Government has no XmlEnumAttribute, so its member name is also its XML text.
        ''' </summary>
        Government
        
        ''' <summary>
        ''' The text is split across two literals joined with &amp;, which VB folds into one
        ''' constant. The join falls inside the word "or" and adds no space, so the XML text is the
        ''' unbroken phrase.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("An Association of Persons or Body of Individuals, whether incorporated o"& _ 
            "r not")>  _
        AnAssociationofPersonsorBodyofIndividualswhetherincorporatedornot
        
        <System.Xml.Serialization.XmlEnumAttribute("A Local Authority")>  _
        ALocalAuthority
        
        <System.Xml.Serialization.XmlEnumAttribute("Every Artificial Juridical Person, not falling within any of the preced"& _ 
            "ing sub-clauses")>  _
        EveryArtificialJuridicalPersonnotfallingwithinanyoftheprecedingsubclauses
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    Public Enum T_GENERAL_DATA_FIVEDescription
        
        ''' <summary>
        ''' Total is the only member, so every field of this type writes Total and no other text
        ''' reads.
        ''' </summary>
        Total
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    Public Enum T_GENERAL_DATA_FIVEDuration
        
        ''' <summary>
        ''' AprOct is 0 and is written when the field is unset. The six members are in alphabetical
        ''' order of their texts, and every Duration type in this namespace repeats the same texts
        ''' in the same order, from AprOct at 0 to SepMar at 5.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("Apr-Oct")>  _
        AprOct
        
        <System.Xml.Serialization.XmlEnumAttribute("Aug-Feb")>  _
        AugFeb
        
        <System.Xml.Serialization.XmlEnumAttribute("Jul-Jan")>  _
        JulJan
        
        <System.Xml.Serialization.XmlEnumAttribute("Jun-Dec")>  _
        JunDec
        
        <System.Xml.Serialization.XmlEnumAttribute("May-Nov")>  _
        MayNov
        
        ''' <summary>
        ''' SepMar is the last member, at 5.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("Sep-Mar")>  _
        SepMar
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
    Public Enum T_GENERAL_DATA_FOURDuration
        
        ''' <summary>
        ''' Members, texts and numbers match T_GENERAL_DATA_FIVEDuration, with AprOct at 0 through
        ''' SepMar at 5, but this is a separate type.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("Apr-Oct")>  _
        AprOct
        
        <System.Xml.Serialization.XmlEnumAttribute("Aug-Feb")>  _
        AugFeb
        
        <System.Xml.Serialization.XmlEnumAttribute("Jul-Jan")>  _
        JulJan
        
        <System.Xml.Serialization.XmlEnumAttribute("Jun-Dec")>  _
        JunDec
        
        <System.Xml.Serialization.XmlEnumAttribute("May-Nov")>  _
        MayNov
        
        <System.Xml.Serialization.XmlEnumAttribute("Sep-Mar")>  _
        SepMar
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    Public Enum T_GENERAL_DATA_ONEDescription
        
        ''' <summary>
        ''' As with the other Description enums, only Total reads or writes.
        ''' </summary>
        Total
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
    Public Enum T_GENERAL_DATA_ONEDuration
        
        ''' <summary>
        ''' AprOct is 0 and is the default; the list and numbers match the other Duration enums
        ''' here.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("Apr-Oct")>  _
        AprOct
        
        <System.Xml.Serialization.XmlEnumAttribute("Aug-Feb")>  _
        AugFeb
        
        <System.Xml.Serialization.XmlEnumAttribute("Jul-Jan")>  _
        JulJan
        
        <System.Xml.Serialization.XmlEnumAttribute("Jun-Dec")>  _
        JunDec
        
        <System.Xml.Serialization.XmlEnumAttribute("May-Nov")>  _
        MayNov
        
        <System.Xml.Serialization.XmlEnumAttribute("Sep-Mar")>  _
        SepMar
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
    Public Enum T_GENERAL_DATA_PAYABLEDescription
        
        ''' <summary>
        ''' Total is 0 and is the only value this type can hold.
        ''' </summary>
        Total
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
    Public Enum T_GENERAL_DATA_PAYABLEDuration
        
        ''' <summary>
        ''' An unset field writes Apr-Oct, and an unknown text such as a differently spaced range
        ''' fails to read.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("Apr-Oct")>  _
        AprOct
        
        <System.Xml.Serialization.XmlEnumAttribute("Aug-Feb")>  _
        AugFeb
        
        <System.Xml.Serialization.XmlEnumAttribute("Jul-Jan")>  _
        JulJan
        
        <System.Xml.Serialization.XmlEnumAttribute("Jun-Dec")>  _
        JunDec
        
        <System.Xml.Serialization.XmlEnumAttribute("May-Nov")>  _
        MayNov
        
        <System.Xml.Serialization.XmlEnumAttribute("Sep-Mar")>  _
        SepMar
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    Public Enum T_GENERAL_DATA_SPECDescription
        
        ''' <summary>
        ''' The single member Total is both the default and the only accepted text.
        ''' </summary>
        Total
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    Public Enum T_GENERAL_DATA_SPECDuration
        
        ''' <summary>
        ''' The six texts and numbers here match every other Duration enum in this namespace, from
        ''' AprOct at 0 to SepMar at 5.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("Apr-Oct")>  _
        AprOct
        
        <System.Xml.Serialization.XmlEnumAttribute("Aug-Feb")>  _
        AugFeb
        
        <System.Xml.Serialization.XmlEnumAttribute("Jul-Jan")>  _
        JulJan
        
        <System.Xml.Serialization.XmlEnumAttribute("Jun-Dec")>  _
        JunDec
        
        <System.Xml.Serialization.XmlEnumAttribute("May-Nov")>  _
        MayNov
        
        <System.Xml.Serialization.XmlEnumAttribute("Sep-Mar")>  _
        SepMar
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    Public Enum T_GENERAL_DATA_THREEDescription
        
        ''' <summary>
        ''' Only Total is accepted, and it is also what an unset field writes.
        ''' </summary>
        Total
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    Public Enum T_GENERAL_DATA_THREEDuration
        
        ''' <summary>
        ''' AprOct is 0 and is the default written for an unset field.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("Apr-Oct")>  _
        AprOct
        
        <System.Xml.Serialization.XmlEnumAttribute("Aug-Feb")>  _
        AugFeb
        
        <System.Xml.Serialization.XmlEnumAttribute("Jul-Jan")>  _
        JulJan
        
        <System.Xml.Serialization.XmlEnumAttribute("Jun-Dec")>  _
        JunDec
        
        <System.Xml.Serialization.XmlEnumAttribute("May-Nov")>  _
        MayNov
        
        <System.Xml.Serialization.XmlEnumAttribute("Sep-Mar")>  _
        SepMar
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    Public Enum T_GENERAL_DATA_TWODescription
        
        ''' <summary>
        ''' Total is the only accepted text and is the default.
        ''' </summary>
        Total
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    Public Enum T_GENERAL_DATA_TWODuration
        
        ''' <summary>
        ''' JunDec is 3 here, as in each other Duration enum, because all of them share the same
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("Apr-Oct")>  _
        AprOct
        
        <System.Xml.Serialization.XmlEnumAttribute("Aug-Feb")>  _
        AugFeb
        
        <System.Xml.Serialization.XmlEnumAttribute("Jul-Jan")>  _
        JulJan
        
        <System.Xml.Serialization.XmlEnumAttribute("Jun-Dec")>  _
        JunDec
        
        <System.Xml.Serialization.XmlEnumAttribute("May-Nov")>  _
        MayNov
        
        <System.Xml.Serialization.XmlEnumAttribute("Sep-Mar")>  _
        SepMar
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlRootAttribute("DESC-PAYMENT-TYPE", [Namespace]:="", IsNullable:=False),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    Public Enum T_PAYMENT_TYPE
        
        ''' <summary>
        ''' Item is 0, so an unset field writes empty text, and empty text reads back as Item. The
        ''' members, order and text match T_PAYMENT_TYPE in EvsaTia.ST3V3: D3 is 1 and G11 is 26.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("")>  _
        Item
        
        ''' <summary>
        ''' D3 is 1, and the D group runs to D7 at 5. The E and F groups follow at 6 to 10 and 11 to
        ''' 15.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("D3-Advance Service Tax utilized [Rule 6(1A)]")>  _
        D3AdvanceServiceTaxutilizedRule61A
        
        <System.Xml.Serialization.XmlEnumAttribute("D4-Service Tax paid [Rule 6(3)]")>  _
        D4ServiceTaxpaidRule63
        
        <System.Xml.Serialization.XmlEnumAttribute("D5-Service Tax paid [Rule 6(4A)]")>  _
        D5ServiceTaxpaidRule64A
        
        <System.Xml.Serialization.XmlEnumAttribute("D6-Service Tax paid [Rule 6(4C)]")>  _
        D6ServiceTaxpaidRule64C
        
        <System.Xml.Serialization.XmlEnumAttribute("D7-Service Tax paid [Book Adjustment]")>  _
        D7ServiceTaxpaidBookAdjustment
        
        ''' <summary>
        ''' The E texts have two spaces after Educess, and XmlSerializer accepts only that exact
        ''' spacing.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("E3-Advance Educess  utilized [Rule 6(1A)]")>  _
        E3AdvanceEducessutilizedRule61A
        
        <System.Xml.Serialization.XmlEnumAttribute("E4-Educess  paid [Rule 6(3)]")>  _
        E4EducesspaidRule63
        
        <System.Xml.Serialization.XmlEnumAttribute("E5-Educess  paid [Rule 6(4A)]")>  _
        E5EducesspaidRule64A
        
        <System.Xml.Serialization.XmlEnumAttribute("E6-Educess  paid [Rule 6(4C)]")>  _
        E6EducesspaidRule64C
        
        <System.Xml.Serialization.XmlEnumAttribute("E7-Educess  paid [Book Adjustment]")>  _
        E7EducesspaidBookAdjustment
        
        ''' <summary>
        ''' The F texts write "Sec. and High." with periods, while the G5 and G6 texts spell "Sec
        ''' and Higher" without them, so the two forms do not match each other.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("F3-Advance Sec. and High. Educess  utilized [Rule 6(1A)]")>  _
        F3AdvanceSecandHighEducessutilizedRule61A
        
        <System.Xml.Serialization.XmlEnumAttribute("F4-Sec. and High. Educess  paid [Rule 6(3)]")>  _
        F4SecandHighEducesspaidRule63
        
        <System.Xml.Serialization.XmlEnumAttribute("F5-Sec. and High. Educess  paid [Rule 6(4A)]")>  _
        F5SecandHighEducesspaidRule64A
        
        <System.Xml.Serialization.XmlEnumAttribute("F6-Sec. and High. Educess  paid [Rule 6(4C)]")>  _
        F6SecandHighEducesspaidRule64C
        
        <System.Xml.Serialization.XmlEnumAttribute("F7-Sec. and High. Educess  paid [Book Adjustment]")>  _
        F7SecandHighEducesspaidBookAdjustment
        
        ''' <summary>
        ''' G1 is 16, and the G members rise by one each up to G11 at 26.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("G1-Other amounts paid - Arrears Cash")>  _
        G1OtheramountspaidArrearsCash
        
        <System.Xml.Serialization.XmlEnumAttribute("G2-Other amounts paid - Arrears Credit")>  _
        G2OtheramountspaidArrearsCredit
        
        <System.Xml.Serialization.XmlEnumAttribute("G3-Other amounts paid - Arrears (Educess) Cash")>  _
        G3OtheramountspaidArrearsEducessCash
        
        <System.Xml.Serialization.XmlEnumAttribute("G4-Other amounts paid - Arrears (Educess) Credit")>  _
        G4OtheramountspaidArrearsEducessCredit
        
        <System.Xml.Serialization.XmlEnumAttribute("G5-Other amounts paid - Arrears (Sec and Higher Educess) Cash")>  _
        G5OtheramountspaidArrearsSecandHigherEducessCash
        
        <System.Xml.Serialization.XmlEnumAttribute("G6-Other amounts paid - Arrears (Sec and Higher Educess) Credit")>  _
        G6OtheramountspaidArrearsSecandHigherEducessCredit
        
        <System.Xml.Serialization.XmlEnumAttribute("G7-Other amounts paid - [Rule (73A)]")>  _
        G7OtheramountspaidRule73A
        
        <System.Xml.Serialization.XmlEnumAttribute("G8-Other amounts paid - Interest")>  _
        G8OtheramountspaidInterest
        
        <System.Xml.Serialization.XmlEnumAttribute("G9-Other amounts paid - Penalty")>  _
        G9OtheramountspaidPenalty
        
        ''' <summary>
        ''' G10 is 25, and its text wraps Late Fee in parentheses.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("G10-Other amounts paid - (Late Fee)")>  _
        G10OtheramountspaidLateFee
        
        ''' <summary>
        ''' G11 is the last member; adding new members after it keeps every existing number in
        ''' place.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("G11-Any other amounts paid")>  _
        G11Anyotheramountspaid
    End Enum
End Namespace

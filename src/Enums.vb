''' <summary>
''' Enumerations and small types shared by the return forms and their XML: operators and
''' SingleFilterInfo for filtering on a property, the IST3Form shortcut contract, selection lists
''' for periods, months, payments and schema levels, and, in the ST3V2 and ST3V3 namespaces, enums
''' whose XmlEnum texts set the exact strings XmlSerializer writes and reads. Several type names
''' appear in the root, ST3V2 and ST3V3 namespaces, so code must qualify which one it means. A
''' member given no value is numbered from 0 in declaration order, so an unassigned field holds the
''' first member, e.g. FilterOperator.EqualTo rather than None.
''' </summary>
Public Enum FilterOperator
    EqualTo
    LessThan
    GreaterThan
    None
End Enum

Public Interface IST3Form
    ''' <summary>
    ''' To every ST3 Form UI you need to implement this interface to handle short cuts.
    ''' </summary>
    ''' <param name="Key">The short cut key entered</param>
    ''' <returns>A boolean value indicating whether the key is handled by this form or else passing to the next handler in the chain</returns>
    ''' <remarks>When the control contains any other controls like combo, other buttons, text boxes etc, must call 
    ''' its IsValidChild() method to make it true or false to trap the Insert, Delete, View, Enter keys on View mode as
    ''' the View mode event an InsertMode event etc are also attached with their own handlers using AddHandler.</remarks>
    Function HandleShortCuts(ByVal Key As Shortcut, ByVal Message As String) As Boolean

End Interface

''' <summary>
''' Friend, so only code in this assembly can use it; Provider is 0 and is therefore what an
''' unassigned ShowTab field holds.
''' </summary>
Friend Enum ShowTab
    Provider
    Receiver
End Enum

''' <summary>
''' Being a Structure, each assignment or ByVal pass copies the four fields, so changing a copy
''' leaves the stored filter unchanged, though PropDesc and a reference-type CompareValue still
''' point at the same objects. A new instance has Nothing in the first three fields and EqualTo, not
''' None, as OperatorValue.
''' </summary>
Public Structure SingleFilterInfo
    Public PropName As String
    Public PropDesc As System.ComponentModel.PropertyDescriptor
    Public CompareValue As Object
    Public OperatorValue As FilterOperator
End Structure

''' <summary>
''' Root version with no XML attributes; its twelve member names and their order match
''' ST3V3.T_ASSESSEECONSTITUTION, so converting between the two by name or by integer gives the same
''' member, e.g. Government is 8 in both.
''' </summary>
<Serializable()> Public Enum T_ASSESSEECONSTITUTION
    ProprietorshipIndividual
    LimitedLiabilityPartnership
    RegisteredPublicLimitedCompany
    RegisteredPrivateLimitedCompany
    RegisteredTrust
    SocietyCooperativeSociety
    AFirm
    HinduUndividedFamily
    Government
    AnAssociationofPersonsorBodyofIndividualswhetherincorporatedornot
    ALocalAuthority
    EveryArtificialJuridicalPersonnotfallingwithinanyoftheprecedingsubclauses
End Enum

#Region "ValidationResult"
''' <summary>
''' None is 0, so an unset result reads as no problem; [Error] needs brackets because Error is a
''' Visual Basic keyword.
''' </summary>
<Serializable()> Public Enum ValidationResultType
    None
    Warning
    [Error]
End Enum
#End Region

''' <summary>
''' Monthly is 0 and is what an unset field holds; [Select] is last, at 2, and is bracketed because
''' Select is a keyword.
''' </summary>
<Serializable()> Public Enum enReturnUnitPeriod
    Monthly
    HalfYearly
    [Select]
End Enum

Public Enum enmShowNewOpenPage
    NewOnly
    OpenOnly
    Both
End Enum

''' <summary>
''' Values rise with the name in steps of 100, so a numeric comparison such as version &gt;= FOUR
''' orders them; UNKNOWN is 0, the value of any unset field.
''' </summary>
<Serializable()> Public Enum enmSchemaVersions
    UNKNOWN = 0
    THREE = 300
    FOUR = 400
    FIVE = 500
    SIX = 600
    SEVEN = 700
    EIGHT = 800
    NINE = 900
End Enum

''' <summary>
''' [Select] is -100, apart from the real periods 0 to 2, but an unset field still holds 0, which is
''' April_September, so [Select] has to be assigned explicitly to mean nothing chosen.
''' </summary>
<Serializable()> Public Enum enmST_Return_Period
    [Select] = -100
    April_September = 0  '-- Return No.1 (to be filed on or before 25th May)
    October_March = 1   '-- Return No.2 (to be filed on or before 25th Nov)
    July_September2012_13 = 2  '-- Return No.3 2012 - 2013 (to be filed on or before 25th Feb 2013)/7' Credit for Jan, Feb & Mar shall not be considered per rule 9 of ST Rules 1994
End Enum

#Region "Credit Type Enums"
''' <summary>
''' No member is 0, so a field never assigned holds a value that Enum.IsDefined rejects and ToString
''' prints as "0".
''' </summary>
<Serializable()> Public Enum enmST_Remittance
    [Select] = -100
    ePayment = 1
    BankPayment = 2
End Enum

''' <summary>
''' PleaseSelect is the unset value 0. January to December carry their calendar numbers, so a month
''' number such as DateTime.Month casts straight to a member (3 gives March); the quarters sit at 13
''' to 16 in the order Apr_Jun, Oct_Dec, Jul_Sep, Jan_Mar, so comparing quarter values does not give
''' calendar order.
''' </summary>
<Serializable()> Public Enum enmMONTH_QUARTER
    PleaseSelect = 0
    January = 1
    February = 2
    March = 3
    April = 4
    May = 5
    June = 6
    July = 7
    August = 8
    September = 9
    October = 10
    November = 11
    December = 12
    Apr_Jun = 13
    Oct_Dec = 14
    Jul_Sep = 15
    Jan_Mar = 16
End Enum

''' <summary>
''' First to Sixth are 0 to 5 and Total is 6, so casting a member to Integer gives its position in
''' this list.
''' </summary>
<Serializable()> Public Enum enmRetCol
    First
    Second
    Third
    Fourth
    Fifth
    Sixth
    Total
End Enum
#End Region

#Region "Challan Related Enums"
''' <summary>
''' Values are explicit and not in declaration order: D3 to D7 are 1 to 5, E3 to E7 6 to 10, F3 to
''' F7 11 to 15, G1 to G6 16 to 21, G7 to G11 22 to 26, then sparse values from 270 to 470. Each
''' value is distinct, so a stored number maps back to one member; no member is 0, so an unset field
''' is undefined rather than PleaseSelect.
''' </summary>
<Serializable()> Public Enum enmHDocumentsPayEntry
    ''' <summary>
    ''' Enum.GetValues sorts by unsigned bit pattern, so this negative value comes after 470 in that
    ''' list, not first.
    ''' </summary>
    PleaseSelect = -1230

    'ST-3 Challan
    G1_Other_amounts_paid_Arrears_Cash = 16
    G2_Other_amounts_paid_Arrears_Credit = 17

    G3_Other_amounts_paid_Arrears_Educess_Cash = 18
    G4_Other_amounts_paid_Arrears_Educess_Credit = 19

    G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash = 20
    G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit = 21

    'Advance Payments
    D3_Advance_Service_Tax_utilized_Rule_6_1A = 1
    E3_Advance_Educess_utilized_Rule_6_1A = 6
    F3_Advance_Sec_and_High_Educess_utilized_Rule_6_1A = 11

    'Advance Payments
    D4_Service_Tax_paid_Rule_6_3 = 2
    E4_Educess_paid_Rule_6_3 = 7
    F4_Sec_and_High_Educess_paid_Rule_6_3 = 12

    'Subsequent Payments
    D5_Service_Tax_paid_Rule_6_4A = 3
    E5_Educess_paid_Rule_6_4A = 8
    F5_Sec_and_High_Educess_paid_Rule_6_4A = 13

    'Subsequent Payments - Rule 6(4C)
    D6_Service_Tax_paid_Rule_6_4C = 4
    E6_Educess_paid_Rule_6_4C = 9
    F6_Sec_and_High_Educess_paid_Rule_6_4C = 14

    'Subsequent Payments - Book Adjustment
    D7_Service_Tax_paid_Book_Adjustment = 5
    E7_Educess_paid_Book_Adjustment = 10
    F7_Sec_and_High_Educess_paid_Book_Adjustment = 15

    'Others
    G7_Other_amounts_paid_Rule_73A = 22
    G8_Other_amounts_paid_Interest = 23
    G9_Other_amounts_paid_Penalty = 24
    G10_Other_amounts_paid_Late_Fee = 25
    G11_Any_other_amounts_paid = 26
    ''' <summary>
    ''' From here values jump to 270 and beyond with gaps, so stepping through members by adding 1
    ''' to a value skips most of them.
    ''' </summary>
    G13_Other_amounts_paid_Arrears_SB_Cess_Cash = 270
    G14_Other_amounts_paid_Interest_SB_Cess = 280
    G15_Other_amounts_paid_Penalty_SB_Cess = 290

    'Krishi Kalyan Cess for ST-3 Challan
    G17_Other_amounts_paid_Arrears_KK_Cess_Cash = 291
    G18_Other_amounts_paid_Arrears_KK_Cess_Credit = 292
    G19_Other_amounts_paid_InterestKK_Cess = 293
    G20_Other_amounts_paid_PenaltyKK_Cess = 294

    'Advance Payments for SB-Cess for ST-3 Challan
    DA2_Advance_SB_Cess_utilized_Rule_6_1A = 300
    DA3_SB_Cess_paid_Rule_63 = 310
    DA4_SB_Cess_paid_Rule_64A = 320
    DA4_1_SB_Cess_paid_Rule_64C = 321
    DA5_SB_Cess_paid_Book_Adjustment = 330

    'Advance Payments for KK-Cess for ST-3 Challan
    DB3_Adjustment_towards_KK_Cess_Rule_61A = 430
    DB4_Adjustment_towards_KK_Cess_Rule_63 = 440
    DB5_Adjustment_towards_KK_Cess_Rule_64A = 450
    DB6_Adjustment_towards_KK_Cess_Rule_64C = 460
    DB7_Book_Adjustment_towards_KK_Cess = 470

End Enum

''' <summary>
''' Months and quarters use the same numbers 1 to 16 as enmMONTH_QUARTER, so an integer cast between
''' the two keeps their meaning; PleaseSelect is -100 here against 0 there, and no member here is 0.
''' </summary>
<Serializable()> Public Enum enmHChallanPeriods
    PleaseSelect = -100

    January = 1
    February = 2
    March = 3

    April = 4
    May = 5
    June = 6

    July = 7
    August = 8
    September = 9

    October = 10
    November = 11
    December = 12

    Apr_Jun = 13
    Oct_Dec = 14

    Jul_Sep = 15
    Jan_Mar = 16


End Enum

#End Region

Namespace ST3V2
''' <summary>
''' A member without XmlEnum text is written as its own name, e.g. April; Item maps to the empty
''' string, so an empty element deserializes to Item. AnonymousType:=True ties the enum to a type
''' declared inline in the schema.
''' </summary>
<Serializable(), _
 System.Xml.Serialization.XmlType(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
Public Enum ADVANCEPAYMENTCHALLANNUMBERMonth
    <System.Xml.Serialization.XmlEnumAttribute("")> Item
    April
    May
    June
    <System.Xml.Serialization.XmlEnumAttribute("Apr-Jun")> AprJun
End Enum

''' <summary>
''' The root name only applies when a value of this enum is serialized on its own; Yes and No are
''' written as those words.
''' </summary>
<Serializable(), _
 System.Xml.Serialization.XmlRootAttribute("BENEFIT-EXEMPTION-NOTIFICATION", [Namespace]:="", IsNullable:=False), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
Public Enum AT_BOOLEAN
    Yes
    No
End Enum

''' <summary>
''' Same four members in the same order as ADVANCEPAYMENTCHALLANNUMBERMonth, CHALLANNUMBERMonth and
''' this namespace's MONTH_QUARTER, so an integer cast between them keeps the meaning, though they
''' are separate types.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum CHALLANNUMBERCENVATMonth
    <System.Xml.Serialization.XmlEnumAttribute("")> Item
    April
    May
    June
    <System.Xml.Serialization.XmlEnumAttribute("Apr-Jun")> AprJun
End Enum

<Serializable(), _
 System.Xml.Serialization.XmlType(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
Public Enum CHALLANNUMBERMonth
    <System.Xml.Serialization.XmlEnumAttribute("")> Item
    April
    May
    June
    <System.Xml.Serialization.XmlEnumAttribute("Apr-Jun")> AprJun
End Enum

<Serializable(), _
 System.Xml.Serialization.XmlRootAttribute("LARGE-TAXPAYER", [Namespace]:="", IsNullable:=False), _
 System.Xml.Serialization.XmlType(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
Public Enum LARGETAXPAYER
    Yes
    No
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum MONTH_QUARTER
    <System.Xml.Serialization.XmlEnumAttribute("")> Item
    April
    May
    June
    <System.Xml.Serialization.XmlEnumAttribute("Apr-Jun")> AprJun
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum RETURNReturnType
    ST3
End Enum

''' <summary>
''' Yes is the only member and is 0, so an unset field already holds Yes.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlRootAttribute("SINGL-RET-IND", [Namespace]:="", IsNullable:=False), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum SINGLRETIND
    Yes
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum STRATEWISEBREAKUPSpecified
    Yes
    No
End Enum

''' <summary>
''' The single member is written as April-June; the ST3V3 enum of the same name writes
''' July-September instead.
''' </summary>
<Serializable(), _
 System.Xml.Serialization.XmlType("ST_RETURN-PERIOD"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
Public Enum ST_RETURNPERIOD
    <System.Xml.Serialization.XmlEnumAttribute("April-June")> AprilJune
End Enum

''' <summary>
''' A smaller set than the EvsaTia and ST3V3 versions. Proprietorship, Partnership and Others exist
''' only here, so a conversion by name fails for them.
''' </summary>
<Serializable(), _
 System.Xml.Serialization.XmlType("T_ASSESSEE-CONSTITUTION"), _
 System.Xml.Serialization.XmlRootAttribute("ASSESSEE-CONSTITUTION", [Namespace]:="", IsNullable:=False), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
Public Enum T_ASSESSEECONSTITUTION
    ''' <summary>
    ''' Cast by integer, each member lands on the root or ST3V3 member at the same position:
    ''' Proprietorship (0) becomes ProprietorshipIndividual, Partnership (1)
    ''' LimitedLiabilityPartnership and Others (6) AFirm.
    ''' </summary>
    Proprietorship
    Partnership
    <System.Xml.Serialization.XmlEnumAttribute("Registered Public Limited Company")> RegisteredPublicLimitedCompany
    <System.Xml.Serialization.XmlEnumAttribute("Registered Private Limited Company")> RegisteredPrivateLimitedCompany
    <System.Xml.Serialization.XmlEnumAttribute("Registered Trust")> RegisteredTrust
    ''' <summary>
    ''' Written as Society/Cooperative Society, while the ST3V3 member writes Society/Co-operative
    ''' Society, so this value in XML from one version is not read by the other.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("Society/Cooperative Society")> SocietyCooperativeSociety
    Others
End Enum

<Serializable(), _
 System.Xml.Serialization.XmlType(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
Public Enum T_GENERAL_DATA_FOURDuration
    ''' <summary>
    ''' No XmlEnum text on these durations, so they are written with the underscore, e.g. Apr_Oct,
    ''' whereas ST3V3 durations use hyphenated texts such as Jul-Jan.
    ''' </summary>
    Apr_Oct
    Jun_Dec
    May_Nov
End Enum

<Serializable(), _
 System.Xml.Serialization.XmlType(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
Public Enum T_GENERAL_DATA_ONEDescription
    Total
End Enum

<Serializable(), _
 System.Xml.Serialization.XmlType(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
Public Enum T_GENERAL_DATA_ONEDuration
    Apr_Oct
    Jun_Dec
    May_Nov
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum T_GENERAL_DATA_PAYABLEDescription
    Total
End Enum

<Serializable(), _
 System.Xml.Serialization.XmlType(AnonymousType:=True), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
Public Enum T_GENERAL_DATA_PAYABLEDuration
    Apr_Oct
    Jun_Dec
    May_Nov
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum T_GENERAL_DATA_TWODuration
    Apr_Oct
    Jun_Dec
    May_Nov
End Enum

<Serializable(), _
 System.Xml.Serialization.XmlRootAttribute("PAYMENT-TYPE", [Namespace]:="", IsNullable:=False), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
Public Enum T_PAYMENT_TYPE
    ''' <summary>
    ''' Item is 0 and maps to the empty string. XmlSerializer matches these texts exactly when
    ''' reading, so each must be reproduced character for character, including spacing, brackets and
    ''' case.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("")> Item
    <System.Xml.Serialization.XmlEnumAttribute("Advance Service Tax utilized [Rule 6(1A)]")> AdvanceServiceTaxutilizedRule61A
    <System.Xml.Serialization.XmlEnumAttribute("Service Tax paid [Rule 6(3)]")> ServiceTaxpaidRule63
    <System.Xml.Serialization.XmlEnumAttribute("Service Tax paid [Rule 6(4A)]")> ServiceTaxpaidRule64A
    <System.Xml.Serialization.XmlEnumAttribute("Advance Educess utilized [Rule 6(1A)]")> AdvanceEducessutilizedRule61A
    <System.Xml.Serialization.XmlEnumAttribute("Educess paid [Rule 6(3)]")> EducesspaidRule63
    <System.Xml.Serialization.XmlEnumAttribute("Educess paid [Rule 6(4A)]")> EducesspaidRule64A
    <System.Xml.Serialization.XmlEnumAttribute("Advance Sec.& High. Educess utilized [Rule 6(1A)]")> AdvanceSecHighEducessutilizedRule61A
    <System.Xml.Serialization.XmlEnumAttribute("Sec. & High. Educess paid [Rule 6(3)]")> SecHighEducesspaidRule63
    <System.Xml.Serialization.XmlEnumAttribute("Sec.& High. Educess paid [Rule6(4A)]")> SecHighEducesspaidRule64A
    <System.Xml.Serialization.XmlEnumAttribute("other amounts paid - Arrears Cash")> otheramountspaidArrearsCash
    <System.Xml.Serialization.XmlEnumAttribute("Other amounts paid - Arrears Credit")> OtheramountspaidArrearsCredit
    <System.Xml.Serialization.XmlEnumAttribute("Other amounts paid - Arrears (Educess) Cash")> OtheramountspaidArrearsEducessCash
    <System.Xml.Serialization.XmlEnumAttribute("Other amounts paid - Arrears (Educess) Credit")> OtheramountspaidArrearsEducessCredit
    <System.Xml.Serialization.XmlEnumAttribute("Other amounts paid - Arrears (Sec & Higher Educess) Cash")> OtheramountspaidArrearsSecHigherEducessCash
    <System.Xml.Serialization.XmlEnumAttribute("Other amounts paid - Arrears (Sec & Higher Educess) Credit")> OtheramountspaidArrearsSecHigherEducessCredit
    <System.Xml.Serialization.XmlEnumAttribute("Other amounts paid - Interest")> OtheramountspaidInterest
    <System.Xml.Serialization.XmlEnumAttribute("Other amounts paid - Penalty")> OtheramountspaidPenalty
    ''' <summary>
    ''' Declared last, so its value is 18, far from AdvanceServiceTaxutilizedRule61A at 1.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("Advance Service Tax paid [Rule 6(1A)]")> AdvanceServiceTaxpaidRule61A
End Enum
End Namespace

Namespace ST3V3
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlRootAttribute("BENEFIT-EXEMPTION-NOTIFICATION", [Namespace]:="", IsNullable:=False)> _
Public Enum AT_BOOLEAN
    Yes
    No
End Enum

''' <summary>
''' Writes the single letters Y and N, unlike the Yes/No enums around it; Y is 0.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
Public Enum AT_BOOLEAN_YN
    Y
    N
End Enum

''' <summary>
''' Order differs from MONTH_QUARTER below: here JulSep is 1 and July 2, there July is 1 and JulSep
''' 4, so an integer cast between them changes the meaning while a conversion by name does not.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("FOR-MONTH", [Namespace]:="", IsNullable:=False)> _
Public Enum FORMONTH
    <System.Xml.Serialization.XmlEnumAttribute("")> Item
    <System.Xml.Serialization.XmlEnumAttribute("Jul-Sep")> JulSep
    July
    August
    September
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("LARGE-TAXPAYER", [Namespace]:="", IsNullable:=False)> _
Public Enum LARGETAXPAYER
    Yes
    No
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Enum MONTH_QUARTER
    <System.Xml.Serialization.XmlEnumAttribute("")> Item
    July
    August
    September
    <System.Xml.Serialization.XmlEnumAttribute("Jul-Sep")> JulSep
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("ORIGINAL-RET-IND", [Namespace]:="", IsNullable:=False)> _
Public Enum ORIGINALRETIND
    Yes
    No
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum RETURNReturnType
    ST3
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("REVISED-RET-IND", [Namespace]:="", IsNullable:=False)> _
Public Enum REVISEDRETIND
    Yes
    No
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum STADVLRMRATEWISEBREAKUPSpecified
    Yes
    No
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum STRATEWISEBREAKUPSpecified
    Yes
    No
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum STSPECRATEWISEBREAKUPSpecified
    Yes
    No
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType("ST_RETURN-PERIOD")> _
Public Enum ST_RETURNPERIOD
    <System.Xml.Serialization.XmlEnumAttribute("July-September")> JulySeptember
End Enum

''' <summary>
''' Names and order match the root T_ASSESSEECONSTITUTION, while these texts give the spaced,
''' punctuated strings the XML carries; Government has none and is written as its name.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType("T_ASSESSEE-CONSTITUTION"), _
 System.Xml.Serialization.XmlRootAttribute("ASSESSEE-CONSTITUTION", [Namespace]:="", IsNullable:=False)> _
Public Enum T_ASSESSEECONSTITUTION
    <System.Xml.Serialization.XmlEnumAttribute("Proprietorship/Individual")> ProprietorshipIndividual
    <System.Xml.Serialization.XmlEnumAttribute("Limited Liability Partnership")> LimitedLiabilityPartnership
    <System.Xml.Serialization.XmlEnumAttribute("Registered Public Limited Company")> RegisteredPublicLimitedCompany
    <System.Xml.Serialization.XmlEnumAttribute("Registered Private Limited Company")> RegisteredPrivateLimitedCompany
    <System.Xml.Serialization.XmlEnumAttribute("Registered Trust")> RegisteredTrust
    <System.Xml.Serialization.XmlEnumAttribute("Society/Co-operative Society")> SocietyCooperativeSociety
    <System.Xml.Serialization.XmlEnumAttribute("A Firm")> AFirm
    <System.Xml.Serialization.XmlEnumAttribute("Hindu Undivided Family")> HinduUndividedFamily
    Government
    <System.Xml.Serialization.XmlEnumAttribute("An Association of Persons or Body of Individuals, whether incorporated or not")> AnAssociationofPersonsorBodyofIndividualswhetherincorporatedornot
    <System.Xml.Serialization.XmlEnumAttribute("A Local Authority")> ALocalAuthority
    <System.Xml.Serialization.XmlEnumAttribute("Every Artificial Juridical Person, not falling within any of the preceding sub-clauses")> EveryArtificialJuridicalPersonnotfallingwithinanyoftheprecedingsubclauses
End Enum

''' <summary>
''' Every Duration enum in this namespace holds JulJan, AugFeb and SepMar as 0, 1 and 2, written
''' hyphenated, and each Description enum holds only Total.
''' </summary>
<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum T_GENERAL_DATA_FIVEDescription
    Total
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum T_GENERAL_DATA_FIVEDuration
    <System.Xml.Serialization.XmlEnumAttribute("Jul-Jan")> JulJan
    <System.Xml.Serialization.XmlEnumAttribute("Aug-Feb")> AugFeb
    <System.Xml.Serialization.XmlEnumAttribute("Sep-Mar")> SepMar
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum T_GENERAL_DATA_FOURDuration
    <System.Xml.Serialization.XmlEnumAttribute("Jul-Jan")> JulJan
    <System.Xml.Serialization.XmlEnumAttribute("Aug-Feb")> AugFeb
    <System.Xml.Serialization.XmlEnumAttribute("Sep-Mar")> SepMar
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum T_GENERAL_DATA_ONEDescription
    Total
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum T_GENERAL_DATA_ONEDuration
    <System.Xml.Serialization.XmlEnumAttribute("Jul-Jan")> JulJan
    <System.Xml.Serialization.XmlEnumAttribute("Aug-Feb")> AugFeb
    <System.Xml.Serialization.XmlEnumAttribute("Sep-Mar")> SepMar
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum T_GENERAL_DATA_PAYABLEDescription
    Total
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum T_GENERAL_DATA_PAYABLEDuration
    <System.Xml.Serialization.XmlEnumAttribute("Jul-Jan")> JulJan
    <System.Xml.Serialization.XmlEnumAttribute("Aug-Feb")> AugFeb
    <System.Xml.Serialization.XmlEnumAttribute("Sep-Mar")> SepMar
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum T_GENERAL_DATA_SPECDescription
    Total
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum T_GENERAL_DATA_SPECDuration
    <System.Xml.Serialization.XmlEnumAttribute("Jul-Jan")> JulJan
    <System.Xml.Serialization.XmlEnumAttribute("Aug-Feb")> AugFeb
    <System.Xml.Serialization.XmlEnumAttribute("Sep-Mar")> SepMar
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum T_GENERAL_DATA_THREEDescription
    Total
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum T_GENERAL_DATA_THREEDuration
    <System.Xml.Serialization.XmlEnumAttribute("Jul-Jan")> JulJan
    <System.Xml.Serialization.XmlEnumAttribute("Aug-Feb")> AugFeb
    <System.Xml.Serialization.XmlEnumAttribute("Sep-Mar")> SepMar
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum T_GENERAL_DATA_TWODescription
    Total
End Enum

<Serializable(), System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.Xml.Serialization.XmlType(AnonymousType:=True)> _
Public Enum T_GENERAL_DATA_TWODuration
    <System.Xml.Serialization.XmlEnumAttribute("Jul-Jan")> JulJan
    <System.Xml.Serialization.XmlEnumAttribute("Aug-Feb")> AugFeb
    <System.Xml.Serialization.XmlEnumAttribute("Sep-Mar")> SepMar
End Enum
End Namespace

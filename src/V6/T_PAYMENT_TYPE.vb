''' <summary>
''' The V6 payment types of a source document (DESC-PAYMENT-TYPE): the V5 list with the SB cess
''' Rule 6(4C) entry and the Krishi Kalyan cess entries added.
''' </summary>
Namespace V6

    <Serializable()> _
    <Xml.Serialization.XmlRootAttribute("DESC-PAYMENT-TYPE", Namespace:="", IsNullable:=False)> _
    Public Enum T_PAYMENT_TYPE
        <Xml.Serialization.XmlEnum("")> _
        Item
        <Xml.Serialization.XmlEnum("D3-Advance Service Tax utilized [Rule 6(1A)]")> _
        D3AdvanceServiceTaxutilizedRule61A
        <Xml.Serialization.XmlEnum("D4-Service Tax paid [Rule 6(3)]")> _
        D4ServiceTaxpaidRule63
        <Xml.Serialization.XmlEnum("D5-Service Tax paid [Rule 6(4A)]")> _
        D5ServiceTaxpaidRule64A
        <Xml.Serialization.XmlEnum("D6-Service Tax paid [Rule 6(4C)]")> _
        D6ServiceTaxpaidRule64C
        <Xml.Serialization.XmlEnum("D7-Service Tax paid [Book Adjustment]")> _
        D7ServiceTaxpaidBookAdjustment
        <Xml.Serialization.XmlEnum("DA2-Advance SB Cess utilized [Rule 6(1A)]")> _
        DA2AdvanceSBCessutilizedRule61A
        <Xml.Serialization.XmlEnum("DA3-SB Cess paid [Rule 6(3)]")> _
        DA3SBCesspaidRule63
        <Xml.Serialization.XmlEnum("DA4-SB Cess paid [Rule 6(4A)]")> _
        DA4SBCesspaidRule64A
        <Xml.Serialization.XmlEnum("DA5-SB Cess paid [Book Adjustment]")> _
        DA5SBCesspaidBookAdjustment
        <Xml.Serialization.XmlEnum("E3-Advance Educess  utilized [Rule 6(1A)]")> _
        E3AdvanceEducessutilizedRule61A
        <Xml.Serialization.XmlEnum("E4-Educess  paid [Rule 6(3)]")> _
        E4EducesspaidRule63
        <Xml.Serialization.XmlEnum("E5-Educess  paid [Rule 6(4A)]")> _
        E5EducesspaidRule64A
        <Xml.Serialization.XmlEnum("E6-Educess  paid [Rule 6(4C)]")> _
        E6EducesspaidRule64C
        <Xml.Serialization.XmlEnum("E7-Educess  paid [Book Adjustment]")> _
        E7EducesspaidBookAdjustment
        <Xml.Serialization.XmlEnum("F3-Advance Sec. and High. Educess  utilized [Rule 6(1A)]")> _
        F3AdvanceSecandHighEducessutilizedRule61A
        <Xml.Serialization.XmlEnum("F4-Sec. and High. Educess  paid [Rule 6(3)]")> _
        F4SecandHighEducesspaidRule63
        <Xml.Serialization.XmlEnum("F5-Sec. and High. Educess  paid [Rule 6(4A)]")> _
        F5SecandHighEducesspaidRule64A
        <Xml.Serialization.XmlEnum("F6-Sec. and High. Educess  paid [Rule 6(4C)]")> _
        F6SecandHighEducesspaidRule64C
        <Xml.Serialization.XmlEnum("F7-Sec. and High. Educess  paid [Book Adjustment]")> _
        F7SecandHighEducesspaidBookAdjustment
        <Xml.Serialization.XmlEnum("G1-Other amounts paid - Arrears Cash")> _
        G1OtheramountspaidArrearsCash
        <Xml.Serialization.XmlEnum("G2-Other amounts paid - Arrears Credit")> _
        G2OtheramountspaidArrearsCredit
        <Xml.Serialization.XmlEnum("G3-Other amounts paid - Arrears (Educess) Cash")> _
        G3OtheramountspaidArrearsEducessCash
        <Xml.Serialization.XmlEnum("G4-Other amounts paid - Arrears (Educess) Credit")> _
        G4OtheramountspaidArrearsEducessCredit
        <Xml.Serialization.XmlEnum("G5-Other amounts paid - Arrears (Sec and Higher Educess) Cash")> _
        G5OtheramountspaidArrearsSecandHigherEducessCash
        <Xml.Serialization.XmlEnum("G6-Other amounts paid - Arrears (Sec and Higher Educess) Credit")> _
        G6OtheramountspaidArrearsSecandHigherEducessCredit
        <Xml.Serialization.XmlEnum("G7-Other amounts paid - [Rule (73A)]")> _
        G7OtheramountspaidRule73A
        <Xml.Serialization.XmlEnum("G8-Other amounts paid - Interest")> _
        G8OtheramountspaidInterest
        <Xml.Serialization.XmlEnum("G9-Other amounts paid - Penalty")> _
        G9OtheramountspaidPenalty
        <Xml.Serialization.XmlEnum("G10-Other amounts paid - (Late Fee)")> _
        G10OtheramountspaidLateFee
        <Xml.Serialization.XmlEnum("G11-Any other amounts paid")> _
        G11Anyotheramountspaid
        <Xml.Serialization.XmlEnum("G13-Other amounts paid - Arrears (SB Cess) Cash")> _
        G13OtheramountspaidArrearsSBCessCash
        <Xml.Serialization.XmlEnum("G14-Other amounts paid - Interest(SB Cess)")> _
        G14OtheramountspaidInterestSBCess
        <Xml.Serialization.XmlEnum("G15-Other amounts paid - Penalty(SB Cess)")> _
        G15OtheramountspaidPenaltySBCess
        <Xml.Serialization.XmlEnum("DA4.1-SB Cess paid [Rule 6(4C)]")> _
        DA41SBCesspaidRule64C
        <Xml.Serialization.XmlEnum("DB3-Adjustment towards KK Cess [Rule 6(1A)]")> _
        DB3AdjustmenttowardsKKCessRule61A
        <Xml.Serialization.XmlEnum("DB4-Adjustment towards KK Cess [Rule 6(3)]")> _
        DB4AdjustmenttowardsKKCessRule63
        <Xml.Serialization.XmlEnum("DB5-Adjustment towards KK Cess [Rule 6(4A)]")> _
        DB5AdjustmenttowardsKKCessRule64A
        <Xml.Serialization.XmlEnum("DB6-Adjustment towards KK Cess [Rule 6(4C)]")> _
        DB6AdjustmenttowardsKKCessRule64C
        <Xml.Serialization.XmlEnum("DB7-Book Adjustment towards KK Cess")> _
        DB7BookAdjustmenttowardsKKCess
        <Xml.Serialization.XmlEnum("G17-Other amounts paid - Arrears (KK Cess) Cash")> _
        G17OtheramountspaidArrearsKKCessCash
        <Xml.Serialization.XmlEnum("G19-Other amounts paid - Interest(KK Cess)")> _
        G19OtheramountspaidInterestKKCess
        <Xml.Serialization.XmlEnum("G20-Other amounts paid - Penalty(KK Cess)")> _
        G20OtheramountspaidPenaltyKKCess
    End Enum

End Namespace

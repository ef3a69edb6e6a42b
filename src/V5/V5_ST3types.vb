' Declares the enums that XmlSerializer uses for fixed XML texts in the V5 namespace. These are
' separate types from the V4 ones, though many share names and members with them. Each member's
' number is its place in the list from 0, and 0 is what an unset field writes. A member with
' XmlEnumAttribute uses that exact text and the others use their own names. Unknown text makes
' reading throw InvalidOperationException.
Imports System.Xml.Serialization

Namespace V5
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlRootAttribute("BENEFIT-EXEMPTION-NOTIFICATION", [Namespace]:="", IsNullable:=False),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    Public Enum AT_BOOLEAN
        
        ''' <summary>
        ''' This type has the same members and default as AT_BOOLEAN in EvsaTia.V4 but is separate
        ''' from it. Yes is 0, so an unset field writes Yes.
        ''' </summary>
        Yes
        
        ''' <summary>
        ''' No is 1. There is no empty member, so empty text fails to read.
        ''' </summary>
        No
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlRootAttribute("RULE-SIX-THREE-ONE", [Namespace]:="", IsNullable:=False),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    Public Enum AT_BOOLEAN_V5
        
        ''' <summary>
        ''' Yes is 0 and No is 1, as in AT_BOOLEAN in this namespace, so Yes is still what an unset
        ''' field writes.
        ''' </summary>
        Yes
        
        No
        
        ''' <summary>
        ''' Item is 2 and writes empty text only when it is set explicitly; empty text reads back as
        ''' Item.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("")>  _
        Item
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    Public Enum AT_BOOLEAN_YN
        
        ''' <summary>
        ''' Y is 0 and is the default. With no XmlType name given, the type keeps its own name.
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
        ''' Item is 0 and writes empty text when the field is unset. January to December follow at 1
        ''' to 12, matching their place in the year.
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
        
        ''' <summary>
        ''' The quarters sit at 13 to 16 in the order Apr-Jun, Oct-Dec, Jul-Sep, Jan-Mar, so Jan-Mar
        ''' is 16.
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
        
        Yes
        
        No
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)>  _
    Public Enum MONTH_QUARTER
        
        ''' <summary>
        ''' XmlRootAttribute gives no element name, so the type name becomes the root element. The
        ''' members and numbers match FORMONTH in this namespace.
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
        
        Yes
        
        No
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    Public Enum RETURNReturnType
        
        ''' <summary>
        ''' ST3 is the only member, so any field of this type writes ST3 and no other text reads.
        ''' </summary>
        ST3
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.Xml.Serialization.XmlRootAttribute("REVISED-RET-IND", [Namespace]:="", IsNullable:=False)>  _
    Public Enum REVISEDRETIND
        
        Yes
        
        No
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
    Public Enum STADVLRMRATEWISEBREAKUPSpecified
        
        ''' <summary>
        ''' Despite the Specified ending, this enum is read and written as Yes or No text. Yes is 0
        ''' and is the default.
        ''' </summary>
        Yes
        
        No
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    Public Enum STRATEWISEBREAKUPSpecified
        
        ''' <summary>
        ''' Yes is 0 and No is 1, the same as in the other two Specified enums here.
        ''' </summary>
        Yes
        
        No
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
    Public Enum STSPECRATEWISEBREAKUPSpecified
        
        Yes
        
        No
    End Enum
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="ST_RETURN-PERIOD")>  _
    Public Enum ST_RETURNPERIOD
        
        ''' <summary>
        ''' The XML type name ST_RETURN-PERIOD holds a hyphen. AprilSeptember is 0, so an unset
        ''' period writes April-September, and OctoberMarch is 1.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("April-September")>  _
        AprilSeptember
        
        <System.Xml.Serialization.XmlEnumAttribute("October-March")>  _
        OctoberMarch
    End Enum
End Namespace

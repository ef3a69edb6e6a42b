' Binds the root element AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICES, in no namespace, for
' XmlSerializer. Each AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICE child element becomes one
' T_GENERAL_DATA_PAYABLE entry in a single array, in the order the children appear.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICES", [Namespace]:="", IsNullable:=false)>  _
Public Class AMTTAXPROVISORULESIXONESERVICES
    
    Private aMTTAXPROVISORULESIXONESERVICEField() As T_GENERAL_DATA_PAYABLE
    
    <System.Xml.Serialization.XmlElementAttribute("AMT-TAX-PROVISO-RULE-SIX-ONE-SERVICE")>  _
    Public Property AMTTAXPROVISORULESIXONESERVICE() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTTAXPROVISORULESIXONESERVICEField
        End Get
        Set
            ' The setter stores the caller's array reference, not a copy, so later edits to that
            ' array show up when the object is serialized.
            Me.aMTTAXPROVISORULESIXONESERVICEField = value
        End Set
    End Property
End Class
End Namespace

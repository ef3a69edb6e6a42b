' Binds the XML root element AMT-TAX-PROVIDED-SERVICES, in no namespace, for XmlSerializer. Its
' only state is an array of T_GENERAL_DATA_PAYABLE items, one for each AMT-TAX-PROVIDED-SERVICE
' child, kept in document order.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("AMT-TAX-PROVIDED-SERVICES", [Namespace]:="", IsNullable:=false)>  _
Public Class AMTTAXPROVIDEDSERVICES
    
    Private aMTTAXPROVIDEDSERVICEField() As T_GENERAL_DATA_PAYABLE
    
    ''' <summary>
    ''' Because the array carries XmlElementAttribute, each item is written as its own sibling child
    ''' element, with no wrapper element around them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AMT-TAX-PROVIDED-SERVICE")>  _
    Public Property AMTTAXPROVIDEDSERVICE() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTTAXPROVIDEDSERVICEField
        End Get
        Set
            Me.aMTTAXPROVIDEDSERVICEField = value
        End Set
    End Property
End Class
End Namespace

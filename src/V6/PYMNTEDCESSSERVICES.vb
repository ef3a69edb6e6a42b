' Binds the root element PYMNT-ED-CESS-SERVICES, in no namespace, to an array of
' T_GENERAL_DATA_TWO entries. Each entry maps to one PYMNT-ED-CESS-SERVICE child element.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("PYMNT-ED-CESS-SERVICES", [Namespace]:="", IsNullable:=false)>  _
Public Class PYMNTEDCESSSERVICES
    
    Private pYMNTEDCESSSERVICEField() As T_GENERAL_DATA_TWO
    
    ''' <summary>
    ''' Items are written as repeated PYMNT-ED-CESS-SERVICE siblings, in array order, with no
    ''' enclosing element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PYMNT-ED-CESS-SERVICE")>  _
    Public Property PYMNTEDCESSSERVICE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTEDCESSSERVICEField
        End Get
        Set
            Me.pYMNTEDCESSSERVICEField = value
        End Set
    End Property
End Class
End Namespace

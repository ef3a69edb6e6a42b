' Maps the TAXABLE-SERVICES XML element, in no namespace, for XmlSerializer, so that each
' TAXABLE-SERVICE child element becomes one item of a TAXABLESERVICE array.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="", IsNullable:=False, ElementName:="TAXABLE-SERVICES")> _
Public Class TAXABLESERVICES

    ''' <summary>
    ''' The attribute sets the element name TAXABLE-SERVICE for every item, and the items are
    ''' written as siblings with no wrapper element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("TAXABLE-SERVICE")> _
    Public Property TAXABLESERVICE() As TAXABLESERVICE()
        Get
            Return Me.tAXABLESERVICEField
        End Get
        Set(ByVal value As TAXABLESERVICE())
            Me.tAXABLESERVICEField = value
        End Set
    End Property
    Private tAXABLESERVICEField() As TAXABLESERVICE
End Class
End Namespace

' Binds the root element GR-TAXABLE-VALUES, in no namespace, for XmlSerializer. Each
' GR-TAXABLE-VALUE child becomes one T_GENERAL_DATA_TWO entry in a single array.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("GR-TAXABLE-VALUES", [Namespace]:="", IsNullable:=false)>  _
Public Class GRTAXABLEVALUES
    
    Private gRTAXABLEVALUEField() As T_GENERAL_DATA_TWO
    
    ''' <summary>
    ''' Items are written as repeated GR-TAXABLE-VALUE siblings in array order, with no enclosing
    ''' array element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("GR-TAXABLE-VALUE")>  _
    Public Property GRTAXABLEVALUE() As T_GENERAL_DATA_TWO()
        Get
            Return Me.gRTAXABLEVALUEField
        End Get
        Set
            Me.gRTAXABLEVALUEField = value
        End Set
    End Property
End Class
End Namespace

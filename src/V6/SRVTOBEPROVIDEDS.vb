' Binds the root element SRV-TOBE-PROVIDEDS, in no namespace, for XmlSerializer. Each
' SRV-TOBE-PROVIDED child becomes one T_GENERAL_DATA_PAYABLE entry, in document order.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SRV-TOBE-PROVIDEDS", [Namespace]:="", IsNullable:=false)>  _
Public Class SRVTOBEPROVIDEDS
    
    Private sRVTOBEPROVIDEDField() As T_GENERAL_DATA_PAYABLE
    
    ''' <summary>
    ''' Items are written as repeated SRV-TOBE-PROVIDED siblings with no enclosing array element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SRV-TOBE-PROVIDED")>  _
    Public Property SRVTOBEPROVIDED() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sRVTOBEPROVIDEDField
        End Get
        Set
            Me.sRVTOBEPROVIDEDField = value
        End Set
    End Property
End Class
End Namespace

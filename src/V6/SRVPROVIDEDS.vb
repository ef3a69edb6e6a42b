' Binds the root element SRV-PROVIDEDS, in no namespace, to an array of T_GENERAL_DATA_PAYABLE
' entries. Each entry maps to one SRV-PROVIDED child element.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SRV-PROVIDEDS", [Namespace]:="", IsNullable:=false)>  _
Public Class SRVPROVIDEDS
    
    Private sRVPROVIDEDField() As T_GENERAL_DATA_PAYABLE
    
    <System.Xml.Serialization.XmlElementAttribute("SRV-PROVIDED")>  _
    Public Property SRVPROVIDED() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.sRVPROVIDEDField
        End Get
        Set
            ' The assigned array is stored by reference, so the caller and this object share the
            ' same items.
            Me.sRVPROVIDEDField = value
        End Set
    End Property
End Class
End Namespace

' Binds the root element SOURCE-DOCUMENT-DETAILS, in no namespace, for XmlSerializer. Each
' SOURCE-DOCUMENT-DETAIL child is deserialized as one SOURCEDOCUMENTDETAIL object in a single
' array.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SOURCE-DOCUMENT-DETAILS", [Namespace]:="", IsNullable:=false)>  _
Public Class SOURCEDOCUMENTDETAILS
    
    Private sOURCEDOCUMENTDETAILField() As SOURCEDOCUMENTDETAIL
    
    ''' <summary>
    ''' The property shares its name with its element type. Each item is written as an unwrapped
    ''' SOURCE-DOCUMENT-DETAIL sibling, in array order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SOURCE-DOCUMENT-DETAIL")>  _
    Public Property SOURCEDOCUMENTDETAIL() As SOURCEDOCUMENTDETAIL()
        Get
            Return Me.sOURCEDOCUMENTDETAILField
        End Get
        Set
            Me.sOURCEDOCUMENTDETAILField = value
        End Set
    End Property
End Class
End Namespace

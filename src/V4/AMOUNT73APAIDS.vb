' Serializes the AMOUNT-73A-PAIDS element as a flat run of AMOUNT-73A-PAID children, each backed
' by one T_GENERAL_DATA_ONE entry in the single array field.
Namespace V4
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("AMOUNT-73A-PAIDS", Namespace:="", IsNullable:=false)>  _
Partial Public Class AMOUNT73APAIDS
    
    Private aMOUNT73APAIDField() As T_GENERAL_DATA_ONE
    
    ''' <summary>
    ''' The order of entries in the array is the order in which the children appear in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AMOUNT-73A-PAID")>  _
    Public Property AMOUNT73APAID() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aMOUNT73APAIDField
        End Get
        Set
            Me.aMOUNT73APAIDField = value
        End Set
    End Property
End Class
End Namespace

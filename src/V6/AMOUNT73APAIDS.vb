' Models AMOUNT-73A-PAIDS as a list of T_GENERAL_DATA_ONE entries for XmlSerializer, with one
' child element per array entry and no other logic between the XML and the array.
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Serialization

Namespace V6
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("AMOUNT-73A-PAIDS", [Namespace]:="", IsNullable:=false)>  _
    Public Class AMOUNT73APAIDS
        
        Private aMOUNT73APAIDField() As T_GENERAL_DATA_ONE
        
        ''' <summary>
        ''' No wrapper element is added: the entries appear as AMOUNT-73A-PAID siblings directly
        ''' inside the root, in array order.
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

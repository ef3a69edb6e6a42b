' Binds the root element PYMNT-ED-CESS-GOODS, in no namespace, for XmlSerializer. Each
' PYMNT-ED-CESS-GOOD child becomes one T_GENERAL_DATA_TWO entry. The Imports line is not needed,
' because every attribute below is written with its full namespace.
Imports System.Xml.Serialization

Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("PYMNT-ED-CESS-GOODS", [Namespace]:="", IsNullable:=false)>  _
Public Class PYMNTEDCESSGOODS
    
    Private pYMNTEDCESSGOODField() As T_GENERAL_DATA_TWO
    
    <System.Xml.Serialization.XmlElementAttribute("PYMNT-ED-CESS-GOOD")>  _
    Public Property PYMNTEDCESSGOOD() As T_GENERAL_DATA_TWO()
        Get
            Return Me.pYMNTEDCESSGOODField
        End Get
        Set
            ' The setter stores the caller's array reference rather than a copy.
            Me.pYMNTEDCESSGOODField = value
        End Set
    End Property
End Class
End Namespace

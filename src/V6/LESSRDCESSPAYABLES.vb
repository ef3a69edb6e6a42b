' Maps LESS-RD-CESS-PAYABLES to a list of T_GENERAL_DATA_FIVE entries, which XmlSerializer turns
' into repeated LESS-RD-CESS-PAYABLE child elements and back.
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
     System.Xml.Serialization.XmlRootAttribute("LESS-RD-CESS-PAYABLES", [Namespace]:="", IsNullable:=false)>  _
    Public Class LESSRDCESSPAYABLES
        
        Private lESSRDCESSPAYABLEField() As T_GENERAL_DATA_FIVE
        
        ''' <summary>
        ''' Entries appear in array order with no wrapper element, and assigning Nothing or an empty
        ''' array both produce a root with no children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("LESS-RD-CESS-PAYABLE")>  _
        Public Property LESSRDCESSPAYABLE() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.lESSRDCESSPAYABLEField
            End Get
            Set
                Me.lESSRDCESSPAYABLEField = value
            End Set
        End Property
    End Class
End Namespace

' Maps NET-TAX-PAYABLES to an array of T_GENERAL_DATA_THREE entries for XmlSerializer, with one
' NET-TAX-PAYABLE element per entry.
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
     System.Xml.Serialization.XmlRootAttribute("NET-TAX-PAYABLES", [Namespace]:="", IsNullable:=false)>  _
    Public Class NETTAXPAYABLES
        
        Private nETTAXPAYABLEField() As T_GENERAL_DATA_THREE
        
        ''' <summary>
        ''' With XmlElement on the array there is no wrapper, so three entries yield three
        ''' NET-TAX-PAYABLE siblings directly under the root, in index order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("NET-TAX-PAYABLE")>  _
        Public Property NETTAXPAYABLE() As T_GENERAL_DATA_THREE()
            Get
                Return Me.nETTAXPAYABLEField
            End Get
            Set
                Me.nETTAXPAYABLEField = value
            End Set
        End Property
    End Class
End Namespace

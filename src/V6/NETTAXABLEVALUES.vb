' Represents NET-TAXABLE-VALUES as one array of T_GENERAL_DATA_FIVE entries, each written by
' XmlSerializer as a NET-TAXABLE-VALUE child.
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
     System.Xml.Serialization.XmlRootAttribute("NET-TAXABLE-VALUES", [Namespace]:="", IsNullable:=false)>  _
    Public Class NETTAXABLEVALUES
        
        Private nETTAXABLEVALUEField() As T_GENERAL_DATA_FIVE
        
        <System.Xml.Serialization.XmlElementAttribute("NET-TAXABLE-VALUE")>  _
        Public Property NETTAXABLEVALUE() As T_GENERAL_DATA_FIVE()
            Get
                Return Me.nETTAXABLEVALUEField
            End Get
            Set
                ' The setter stores the caller's array reference unchanged; because arrays are
                ' reference types, later writes into that array change what this object
                ' serializes.
                Me.nETTAXABLEVALUEField = value
            End Set
        End Property
    End Class
End Namespace

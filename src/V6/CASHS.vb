' Binds a root element to an array of T_GENERAL_DATA_ONE entries, which XmlSerializer writes as
' repeated CASH children.
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Serialization

Namespace V6
    
    ''' <summary>
    ''' This XmlRoot gives no element name, so the root takes the class name, CASHS, unlike the
    ''' sibling classes, which spell out a hyphenated root name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false)>  _
    Public Class CASHS
        
        Private cASHField() As T_GENERAL_DATA_ONE
        
        <System.Xml.Serialization.XmlElementAttribute("CASH")>  _
        Public Property CASH() As T_GENERAL_DATA_ONE()
            Get
                Return Me.cASHField
            End Get
            Set
                Me.cASHField = value
            End Set
        End Property
    End Class
End Namespace

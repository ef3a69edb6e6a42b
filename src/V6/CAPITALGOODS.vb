' Maps CAPITAL-GOODS to an array of T_GENERAL_DATA_TWO entries, one CAPITAL-GOOD element each, for
' XmlSerializer to read and write.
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
     System.Xml.Serialization.XmlRootAttribute("CAPITAL-GOODS", [Namespace]:="", IsNullable:=false)>  _
    Public Class CAPITALGOODS
        
        Private cAPITALGOODField() As T_GENERAL_DATA_TWO
        
        ''' <summary>
        ''' Without this attribute the elements would be named CAPITALGOOD after the property; the
        ''' attribute gives the hyphenated CAPITAL-GOOD form instead.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CAPITAL-GOOD")>  _
        Public Property CAPITALGOOD() As T_GENERAL_DATA_TWO()
            Get
                Return Me.cAPITALGOODField
            End Get
            Set
                Me.cAPITALGOODField = value
            End Set
        End Property
    End Class
End Namespace

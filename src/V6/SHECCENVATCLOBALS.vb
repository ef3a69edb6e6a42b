' Holds SHEC-CENVAT-CLO-BALS as a list of T_GENERAL_DATA_FOUR entries, which XmlSerializer reads
' and writes as repeated SHEC-CENVAT-CLO-BAL children.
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
     System.Xml.Serialization.XmlRootAttribute("SHEC-CENVAT-CLO-BALS", [Namespace]:="", IsNullable:=false)>  _
    Public Class SHECCENVATCLOBALS
        
        Private sHECCENVATCLOBALField() As T_GENERAL_DATA_FOUR
        
        ''' <summary>
        ''' Entries keep their array order in the output and are not wrapped; an unset property
        ''' leaves the root empty, the same as an empty array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SHEC-CENVAT-CLO-BAL")>  _
        Public Property SHECCENVATCLOBAL() As T_GENERAL_DATA_FOUR()
            Get
                Return Me.sHECCENVATCLOBALField
            End Get
            Set
                Me.sHECCENVATCLOBALField = value
            End Set
        End Property
    End Class
End Namespace

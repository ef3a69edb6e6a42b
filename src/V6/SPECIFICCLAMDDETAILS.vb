' Represents SPECIFIC-CLAMD-DETAILS as a list of T_GENERAL_DATA_SPEC entries, which XmlSerializer
' reads and writes as repeated SPECIFIC-CLAMD-DETAIL elements.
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
     System.Xml.Serialization.XmlRootAttribute("SPECIFIC-CLAMD-DETAILS", [Namespace]:="", IsNullable:=false)>  _
    Public Class SPECIFICCLAMDDETAILS
        
        Private sPECIFICCLAMDDETAILField() As T_GENERAL_DATA_SPEC
        
        ''' <summary>
        ''' Each array slot maps to one child element directly under the root, in index order. This
        ''' list is held separately from SPECIFIC-CLAMD-AMOUNTS, and nothing here links the two.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SPECIFIC-CLAMD-DETAIL")>  _
        Public Property SPECIFICCLAMDDETAIL() As T_GENERAL_DATA_SPEC()
            Get
                Return Me.sPECIFICCLAMDDETAILField
            End Get
            Set
                Me.sPECIFICCLAMDDETAILField = value
            End Set
        End Property
    End Class
End Namespace

' Represents AMT-RECD-PURE-AGENTS as a list of T_GENERAL_DATA_PAYABLE entries, which XmlSerializer
' writes as AMT-RECD-PURE-AGENT children directly under the root.
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Serialization

Namespace V6
    
    ''' <summary>
    ''' XmlType with AnonymousType marks the type as having no schema type name of its own, and the
    ''' empty Namespace keeps the root element unqualified.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("AMT-RECD-PURE-AGENTS", [Namespace]:="", IsNullable:=false)>  _
    Public Class AMTRECDPUREAGENTS
        
        Private aMTRECDPUREAGENTField() As T_GENERAL_DATA_PAYABLE
        
        <System.Xml.Serialization.XmlElementAttribute("AMT-RECD-PURE-AGENT")>  _
        Public Property AMTRECDPUREAGENT() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTRECDPUREAGENTField
            End Get
            Set
                Me.aMTRECDPUREAGENTField = value
            End Set
        End Property
    End Class
End Namespace

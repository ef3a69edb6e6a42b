' Maps AMT-PAID-PURE-AGENTS to an array of T_GENERAL_DATA_PAYABLE entries, which XmlSerializer
' reads and writes as repeated AMT-PAID-PURE-AGENT children.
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
     System.Xml.Serialization.XmlRootAttribute("AMT-PAID-PURE-AGENTS", [Namespace]:="", IsNullable:=false)>  _
    Public Class AMTPAIDPUREAGENTS
        
        Private aMTPAIDPUREAGENTField() As T_GENERAL_DATA_PAYABLE
        
        ''' <summary>
        ''' The property has no XmlArray wrapper, so entries sit directly under the root, one
        ''' AMT-PAID-PURE-AGENT element per array slot, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AMT-PAID-PURE-AGENT")>  _
        Public Property AMTPAIDPUREAGENT() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTPAIDPUREAGENTField
            End Get
            Set
                Me.aMTPAIDPUREAGENTField = value
            End Set
        End Property
    End Class
End Namespace

' XmlSerializer mapping for AMT-RECD-PURE-AGENTS, in which one T_GENERAL_DATA_PAYABLE array
' property holds the repeated AMT-RECD-PURE-AGENT children.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMT-RECD-PURE-AGENTS", Namespace:="", IsNullable:=False)> _
Public Class AMTRECDPUREAGENTS

    Private aMTRECDPUREAGENTField() As T_GENERAL_DATA_PAYABLE

    ''' <summary>
    ''' Because the array is flattened, two entries produce two AMT-RECD-PURE-AGENT elements side by
    ''' side under the root.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AMT-RECD-PURE-AGENT")> _
    Public Property AMTRECDPUREAGENT() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTRECDPUREAGENTField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aMTRECDPUREAGENTField = value
        End Set
    End Property

End Class
End Namespace

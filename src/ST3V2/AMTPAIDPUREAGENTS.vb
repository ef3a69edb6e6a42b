' Holder for AMT-PAID-PURE-AGENTS, whose AMT-PAID-PURE-AGENT children are stored in document order
' as T_GENERAL_DATA_PAYABLE array entries.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMT-PAID-PURE-AGENTS", Namespace:="", IsNullable:=False)> _
Public Class AMTPAIDPUREAGENTS

    Private aMTPAIDPUREAGENTField() As T_GENERAL_DATA_PAYABLE

    <System.Xml.Serialization.XmlElementAttribute("AMT-PAID-PURE-AGENT")> _
    Public Property AMTPAIDPUREAGENT() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTPAIDPUREAGENTField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            ' The value is kept exactly as passed, including Nothing, and no copy is taken.
            Me.aMTPAIDPUREAGENTField = value
        End Set
    End Property

End Class
End Namespace

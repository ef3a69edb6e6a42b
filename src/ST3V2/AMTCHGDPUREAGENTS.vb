' Carries the repeated AMT-CHGD-PURE-AGENT entries of AMT-CHGD-PURE-AGENTS as
' T_GENERAL_DATA_PAYABLE values, so that XmlSerializer can move them between XML and objects.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMT-CHGD-PURE-AGENTS", Namespace:="", IsNullable:=False)> _
Public Class AMTCHGDPUREAGENTS

    Private aMTCHGDPUREAGENTField() As T_GENERAL_DATA_PAYABLE

    ''' <summary>
    ''' The attribute text, not the property name, decides the XML name, so it must keep matching
    ''' the expected element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AMT-CHGD-PURE-AGENT")> _
    Public Property AMTCHGDPUREAGENT() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTCHGDPUREAGENTField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aMTCHGDPUREAGENTField = value
        End Set
    End Property

End Class
End Namespace

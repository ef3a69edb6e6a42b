' Maps AMT-PAID-EXEMPT-SRVS to a single T_GENERAL_DATA_ONE array, with one entry per
' AMT-PAID-EXEMPT-SRV child, for XmlSerializer to fill or emit.
Option Strict On
Option Explicit On


Namespace ST3V2
''' <summary>
''' DebuggerStepThrough makes the debugger step over these simple accessors instead of stopping in
''' them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMT-PAID-EXEMPT-SRVS", Namespace:="", IsNullable:=False)> _
Public Class AMTPAIDEXEMPTSRVS

    Private aMTPAIDEXEMPTSRVField() As T_GENERAL_DATA_ONE

    <System.Xml.Serialization.XmlElementAttribute("AMT-PAID-EXEMPT-SRV")> _
    Public Property AMTPAIDEXEMPTSRV() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aMTPAIDEXEMPTSRVField
        End Get
        Set(ByVal value As T_GENERAL_DATA_ONE())
            Me.aMTPAIDEXEMPTSRVField = value
        End Set
    End Property

End Class
End Namespace

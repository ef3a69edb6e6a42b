' Maps AMT-RECD-EXP-SRVS so that its AMT-RECD-EXP-SRV children become T_GENERAL_DATA_PAYABLE array
' entries when XmlSerializer reads them, and are written back the same way.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMT-RECD-EXP-SRVS", Namespace:="", IsNullable:=False)> _
Public Class AMTRECDEXPSRVS

    Private aMTRECDEXPSRVField() As T_GENERAL_DATA_PAYABLE

    <System.Xml.Serialization.XmlElementAttribute("AMT-RECD-EXP-SRV")> _
    Public Property AMTRECDEXPSRV() As T_GENERAL_DATA_PAYABLE()
        Get
            ' This returns the stored reference itself, which may be Nothing, so callers must
            ' check it before indexing.
            Return Me.aMTRECDEXPSRVField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aMTRECDEXPSRVField = value
        End Set
    End Property

End Class
End Namespace

' Gives AMT-RECD-EXEMPT-SRVS an object form for XmlSerializer, with each AMT-RECD-EXEMPT-SRV child
' held as a T_GENERAL_DATA_PAYABLE in the backing array.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMT-RECD-EXEMPT-SRVS", Namespace:="", IsNullable:=False)> _
Public Class AMTRECDEXEMPTSRVS

    ''' <summary>
    ''' Unlike AMTPAIDEXEMPTSRVS, the entries here use T_GENERAL_DATA_PAYABLE rather than
    ''' T_GENERAL_DATA_ONE.
    ''' </summary>
    Private aMTRECDEXEMPTSRVField() As T_GENERAL_DATA_PAYABLE

    <System.Xml.Serialization.XmlElementAttribute("AMT-RECD-EXEMPT-SRV")> _
    Public Property AMTRECDEXEMPTSRV() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTRECDEXEMPTSRVField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aMTRECDEXEMPTSRVField = value
        End Set
    End Property

End Class
End Namespace

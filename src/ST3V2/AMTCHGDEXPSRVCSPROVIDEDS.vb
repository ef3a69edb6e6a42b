' XmlSerializer binding for AMT-CHGD-EXP-SRVCS-PROVIDEDS. Every AMT-CHGD-EXP-SRVCS-PROVIDED child
' element becomes one T_GENERAL_DATA_PAYABLE entry, and the entries are written back in array
' order.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMT-CHGD-EXP-SRVCS-PROVIDEDS", Namespace:="", IsNullable:=False)> _
Public Class AMTCHGDEXPSRVCSPROVIDEDS

    ''' <summary>
    ''' A Nothing array and an empty array both serialize to a root element with no children.
    ''' </summary>
    Private aMTCHGDEXPSRVCSPROVIDEDField() As T_GENERAL_DATA_PAYABLE

    <System.Xml.Serialization.XmlElementAttribute("AMT-CHGD-EXP-SRVCS-PROVIDED")> _
    Public Property AMTCHGDEXPSRVCSPROVIDED() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTCHGDEXPSRVCSPROVIDEDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aMTCHGDEXPSRVCSPROVIDEDField = value
        End Set
    End Property

End Class
End Namespace

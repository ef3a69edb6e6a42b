' Holds the AMT-CHGD-EXMPTD-SRVCS-PROVIDED children of the AMT-CHGD-EXMPTD-SRVCS-PROVIDEDS element
' as a T_GENERAL_DATA_PAYABLE array, so that XmlSerializer can read and write the element.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMT-CHGD-EXMPTD-SRVCS-PROVIDEDS", Namespace:="", IsNullable:=False)> _
Public Class AMTCHGDEXMPTDSRVCSPROVIDEDS

    Private aMTCHGDEXMPTDSRVCSPROVIDEDField() As T_GENERAL_DATA_PAYABLE

    <System.Xml.Serialization.XmlElementAttribute("AMT-CHGD-EXMPTD-SRVCS-PROVIDED")> _
    Public Property AMTCHGDEXMPTDSRVCSPROVIDED() As T_GENERAL_DATA_PAYABLE()
        Get
            ' The getter hands out the live array, so changing its entries changes what this
            ' object will serialize.
            Return Me.aMTCHGDEXMPTDSRVCSPROVIDEDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aMTCHGDEXMPTDSRVCSPROVIDEDField = value
        End Set
    End Property

End Class
End Namespace

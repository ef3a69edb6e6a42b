' Lets XmlSerializer turn AMT-PAID-EXMPTD-SRVCS-RECEIVEDS into a T_GENERAL_DATA_PAYABLE array and
' back again, with one entry per AMT-PAID-EXMPTD-SRVCS-RECEIVED child.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMT-PAID-EXMPTD-SRVCS-RECEIVEDS", Namespace:="", IsNullable:=False)> _
Public Class AMTPAIDEXMPTDSRVCSRECEIVEDS

    Private aMTPAIDEXMPTDSRVCSRECEIVEDField() As T_GENERAL_DATA_PAYABLE

    ''' <summary>
    ''' This is a flattened list, so the items appear as direct children of the root with no wrapper
    ''' element around them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AMT-PAID-EXMPTD-SRVCS-RECEIVED")> _
    Public Property AMTPAIDEXMPTDSRVCSRECEIVED() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTPAIDEXMPTDSRVCSRECEIVEDField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            Me.aMTPAIDEXMPTDSRVCSRECEIVEDField = value
        End Set
    End Property

End Class
End Namespace

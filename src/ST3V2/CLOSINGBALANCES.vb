' Root-level form of CLOSING-BALANCES, whose CLOSING-BALANCE children become T_GENERAL_DATA_FOUR
' entries. STCECENVATCRS and EDCESSHIGHEDCESSCENVATCRS describe the same element shape nested
' inside their own elements.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CLOSING-BALANCES", Namespace:="", IsNullable:=False)> _
Public Class CLOSINGBALANCES

    Private cLOSINGBALANCEField() As T_GENERAL_DATA_FOUR

    ''' <summary>
    ''' The array is flattened, so each entry is a direct CLOSING-BALANCE child of the root.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CLOSING-BALANCE")> _
    Public Property CLOSINGBALANCE() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.cLOSINGBALANCEField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            Me.cLOSINGBALANCEField = value
        End Set
    End Property

End Class
End Namespace

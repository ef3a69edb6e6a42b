' Maps CENVAT-CLO-BALS to a T_GENERAL_DATA_FOUR array with one entry for each CENVAT-CLO-BAL
' child, the same entry type that CLOSINGBALANCES uses.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CENVAT-CLO-BALS", Namespace:="", IsNullable:=False)> _
Public Class CENVATCLOBALS

    Private cENVATCLOBALField() As T_GENERAL_DATA_FOUR

    <System.Xml.Serialization.XmlElementAttribute("CENVAT-CLO-BAL")> _
    Public Property CENVATCLOBAL() As T_GENERAL_DATA_FOUR()
        Get
            Return Me.cENVATCLOBALField
        End Get
        Set(ByVal value As T_GENERAL_DATA_FOUR())
            ' Assigning Nothing clears the list, and the root is then written with no children.
            Me.cENVATCLOBALField = value
        End Set
    End Property

End Class
End Namespace

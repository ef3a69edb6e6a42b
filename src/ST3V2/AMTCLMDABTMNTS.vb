' Object shape of AMT-CLMD-ABTMNTS for XmlSerializer, in which the AMT-CLMD-ABTMNT children are
' kept as T_GENERAL_DATA_PAYABLE entries in one array.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("AMT-CLMD-ABTMNTS", Namespace:="", IsNullable:=False)> _
Public Class AMTCLMDABTMNTS

    Private aMTCLMDABTMNTField() As T_GENERAL_DATA_PAYABLE

    <System.Xml.Serialization.XmlElementAttribute("AMT-CLMD-ABTMNT")> _
    Public Property AMTCLMDABTMNT() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTCLMDABTMNTField
        End Get
        Set(ByVal value As T_GENERAL_DATA_PAYABLE())
            ' Setting the property replaces the whole list, and there is no per-item add, so
            ' callers must build a new array to append an entry.
            Me.aMTCLMDABTMNTField = value
        End Set
    End Property

End Class
End Namespace

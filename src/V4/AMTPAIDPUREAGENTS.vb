' Maps AMT-PAID-PURE-AGENTS to an array of T_GENERAL_DATA_PAYABLE, and each entry is read from or
' written as one AMT-PAID-PURE-AGENT child.
Namespace V4
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("AMT-PAID-PURE-AGENTS", Namespace:="", IsNullable:=false)>  _
Partial Public Class AMTPAIDPUREAGENTS
    
    ''' <summary>
    ''' This field has the same entry type, T_GENERAL_DATA_PAYABLE, as the AMT-RECD-EXEMPT-SRVS and
    ''' AMT-RECD-EXP-SRVS lists.
    ''' </summary>
    Private aMTPAIDPUREAGENTField() As T_GENERAL_DATA_PAYABLE
    
    <System.Xml.Serialization.XmlElementAttribute("AMT-PAID-PURE-AGENT")>  _
    Public Property AMTPAIDPUREAGENT() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTPAIDPUREAGENTField
        End Get
        Set
            Me.aMTPAIDPUREAGENTField = value
        End Set
    End Property
    
End Class
End Namespace

' Binds AMT-PAID-EXEMPT-SRVS to an array of T_GENERAL_DATA_ONE, one entry per AMT-PAID-EXEMPT-SRV
' child, for XmlSerializer round trips.
Namespace V4
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("AMT-PAID-EXEMPT-SRVS", Namespace:="", IsNullable:=false)>  _
Partial Public Class AMTPAIDEXEMPTSRVS
    
    Private aMTPAIDEXEMPTSRVField() As T_GENERAL_DATA_ONE
    
    ''' <summary>
    ''' Writing with a Nothing array yields an AMT-PAID-EXEMPT-SRVS element that has no children.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AMT-PAID-EXEMPT-SRV")>  _
    Public Property AMTPAIDEXEMPTSRV() As T_GENERAL_DATA_ONE()
        Get
            Return Me.aMTPAIDEXEMPTSRVField
        End Get
        Set
            Me.aMTPAIDEXEMPTSRVField = value
        End Set
    End Property
    
End Class
End Namespace

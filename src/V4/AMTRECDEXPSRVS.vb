' Maps the AMT-RECD-EXP-SRVS element to one T_GENERAL_DATA_PAYABLE array, with one entry per
' AMT-RECD-EXP-SRV child, for XmlSerializer.
Namespace V4
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("AMT-RECD-EXP-SRVS", Namespace:="", IsNullable:=false)>  _
Partial Public Class AMTRECDEXPSRVS
    
    Private aMTRECDEXPSRVField() As T_GENERAL_DATA_PAYABLE
    
    ''' <summary>
    ''' The getter and setter share the array reference without copying it, so the caller and this
    ''' object see the same entries.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AMT-RECD-EXP-SRV")>  _
    Public Property AMTRECDEXPSRV() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTRECDEXPSRVField
        End Get
        Set
            Me.aMTRECDEXPSRVField = value
        End Set
    End Property
    
End Class
End Namespace

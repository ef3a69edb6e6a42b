' Holds the AMT-RECD-EXEMPT-SRVS element as a T_GENERAL_DATA_PAYABLE array, which XmlSerializer
' maps to repeated AMT-RECD-EXEMPT-SRV children.
Namespace V4
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("AMT-RECD-EXEMPT-SRVS", Namespace:="", IsNullable:=false)>  _
Partial Public Class AMTRECDEXEMPTSRVS
    
    Private aMTRECDEXEMPTSRVField() As T_GENERAL_DATA_PAYABLE
    
    ''' <summary>
    ''' XmlElement is used here instead of XmlArray, so the children sit directly inside the root
    ''' with no intermediate list element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AMT-RECD-EXEMPT-SRV")>  _
    Public Property AMTRECDEXEMPTSRV() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTRECDEXEMPTSRVField
        End Get
        Set
            Me.aMTRECDEXEMPTSRVField = value
        End Set
    End Property
    
End Class
End Namespace

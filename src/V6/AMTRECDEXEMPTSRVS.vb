' Holds the AMT-RECD-EXEMPT-SRVS element as a list of T_GENERAL_DATA_PAYABLE entries, one for each
' AMT-RECD-EXEMPT-SRV child, for XmlSerializer to fill and emit.
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Serialization

Namespace V6
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("AMT-RECD-EXEMPT-SRVS", [Namespace]:="", IsNullable:=false)>  _
    Public Class AMTRECDEXEMPTSRVS
        
        Private aMTRECDEXEMPTSRVField() As T_GENERAL_DATA_PAYABLE
        
        <System.Xml.Serialization.XmlElementAttribute("AMT-RECD-EXEMPT-SRV")>  _
        Public Property AMTRECDEXEMPTSRV() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.aMTRECDEXEMPTSRVField
            End Get
            Set
                ' The setter keeps the reference it is given, so one array can be shared with
                ' other objects, and edits made through any of them are visible in all.
                Me.aMTRECDEXEMPTSRVField = value
            End Set
        End Property
    End Class
End Namespace

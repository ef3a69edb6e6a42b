' Maps AMT-RECD-EXP-SRVS to a single T_GENERAL_DATA_PAYABLE array, which XmlSerializer reads from
' and writes to repeated AMT-RECD-EXP-SRV elements.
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
     System.Xml.Serialization.XmlRootAttribute("AMT-RECD-EXP-SRVS", [Namespace]:="", IsNullable:=false)>  _
    Public Class AMTRECDEXPSRVS
        
        Private aMTRECDEXPSRVField() As T_GENERAL_DATA_PAYABLE
        
        ''' <summary>
        ''' No wrapper element is used, and entries appear in the same order as the array; an empty
        ''' or Nothing array leaves the root with no children.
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

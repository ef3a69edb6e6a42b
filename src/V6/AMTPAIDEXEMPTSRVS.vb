' Binds AMT-PAID-EXEMPT-SRVS to a list of T_GENERAL_DATA_ONE entries, so XmlSerializer can convert
' between the element and an array.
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
     System.Xml.Serialization.XmlRootAttribute("AMT-PAID-EXEMPT-SRVS", [Namespace]:="", IsNullable:=false)>  _
    Public Class AMTPAIDEXEMPTSRVS
        
        ''' <summary>
        ''' The getter returns this array itself, so changing an entry through it changes the object
        ''' directly.
        ''' </summary>
        Private aMTPAIDEXEMPTSRVField() As T_GENERAL_DATA_ONE
        
        ''' <summary>
        ''' Each array entry maps to one AMT-PAID-EXEMPT-SRV child in index order, and leaving the
        ''' property Nothing writes an empty root element.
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

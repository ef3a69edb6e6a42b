' Maps SPECIFIC-CLAMD-AMOUNTS to an array of T_GENERAL_DATA_PAYABLE entries, each written by
' XmlSerializer as one SPECIFIC-CLAMD-AMOUNT child.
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
     System.Xml.Serialization.XmlRootAttribute("SPECIFIC-CLAMD-AMOUNTS", [Namespace]:="", IsNullable:=false)>  _
    Public Class SPECIFICCLAMDAMOUNTS
        
        Private sPECIFICCLAMDAMOUNTField() As T_GENERAL_DATA_PAYABLE
        
        <System.Xml.Serialization.XmlElementAttribute("SPECIFIC-CLAMD-AMOUNT")>  _
        Public Property SPECIFICCLAMDAMOUNT() As T_GENERAL_DATA_PAYABLE()
            Get
                Return Me.sPECIFICCLAMDAMOUNTField
            End Get
            Set
                ' The setter keeps the given array as it is, without copying or checking its
                ' contents, so the array's owner can still change it afterwards.
                Me.sPECIFICCLAMDAMOUNTField = value
            End Set
        End Property
    End Class
End Namespace

' Provides the AMOUNT-PAID-RULE-SIX-CENVAT-CREDITS root for XmlSerializer as a flat list of
' T_GENERAL_DATA_TWO entries held in one array property.
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Xml
Imports System.Xml.Serialization

Namespace V6
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("AMOUNT-PAID-RULE-SIX-CENVAT-CREDITS", [Namespace]:="", IsNullable:=false)>  _
    Public Class AMOUNTPAIDRULESIXCENVATCREDITS
        
        Private aMOUNTPAIDRULESIXCENVATCREDITField() As T_GENERAL_DATA_TWO
        
        ''' <summary>
        ''' Entries serialize as AMOUNT-PAID-RULE-SIX-CENVAT-CREDIT siblings with no wrapper, so a
        ''' two-entry array yields two such elements directly under the root.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AMOUNT-PAID-RULE-SIX-CENVAT-CREDIT")>  _
        Public Property AMOUNTPAIDRULESIXCENVATCREDIT() As T_GENERAL_DATA_TWO()
            Get
                Return Me.aMOUNTPAIDRULESIXCENVATCREDITField
            End Get
            Set
                ' Assignment keeps the given array reference and does no copying or checking.
                Me.aMOUNTPAIDRULESIXCENVATCREDITField = value
            End Set
        End Property
    End Class
End Namespace

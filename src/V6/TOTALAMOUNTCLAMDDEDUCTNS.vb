' Maps TOTAL-AMOUNT-CLAMD-DEDUCTNS to an array of T_GENERAL_DATA_TWO entries, which XmlSerializer
' emits and parses as repeated TOTAL-AMOUNT-CLAMD-DEDUCTN children.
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
     System.Xml.Serialization.XmlRootAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTNS", [Namespace]:="", IsNullable:=false)>  _
    Public Class TOTALAMOUNTCLAMDDEDUCTNS
        
        Private tOTALAMOUNTCLAMDDEDUCTNField() As T_GENERAL_DATA_TWO
        
        ''' <summary>
        ''' Despite the name, no sum is computed here: the class only stores the entries, each
        ''' written as its own element in array order with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TOTAL-AMOUNT-CLAMD-DEDUCTN")>  _
        Public Property TOTALAMOUNTCLAMDDEDUCTN() As T_GENERAL_DATA_TWO()
            Get
                Return Me.tOTALAMOUNTCLAMDDEDUCTNField
            End Get
            Set
                Me.tOTALAMOUNTCLAMDDEDUCTNField = value
            End Set
        End Property
    End Class
End Namespace

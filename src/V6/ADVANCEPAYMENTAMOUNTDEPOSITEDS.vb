' Wraps the ADVANCE-PAYMENT-AMOUNT-DEPOSITEDS element as a list of T_GENERAL_DATA_ONE entries,
' which XmlSerializer reads and writes through one property.
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Serialization

Namespace V6
    
    ''' <summary>
    ''' Serializable only opts in to runtime serialization; the XML shape comes from the XmlType,
    ''' XmlRoot and XmlElement attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.Xml.Serialization.XmlRootAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITEDS", [Namespace]:="", IsNullable:=false)>  _
    Public Class ADVANCEPAYMENTAMOUNTDEPOSITEDS
        
        Private aDVANCEPAYMENTAMOUNTDEPOSITEDField() As T_GENERAL_DATA_ONE
        
        ''' <summary>
        ''' Each array entry becomes its own ADVANCE-PAYMENT-AMOUNT-DEPOSITED element directly under
        ''' the root, so three entries give three siblings and no wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ADVANCE-PAYMENT-AMOUNT-DEPOSITED")>  _
        Public Property ADVANCEPAYMENTAMOUNTDEPOSITED() As T_GENERAL_DATA_ONE()
            Get
                Return Me.aDVANCEPAYMENTAMOUNTDEPOSITEDField
            End Get
            Set
                Me.aDVANCEPAYMENTAMOUNTDEPOSITEDField = value
            End Set
        End Property
    End Class
End Namespace

Namespace V6
''' <summary>
''' Maps the AMT-ST-PAYBL-PRCS XML element, with no namespace, to a class that XmlSerializer fills
''' or writes through its single array property. Since AnonymousType is true, the schema gets no
''' separately named type for this element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("AMT-ST-PAYBL-PRCS", [Namespace]:="", IsNullable:=false)>  _
Public Class AMTSTPAYBLPRCS
    
    ''' <summary>
    ''' This field holds the array that the property returns and replaces by reference, so edits to
    ''' a returned array's items change what is later serialized.
    ''' </summary>
    Private aMTSTPAYBLPRCField() As T_GENERAL_DATA_PAYABLE
    
    ''' <summary>
    ''' Each T_GENERAL_DATA_PAYABLE item is written as one AMT-ST-PAYBL-PRC element under
    ''' AMT-ST-PAYBL-PRCS, keeping array order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AMT-ST-PAYBL-PRC")>  _
    Public Property AMTSTPAYBLPRC() As T_GENERAL_DATA_PAYABLE()
        Get
            Return Me.aMTSTPAYBLPRCField
        End Get
        Set
            ' The assigned array is stored without copying or checking, and a Nothing value
            ' produces no AMT-ST-PAYBL-PRC children.
            Me.aMTSTPAYBLPRCField = value
        End Set
    End Property
End Class
End Namespace

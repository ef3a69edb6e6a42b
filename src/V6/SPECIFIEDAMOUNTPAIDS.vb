Namespace V6
''' <summary>
''' Binds the root element SPECIFIED-AMOUNT-PAIDS, with no namespace, to a class whose one array
''' property carries its repeated child elements during XmlSerializer reads and writes. Because
''' IsNullable is false, the root element is never written with an xsi:nil marker.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("SPECIFIED-AMOUNT-PAIDS", [Namespace]:="", IsNullable:=false)>  _
Public Class SPECIFIEDAMOUNTPAIDS
    
    ''' <summary>
    ''' This field is the array shared by the property getter and setter, so items changed through
    ''' the getter's result are serialized as changed.
    ''' </summary>
    Private sPECIFIEDAMOUNTPAIDField() As T_GENERAL_DATA_ONE
    
    ''' <summary>
    ''' Each T_GENERAL_DATA_ONE item becomes a SPECIFIED-AMOUNT-PAID element. Leaving the array
    ''' Nothing writes an empty SPECIFIED-AMOUNT-PAIDS element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SPECIFIED-AMOUNT-PAID")>  _
    Public Property SPECIFIEDAMOUNTPAID() As T_GENERAL_DATA_ONE()
        Get
            Return Me.sPECIFIEDAMOUNTPAIDField
        End Get
        Set
            ' The value is kept as given, with no copy, length check or null check.
            Me.sPECIFIEDAMOUNTPAIDField = value
        End Set
    End Property
End Class
End Namespace

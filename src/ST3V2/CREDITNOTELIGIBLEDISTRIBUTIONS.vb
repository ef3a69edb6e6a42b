' Root-level mapping of CREDIT-NOT-ELIGIBLE-DISTRIBUTIONS to a T_GENERAL_DATA_TWO array.
' STCECENVATCRS carries the same wrapper and item names nested inside its own element, using
' XmlArray attributes.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("CREDIT-NOT-ELIGIBLE-DISTRIBUTIONS", Namespace:="", IsNullable:=False)> _
Public Class CREDITNOTELIGIBLEDISTRIBUTIONS

    Private cREDITNOTELIGIBLEDISTRIBUTIONField() As T_GENERAL_DATA_TWO

    ''' <summary>
    ''' Each array entry becomes one CREDIT-NOT-ELIGIBLE-DISTRIBUTION element, and an empty or
    ''' Nothing array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CREDIT-NOT-ELIGIBLE-DISTRIBUTION")> _
    Public Property CREDITNOTELIGIBLEDISTRIBUTION() As T_GENERAL_DATA_TWO()
        Get
            Return Me.cREDITNOTELIGIBLEDISTRIBUTIONField
        End Get
        Set(ByVal value As T_GENERAL_DATA_TWO())
            Me.cREDITNOTELIGIBLEDISTRIBUTIONField = value
        End Set
    End Property

End Class
End Namespace

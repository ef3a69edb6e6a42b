' Binds the root element ST-RATEWISE-BREAKUPS, in no namespace, for XmlSerializer. Each
' ST-RATEWISE-BREAKUP child becomes one STRATEWISEBREAKUP object, along with its VALUE children
' and rate attributes.
Namespace V6
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute("ST-RATEWISE-BREAKUPS", [Namespace]:="", IsNullable:=false)>  _
Public Class STRATEWISEBREAKUPS
    
    Private sTRATEWISEBREAKUPField() As STRATEWISEBREAKUP
    
    ''' <summary>
    ''' The property shares its name with its element type. Items are written as unwrapped siblings,
    ''' in array order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ST-RATEWISE-BREAKUP")>  _
    Public Property STRATEWISEBREAKUP() As STRATEWISEBREAKUP()
        Get
            Return Me.sTRATEWISEBREAKUPField
        End Get
        Set
            Me.sTRATEWISEBREAKUPField = value
        End Set
    End Property
End Class
End Namespace

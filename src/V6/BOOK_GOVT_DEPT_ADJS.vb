' Binds a root element with no namespace to an array of T_GENERAL_DATA_ONE entries. Each entry
' maps to one BOOK_GOVT_DEPT_ADJ child element.
Namespace V6
''' <summary>
''' XmlRootAttribute gives no element name here, so the root element is named after the class
''' itself, BOOK_GOVT_DEPT_ADJS.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=false)>  _
Public Class BOOK_GOVT_DEPT_ADJS
    
    Private bOOK_GOVT_DEPT_ADJField() As T_GENERAL_DATA_ONE
    
    <System.Xml.Serialization.XmlElementAttribute("BOOK_GOVT_DEPT_ADJ")>  _
    Public Property BOOK_GOVT_DEPT_ADJ() As T_GENERAL_DATA_ONE()
        Get
            Return Me.bOOK_GOVT_DEPT_ADJField
        End Get
        Set
            Me.bOOK_GOVT_DEPT_ADJField = value
        End Set
    End Property
End Class
End Namespace

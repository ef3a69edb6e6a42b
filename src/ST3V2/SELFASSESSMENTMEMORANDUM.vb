' Carries the declaration block of the SELF-ASSESSMENT-MEMORANDUM element as six string properties
' for XmlSerializer. Four of the properties have no attribute, so their element names are the
' property names, while the two STRP properties are given hyphenated names. Every value stays as
' text, so no parsing or validation happens in this class.
Option Strict On
Option Explicit On


Namespace ST3V2
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), _
 System.Xml.Serialization.XmlRootAttribute("SELF-ASSESSMENT-MEMORANDUM", Namespace:="", IsNullable:=False)> _
Public Class SELFASSESSMENTMEMORANDUM

    Private dECLARATIONField As String

    Private nAMEField As String

    Private pLACEField As String

    ''' <summary>
    ''' The date is kept as a String, so its text passes through exactly as written, with no
    ''' conversion or format check.
    ''' </summary>
    Private dATEField As String

    ''' <summary>
    ''' Any of these strings left as Nothing is omitted from the output rather than written as an
    ''' empty element.
    ''' </summary>
    Private sTRPIDNOField As String

    Private sTRPNAMEField As String

    Public Property DECLARATION() As String
        Get
            Return Me.dECLARATIONField
        End Get
        Set(ByVal value As String)
            Me.dECLARATIONField = value
        End Set
    End Property

    Public Property NAME() As String
        Get
            Return Me.nAMEField
        End Get
        Set(ByVal value As String)
            Me.nAMEField = value
        End Set
    End Property

    Public Property PLACE() As String
        Get
            Return Me.pLACEField
        End Get
        Set(ByVal value As String)
            Me.pLACEField = value
        End Set
    End Property

    ''' <summary>
    ''' The brackets escape the Date keyword, and the element is still named DATE.
    ''' </summary>
    Public Property [DATE]() As String
        Get
            Return Me.dATEField
        End Get
        Set(ByVal value As String)
            Me.dATEField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("STRP-IDNO")> _
    Public Property STRPIDNO() As String
        Get
            Return Me.sTRPIDNOField
        End Get
        Set(ByVal value As String)
            Me.sTRPIDNOField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("STRP-NAME")> _
    Public Property STRPNAME() As String
        Get
            Return Me.sTRPNAMEField
        End Get
        Set(ByVal value As String)
            Me.sTRPNAMEField = value
        End Set
    End Property

End Class
End Namespace

' Holds the ABT-NOTIFICATION-NUMBER-DET XML element and its two text child elements for
' XmlSerializer. The class only stores what the serializer reads in or writes out.
Namespace V4
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")> _
  <System.SerializableAttribute()> _
  <System.Diagnostics.DebuggerStepThroughAttribute()> _
  <System.ComponentModel.DesignerCategoryAttribute("code")> _
  <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True), System.Xml.Serialization.XmlRootAttribute("ABT-NOTIFICATION-NUMBER-DET", Namespace:="", IsNullable:=False)> _
    Public Class ABTNOTIFICATIONNUMBERDET

        ''' <summary>
        ''' Both values are strings, so their text is copied unchanged with no numeric check, even
        ''' when it holds only digits. A Nothing value leaves that child element out when writing.
        ''' </summary>
        Private nOTIFICATIONABTNUMBERField As String

        Private nOTIFICATIONABTSNOField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("NOTIFICATION-ABT-NUMBER")> _
        Public Property NOTIFICATIONABTNUMBER() As String
            Get
                Return Me.nOTIFICATIONABTNUMBERField
            End Get
            Set(ByVal value As String)
                Me.nOTIFICATIONABTNUMBERField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("NOTIFICATION-ABT-SNO")> _
        Public Property NOTIFICATIONABTSNO() As String
            Get
                Return Me.nOTIFICATIONABTSNOField
            End Get
            Set(ByVal value As String)
                Me.nOTIFICATIONABTSNOField = value
            End Set
        End Property
    End Class
End Namespace

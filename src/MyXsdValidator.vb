' Checks an XML document against one XSD schema and collects problems as text. Validate reads the
' schema, wraps the document reader in a validating reader and reads to the end, while
' XMLValidationEventHandler appends each warning or error to its own buffer. Call Validate, then
' GetErrors and GetWarnings for that call's results.
Imports System.IO
Imports System.Xml.Serialization
Imports System.Xml.Schema
Imports System.Xml

Public Class MyXsdValidator
    Private Errors As New Text.StringBuilder
    Private Warnings As New Text.StringBuilder

    Friend Sub Validate(ByVal SchemaReader As XmlReader, ByVal XMLReader As XmlReader)
        Dim Schema As XmlSchema
        Dim Settings As XmlReaderSettings
        Dim MyXMLReader As XmlReader

        ' Fresh buffers per call, so results never carry over between documents.
        Errors = New Text.StringBuilder
        Warnings = New Text.StringBuilder

        Try
            ' Schema problems go through the same handler and appear alongside document errors.
            Schema = XmlSchema.Read(SchemaReader, New ValidationEventHandler(AddressOf XMLValidationEventHandler))
            Settings = New XmlReaderSettings
            Settings.Schemas.Add(Schema)
            Settings.ValidationType = ValidationType.Schema
            AddHandler Settings.ValidationEventHandler, AddressOf XMLValidationEventHandler
            MyXMLReader = XmlReader.Create(XMLReader, Settings)
            ' Reading each node is what triggers validation; the empty loop just drives it.
            Do While (MyXMLReader.Read())
            Loop
        Catch ex As Exception
            ' An exception ends the read, so later problems go unreported.
            Errors.AppendLine("VALIDATOR: " & ex.Message)
        End Try
    End Sub

    Private Sub XMLValidationEventHandler(ByVal sender As Object, ByVal e As System.Xml.Schema.ValidationEventArgs)
        If e.Severity = XmlSeverityType.Warning Then
            Warnings.AppendLine("WARNING: " & e.Message)
        ElseIf e.Severity = XmlSeverityType.Error Then
            'Display the validation error.
            Errors.AppendLine("ERROR: " & e.Message)
        End If
    End Sub

    Friend Function GetErrors() As String
        If Not Errors Is Nothing Then
            Return Errors.ToString
        Else
            Return String.Empty
        End If
    End Function

    Friend Function GetWarnings() As String
        If Not Warnings Is Nothing Then
            Return Warnings.ToString
        Else
            Return String.Empty
        End If
    End Function
End Class

Imports System.IO

Public Class XmlUploadTests

    <Fact>
    Public Sub V6UploadFileHoldsTheHeaderThatWentIn()
        Dim file As String = Path.GetTempFileName()
        Try
            ' Only the STC number and assessee name are filled in the ACES, RETURN and HEADERDATA
            ' chain.
            Dim doc As New V6.ACES With {.RETURN = New V6.RETURN With {
                .HEADERDATA = New V6.HEADERDATA With {.STCNUMBER = "AAAPL1234CST001", .ASSESSEENAME = "SAMPLE ASSESSEE"}}}
            Dim msg As String = ""
            Assert.True(doc.Serialize(file, doc, msg))
            Assert.Equal("Success", msg)
            Dim xml = System.Xml.Linq.XDocument.Load(file)
            ' The file is read back with LINQ to XML under the hyphenated names HEADER-DATA,
            ' STC-NUMBER and ASSESSEE-NAME, so the serializer must map the properties to those
            ' element names.
            Dim header = xml.Root.Element("RETURN").Element("HEADER-DATA")
            Assert.Equal("AAAPL1234CST001", header.Element("STC-NUMBER").Value)
            Assert.Equal("SAMPLE ASSESSEE", header.Element("ASSESSEE-NAME").Value)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub
End Class

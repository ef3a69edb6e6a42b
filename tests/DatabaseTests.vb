Imports System.IO
Imports System.Reflection

''' <summary>
''' Each test copies the shipped database to a uniquely named temp file and deletes it in Finally,
''' so no test changes the shipped file or another test's data.
''' </summary>
Public Class DatabaseTests

    ' The shipped database, made by the build beside the program and copied here.
    Private Shared ReadOnly Shipped As String = Path.Combine(Path.GetDirectoryName(GetType(DatabaseTests).Assembly.Location), "SLDMMXIV.sdf")

    Private Shared Function CopyOfShipped() As String
        Dim file As String = Path.Combine(Path.GetTempPath(), "reg" & Guid.NewGuid().ToString("N") & ".sdf")
        IO.File.Copy(Shipped, file)
        Return file
    End Function

    ''' <summary>
    ''' Read Write mode lets saves reach the copied file.
    ''' </summary>
    Private Shared Function ConnStr(file As String) As String
        Return "Data Source=" & file & ";Encrypt Database=True;Password=YOUR_DATABASE_PASSWORD;File Mode=Read Write;Persist Security Info=False;"
    End Function

    <Fact>
    Public Sub ClientSavedWithAddressIsFoundByCodeAndDeletedWithIt()
        Dim file As String = CopyOfShipped()
        Try
            Dim reg As New clsRegister(ConnStr(file))
            Dim code As String = "AB" & reg.GetAssesseeCode(True)
            Dim err As String = "", id As Long
            ' An empty first argument inserts a new client.
            Assert.True(reg.SaveToDb("", code, "ABC TRADERS", "AAAAA1111BST001", "P1", "Partnership", Now, Now, "", "", err, id), err)
            ' The shipped sample client has ID 21, so the first new row gets 22.
            Assert.Equal(22L, id)
            Assert.True(reg.SaveAddressToDb("", id, "1 MAIN ROAD", "TOWN", "600002", "123", "002", "02", "03", True, Now, Now, "COMM", "", err), err)
            ' Reloads SearchDataSet so the searches below see the rows just saved.
            reg.ReFillDataset()

            Dim found = reg.SearchDataSet.Tables("Tbl_Register").Select("Code = '" & code & "'")
            Assert.Equal(1, found.Length)
            Assert.Equal("ABC TRADERS", found(0)("AssesseeName"))
            Dim addr = reg.SearchDataSet.Tables("Tbl_Address").Select("RegisterID = " & found(0)("ID"))
            Assert.Equal("1 MAIN ROAD", addr.Single()("AddressLine1"))

            Assert.True(reg.DeleteFromDb(code))
            reg.ReFillDataset()
            Assert.Empty(reg.SearchDataSet.Tables("Tbl_Register").Select("Code = '" & code & "'"))
            Assert.Empty(reg.SearchDataSet.Tables("Tbl_Address").Select("RegisterID = " & id))
            ' The sample assessee and its address stay.
            Assert.Single(reg.SearchDataSet.Tables("Tbl_Address").Select("RegisterID = 21"))
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub SavingAnExistingCodeUpdatesItsRowAndAddress()
        Dim file As String = CopyOfShipped()
        Try
            Dim reg As New clsRegister(ConnStr(file))
            Dim err As String = "", id As Long
            ' Passing the existing code as the first argument updates that client, so its ID stays
            ' 21.
            Assert.True(reg.SaveToDb("SA6857TK", "SA6857TK", "SAMPLE ASSESSEE LTD", "AAAAA0000AST001", "PC0001", "Company", Now, Now, "", "", err, id), err)
            Assert.Equal(21L, id)
            Assert.True(reg.SaveAddressToDb("SA6857TK", id, "2 NEW ROAD", "", "", "", "", "", "", True, Now, Now, "", "", err), err)
            reg.ReFillDataset()
            ' Single shows that no second register or address row was added.
            Assert.Equal("SAMPLE ASSESSEE LTD", reg.SearchDataSet.Tables("Tbl_Register").Rows.Cast(Of DataRow).Single()("AssesseeName"))
            Assert.Equal("2 NEW ROAD", reg.SearchDataSet.Tables("Tbl_Address").Rows.Cast(Of DataRow).Single()("AddressLine1"))
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub BackupFileHoldsTheClientsWithTheirAddresses()
        Dim file As String = CopyOfShipped()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "bak" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Try
            Dim reg As New clsRegister(ConnStr(file))
            Dim err As String = "", id As Long, msg As String = ""
            ' Return values are not checked here; a failed save shows up in the backup assertions.
            reg.SaveToDb("", "XY1234AB", "XY CO", "STC1", "P", "Company", Now, Now, "", "", err, id)
            reg.SaveAddressToDb("", id, "A1", "", "", "", "", "", "", True, Now, Now, "", "", err)
            reg.ReFillDataset()
            Assert.True(clsGlobals.BackUpClientDataToFile(reg.SearchDataSet, Path.Combine(dir, "ST3Client.sdf"), msg))

            ' The backup file is found by pattern, as it need not keep the exact name asked for;
            ' Single requires exactly one.
            Dim bak As New clsRegister(ConnStr(Directory.GetFiles(dir, "*.sdf").Single()))
            ' Both the sample client and the new one are in the backup.
            Assert.Equal({"SA6857TK", "XY1234AB"}, bak.getCustomerCodeArray())
            Assert.Equal("A1", bak.SearchDataSet.Tables("Tbl_Address").Select("RegisterID = " & id).Single()("AddressLine1"))

            ' Rows already accepted (Unchanged) are written to the new file too.
            reg.SearchDataSet.AcceptChanges()
            Assert.True(clsGlobals.BackUpClientDataToFile(reg.SearchDataSet, Path.Combine(dir, "Accepted.sdf"), msg))
            Dim bak2 As New clsRegister(ConnStr(Directory.GetFiles(dir, "Accepted*.sdf").Single()))
            Assert.Equal({"SA6857TK", "XY1234AB"}, bak2.getCustomerCodeArray())
            Assert.Equal("A1", bak2.SearchDataSet.Tables("Tbl_Address").Select("RegisterID = " & id).Single()("AddressLine1"))
        Finally
            IO.File.Delete(file)
            Directory.Delete(dir, True)
        End Try
    End Sub

    <Fact>
    Public Sub ServicesAndNotificationsFillFromTheShippedDatabase()
        ' Under the test runner the start folder is the runner's; point the program at this folder.
        GetType(clsST3Data).Assembly.GetType("EvsaTia.clsGlobals").GetField("m_DatabaseFolder", BindingFlags.NonPublic Or BindingFlags.Static) _
            .SetValue(Nothing, Path.GetDirectoryName(Shipped))
        ' clsST3Data reads the database from the folder set just above.
        Dim data As New clsST3Data()

        Dim adv = data.ServiceTable.Select("Service = 'Advertising Agency Service'").Single()
        Assert.Equal("Advertising Agency Service 65(105)(e)", adv("ServiceSubClause"))
        Assert.Equal("00440013", adv("Tax"))
        Assert.Equal("00440298", adv("EduCess"))
        Assert.Equal("00440426", adv("SHECess"))
        ' The shipped database has 16 service rows.
        Assert.Equal(16, data.ServiceTable.Rows.Count)

        ' Tour operators: notification 26/2012-ST with its serial numbers and percents.
        Dim tour = data.AbatementDataset.Tables("List1").Select("Service_ID = 14").Single()
        ' Each child row reached through the L1L2 relation becomes "SerialNo=percent".
        Dim serials = tour.GetChildRows("L1L2").Select(Function(r) r("SerialNo") & "=" & CDec(r("AbatePercent"))).ToArray()
        Assert.Equal({"10=75", "11=90"}, serials)
        ' Service 6 has two exemption serials under its single notification.
        Assert.Equal(2, data.ExcemptionDataset.Tables("List1").Select("Service_ID = 6").Single().GetChildRows("L1L2").Length)
    End Sub
End Class

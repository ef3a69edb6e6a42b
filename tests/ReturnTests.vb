Imports System.Reflection
Imports System.Windows.Forms

Public Class ReturnTests

    ''' <summary>
    ''' Builds a return for the tests. InitNew comes first, then Part A gets a fixed STC number,
    ''' name and constitution plus the given year and period, and Part D gets D1 auto-fill off with
    ''' D1 set by hand to 4321 and 1000; later tests look for these same values in the saved file
    ''' and the generated XML.
    ''' </summary>
    Private Shared Function NewReturn(ByVal Year As String, ByVal Period As String) As clsReturn
        Dim r As New clsReturn
        r.InitNew()
        With r.PartA
            .ReturnType = clsPartA.OriginalReturn
            .STCNumber = "AAAPL1234CST001"
            .AssesseeName = "SAMPLE ASSESSEE"
            .FinancialYear = Year
            .ReturnPeriod = Period
            .LargeTaxPayer = clsPartA.No
            .Constitution = "Registered Public Limited Company"
        End With
        r.PartD.AutoFillD1Row = False
        r.PartD.D1_First = 4321
        r.PartD.D1_Second = 1000
        Return r
    End Function

    ''' <summary>Runs an e-filing generator; the success box it shows is closed as it comes up.</summary>
    Private Shared Function Generate(ByVal r As clsReturn, ByVal Generator As String) As String
        ' Each call writes into its own new, empty temp folder, set as the XML output location, so
        ' the one file found there afterwards is the one this generator wrote; Single fails the
        ' test if there are none or several.
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath, "rt" & Guid.NewGuid.ToString("N"))
        IO.Directory.CreateDirectory(Folder)
        clsGlobals.MySettings.XmlSettings.XmlOutputLocation = Folder
        ' The timer closes any open form whose type name is MessageBoxForm every 300 ms while the
        ' generator runs, so the call can return without anyone pressing OK; it is stopped as soon
        ' as the call comes back.
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub() Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType.Name = "MessageBoxForm").ToList.ForEach(Sub(f) f.Close())
        t.Start()
        ' The generator is looked up by name among public and non-public instance methods, so a
        ' Friend or Private method can be named; it is called with no arguments and its result is
        ' read as a Boolean success flag.
        Dim ok = r.GetType.GetMethod(Generator, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(r, Nothing)
        t.Stop()
        Assert.True(CBool(ok))
        Return IO.File.ReadAllText(IO.Directory.GetFiles(Folder).Single)
    End Function

    <Fact>
    Public Sub NewReturnStartsAtItsDefaults()
        ' With Part A not filled in, the period and schema stay unresolved at Select and UNKNOWN,
        ' but the financial year already has a default value and PartK already exists.
        Dim r As New clsReturn
        r.InitNew()
        Assert.Equal(enmST_Return_Period.Select, r.ReturnPeriod)
        Assert.Equal(enmSchemaVersions.UNKNOWN, r.SchemaVersion)
        Assert.Equal(clsPartA.PleaseSelect, r.PartA.ReturnType)
        Assert.Equal("2012-2013", r.FinancialYear)
        Assert.Empty(r.ServicePart)
        Assert.True(r.AutoCalcSTPayable)
        Assert.Equal(clsReturn.enmOnePersonCompanyCheck.UNCHECKED, r.OnePersonCompanyCheckState)
        Assert.NotNull(r.PartK)
    End Sub

    <Fact>
    Public Sub PartAPeriodAndYearGiveTheSchema()
        Dim r = NewReturn("2016-2017", clsPartA.ReturnPeriodAprSep)
        Assert.Equal(enmST_Return_Period.April_September, r.ReturnPeriod)
        Assert.Equal(enmSchemaVersions.SIX, r.SchemaVersion)
        Assert.True(r.PartI_NewVisible)
        r.PartA.FinancialYear = "2015-2016"
        r.PartA.ReturnPeriod = clsPartA.ReturnPeriodOctMar
        Assert.Equal(enmSchemaVersions.FIVE, r.SchemaVersion)
        r.PartA.ReturnPeriod = clsPartA.ReturnPeriodAprSep
        Assert.Equal(enmSchemaVersions.FOUR, r.SchemaVersion)
        Assert.False(r.PartI_NewVisible)
    End Sub

    <Fact>
    Public Sub SavedReturnLoadsWithTheSameFigures()
        Dim r = NewReturn("2014-2015", clsPartA.ReturnPeriodOctMar)
        r.ServicePart.Add(New clsServicePart)
        ' The state set here is COLUMNCHANGEDSIX, yet the loaded return reports
        ' CHECKED_TRUE_EXCEEDS_50_LAKH, so this test checks that loading maps the saved state to
        ' another value rather than copying it.
        r.OnePersonCompanyCheckState = clsReturn.enmOnePersonCompanyCheck.COLUMNCHANGEDSIX
        r.ReturnFileName = IO.Path.GetTempFileName
        Dim msg As String = ""
        Assert.True(r.Serialize(msg), msg)
        Dim back = clsReturn.Deserialize(r.ReturnFileName, msg)
        Assert.Equal("Success", msg)
        Assert.Equal("AAAPL1234CST001", back.STCNumber)
        Assert.Equal(enmST_Return_Period.October_March, back.ReturnPeriod)
        Assert.Equal(4321.0, back.PartD.D1_First)
        Assert.Equal(1000.0, back.PartD.D1_Second)
        Assert.Equal(clsReturn.enmOnePersonCompanyCheck.CHECKED_TRUE_EXCEEDS_50_LAKH, back.OnePersonCompanyCheckState)
        Dim sp = back.ServicePart.Single
        ' Comparing the Distinct count with the full count shows the loaded service part's
        ' A10_5List has no duplicate entries. The next line shows its provider calculator takes
        ' the return's period.
        Assert.Equal(sp.A10_5List.Distinct.Count, sp.A10_5List.Count)
        Assert.Equal(enmST_Return_Period.October_March, sp.ProviderCalculator.ReturnPeriod)
    End Sub

    <Fact>
    Public Sub WrongFileGivesItsErrorMessage()
        ' GetTempFileName creates an empty file, which is then overwritten with text that is not a
        ' return.
        Dim f = IO.Path.GetTempFileName
        IO.File.WriteAllText(f, "not a return")
        Dim msg As String = ""
        ' A failed load is reported by returning Nothing and leaving a message in msg that is
        ' neither empty nor "Success".
        Assert.Null(clsReturn.Deserialize(f, msg))
        Assert.NotEqual("Success", msg)
        Assert.NotEmpty(msg)
    End Sub

    <Fact>
    Public Sub GAR7ChallanTakesTheServiceCodesAndTheAmounts()
        Dim r = NewReturn("2016-2017", clsPartA.ReturnPeriodAprSep)
        Dim sp As New clsServicePart
        r.ServicePart.Add(sp)
        ' The account codes on the challan come from the service part's database row set here.
        sp.ServiceDataBaseRow = New clsServiceInfo With {.AcCodeSTPayable = "00441089", .AcCodeInterest = "00441092"}
        ' Only interest is entered, so the single challan has AmountInterest and AmountTotal both
        ' equal to 500, and its amount in words reads "five hundred" once trimmed.
        r.PartG.G8_First = 500
        Assert.True(r.PrepareGARChallan())
        Dim c = r.ChallanGAR7.Single
        Assert.Equal("00441089", c.AccCodeSTPayable)
        Assert.Equal("00441092", c.AccCodeInterest)
        Assert.Equal(500.0, c.AmountInterest)
        Assert.Equal(500.0, c.AmountTotal)
        Assert.Equal("five hundred", c.AmountWords.Trim)
    End Sub

    <Fact>
    Public Sub V6XmlHoldsTheFiguresEntered()
        Dim r = NewReturn("2016-2017", clsPartA.ReturnPeriodAprSep)
        ' The XML must hold the STC number, year and constitution, and the D1 figure as element
        ' text, which ">4321<" matches.
        Dim xml = Generate(r, "V6_Fill_AllClassesAndGenerateXml")
        Assert.Contains("AAAPL1234CST001", xml)
        Assert.Contains("2016-2017", xml)
        Assert.Contains("Registered Public Limited Company", xml)
        Assert.Contains(">4321<", xml)
    End Sub

    <Fact>
    Public Sub V4XmlHoldsTheFiguresEntered()
        Dim r = NewReturn("2013-2014", clsPartA.ReturnPeriodOctMar)
        ' This constitution constant is checked in the XML as the text
        ' "Proprietorship/Individual".
        r.PartA.Constitution = clsReturn.Cons_ProprietorshipIndividual_New
        Dim xml = Generate(r, "V4_Fill_AllClassesAndGenerateXml")
        Assert.Contains("AAAPL1234CST001", xml)
        Assert.Contains("2013-2014", xml)
        Assert.Contains("Proprietorship/Individual", xml)
        Assert.Contains(">4321<", xml)
    End Sub
End Class

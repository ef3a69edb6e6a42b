Partial Public Class PartsIJKTests

    ''' <summary>
    ''' Setting I3.3.2's first and fourth columns on Part I3.1 must show up, column for column, in
    ''' Part I3.2's education-cess utilised row.
    ''' </summary>
    <Fact>
    Public Sub EduCessCreditUtilisedInI31IsCarriedIntoI32()
        Dim r As New clsReturn
        r.InitNew()
        r.PartI31.I3_3_2_First = 500
        r.PartI31.I3_3_2_Fourth = 70
        Assert.Equal(500.0, r.PartI32.UtilizedSectionCenvatCreditEduCessRow.FirstColumn)
        Assert.Equal(70.0, r.PartI32.UtilizedSectionCenvatCreditEduCessRow.FourthColumn)
    End Sub
End Class

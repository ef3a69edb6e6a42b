Imports System.ComponentModel
Imports System.Data.SqlServerCe

Partial Public Class clsReturn
    Implements INotifyPropertyChanged
    ''' <summary>
    ''' Checks each payment head F3 to F7 of PartF against the challan documents in
    ''' PartH.HDocumentList, one period at a time. Every failure is added to elist as an Error tied
    ''' to PartH under the key "H2", so all messages point the user to the H2 document grid. Entries
    ''' already in elist are kept and new ones are appended. This method sets Handled only to False,
    ''' and only when an exception is caught.
    ''' </summary>
    Private Sub PartFDocValidate(ByRef elist As List(Of clsValidateInfo), ByRef Handled As Boolean)
        ' Every check below runs inside this single Try. The first exception ends the whole run,
        ' and no single head or period is retried or skipped on its own.
        Try
            ' When either part is Nothing, nothing is checked and elist is left unchanged, so a
            ' return missing PartF or PartH raises no error here.
            If PartF IsNot Nothing AndAlso PartH IsNot Nothing Then
                ' HDocumentList must not be Nothing, because the LINQ Where throws
                ' ArgumentNullException on a null source and the run ends in the Catch. PartG is
                ' not part of the guard above and is read only inside the Where clauses. If PartG
                ' is Nothing, the first query throws as soon as it evaluates a document. With an
                ' empty HDocumentList no clause runs, so nothing throws and every period sees a
                ' total of 0.
                Dim fdocumentList As IList
                ' One buffer serves all checks. It holds a message only between its reset and the
                ' Add that follows.
                Dim sError As String
                ' Reused across at most thirty checks, five heads times six periods. A half-yearly
                ' return runs only ten of them.
                Dim totvalue As Double

                'PartF.F3
                totvalue = 0
                ' Documents are selected by section code and period: as in PartGDocValidate, a
                ' document counts for period n when its Year_n holds the year of
                ' PartG.DeclarationDate. Each period's amount is compared against the total of that
                ' period's documents only. For example, with an F3 document of 5000 for the First
                ' period and one of 2500 for the Second, F3_First is compared against 5000 and
                ' F3_Second against 2500.
                fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F3) AndAlso p.Year_1 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                ' The total is reset before every block so that one block's sum never carries into
                ' the next check.
                totvalue = 0
                For Each item As clsHDocuments In fdocumentList
                    ' The sum is kept as a Double. Below, both sides are rounded to whole paise
                    ' before they are compared.
                    totvalue = totvalue + item.ChallanAmount
                Next
                sError = ""
                ' The missing-document message is used only when there are no documents and the
                ' amount is at least 1. An amount between 0 and 1 with no documents falls to the
                ' mismatch branch instead. For example, 0.5 against a total of 0 produces the
                ' mismatch message, which shows both amounts rounded by F0.
                If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F3_First >= 1 Then
                    sError = String.Format("Please enter Challan/SourceDocumentNumber for F3 in (H2) as you have entered the amount Rs.{0} in PartF.F3 First. ", PartF.F3_First.ToString("F0"))
                ElseIf (Math.Round(totvalue, 2) <> Math.Round(PartF.F3_First, 2)) Then
                    ' Both amounts are shown with F0, which rounds to whole rupees. A mismatch of
                    ' 100.4 against 100 is reported as "Rs.100 does not match with Rs.100". An
                    ' amount of 0 with no documents gives 0 = 0, so no message is raised.
                    sError = String.Format("The entered amount Rs.{0} in PartF.F3 First does not match with Rs.{1} ( total F3 entry amount of (H2) ). ", PartF.F3_First.ToString("F0"), totvalue.ToString("F0"))
                End If

                ' sError is reset to an empty string before each check, so an empty value here
                ' means this period passed. Each period adds at most one message, because the two
                ' branches above are exclusive.
                If Not String.IsNullOrEmpty(sError) Then
                    ' Every message uses the same target and key. The caller cannot tell heads or
                    ' periods apart except by the message text.
                    elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                End If

                ' This repeats the query and sum from the first period, filtered on Year_2, so
                ' the second period is checked against its own documents' total.
                fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F3) AndAlso p.Year_2 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                ' The Year_2 filter counts a document here only when its second year slot holds
                ' the declaration year. A document whose Year_1 and Year_2 both hold that year is
                ' added to both periods' totals. A document with no matching slot counts in no
                ' period and raises no message of its own.
                totvalue = 0
                For Each item As clsHDocuments In fdocumentList
                    totvalue = totvalue + item.ChallanAmount
                Next
                sError = ""
                ' From here on, the comparison is made on the raw Double values without
                ' Math.Round, unlike the F3 First check. Two challans of 0.1 and 0.2 sum to
                ' 0.30000000000000004, which differs from an entered 0.3. The mismatch message is
                ' raised, and through F0 it reads Rs.0 against Rs.0.
                If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F3_Second >= 1 Then
                    sError = String.Format("Please enter Challan/SourceDocumentNumber for F3 in (H2) as you have entered the amount Rs.{0} in PartF.F3 Second. ", PartF.F3_Second.ToString("F0"))
                ElseIf (totvalue <> PartF.F3_Second) Then
                    sError = String.Format("The entered amount Rs.{0} in PartF.F3 Second does not match with Rs.{1} ( total F3 entry amount of (H2) ). ", PartF.F3_Second.ToString("F0"), totvalue.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(sError) Then
                    ' Add is the only operation on elist, so nothing already in it is removed or
                    ' checked for duplicates. Running the method twice on the same return lists
                    ' each failure twice. If the caller passes Nothing, Add throws and the Catch
                    ' runs.
                    elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                End If

                ' Half-yearly returns check only the First and Second periods of each head. Every
                ' other ReturnUnitPeriod value also checks Third through Sixth. Amounts left in
                ' the later periods of a half-yearly return are never looked at.
                If Me.ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                    ' Year_3 to Year_6 are read only inside this guard. For a half-yearly return,
                    ' those fields of the H2 documents have no effect on any result here.
                    fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F3) AndAlso p.Year_3 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                    totvalue = 0
                    For Each item As clsHDocuments In fdocumentList
                        totvalue = totvalue + item.ChallanAmount
                    Next
                    sError = ""
                    ' The same rules as the first period apply. The missing-document message needs
                    ' an amount of at least 1, and otherwise an exact comparison is made against
                    ' the total of the F3 documents for this period.
                    If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F3_Third >= 1 Then
                        sError = String.Format("Please enter Challan/SourceDocumentNumber for F3 in (H2) as you have entered the amount Rs.{0} in PartF.F3 Third. ", PartF.F3_Third.ToString("F0"))
                    ElseIf (totvalue <> PartF.F3_Third) Then
                        sError = String.Format("The entered amount Rs.{0} in PartF.F3 Third does not match with Rs.{1} ( total F3 entry amount of (H2) ). ", PartF.F3_Third.ToString("F0"), totvalue.ToString("F0"))
                    End If
                    If Not String.IsNullOrEmpty(sError) Then
                        elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                    End If

                    ' GetYear and GetHDocumentSectionCode both sit inside the Where clause. Each
                    ' query therefore recomputes the declaration year and the section code once
                    ' for every document in HDocumentList.
                    fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F3) AndAlso p.Year_4 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                    totvalue = 0
                    For Each item As clsHDocuments In fdocumentList
                        totvalue = totvalue + item.ChallanAmount
                    Next
                    sError = ""
                    If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F3_Fourth >= 1 Then
                        sError = String.Format("Please enter Challan/SourceDocumentNumber for F3 in (H2) as you have entered the amount Rs.{0} in PartF.F3 Fourth. ", PartF.F3_Fourth.ToString("F0"))
                    ElseIf (totvalue <> PartF.F3_Fourth) Then
                        sError = String.Format("The entered amount Rs.{0} in PartF.F3 Fourth does not match with Rs.{1} ( total F3 entry amount of (H2) ). ", PartF.F3_Fourth.ToString("F0"), totvalue.ToString("F0"))
                    End If
                    If Not String.IsNullOrEmpty(sError) Then
                        elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                    End If

                    ' An amount below 1, negative amounts included, never gets the
                    ' missing-document message. With no documents, -5 in F3_Fifth is compared with
                    ' a total of 0 and produces the mismatch message showing Rs.-5 and Rs.0.
                    fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F3) AndAlso p.Year_5 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                    totvalue = 0
                    For Each item As clsHDocuments In fdocumentList
                        totvalue = totvalue + item.ChallanAmount
                    Next
                    sError = ""
                    If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F3_Fifth >= 1 Then
                        sError = String.Format("Please enter Challan/SourceDocumentNumber for F3 in (H2) as you have entered the amount Rs.{0} in PartF.F3 Fifth. ", PartF.F3_Fifth.ToString("F0"))
                    ElseIf (totvalue <> PartF.F3_Fifth) Then
                        sError = String.Format("The entered amount Rs.{0} in PartF.F3 Fifth does not match with Rs.{1} ( total F3 entry amount of (H2) ). ", PartF.F3_Fifth.ToString("F0"), totvalue.ToString("F0"))
                    End If
                    If Not String.IsNullOrEmpty(sError) Then
                        elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                    End If

                    ' The year comes from the calendar of the current culture. The number matched
                    ' against Year_6 can therefore change with the machine's regional settings,
                    ' while the Year_n values stored on the documents do not.
                    fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F3) AndAlso p.Year_6 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                    totvalue = 0
                    For Each item As clsHDocuments In fdocumentList
                        totvalue = totvalue + item.ChallanAmount
                    Next
                    sError = ""
                    If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F3_Sixth >= 1 Then
                        sError = String.Format("Please enter Challan/SourceDocumentNumber for F3 in (H2) as you have entered the amount Rs.{0} in PartF.F3 Sixth. ", PartF.F3_Sixth.ToString("F0"))
                    ElseIf (totvalue <> PartF.F3_Sixth) Then
                        sError = String.Format("The entered amount Rs.{0} in PartF.F3 Sixth does not match with Rs.{1} ( total F3 entry amount of (H2) ). ", PartF.F3_Sixth.ToString("F0"), totvalue.ToString("F0"))
                    End If
                    If Not String.IsNullOrEmpty(sError) Then
                        elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                    End If
                End If

                'PartF.F4
                fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F4) AndAlso p.Year_1 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                ' This block starts the F4 head and follows the F3 pattern. The total is the sum
                ' of every document whose section code is F4 and whose period is this one.
                totvalue = 0
                ' A document counts as present whatever its ChallanAmount. A single F4 document of
                ' 0 suppresses the missing-document message, so an F4_First of 50 then gets the
                ' mismatch message, 50 against 0, instead.
                For Each item As clsHDocuments In fdocumentList
                    totvalue = totvalue + item.ChallanAmount
                Next
                sError = ""
                ' With no F4 documents, an amount of 1 or more produces only the missing-document
                ' message, not the mismatch message as well.
                If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F4_First >= 1 Then
                    sError = String.Format("Please enter Challan/SourceDocumentNumber for F4 in (H2) as you have entered the amount Rs.{0} in PartF.F4 First. ", PartF.F4_First.ToString("F0"))
                ElseIf (totvalue <> PartF.F4_First) Then
                    sError = String.Format("The entered amount Rs.{0} in PartF.F4 First does not match with Rs.{1} ( total F4 entry amount of (H2) ). ", PartF.F4_First.ToString("F0"), totvalue.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(sError) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                End If

                ' For example, F4_Second of 1200 with two Year_2 documents of 700 and 500 sums to
                ' 1200 and passes. If the second document were 499.5, the total would be 1199.5
                ' and the mismatch message would read Rs.1200 against Rs.1200 after F0 formatting.
                fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F4) AndAlso p.Year_2 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                totvalue = 0
                For Each item As clsHDocuments In fdocumentList
                    totvalue = totvalue + item.ChallanAmount
                Next
                sError = ""
                If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F4_Second >= 1 Then
                    sError = String.Format("Please enter Challan/SourceDocumentNumber for F4 in (H2) as you have entered the amount Rs.{0} in PartF.F4 Second. ", PartF.F4_Second.ToString("F0"))
                ElseIf (totvalue <> PartF.F4_Second) Then
                    sError = String.Format("The entered amount Rs.{0} in PartF.F4 Second does not match with Rs.{1} ( total F4 entry amount of (H2) ). ", PartF.F4_Second.ToString("F0"), totvalue.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(sError) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                End If

                ' As with F3, periods Third to Sixth of F4 are checked only when the return is not
                ' half-yearly.
                If Me.ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                    ' Messages are appended head by head and, within a head, from First to Sixth.
                    ' The order of elist entries therefore follows the order of these blocks.
                    fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F4) AndAlso p.Year_3 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                    totvalue = 0
                    For Each item As clsHDocuments In fdocumentList
                        totvalue = totvalue + item.ChallanAmount
                    Next
                    sError = ""
                    If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F4_Third >= 1 Then
                        sError = String.Format("Please enter Challan/SourceDocumentNumber for F4 in (H2) as you have entered the amount Rs.{0} in PartF.F4 Third. ", PartF.F4_Third.ToString("F0"))
                    ElseIf (totvalue <> PartF.F4_Third) Then
                        sError = String.Format("The entered amount Rs.{0} in PartF.F4 Third does not match with Rs.{1} ( total F4 entry amount of (H2) ). ", PartF.F4_Third.ToString("F0"), totvalue.ToString("F0"))
                    End If
                    If Not String.IsNullOrEmpty(sError) Then
                        elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                    End If

                    ' Each period is judged alone. A shortfall in F4 Fourth is not offset by a
                    ' surplus in F4 Fifth, and each of the two periods gets its own mismatch
                    ' message.
                    fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F4) AndAlso p.Year_4 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                    totvalue = 0
                    For Each item As clsHDocuments In fdocumentList
                        totvalue = totvalue + item.ChallanAmount
                    Next
                    sError = ""
                    If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F4_Fourth >= 1 Then
                        sError = String.Format("Please enter Challan/SourceDocumentNumber for F4 in (H2) as you have entered the amount Rs.{0} in PartF.F4 Fourth. ", PartF.F4_Fourth.ToString("F0"))
                    ElseIf (totvalue <> PartF.F4_Fourth) Then
                        sError = String.Format("The entered amount Rs.{0} in PartF.F4 Fourth does not match with Rs.{1} ( total F4 entry amount of (H2) ). ", PartF.F4_Fourth.ToString("F0"), totvalue.ToString("F0"))
                    End If
                    If Not String.IsNullOrEmpty(sError) Then
                        elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                    End If

                    ' Only ChallanAmount is read from the matching documents. Whether a document
                    ' is chosen depends only on SectionType and the year slot, and no other field
                    ' plays a part in the match.
                    fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F4) AndAlso p.Year_5 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                    totvalue = 0
                    For Each item As clsHDocuments In fdocumentList
                        totvalue = totvalue + item.ChallanAmount
                    Next
                    sError = ""
                    If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F4_Fifth >= 1 Then
                        sError = String.Format("Please enter Challan/SourceDocumentNumber for F4 in (H2) as you have entered the amount Rs.{0} in PartF.F4 Fifth. ", PartF.F4_Fifth.ToString("F0"))
                    ElseIf (totvalue <> PartF.F4_Fifth) Then
                        sError = String.Format("The entered amount Rs.{0} in PartF.F4 Fifth does not match with Rs.{1} ( total F4 entry amount of (H2) ). ", PartF.F4_Fifth.ToString("F0"), totvalue.ToString("F0"))
                    End If
                    If Not String.IsNullOrEmpty(sError) Then
                        elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                    End If

                    ' The Sixth check filters on Year_6. It is the last F4 check and runs only
                    ' outside half-yearly returns, so for a half-yearly return no message can name
                    ' F4 Sixth.
                    fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F4) AndAlso p.Year_6 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                    totvalue = 0
                    For Each item As clsHDocuments In fdocumentList
                        totvalue = totvalue + item.ChallanAmount
                    Next
                    sError = ""
                    If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F4_Sixth >= 1 Then
                        sError = String.Format("Please enter Challan/SourceDocumentNumber for F4 in (H2) as you have entered the amount Rs.{0} in PartF.F4 Sixth. ", PartF.F4_Sixth.ToString("F0"))
                    ElseIf (totvalue <> PartF.F4_Sixth) Then
                        sError = String.Format("The entered amount Rs.{0} in PartF.F4 Sixth does not match with Rs.{1} ( total F4 entry amount of (H2) ). ", PartF.F4_Sixth.ToString("F0"), totvalue.ToString("F0"))
                    End If
                    If Not String.IsNullOrEmpty(sError) Then
                        elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                    End If
                End If

                'PartF.F5
                fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F5) AndAlso p.Year_1 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                ' This block starts the F5 head and uses the same rules. Documents filed under
                ' another section code never count toward the F5 total, even when the amounts
                ' agree.
                totvalue = 0
                ' SectionType must equal the code returned by GetHDocumentSectionCode under the =
                ' operator. A document stored with any other code is left out of every F5 total.
                For Each item As clsHDocuments In fdocumentList
                    totvalue = totvalue + item.ChallanAmount
                Next
                sError = ""
                If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F5_First >= 1 Then
                    sError = String.Format("Please enter Challan/SourceDocumentNumber for F5 in (H2) as you have entered the amount Rs.{0} in PartF.F5 First. ", PartF.F5_First.ToString("F0"))
                ElseIf (totvalue <> PartF.F5_First) Then
                    sError = String.Format("The entered amount Rs.{0} in PartF.F5 First does not match with Rs.{1} ( total F5 entry amount of (H2) ). ", PartF.F5_First.ToString("F0"), totvalue.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(sError) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                End If

                ' When documents are present, the missing-document branch is skipped even if
                ' F5_Second is 0. Documents totalling 300 against an entered 0 yield the mismatch
                ' message, so documents with no matching amount are reported as well.
                fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F5) AndAlso p.Year_2 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                totvalue = 0
                For Each item As clsHDocuments In fdocumentList
                    totvalue = totvalue + item.ChallanAmount
                Next
                sError = ""
                If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F5_Second >= 1 Then
                    sError = String.Format("Please enter Challan/SourceDocumentNumber for F5 in (H2) as you have entered the amount Rs.{0} in PartF.F5 Second. ", PartF.F5_Second.ToString("F0"))
                ElseIf (totvalue <> PartF.F5_Second) Then
                    sError = String.Format("The entered amount Rs.{0} in PartF.F5 Second does not match with Rs.{1} ( total F5 entry amount of (H2) ). ", PartF.F5_Second.ToString("F0"), totvalue.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(sError) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                End If

                ' Periods Third to Sixth of F5 are skipped for half-yearly returns.
                If Me.ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                    ' Two documents of 1000 and 250.75 sum exactly to 1250.75, so an entered
                    ' 1250.75 passes. An entered 1251 fails, and the message reads Rs.1251 against
                    ' Rs.1251 because F0 rounds 1250.75 up.
                    fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F5) AndAlso p.Year_3 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                    totvalue = 0
                    For Each item As clsHDocuments In fdocumentList
                        totvalue = totvalue + item.ChallanAmount
                    Next
                    sError = ""
                    If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F5_Third >= 1 Then
                        sError = String.Format("Please enter Challan/SourceDocumentNumber for F5 in (H2) as you have entered the amount Rs.{0} in PartF.F5 Third. ", PartF.F5_Third.ToString("F0"))
                    ElseIf (totvalue <> PartF.F5_Third) Then
                        sError = String.Format("The entered amount Rs.{0} in PartF.F5 Third does not match with Rs.{1} ( total F5 entry amount of (H2) ). ", PartF.F5_Third.ToString("F0"), totvalue.ToString("F0"))
                    End If
                    If Not String.IsNullOrEmpty(sError) Then
                        elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                    End If

                    ' An amount of 0.75 with no documents skips the missing-document branch
                    ' because it is below 1. It fails the exact comparison with 0, and the message
                    ' reads Rs.1 against Rs.0 after F0 formatting.
                    fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F5) AndAlso p.Year_4 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                    totvalue = 0
                    For Each item As clsHDocuments In fdocumentList
                        totvalue = totvalue + item.ChallanAmount
                    Next
                    sError = ""
                    If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F5_Fourth >= 1 Then
                        sError = String.Format("Please enter Challan/SourceDocumentNumber for F5 in (H2) as you have entered the amount Rs.{0} in PartF.F5 Fourth. ", PartF.F5_Fourth.ToString("F0"))
                    ElseIf (totvalue <> PartF.F5_Fourth) Then
                        sError = String.Format("The entered amount Rs.{0} in PartF.F5 Fourth does not match with Rs.{1} ( total F5 entry amount of (H2) ). ", PartF.F5_Fourth.ToString("F0"), totvalue.ToString("F0"))
                    End If
                    If Not String.IsNullOrEmpty(sError) Then
                        elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                    End If

                    ' An amount of exactly 1 with no documents is the smallest value that selects
                    ' the missing-document message instead of the mismatch message.
                    fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F5) AndAlso p.Year_5 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                    totvalue = 0
                    For Each item As clsHDocuments In fdocumentList
                        totvalue = totvalue + item.ChallanAmount
                    Next
                    sError = ""
                    If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F5_Fifth >= 1 Then
                        sError = String.Format("Please enter Challan/SourceDocumentNumber for F5 in (H2) as you have entered the amount Rs.{0} in PartF.F5 Fifth. ", PartF.F5_Fifth.ToString("F0"))
                    ElseIf (totvalue <> PartF.F5_Fifth) Then
                        sError = String.Format("The entered amount Rs.{0} in PartF.F5 Fifth does not match with Rs.{1} ( total F5 entry amount of (H2) ). ", PartF.F5_Fifth.ToString("F0"), totvalue.ToString("F0"))
                    End If
                    If Not String.IsNullOrEmpty(sError) Then
                        elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                    End If

                    ' The missing-document test uses Count on the filtered list. F5 documents that
                    ' exist for other periods do not satisfy F5 Sixth.
                    fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F5) AndAlso p.Year_6 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                    totvalue = 0
                    For Each item As clsHDocuments In fdocumentList
                        totvalue = totvalue + item.ChallanAmount
                    Next
                    sError = ""
                    If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F5_Sixth >= 1 Then
                        sError = String.Format("Please enter Challan/SourceDocumentNumber for F5 in (H2) as you have entered the amount Rs.{0} in PartF.F5 Sixth. ", PartF.F5_Sixth.ToString("F0"))
                    ElseIf (totvalue <> PartF.F5_Sixth) Then
                        sError = String.Format("The entered amount Rs.{0} in PartF.F5 Sixth does not match with Rs.{1} ( total F5 entry amount of (H2) ). ", PartF.F5_Sixth.ToString("F0"), totvalue.ToString("F0"))
                    End If
                    If Not String.IsNullOrEmpty(sError) Then
                        elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                    End If
                End If

                'PartF.F6
                fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F6) AndAlso p.Year_1 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                ' This block starts the F6 head. Each period's amount is compared against the sum
                ' of the F6 documents for that period.
                totvalue = 0
                ' Each query runs against the whole HDocumentList again. The work grows with the
                ' number of documents times the number of checks: at most thirty passes, or ten
                ' for a half-yearly return.
                For Each item As clsHDocuments In fdocumentList
                    totvalue = totvalue + item.ChallanAmount
                Next
                sError = ""
                If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F6_First >= 1 Then
                    sError = String.Format("Please enter Challan/SourceDocumentNumber for F6 in (H2) as you have entered the amount Rs.{0} in PartF.F6 First. ", PartF.F6_First.ToString("F0"))
                ElseIf (totvalue <> PartF.F6_First) Then
                    sError = String.Format("The entered amount Rs.{0} in PartF.F6 First does not match with Rs.{1} ( total F6 entry amount of (H2) ). ", PartF.F6_First.ToString("F0"), totvalue.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(sError) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                End If

                ' For example, a single 400 document whose Year_1 and Year_2 both hold the
                ' declaration year, with F6_First 400 and F6_Second 0, passes First. Second then
                ' sees a total of 400 against 0, so the mismatch message is added.
                fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F6) AndAlso p.Year_2 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                totvalue = 0
                For Each item As clsHDocuments In fdocumentList
                    totvalue = totvalue + item.ChallanAmount
                Next
                sError = ""
                If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F6_Second >= 1 Then
                    sError = String.Format("Please enter Challan/SourceDocumentNumber for F6 in (H2) as you have entered the amount Rs.{0} in PartF.F6 Second. ", PartF.F6_Second.ToString("F0"))
                ElseIf (totvalue <> PartF.F6_Second) Then
                    sError = String.Format("The entered amount Rs.{0} in PartF.F6 Second does not match with Rs.{1} ( total F6 entry amount of (H2) ). ", PartF.F6_Second.ToString("F0"), totvalue.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(sError) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                End If

                ' Periods Third to Sixth of F6 are skipped for half-yearly returns.
                If Me.ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                    fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F6) AndAlso p.Year_3 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                    totvalue = 0
                    For Each item As clsHDocuments In fdocumentList
                        totvalue = totvalue + item.ChallanAmount
                    Next
                    sError = ""
                    If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F6_Third >= 1 Then
                        sError = String.Format("Please enter Challan/SourceDocumentNumber for F6 in (H2) as you have entered the amount Rs.{0} in PartF.F6 Third. ", PartF.F6_Third.ToString("F0"))
                    ElseIf (totvalue <> PartF.F6_Third) Then
                        sError = String.Format("The entered amount Rs.{0} in PartF.F6 Third does not match with Rs.{1} ( total F6 entry amount of (H2) ). ", PartF.F6_Third.ToString("F0"), totvalue.ToString("F0"))
                    End If
                    If Not String.IsNullOrEmpty(sError) Then
                        elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                    End If

                    ' The order of documents in HDocumentList can change the Double sum in its
                    ' last bit. In the order 0.1, 0.2, 0.3 the sum is 0.6000000000000001 and fails
                    ' against 0.6. In the order 0.3, 0.2, 0.1 it is exactly 0.6 and passes.
                    fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F6) AndAlso p.Year_4 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                    totvalue = 0
                    For Each item As clsHDocuments In fdocumentList
                        totvalue = totvalue + item.ChallanAmount
                    Next
                    sError = ""
                    If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F6_Fourth >= 1 Then
                        sError = String.Format("Please enter Challan/SourceDocumentNumber for F6 in (H2) as you have entered the amount Rs.{0} in PartF.F6 Fourth. ", PartF.F6_Fourth.ToString("F0"))
                    ElseIf (totvalue <> PartF.F6_Fourth) Then
                        sError = String.Format("The entered amount Rs.{0} in PartF.F6 Fourth does not match with Rs.{1} ( total F6 entry amount of (H2) ). ", PartF.F6_Fourth.ToString("F0"), totvalue.ToString("F0"))
                    End If
                    If Not String.IsNullOrEmpty(sError) Then
                        elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                    End If

                    ' Double holds every whole number up to 2^53 exactly, so totals made only of
                    ' whole-rupee amounts compare without rounding error in these exact checks.
                    fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F6) AndAlso p.Year_5 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                    totvalue = 0
                    For Each item As clsHDocuments In fdocumentList
                        totvalue = totvalue + item.ChallanAmount
                    Next
                    sError = ""
                    If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F6_Fifth >= 1 Then
                        sError = String.Format("Please enter Challan/SourceDocumentNumber for F6 in (H2) as you have entered the amount Rs.{0} in PartF.F6 Fifth. ", PartF.F6_Fifth.ToString("F0"))
                    ElseIf (totvalue <> PartF.F6_Fifth) Then
                        sError = String.Format("The entered amount Rs.{0} in PartF.F6 Fifth does not match with Rs.{1} ( total F6 entry amount of (H2) ). ", PartF.F6_Fifth.ToString("F0"), totvalue.ToString("F0"))
                    End If
                    If Not String.IsNullOrEmpty(sError) Then
                        elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                    End If

                    ' The Sixth period of F6 is the last check for this head. After it, F7 starts
                    ' again from its First period with a freshly filtered list and a reset total.
                    fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F6) AndAlso p.Year_6 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                    totvalue = 0
                    For Each item As clsHDocuments In fdocumentList
                        totvalue = totvalue + item.ChallanAmount
                    Next
                    sError = ""
                    If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F6_Sixth >= 1 Then
                        sError = String.Format("Please enter Challan/SourceDocumentNumber for F6 in (H2) as you have entered the amount Rs.{0} in PartF.F6 Sixth. ", PartF.F6_Sixth.ToString("F0"))
                    ElseIf (totvalue <> PartF.F6_Sixth) Then
                        sError = String.Format("The entered amount Rs.{0} in PartF.F6 Sixth does not match with Rs.{1} ( total F6 entry amount of (H2) ). ", PartF.F6_Sixth.ToString("F0"), totvalue.ToString("F0"))
                    End If
                    If Not String.IsNullOrEmpty(sError) Then
                        elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                    End If
                End If

                'PartF.F7
                fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F7) AndAlso p.Year_1 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                ' This block starts the F7 head, the last one checked. Heads other than F3 to F7
                ' are not compared with H2 documents in this method.
                totvalue = 0
                ' The F7 checks use the same two messages with F7 in the text. The caller can tell
                ' these entries apart from those of the other heads only by reading that text.
                For Each item As clsHDocuments In fdocumentList
                    totvalue = totvalue + item.ChallanAmount
                Next
                sError = ""
                If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F7_First >= 1 Then
                    sError = String.Format("Please enter Challan/SourceDocumentNumber for F7 in (H2) as you have entered the amount Rs.{0} in PartF.F7 First. ", PartF.F7_First.ToString("F0"))
                ElseIf (totvalue <> PartF.F7_First) Then
                    sError = String.Format("The entered amount Rs.{0} in PartF.F7 First does not match with Rs.{1} ( total F7 entry amount of (H2) ). ", PartF.F7_First.ToString("F0"), totvalue.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(sError) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                End If

                ' For a half-yearly return this is the last check that runs. After it, the method
                ' leaves Handled as the caller passed it.
                fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F7) AndAlso p.Year_2 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                totvalue = 0
                For Each item As clsHDocuments In fdocumentList
                    totvalue = totvalue + item.ChallanAmount
                Next
                sError = ""
                If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F7_Second >= 1 Then
                    sError = String.Format("Please enter Challan/SourceDocumentNumber for F7 in (H2) as you have entered the amount Rs.{0} in PartF.F7 Second. ", PartF.F7_Second.ToString("F0"))
                ElseIf (totvalue <> PartF.F7_Second) Then
                    sError = String.Format("The entered amount Rs.{0} in PartF.F7 Second does not match with Rs.{1} ( total F7 entry amount of (H2) ). ", PartF.F7_Second.ToString("F0"), totvalue.ToString("F0"))
                End If
                If Not String.IsNullOrEmpty(sError) Then
                    elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                End If

                ' Periods Third to Sixth of F7 are skipped for half-yearly returns.
                If Me.ReturnUnitPeriod <> enReturnUnitPeriod.HalfYearly Then
                    ' The Third check for F7 runs only outside half-yearly returns. It follows the
                    ' same pattern with Year_3 as the filter.
                    fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F7) AndAlso p.Year_3 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                    totvalue = 0
                    For Each item As clsHDocuments In fdocumentList
                        totvalue = totvalue + item.ChallanAmount
                    Next
                    sError = ""
                    If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F7_Third >= 1 Then
                        sError = String.Format("Please enter Challan/SourceDocumentNumber for F7 in (H2) as you have entered the amount Rs.{0} in PartF.F7 Third. ", PartF.F7_Third.ToString("F0"))
                    ElseIf (totvalue <> PartF.F7_Third) Then
                        sError = String.Format("The entered amount Rs.{0} in PartF.F7 Third does not match with Rs.{1} ( total F7 entry amount of (H2) ). ", PartF.F7_Third.ToString("F0"), totvalue.ToString("F0"))
                    End If
                    If Not String.IsNullOrEmpty(sError) Then
                        elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                    End If

                    ' A Fourth-period F7 amount of 1 or more with no F7 documents for Year_4 adds
                    ' the missing-document message, even when F7 documents exist for other
                    ' periods.
                    fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F7) AndAlso p.Year_4 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                    totvalue = 0
                    For Each item As clsHDocuments In fdocumentList
                        totvalue = totvalue + item.ChallanAmount
                    Next
                    sError = ""
                    If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F7_Fourth >= 1 Then
                        sError = String.Format("Please enter Challan/SourceDocumentNumber for F7 in (H2) as you have entered the amount Rs.{0} in PartF.F7 Fourth. ", PartF.F7_Fourth.ToString("F0"))
                    ElseIf (totvalue <> PartF.F7_Fourth) Then
                        sError = String.Format("The entered amount Rs.{0} in PartF.F7 Fourth does not match with Rs.{1} ( total F7 entry amount of (H2) ). ", PartF.F7_Fourth.ToString("F0"), totvalue.ToString("F0"))
                    End If
                    If Not String.IsNullOrEmpty(sError) Then
                        elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                    End If

                    ' An F7_Fifth of 2500 against Year_5 documents totalling 2000 adds the
                    ' mismatch message showing Rs.2500 and Rs.2000.
                    fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F7) AndAlso p.Year_5 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                    totvalue = 0
                    For Each item As clsHDocuments In fdocumentList
                        totvalue = totvalue + item.ChallanAmount
                    Next
                    sError = ""
                    If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F7_Fifth >= 1 Then
                        sError = String.Format("Please enter Challan/SourceDocumentNumber for F7 in (H2) as you have entered the amount Rs.{0} in PartF.F7 Fifth. ", PartF.F7_Fifth.ToString("F0"))
                    ElseIf (totvalue <> PartF.F7_Fifth) Then
                        sError = String.Format("The entered amount Rs.{0} in PartF.F7 Fifth does not match with Rs.{1} ( total F7 entry amount of (H2) ). ", PartF.F7_Fifth.ToString("F0"), totvalue.ToString("F0"))
                    End If
                    If Not String.IsNullOrEmpty(sError) Then
                        elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                    End If

                    ' This is the final query of the run. Its result decides the last message this
                    ' method can add.
                    fdocumentList = (From p In PartH.HDocumentList Where p.SectionType = GetHDocumentSectionCode(enHDocumentSection.F7) AndAlso p.Year_6 = Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetYear(PartG.DeclarationDate) Select p).ToList
                    totvalue = 0
                    For Each item As clsHDocuments In fdocumentList
                        totvalue = totvalue + item.ChallanAmount
                    Next
                    sError = ""
                    If (fdocumentList Is Nothing OrElse fdocumentList.Count = 0) AndAlso PartF.F7_Sixth >= 1 Then
                        sError = String.Format("Please enter Challan/SourceDocumentNumber for F7 in (H2) as you have entered the amount Rs.{0} in PartF.F7 Sixth. ", PartF.F7_Sixth.ToString("F0"))
                    ElseIf (totvalue <> PartF.F7_Sixth) Then
                        sError = String.Format("The entered amount Rs.{0} in PartF.F7 Sixth does not match with Rs.{1} ( total F7 entry amount of (H2) ). ", PartF.F7_Sixth.ToString("F0"), totvalue.ToString("F0"))
                    End If
                    If Not String.IsNullOrEmpty(sError) Then
                        ' After this Add, the method returns. The list then holds the earlier
                        ' entries followed by at most one message per period checked.
                        elist.Add(New clsValidateInfo(PartH, "H2", sError, ValidationResultType.Error))
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any exception stops the checks at the point it was thrown. The user sees a message
            ' box, and messages already added to elist stay in it, so the list may cover only some
            ' of the heads.
            MessageBox.Show("PartF Doc Validate " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Handled is cleared so the caller can tell that validation did not run to the end. A
            ' run that completes leaves Handled as the caller passed it.
            Handled = False
        End Try
    End Sub

End Class

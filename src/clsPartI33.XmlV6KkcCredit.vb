' Turns the I3_4_* amounts and the two detail texts held on this class into one V6.CENVATCRKKCESS
' object, which V6_getCENVAT_CR_KKCESS returns to its caller. For each numeric series the method
' checks m_ReturnUnitPeriod: a Monthly return gets six entries tagged with six Duration values,
' and any other period gets two. Every amount is formatted as a whole-number string. The sections
' are built in a fixed order: opening balances, the credit-taken group, the credit-utilised group,
' then closing balances. The VB alias lets the code call the Visual Basic runtime's Trim by a
' short, unambiguous name.
Imports VB = Microsoft.VisualBasic
Partial Public Class clsPartI33
    Implements System.ComponentModel.INotifyPropertyChanged
    ''' <summary>
    ''' Reads only instance state (m_ReturnUnitPeriod, the I3_4_* numbers and the two I3_4_*_Details
    ''' strings) and takes no arguments. Calling it twice with unchanged state builds two equal but
    ''' separate objects. It raises no exception to the caller, because every failure is caught and
    ''' shown in a dialog below.
    ''' </summary>
    Friend Function V6_getCENVAT_CR_KKCESS() As V6.CENVATCRKKCESS
        ' The result is created outside the Try so the Return at the end can still hand it back
        ' after a failure. Any section not reached before the exception keeps the default value
        ' that the V6 type gives it.
        Dim xCENVATCRKKCESS As New V6.CENVATCRKKCESS
        Try

            ' Each series is collected in a List and converted with ToArray when finished. The
            ' array order is the order of the Add calls, so entries are always ordered by Duration
            ' as written here.
            Dim x_KKCOPENINGBALANCES As New List(Of V6.T_GENERAL_DATA_FOUR)
            With x_KKCOPENINGBALANCES
                ' With a Monthly return the six fields First to Sixth fill the six Duration slots
                ' in sequence. For example, I3_4_1_Third goes to JunDec. With any other
                ' enReturnUnitPeriod value, only First and Second are used and Third to Sixth are
                ' ignored.
                If (m_ReturnUnitPeriod = EvsaTia.enReturnUnitPeriod.Monthly) Then
                    ' ToString("F0") prints the number with no decimal places, rounding the
                    ' fraction. For example, 1234.6 becomes "1235" and 0 becomes "0". No format
                    ' provider is passed, so the current culture decides the negative-sign form.
                    .Add(New V6.T_GENERAL_DATA_FOUR With {.Value = I3_4_1_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct, .DurationSpecified = True})
                    .Add(New V6.T_GENERAL_DATA_FOUR With {.Value = I3_4_1_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_FOURDuration.MayNov, .DurationSpecified = True})
                    .Add(New V6.T_GENERAL_DATA_FOUR With {.Value = I3_4_1_Third.ToString("F0"), .Duration = V6.T_GENERAL_DATA_FOURDuration.JunDec, .DurationSpecified = True})
                    .Add(New V6.T_GENERAL_DATA_FOUR With {.Value = I3_4_1_Fourth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan, .DurationSpecified = True})
                    .Add(New V6.T_GENERAL_DATA_FOUR With {.Value = I3_4_1_Fifth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_FOURDuration.AugFeb, .DurationSpecified = True})
                    .Add(New V6.T_GENERAL_DATA_FOUR With {.Value = I3_4_1_Sixth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_FOURDuration.SepMar, .DurationSpecified = True})
                Else
                    ' In the non-Monthly branch, First keeps the AprOct slot and Second is tagged
                    ' JulJan, not MayNov. Every two-entry series below repeats this pairing, so a
                    ' change here must be made in each of them.
                    .Add(New V6.T_GENERAL_DATA_FOUR With {.Value = I3_4_1_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct, .DurationSpecified = True})
                    .Add(New V6.T_GENERAL_DATA_FOUR With {.Value = I3_4_1_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan, .DurationSpecified = True})
                End If
            End With
            ' The opening balances are attached straight to the top-level object. The next three
            ' groups are attached through the V6.KKCCREDITTAKENON and V6.KKCCREDITUTILIZED
            ' sub-objects.
            xCENVATCRKKCESS.KKCOPENINGBALANCES = x_KKCOPENINGBALANCES.ToArray

            '3.4.2
            Dim x_KKCCREDITTAKENON As New V6.KKCCREDITTAKENON
            ' The sub-object is assigned to its parent first and filled afterwards. The following
            ' statements set its array members through the local variable x_KKCCREDITTAKENON.
            xCENVATCRKKCESS.KKCCREDITTAKENON = x_KKCCREDITTAKENON
            Dim x_KKCDIRECTINPUTSERVICESRECDS As New List(Of V6.T_GENERAL_DATA_TWO)
            With x_KKCDIRECTINPUTSERVICESRECDS
                If (m_ReturnUnitPeriod = EvsaTia.enReturnUnitPeriod.Monthly) Then
                    ' Duration is flagged as specified on every entry. DescriptionSpecified is set
                    ' false because no Description value is assigned anywhere in this method.
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_1_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_1_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_1_Third.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_1_Fourth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_1_Fifth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_1_Sixth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False})
                Else
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_1_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_1_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                End If
            End With
            ' The direct-input series reads I3_4_2_1_*. The distributor series that follows reads
            ' I3_4_2_2_* in the same layout.
            x_KKCCREDITTAKENON.KKCDIRECTINPUTSERVICESRECDS = x_KKCDIRECTINPUTSERVICESRECDS.ToArray

            ' Same two-way layout as above: six entries for Monthly, otherwise AprOct and JulJan
            ' only.
            Dim x_KKCINPUTSERVICEDISTRIBUTORRECDS As New List(Of V6.T_GENERAL_DATA_TWO)
            With x_KKCINPUTSERVICEDISTRIBUTORRECDS
                If (m_ReturnUnitPeriod = EvsaTia.enReturnUnitPeriod.Monthly) Then
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_2_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_2_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_2_Third.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_2_Fourth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_2_Fifth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_2_Sixth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False})
                Else
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_2_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_2_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                End If
            End With
            x_KKCCREDITTAKENON.KKCINPUTSERVICEDISTRIBUTORRECDS = x_KKCINPUTSERVICEDISTRIBUTORRECDS.ToArray


            ' The free-text entry is built the same way whatever the return period: exactly one
            ' element, always tagged AprOct. It is not spread over the six or two Duration slots
            ' like the numeric series.
            Dim x_PLEASESPECIFYS1 As New List(Of V6.T_GENERAL_DATA_SPEC)
            With x_PLEASESPECIFYS1
                ' VB.Trim removes leading and trailing spaces from I3_4_2_3_Details before it is
                ' stored as the entry's Value. Inner spacing is kept unchanged.
                .Add(New V6.T_GENERAL_DATA_SPEC With _
                     {
                     .Value = VB.Trim(I3_4_2_3_Details),
                     .Duration = V6.T_GENERAL_DATA_SPECDuration.AprOct,
                      .DurationSpecified = True, .DescriptionSpecified = False
                     })
            End With
            ' PLEASESPECIFYS on the credit-taken group receives this one-element array. The
            ' credit-utilised group gets its own separate array from x_PLEASESPECIFYS2.
            x_KKCCREDITTAKENON.PLEASESPECIFYS = x_PLEASESPECIFYS1.ToArray

            ' The "others" amounts come from the I3_4_2_3_* numbers, the same prefix as the detail
            ' text just stored, so both belong to one item.
            Dim x_KKCCREDITTAKENOTHERS As New List(Of V6.T_GENERAL_DATA_TWO)
            With x_KKCCREDITTAKENOTHERS
                If (m_ReturnUnitPeriod = EvsaTia.enReturnUnitPeriod.Monthly) Then
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_3_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_3_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_3_Third.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_3_Fourth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_3_Fifth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_3_Sixth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False})
                Else
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_3_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_3_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                End If
            End With
            x_KKCCREDITTAKENON.KKCCREDITTAKENOTHERS = x_KKCCREDITTAKENOTHERS.ToArray

            ' The totals are copied from the stored I3_4_2_4_* values as they are. Nothing here
            ' adds up the three series above or checks them against those totals.
            Dim x_KKCTOTALS As New List(Of V6.T_GENERAL_DATA_TWO)
            With x_KKCTOTALS
                If (m_ReturnUnitPeriod = EvsaTia.enReturnUnitPeriod.Monthly) Then
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_4_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_4_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_4_Third.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_4_Fourth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_4_Fifth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_4_Sixth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False})
                Else
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_4_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_2_4_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                End If
            End With
            ' After this assignment, the credit-taken group has all five of its members set: two
            ' service series, the specify text, others and totals.
            x_KKCCREDITTAKENON.KKCTOTALS = x_KKCTOTALS.ToArray

            '3.4.3
            Dim x_KKCCREDITUTILIZED As New V6.KKCCREDITUTILIZED
            ' As with the credit-taken group, the utilised sub-object is assigned to its parent
            ' before its arrays are set through the x_KKCCREDITUTILIZED variable.
            xCENVATCRKKCESS.KKCCREDITUTILIZED = x_KKCCREDITUTILIZED
            ' The payment series reads I3_4_3_1_* using the same six-or-two Duration split.
            Dim x_PYMNTKKCCESSGOODSSERVICES As New List(Of V6.T_GENERAL_DATA_TWO)
            With x_PYMNTKKCCESSGOODSSERVICES
                If (m_ReturnUnitPeriod = EvsaTia.enReturnUnitPeriod.Monthly) Then
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_1_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_1_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_1_Third.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_1_Fourth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_1_Fifth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_1_Sixth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False})
                Else
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_1_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_1_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                End If
            End With
            x_KKCCREDITUTILIZED.PYMNTKKCCESSGOODSSERVICES = x_PYMNTKKCCESSGOODSSERVICES.ToArray

            ' The second detail text, I3_4_3_2_Details, is trimmed and wrapped in a one-element
            ' AprOct array, exactly like the first one.
            Dim x_PLEASESPECIFYS2 As New List(Of V6.T_GENERAL_DATA_SPEC)
            With x_PLEASESPECIFYS2
                .Add(New V6.T_GENERAL_DATA_SPEC With _
                     {
                     .Value = VB.Trim(I3_4_3_2_Details),
                     .Duration = V6.T_GENERAL_DATA_SPECDuration.AprOct,
                      .DurationSpecified = True, .DescriptionSpecified = False
                     })
            End With
            x_KKCCREDITUTILIZED.PLEASESPECIFYS = x_PLEASESPECIFYS2.ToArray

            ' The others series under the utilised group reads I3_4_3_2_*, matching the prefix of
            ' the detail text above it.
            Dim xKKCCENVATUTILISEDOTHERS As New List(Of V6.T_GENERAL_DATA_TWO)
            With xKKCCENVATUTILISEDOTHERS
                If (m_ReturnUnitPeriod = EvsaTia.enReturnUnitPeriod.Monthly) Then
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_2_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_2_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_2_Third.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_2_Fourth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_2_Fifth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_2_Sixth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False})
                Else
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_2_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_2_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                End If
            End With
            x_KKCCREDITUTILIZED.KKCCENVATUTILISEDOTHERS = xKKCCENVATUTILISEDOTHERS.ToArray

            ' Utilised totals come from I3_4_3_3_* and, like the credit-taken totals, are not
            ' recomputed from the preceding series.
            Dim x_KKCTOTALUTCRS As New List(Of V6.T_GENERAL_DATA_TWO)
            With x_KKCTOTALUTCRS
                If (m_ReturnUnitPeriod = EvsaTia.enReturnUnitPeriod.Monthly) Then
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_3_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_3_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_3_Third.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_3_Fourth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_3_Fifth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_3_Sixth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False})
                Else
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_3_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_3_3_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                End If
            End With
            x_KKCCREDITUTILIZED.KKCTOTALUTCRS = x_KKCTOTALUTCRS.ToArray

            '3.4.4
            Dim x_KKCCENVATCLOBALS As New List(Of V6.T_GENERAL_DATA_TWO)
            ' The closing balances go straight onto the top-level object, like the opening
            ' balances, but use V6.T_GENERAL_DATA_TWO entries rather than V6.T_GENERAL_DATA_FOUR.
            With x_KKCCENVATCLOBALS
                If (m_ReturnUnitPeriod = EvsaTia.enReturnUnitPeriod.Monthly) Then
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_4_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_4_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_4_Third.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_4_Fourth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_4_Fifth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_4_Sixth.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False})
                Else
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_4_First.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False})
                    .Add(New V6.T_GENERAL_DATA_TWO With {.Value = I3_4_4_Second.ToString("F0"), .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False})
                End If
            End With
            ' This is the last assignment inside the Try. Reaching it means every section has been
            ' set.
            xCENVATCRKKCESS.KKCCENVATCLOBALS = x_KKCCENVATCLOBALS.ToArray

        Catch ex As Exception
            ' Any exception in the building steps ends up here, and later sections are skipped.
            ' The dialog style depends on whether a debugger is attached. The button the user
            ' presses is not read, so the method always continues to the Return.
            If System.Diagnostics.Debugger.IsAttached Then
                ' In the format string, index 0 is Environment.NewLine, which puts the error text
                ' and the stack trace on their own lines after the method label in index 1.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.V6_getCENVAT_CR_KKCESS ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger only the method label and the exception message are shown,
                ' with an OK button and an information icon.
                MessageBox.Show("V6.V6_getCENVAT_CR_KKCESS " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' The caller receives this object whether or not an exception occurred. After a failure it
        ' may hold only the sections completed before the error.
        Return xCENVATCRKKCESS
    End Function
End Class

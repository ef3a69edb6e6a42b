Imports VB = Microsoft.VisualBasic

Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Partial Public Class clsPartI33
    Implements System.ComponentModel.INotifyPropertyChanged

#Region " V4 : Generate Binding Source"


    ''' <summary>
    ''' Builds the capital goods row. Entries are added in period order, so index 0 always holds
    ''' First. The last index holds Sixth for monthly filers and Second otherwise.
    ''' </summary>
    Private Function V4_getCapitalGoods() As V4.T_GENERAL_DATA_TWO()
        ' The list is created before the Try. A failure before the first Add therefore still
        ' returns a zero-length array rather than Nothing.
        Dim _Ret As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            ' One variable is reused for every entry. Each block assigns a fresh New instance to
            ' it before filling it, so filling the next entry never changes one already in the
            ' list.
            Dim f As V4.T_GENERAL_DATA_TWO = Nothing
            ' Only an exact Monthly match takes the six-entry branch. Any other enum value,
            ' including one added later, falls to the two-entry layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' The branch is chosen by the backing field, which holds the value the
                ' ReturnUnitPeriod property returns. ReturnPeriod plays no part here, so a monthly
                ' unit period gives six entries whatever the return period. ReCalculate, by
                ' contrast, chains its balances differently for each return period.
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    ' The six Duration values run AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar.
                    ' This is the same order as the labels Validate gives the six columns, from
                    ' "Month Apr/Oct" to "Month Sep/Mar".
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    ' The Specified flags go with the optional Duration and Description members.
                    ' Duration is marked present and Description absent, so each entry carries
                    ' only a period and an amount.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" rounds to a whole number with no group separators, so 12345.6 is sent
                    ' as "12346" and 0 as "0".
                    .Value = Me.I3_2_2_First.ToString("F0")
                End With
                ' The entry is added only once all its members are set, so an exception while
                ' filling it leaves that entry out rather than adding it half filled.
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    ' MayNov appears only in the monthly layout; the two-entry layout goes
                    ' straight from AprOct to JulJan.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_2_Second.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_2_Third.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    ' JulJan is the fourth entry here but the second in the two-entry layout.
                    ' Anything reading the output has to go by Duration, not by array position, to
                    ' know which column an amount came from.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_2_Fourth.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_2_Fifth.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_2_Sixth.ToString("F0")
                End With
                _Ret.Add(f)
            Else
                ' The two-entry layout reads only the First and Second amounts. Third to Sixth are
                ' ignored for non-monthly returns.
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    ' For half-yearly returns Validate labels the two columns "Quarter
                    ' Apr-Jun/Oct-Dec" and "Quarter Jul-Sep/Jan-Mar", and AprOct and JulJan are
                    ' the first months of those quarters.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' A half-yearly First of 2500.4 is written as "2500" under AprOct.
                    .Value = Me.I3_2_2_First.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    ' In this layout Second is reported under JulJan, not MayNov as in the monthly
                    ' branch. The same property maps to different periods depending on the filing
                    ' frequency.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_2_Second.ToString("F0")
                End With
                _Ret.Add(f)
            End If
        Catch ex As Exception
            ' A failure is only shown to the user and never reaches the caller. The method still
            ' returns the entries added before it, so the array can be shorter than six or two, or
            ' empty.
            MessageBox.Show("getCapitalGoods " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' Each call builds a new array from the current property values, and nothing is cached
        ' between calls, so edits made after one call show up in the next.
        Return _Ret.ToArray
    End Function
    ''' <summary>
    ''' Follows the same period mapping as the capital goods row, reading the I3_2_3 amounts.
    ''' </summary>
    Private Function V4_getDirectInputServices() As V4.T_GENERAL_DATA_TWO()
        ' The build pattern is the same as in V4_getCapitalGoods: the list exists before the Try,
        ' each period gets a fresh entry that is added after it is filled, and the array is
        ' returned even after a caught failure.
        Dim _Ret As New List(Of V4.T_GENERAL_DATA_TWO)
        Try

            ' The amount builders only read properties and write nothing back, so they can run in
            ' any order relative to each other. Only the totals row depends on ReCalculate having
            ' run.
            Dim f As V4.T_GENERAL_DATA_TWO = Nothing
            ' Every amount row and the totals row test the same field in the same way. Changing
            ' the Monthly test in only one builder would give rows of different lengths for one
            ' return.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The I3_2_3 values are written exactly as stored. ReCalculate never assigns
                    ' them; it only reads them into the I3_2_7 total.
                    .Value = Me.I3_2_3_First.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_3_Second.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_3_Third.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_3_Fourth.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_3_Fifth.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_3_Sixth.ToString("F0")
                End With
                _Ret.Add(f)
            Else
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_3_First.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    ' Second goes to JulJan here as well, matching the other two-entry rows.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_3_Second.ToString("F0")
                End With
                _Ret.Add(f)
            End If


        Catch ex As Exception
            ' Each builder shows its own box with its own prefix, so several failing builders
            ' produce several boxes, each naming where it failed.
            MessageBox.Show("getDirectInputServices " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return _Ret.ToArray
    End Function
    ''' <summary>
    ''' Follows the same period mapping, reading the I3_2_4 amounts.
    ''' </summary>
    Private Function V4_getInputServiceDistributor() As V4.T_GENERAL_DATA_TWO()
        Dim _Ret As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim f As V4.T_GENERAL_DATA_TWO = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' I3_2_4 is one of the six source rows that ReCalculate adds into I3_2_7. With
                    ' 300 here and 200 in each of the other five rows of First, the totals row
                    ' gets 1300.
                    .Value = Me.I3_2_4_First.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_4_Second.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_4_Third.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_4_Fourth.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_4_Fifth.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_4_Sixth.ToString("F0")
                End With
                _Ret.Add(f)
            Else
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_4_First.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    ' Second goes to JulJan in the two-entry layout.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' A half-yearly return with First 1000 and Second 400 gives two entries here:
                    ' AprOct "1000" and JulJan "400".
                    .Value = Me.I3_2_4_Second.ToString("F0")
                End With
                _Ret.Add(f)
            End If
        Catch ex As Exception
            MessageBox.Show("getInputServiceDistributor " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return _Ret.ToArray
    End Function
    ''' <summary>
    ''' Follows the same period mapping, reading the I3_2_5 amounts.
    ''' </summary>
    Private Function V4_getPaymentLtuInterUnitTransfer() As V4.T_GENERAL_DATA_TWO()
        Dim _Ret As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim f As V4.T_GENERAL_DATA_TWO = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Rounding happens only at output, because ReCalculate adds the unrounded
                    ' Doubles. With 0.4 here, 0.4 in one other source row of First and 0
                    ' elsewhere, the total is 0.8. Each row is then written as "0" while the
                    ' totals row shows "1".
                    .Value = Me.I3_2_5_First.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_5_Second.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_5_Third.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_5_Fourth.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_5_Fifth.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_5_Sixth.ToString("F0")
                End With
                _Ret.Add(f)
            Else
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_5_First.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    ' Second goes to JulJan in the two-entry layout.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' A Second of 0 is still written as "0"; zero columns are sent, not left out.
                    .Value = Me.I3_2_5_Second.ToString("F0")
                End With
                _Ret.Add(f)
            End If
        Catch ex As Exception
            MessageBox.Show("getPaymentLtuInterUnitTransfer " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return _Ret.ToArray
    End Function
    ''' <summary>
    ''' Follows the same period mapping, reading the I3_2_6 amounts. The matching free text comes
    ''' from V4_getTakenSpecifys.
    ''' </summary>
    Private Function V4_getOtherCreditTaken() As V4.T_GENERAL_DATA_TWO()
        Dim _Ret As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim f As V4.T_GENERAL_DATA_TWO = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Validate counts a column as having other credit taken only from 1 upward,
                    ' while "F0" rounds. A First of 0.6 therefore counts as no amount in Validate
                    ' yet is written here as "1".
                    .Value = Me.I3_2_6_First.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' For monthly returns, Validate's details-versus-amount check looks at the
                    ' same six I3_2_6 values that this branch writes.
                    .Value = Me.I3_2_6_Second.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_6_Third.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_6_Fourth.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_6_Fifth.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_6_Sixth.ToString("F0")
                End With
                _Ret.Add(f)
            Else
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Only First and Second are sent in this layout. These are the same two
                    ' columns that Validate checks against the details text for half-yearly
                    ' returns.
                    .Value = Me.I3_2_6_First.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_TWO
                With f
                    ' Second goes to JulJan in the two-entry layout.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.I3_2_6_Second.ToString("F0")
                End With
                _Ret.Add(f)
            End If
        Catch ex As Exception
            ' This failure is reported under getOtherCreditTaken, apart from getTakenSpecifys, so
            ' the amounts and their text can fail independently of each other.
            MessageBox.Show("getOtherCreditTaken " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return _Ret.ToArray
    End Function

    ''' <summary>
    ''' Builds the free-text detail line for other credit taken. It always holds exactly one entry
    ''' under AprOct, whatever the return period.
    ''' </summary>
    Private Function V4_getTakenSpecifys() As V4.T_GENERAL_DATA_SPEC()
        Dim _Ret As New List(Of V4.T_GENERAL_DATA_SPEC)
        Try
            Dim f As V4.T_GENERAL_DATA_SPEC = Nothing

            ' No unit-period test is made here, unlike in the amount rows, so monthly and
            ' two-entry returns get the same single text entry.
            f = New V4.T_GENERAL_DATA_SPEC
            With f
                ' AprOct is the Duration the amount rows use for First, so in both layouts the
                ' text is filed with the first period.
                .Duration = V4.T_GENERAL_DATA_SPECDuration.AprOct
                .DurationSpecified = True
                ' As in the amount rows, Description is marked absent and the text travels in
                ' Value.
                .DescriptionSpecified = False
                ' Trim removes leading and trailing whitespace only, keeping inner line breaks.
                .Value = Me.OtherCreditTakenDetails.Trim
            End With
            ' If OtherCreditTakenDetails is Nothing, Trim throws before this Add is reached, and
            ' the caught failure returns an empty array.
            _Ret.Add(f)
        Catch ex As Exception
            MessageBox.Show("getTakenSpecifys " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' The result is never Nothing. It holds one entry, or none after a caught failure.
        Return _Ret.ToArray
    End Function


    ''' <summary>
    ''' Builds the totals row with the same period mapping, reading the I3_2_7 amounts. The values
    ''' are taken as stored and are not recomputed from the other rows here.
    ''' </summary>
    Private Function V4_getTotalCreditTaken() As V4.T_GENERAL_DATA_FOUR()
        ' The totals row uses V4.T_GENERAL_DATA_FOUR with its own Duration enum, but the periods
        ' and their order match the amount rows.
        Dim _Ret As New List(Of V4.T_GENERAL_DATA_FOUR)
        Try

            Dim f As V4.T_GENERAL_DATA_FOUR = Nothing
            ' The same unit-period field decides the layout here. With no caught failures and no
            ' change to the field between calls, the totals row has as many entries as each amount
            ' row.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                f = New V4.T_GENERAL_DATA_FOUR
                With f
                    ' No Description flag is set on this type here; only Duration is marked
                    ' present.
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    ' I3_2_7_First holds what ReCalculate last added from I3_2_1 to I3_2_6. For
                    ' example, 100, 200, 0, 50, 0 and 25 give 375, which is written as "375".
                    .Value = Me.I3_2_7_First.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_FOUR
                With f
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    ' Totals get the same "F0" rounding as the amount rows, so a total can differ
                    ' by one from the sum of the rounded source entries written beside it.
                    .Value = Me.I3_2_7_Second.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_FOUR
                With f
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = Me.I3_2_7_Third.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_FOUR
                With f
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = Me.I3_2_7_Fourth.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_FOUR
                With f
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = Me.I3_2_7_Fifth.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_FOUR
                With f
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = Me.I3_2_7_Sixth.ToString("F0")
                End With
                _Ret.Add(f)
            Else
                f = New V4.T_GENERAL_DATA_FOUR
                With f
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    ' A half-yearly total of 1300 in First is written as "1300" under AprOct.
                    .Value = Me.I3_2_7_First.ToString("F0")
                End With
                _Ret.Add(f)
                f = New V4.T_GENERAL_DATA_FOUR
                With f
                    ' Second goes to JulJan in the two-entry layout, as in the other rows.
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    ' Totals are not carried from one column to the next. ReCalculate sums I3_2_7
                    ' for each column on its own, unlike the I3_1 and I3_4_1 balances it chains
                    ' forward, so a Second with all sources at 0 is written as "0".
                    .Value = Me.I3_2_7_Second.ToString("F0")
                End With
                _Ret.Add(f)
            End If
        Catch ex As Exception
            ' As in the other builders, an error leaves a partial array rather than throwing, so a
            ' short totals row is possible.
            MessageBox.Show("getTotalCreditTaken " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return _Ret.ToArray
    End Function


#End Region

End Class

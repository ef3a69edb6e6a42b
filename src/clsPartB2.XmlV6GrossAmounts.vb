' Builds the V6.T_GENERAL_DATA_PAYABLE arrays for sections B2.1 to B2.4: gross amount of services,
' amount paid in advance, amount under the Rule 6 (1) proviso, and money equivalent of non-money
' consideration. All four functions have the same shape. Each reads the class field
' m_ReturnUnitPeriod and emits six period entries plus a total when it is Monthly, or two period
' entries plus a total otherwise. The amounts come from the matching B2_n_First to B2_n_Sixth and
' B2_n_Total members, each written as whole-number text, and each entry marks exactly one of its
' Duration or Description as present. If any exception is raised while building, the user sees a
' message box and the entries built so far are returned instead of the exception propagating.
Imports System.ComponentModel

Imports EvsaTia.V6
Imports EvsaTia.V3

Partial Public Class clsPartB2
    Implements INotifyPropertyChanged

#Region " Section B2.1 : Gross amount of services"


#Region "B2.1 [ B2_1_First, B2_1_Second, B2_1_Third, B2_1_Fourth, B2_1_Fifth, B2_1_Sixth ]"

    ''' <summary>
    ''' Returns the B2.1 row. With m_ReturnUnitPeriod = Monthly the array has seven entries in this
    ''' order: AprOct, MayNov, JunDec, JulJan, AugFeb and SepMar from B2_1_First to B2_1_Sixth, then
    ''' a Total entry from B2_1_Total. For any other period it has three: AprOct from B2_1_First,
    ''' JulJan from B2_1_Second, then Total, and B2_1_Third to B2_1_Sixth are not read at all.
    ''' </summary>
    Friend Function V6_getServiceGrossAmount() As V6.T_GENERAL_DATA_PAYABLE()

        'GrossAmountPayable

        Dim GrossAmountPayable As New List(Of V6.T_GENERAL_DATA_PAYABLE)

        ' The list is declared outside the Try so that the Catch block can still return whatever
        ' entries were added before the failure.
        Try
            ' One variable is reused for every entry, but each block assigns a fresh New instance
            ' before filling it, so entries already in the list are never altered by later blocks.
            Dim GDT_A As V6.T_GENERAL_DATA_PAYABLE = Nothing

            ' Only the exact Monthly value selects the six-period layout; every other value of
            ' m_ReturnUnitPeriod falls through to the two-period Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                GDT_A = New V6.T_GENERAL_DATA_PAYABLE
                With GDT_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    ' The Specified flags follow the XmlSerializer convention for optional
                    ' members: period entries carry a Duration and no Description, while the total
                    ' carries a Description and no Duration. Leaving DurationSpecified False here
                    ' would drop the period from the serialized entry.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 formats the amount as fixed-point with no decimal places and no group
                    ' separators, rounding any fraction, so 1234.4 is written as "1234" and 1234.6
                    ' as "1235".
                    .Value = B2_1_First.ToString("F0")
                End With
                GrossAmountPayable.Add(GDT_A)

                GDT_A = New V6.T_GENERAL_DATA_PAYABLE
                With GDT_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_Second.ToString("F0")
                End With
                GrossAmountPayable.Add(GDT_A)

                GDT_A = New V6.T_GENERAL_DATA_PAYABLE
                With GDT_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_Third.ToString("F0")
                End With
                GrossAmountPayable.Add(GDT_A)

                GDT_A = New V6.T_GENERAL_DATA_PAYABLE
                With GDT_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_Fourth.ToString("F0")
                End With
                GrossAmountPayable.Add(GDT_A)

                GDT_A = New V6.T_GENERAL_DATA_PAYABLE
                With GDT_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_Fifth.ToString("F0")
                End With
                GrossAmountPayable.Add(GDT_A)

                GDT_A = New V6.T_GENERAL_DATA_PAYABLE
                With GDT_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_Sixth.ToString("F0")
                End With
                GrossAmountPayable.Add(GDT_A)

                ' The total row is identified by Description = Total with DurationSpecified False.
                ' Its amount is read from B2_1_Total as stored; it is not summed from the six
                ' period values here, so the two agree only if B2_1_Total is kept in step
                ' elsewhere.
                GDT_A = New V6.T_GENERAL_DATA_PAYABLE
                With GDT_A
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_1_Total.ToString("F0")
                End With
                GrossAmountPayable.Add(GDT_A)
            Else
                ' Non-monthly layout, with only two period entries. The same B2_1_Second member
                ' that feeds MayNov in the monthly branch feeds JulJan here. For example,
                ' B2_1_Second = 500 yields a MayNov entry of "500" under Monthly but a JulJan
                ' entry of "500" for any other period.
                GDT_A = New V6.T_GENERAL_DATA_PAYABLE
                With GDT_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_First.ToString("F0")
                End With
                GrossAmountPayable.Add(GDT_A)

                GDT_A = New V6.T_GENERAL_DATA_PAYABLE
                With GDT_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_1_Second.ToString("F0")
                End With
                GrossAmountPayable.Add(GDT_A)

                GDT_A = New V6.T_GENERAL_DATA_PAYABLE
                With GDT_A
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_1_Total.ToString("F0")
                End With
                GrossAmountPayable.Add(GDT_A)

            End If

            ' Converts the list into the array type the function declares; the entries appear in
            ' the order they were added, with Total last.
            Return GrossAmountPayable.ToArray

        Catch ex As Exception
            ' With a debugger attached, the message includes the stack trace and uses OK/Cancel
            ' buttons with an error icon. Otherwise only the method label and exception message
            ' appear, with a single OK button and an information icon. The button pressed is not
            ' read in either case.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getServiceGrossAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getServiceGrossAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the partial list. If, say, formatting B2_1_Third threw, the array would hold
            ' only the AprOct and MayNov entries and no Total, so callers cannot rely on a fixed
            ' length of seven or three.
            Return GrossAmountPayable.ToArray
        End Try

    End Function

#End Region

#End Region

#Region " Section B2.2 : Amount paid in advance"


#Region "B2.2 [ B2_2_First, B2_2_Second, B2_2_Third, B2_2_Fourth, B2_2_Fifth, B2_2_Sixth ]"

    ''' <summary>
    ''' Returns the B2.2 row with the same layout as V6_getServiceGrossAmount, reading B2_2_First to
    ''' B2_2_Sixth and B2_2_Total. Under Monthly there are seven entries; otherwise there are three
    ''' (AprOct, JulJan, Total).
    ''' </summary>
    Friend Function V6_getAmountPaidAdvance() As V6.T_GENERAL_DATA_PAYABLE()

        'PaymentTaxPayableAsPerTheBooks

        Dim PaymentTaxPayableAsAPerTheBooksAmount As New List(Of V6.T_GENERAL_DATA_PAYABLE)

        Try

            ' Entries are appended in schedule order, AprOct first and Total last, and the
            ' returned array keeps that order.
            Dim PTPATB_A As V6.T_GENERAL_DATA_PAYABLE = Nothing

            ' The same period test as in the B2.1 function, so all four sections switch layout
            ' together whenever m_ReturnUnitPeriod changes.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                PTPATB_A = New V6.T_GENERAL_DATA_PAYABLE
                With PTPATB_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Each period entry carries its amount as text. A value of 0 is still written
                    ' as "0"; zero periods are not omitted.
                    .Value = B2_2_First.ToString("F0")
                End With
                PaymentTaxPayableAsAPerTheBooksAmount.Add(PTPATB_A)

                PTPATB_A = New V6.T_GENERAL_DATA_PAYABLE
                With PTPATB_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_Second.ToString("F0")
                End With
                PaymentTaxPayableAsAPerTheBooksAmount.Add(PTPATB_A)

                PTPATB_A = New V6.T_GENERAL_DATA_PAYABLE
                With PTPATB_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_Third.ToString("F0")
                End With
                PaymentTaxPayableAsAPerTheBooksAmount.Add(PTPATB_A)

                PTPATB_A = New V6.T_GENERAL_DATA_PAYABLE
                With PTPATB_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_Fourth.ToString("F0")
                End With
                PaymentTaxPayableAsAPerTheBooksAmount.Add(PTPATB_A)

                PTPATB_A = New V6.T_GENERAL_DATA_PAYABLE
                With PTPATB_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_Fifth.ToString("F0")
                End With
                PaymentTaxPayableAsAPerTheBooksAmount.Add(PTPATB_A)

                PTPATB_A = New V6.T_GENERAL_DATA_PAYABLE
                With PTPATB_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_Sixth.ToString("F0")
                End With
                PaymentTaxPayableAsAPerTheBooksAmount.Add(PTPATB_A)

                ' The B2.2 total is taken directly from B2_2_Total, independent of the six monthly
                ' values above.
                PTPATB_A = New V6.T_GENERAL_DATA_PAYABLE
                With PTPATB_A
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_2_Total.ToString("F0")
                End With
                PaymentTaxPayableAsAPerTheBooksAmount.Add(PTPATB_A)
            Else
                ' For any non-monthly period, only B2_2_First and B2_2_Second are emitted, as
                ' AprOct and JulJan. B2_2_Third to B2_2_Sixth are ignored here even if they hold
                ' non-zero amounts.
                PTPATB_A = New V6.T_GENERAL_DATA_PAYABLE
                With PTPATB_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_First.ToString("F0")
                End With
                PaymentTaxPayableAsAPerTheBooksAmount.Add(PTPATB_A)

                PTPATB_A = New V6.T_GENERAL_DATA_PAYABLE
                With PTPATB_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_2_Second.ToString("F0")
                End With
                PaymentTaxPayableAsAPerTheBooksAmount.Add(PTPATB_A)

                PTPATB_A = New V6.T_GENERAL_DATA_PAYABLE
                With PTPATB_A
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' The total row is formatted the same way as the periods, so a fractional
                    ' B2_2_Total is rounded to a whole number in the output.
                    .Value = B2_2_Total.ToString("F0")
                End With
                PaymentTaxPayableAsAPerTheBooksAmount.Add(PTPATB_A)

            End If
            Return PaymentTaxPayableAsAPerTheBooksAmount.ToArray

        Catch ex As Exception
            ' Error reporting matches the other functions; the method label at the start of the
            ' text identifies which section failed.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getAmountPaidAdvance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getAmountPaidAdvance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' As in the other sections, the caller receives the entries completed before the
            ' exception rather than an empty or full set.
            Return PaymentTaxPayableAsAPerTheBooksAmount.ToArray

        End Try

    End Function

#End Region

#End Region

#Region " Section B2.3 : Amount as per Rule 6 (1) proviso"


#Region "B2.3 [ B2_3_First, B2_3_Second, B2_3_Third, B2_3_Fourth, B2_3_Fifth, B2_3_Sixth ]"

    ''' <summary>
    ''' Returns the B2.3 row, built like the other sections from B2_3_First to B2_3_Sixth and
    ''' B2_3_Total. Under Monthly the result has seven entries. For example, if every B2_3 member is
    ''' 0, all seven carry "0", because zero amounts are written rather than skipped.
    ''' </summary>
    Friend Function V6_getAmountRule6_1Proviso() As V6.T_GENERAL_DATA_PAYABLE()

        'AmountRule6_1Proviso

        Dim AmountRule6_1_a_ProvisoV6_1_a_Proviso As New List(Of V6.T_GENERAL_DATA_PAYABLE)

        Try
            ' Entry variable for this section; like the others, it is replaced by a new instance
            ' before each block fills it.
            Dim RPFR5_A As V6.T_GENERAL_DATA_PAYABLE = Nothing

            ' Monthly selects the six-period layout for B2.3 as well; the list is empty at this
            ' point in either branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                RPFR5_A = New V6.T_GENERAL_DATA_PAYABLE
                With RPFR5_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_3_First.ToString("F0")
                End With
                AmountRule6_1_a_ProvisoV6_1_a_Proviso.Add(RPFR5_A)

                RPFR5_A = New V6.T_GENERAL_DATA_PAYABLE
                With RPFR5_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_3_Second.ToString("F0")
                End With
                AmountRule6_1_a_ProvisoV6_1_a_Proviso.Add(RPFR5_A)

                RPFR5_A = New V6.T_GENERAL_DATA_PAYABLE
                With RPFR5_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_3_Third.ToString("F0")
                End With
                AmountRule6_1_a_ProvisoV6_1_a_Proviso.Add(RPFR5_A)

                RPFR5_A = New V6.T_GENERAL_DATA_PAYABLE
                With RPFR5_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_3_Fourth.ToString("F0")
                End With
                AmountRule6_1_a_ProvisoV6_1_a_Proviso.Add(RPFR5_A)

                RPFR5_A = New V6.T_GENERAL_DATA_PAYABLE
                With RPFR5_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_3_Fifth.ToString("F0")
                End With
                AmountRule6_1_a_ProvisoV6_1_a_Proviso.Add(RPFR5_A)

                RPFR5_A = New V6.T_GENERAL_DATA_PAYABLE
                With RPFR5_A
                    ' SepMar is the last of the six monthly period entries; its amount comes from
                    ' B2_3_Sixth.
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_3_Sixth.ToString("F0")
                End With
                AmountRule6_1_a_ProvisoV6_1_a_Proviso.Add(RPFR5_A)

                ' The total entry is always appended last in both branches, after every period
                ' entry.
                RPFR5_A = New V6.T_GENERAL_DATA_PAYABLE
                With RPFR5_A
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_3_Total.ToString("F0")
                End With
                AmountRule6_1_a_ProvisoV6_1_a_Proviso.Add(RPFR5_A)
            Else

                ' Non-monthly branch for B2.3: AprOct from B2_3_First and JulJan from B2_3_Second,
                ' then Total.
                RPFR5_A = New V6.T_GENERAL_DATA_PAYABLE
                With RPFR5_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_3_First.ToString("F0")
                End With
                AmountRule6_1_a_ProvisoV6_1_a_Proviso.Add(RPFR5_A)

                RPFR5_A = New V6.T_GENERAL_DATA_PAYABLE
                With RPFR5_A
                    ' JulJan follows AprOct directly in this layout; there are no MayNov or JunDec
                    ' entries for non-monthly periods.
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_3_Second.ToString("F0")
                End With
                AmountRule6_1_a_ProvisoV6_1_a_Proviso.Add(RPFR5_A)

                RPFR5_A = New V6.T_GENERAL_DATA_PAYABLE
                With RPFR5_A
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_3_Total.ToString("F0")
                End With
                AmountRule6_1_a_ProvisoV6_1_a_Proviso.Add(RPFR5_A)

            End If
            ' On success, the array has seven entries under Monthly and three otherwise.
            Return AmountRule6_1_a_ProvisoV6_1_a_Proviso.ToArray

        Catch ex As Exception
            ' Debug and non-debug paths differ only in the detail shown and in the buttons and
            ' icon; neither rethrows the exception.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getAmountRule6_1Proviso ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getAmountRule6_1Proviso " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the entries added before the exception; if the failure happened before the
            ' first Add, this is an empty array.
            Return AmountRule6_1_a_ProvisoV6_1_a_Proviso.ToArray
        End Try

    End Function

#End Region

#End Region

#Region " Section B2.4 : Money equivalent of non-money consideration"


#Region "B2.4 [ B2_4_First, B2_4_Second, B2_4_Third, B2_4_Fourth, B2_4_Fifth, B2_4_Sixth ]"

    ''' <summary>
    ''' Returns the B2.4 row from B2_4_First to B2_4_Sixth and B2_4_Total, using the same
    ''' seven-entry or three-entry layout as the other sections, chosen by m_ReturnUnitPeriod.
    ''' </summary>
    Friend Function V6_getMoneyEquivalentNonMoneyConsideration() As V6.T_GENERAL_DATA_PAYABLE()

        'MoneyEquivalentNonMoneyConsideration

        Dim MoneyEquivalentNonMoneyConsiderationAmount As New List(Of V6.T_GENERAL_DATA_PAYABLE)
        Try

            ' Entry variable, reassigned with New before each use so that every list item is a
            ' distinct object.
            Dim MENMC_A As V6.T_GENERAL_DATA_PAYABLE = Nothing
            ' Monthly returns use all six B2_4 period members; any other period uses only
            ' B2_4_First and B2_4_Second.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                MENMC_A = New V6.T_GENERAL_DATA_PAYABLE
                With MENMC_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The amount is rounded to a whole number by F0, so for example 99.5 appears
                    ' as "100" and 99.4 as "99".
                    .Value = B2_4_First.ToString("F0")
                End With
                MoneyEquivalentNonMoneyConsiderationAmount.Add(MENMC_A)

                MENMC_A = New V6.T_GENERAL_DATA_PAYABLE
                With MENMC_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_4_Second.ToString("F0")
                End With
                MoneyEquivalentNonMoneyConsiderationAmount.Add(MENMC_A)

                MENMC_A = New V6.T_GENERAL_DATA_PAYABLE
                With MENMC_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_4_Third.ToString("F0")
                End With
                MoneyEquivalentNonMoneyConsiderationAmount.Add(MENMC_A)

                MENMC_A = New V6.T_GENERAL_DATA_PAYABLE
                With MENMC_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_4_Fourth.ToString("F0")
                End With
                MoneyEquivalentNonMoneyConsiderationAmount.Add(MENMC_A)

                MENMC_A = New V6.T_GENERAL_DATA_PAYABLE
                With MENMC_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_4_Fifth.ToString("F0")
                End With
                MoneyEquivalentNonMoneyConsiderationAmount.Add(MENMC_A)

                MENMC_A = New V6.T_GENERAL_DATA_PAYABLE
                With MENMC_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_4_Sixth.ToString("F0")
                End With
                MoneyEquivalentNonMoneyConsiderationAmount.Add(MENMC_A)

                ' Description = Total with DurationSpecified False marks this entry as the section
                ' total rather than a period.
                MENMC_A = New V6.T_GENERAL_DATA_PAYABLE
                With MENMC_A
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_4_Total.ToString("F0")
                End With
                MoneyEquivalentNonMoneyConsiderationAmount.Add(MENMC_A)
            Else

                ' Two-period layout for B2.4. The first period is AprOct in both branches, but the
                ' second member maps to JulJan here and to MayNov under Monthly.
                MENMC_A = New V6.T_GENERAL_DATA_PAYABLE
                With MENMC_A
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_4_First.ToString("F0")
                End With
                MoneyEquivalentNonMoneyConsiderationAmount.Add(MENMC_A)

                MENMC_A = New V6.T_GENERAL_DATA_PAYABLE
                With MENMC_A
                    ' JulJan carries B2_4_Second in this branch, matching the non-monthly mapping
                    ' used in sections B2.1 to B2.3.
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_4_Second.ToString("F0")
                End With
                MoneyEquivalentNonMoneyConsiderationAmount.Add(MENMC_A)

                MENMC_A = New V6.T_GENERAL_DATA_PAYABLE
                With MENMC_A
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_4_Total.ToString("F0")
                End With
                MoneyEquivalentNonMoneyConsiderationAmount.Add(MENMC_A)

            End If

            ' Converts the completed list to the declared array type, with Total as the final
            ' element.
            Return MoneyEquivalentNonMoneyConsiderationAmount.ToArray

        Catch ex As Exception
            ' The message text names V6.getMoneyEquivalentNonMoneyConsideration so that a failure
            ' in this section can be told apart from the others.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getMoneyEquivalentNonMoneyConsideration ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getMoneyEquivalentNonMoneyConsideration " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns whatever entries were built before the exception, possibly none, so the
            ' caller receives an array here as well.
            Return MoneyEquivalentNonMoneyConsiderationAmount.ToArray
        End Try

    End Function

#End Region

#End Region


End Class

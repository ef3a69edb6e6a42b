' Builds the per-period arrays for one credit-utilized section of a V6 document, reading numeric
' fields of clsPartI33 and the m_ReturnUnitPeriod setting that the partial class shares. Four
' builders follow one pattern. When the period is Monthly they emit six V6.T_GENERAL_DATA_TWO
' rows, one per duration from AprOct through SepMar, fed by the First to Sixth fields of their
' series. For any other period they emit two rows, AprOct and JulJan, fed by First and Second. The
' fifth builder emits one V6.T_GENERAL_DATA_SPEC row of trimmed free text. Each builder catches
' its own exceptions, shows a message box and returns the rows gathered so far, so it hands back
' an array rather than Nothing.
Imports System.ComponentModel

Partial Public Class clsPartI33
    Implements INotifyPropertyChanged


    ''' <summary>
    ''' Produces the series read from the I3_3_1 fields. Row order in the result follows the order
    ''' of the Add calls, so a consumer reading by position gets AprOct first. For example, with a
    ''' Monthly period and I3_3_1_First = 1500.4, the first row is Duration AprOct with Value
    ''' "1500", followed by five more rows; under any other period only two rows come back.
    ''' </summary>
    Friend Function V6_getEduCessGoodsServicePayments() As V6.T_GENERAL_DATA_TWO()
        ' Declared outside the Try so the Catch block can still return the rows added before a
        ' failure; an exception while building the fourth row, for instance, yields a three-row
        ' array.
        Dim lst As New List(Of V6.T_GENERAL_DATA_TWO)
        Try


            ' One variable is reused for every row, but each assignment creates a new object
            ' before Add, so rows already in the list are never overwritten by later ones.
            Dim tempRow As V6.T_GENERAL_DATA_TWO = Nothing
            ' Only the Monthly value selects the six-row layout; every other enReturnUnitPeriod
            ' value, not only quarterly, falls to the two-row Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' DurationSpecified True and DescriptionSpecified False mark the duration as
                ' present and the description as absent on each row. The "F0" format writes the
                ' number in fixed-point form with no decimal places, rounding any fraction, so
                ' 250.7 becomes "251".
                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_1_First.ToString("F0")
                }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_1_Second.ToString("F0")
                }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_1_Third.ToString("F0")
                }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_1_Fourth.ToString("F0")
                }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_1_Fifth.ToString("F0")
                }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_1_Sixth.ToString("F0")
                }
                lst.Add(tempRow)
            Else 'Quarterly
                ' Two-row layout: First maps to AprOct and Second maps to JulJan, skipping the
                ' MayNov slot that Second fills in the monthly layout; the Third to Sixth fields
                ' are not read at all here.
                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_1_First.ToString("F0")
                }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_1_Second.ToString("F0")
                }
                lst.Add(tempRow)
            End If

            ' On success the array holds exactly six rows for Monthly or two otherwise, never a
            ' mix.
            Return lst.ToArray
        Catch ex As Exception
            ' Under a debugger the message carries the method label, error text and stack trace,
            ' joined with Environment.NewLine and shown with OK/Cancel buttons and an error icon.
            ' Otherwise only the label and message appear, with an OK button and an information
            ' icon. The button pressed is not read either way.
            If Debugger.IsAttached Then MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getEduCessGoodsServicePayments ", ex.Message, ex.StackTrace),
                                                              "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error) Else MessageBox.Show("V6.getEduCessGoodsServicePayments " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The caller gets the rows built before the exception and no rethrown exception, so an
            ' array shorter than the layout calls for is the only trace of the failure in the
            ' result.
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Same layout as V6_getEduCessGoodsServicePayments, fed from the I3_3_2 fields: six monthly
    ''' rows from I3_3_2_First to I3_3_2_Sixth, or AprOct and JulJan rows from First and Second for
    ''' any other period.
    ''' </summary>
    Friend Function V6_getInputCapitalGoodsPayments() As V6.T_GENERAL_DATA_TWO()
        ' Kept outside the Try for the same partial-result return in the Catch.
        Dim lst As New List(Of V6.T_GENERAL_DATA_TWO)
        Try


            Dim tempRow As V6.T_GENERAL_DATA_TWO = Nothing
            ' The branch depends on m_ReturnUnitPeriod as it stands at call time, so changing the
            ' period between calls to the builders in this class gives arrays of different lengths
            ' for sections of the same document.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_2_First.ToString("F0")
                }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_2_Second.ToString("F0")
                }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_2_Third.ToString("F0")
                }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_2_Fourth.ToString("F0")
                }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_2_Fifth.ToString("F0")
                }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_2_Sixth.ToString("F0")
                }
                lst.Add(tempRow)
            Else 'Quarterly
                ' Non-monthly periods read only I3_3_2_First and I3_3_2_Second.
                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_2_First.ToString("F0")
                }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_2_Second.ToString("F0")
                }
                lst.Add(tempRow)
            End If

            Return lst.ToArray
        Catch ex As Exception
            ' The label names this method so the message box shows which series failed to build.
            If Debugger.IsAttached Then MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getInputCapitalGoodsPayments ", ex.Message, ex.StackTrace),
                                                              "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error) Else MessageBox.Show("V6.getInputCapitalGoodsPayments " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the I3_3_3 series with the same six-or-two row layout and duration order as the other
    ''' numeric builders here.
    ''' </summary>
    Friend Function V6_getInterUnitTransferLtu() As V6.T_GENERAL_DATA_TWO()
        Dim lst As New List(Of V6.T_GENERAL_DATA_TWO)
        Try


            Dim tempRow As V6.T_GENERAL_DATA_TWO = Nothing
            ' Monthly reads all six I3_3_3 fields in order, First through Sixth against AprOct
            ' through SepMar.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                tempRow = New V6.T_GENERAL_DATA_TWO With
                            {
                            .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct,
                            .DurationSpecified = True,
                            .DescriptionSpecified = False,
                            .Value = I3_3_3_First.ToString("F0")
                            }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_3_Second.ToString("F0")
                }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_3_Third.ToString("F0")
                }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_3_Fourth.ToString("F0")
                }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_3_Fifth.ToString("F0")
                }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_3_Sixth.ToString("F0")
                }
                lst.Add(tempRow)
            Else 'Quarterly
                ' Any non-monthly period uses only I3_3_3_First for AprOct and I3_3_3_Second for
                ' JulJan.
                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_3_First.ToString("F0")
                }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_3_Second.ToString("F0")
                }
                lst.Add(tempRow)
            End If


            Return lst.ToArray
        Catch ex As Exception
            ' Same error reporting as the other builders, labelled with this method's name.
            If Debugger.IsAttached Then MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getInterUnitTransferLtu ", ex.Message, ex.StackTrace),
                                                              "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error) Else MessageBox.Show("V6.getInterUnitTransferLtu " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Produces a single free-text row that does not depend on m_ReturnUnitPeriod: on success the
    ''' result always holds exactly one element, for monthly and non-monthly periods alike.
    ''' </summary>
    Friend Function V6_getUtilizedSpecifys() As V6.T_GENERAL_DATA_SPEC()
        Dim lst As New List(Of V6.T_GENERAL_DATA_SPEC)
        Try
            Dim tempRow As V6.T_GENERAL_DATA_SPEC = Nothing
            ' Only the AprOct duration is used. Trim strips leading and trailing white space, so "
            ' note " is stored as "note". If reading or trimming the value throws, the Catch
            ' returns an empty array, because nothing has been added yet.
            tempRow = New V6.T_GENERAL_DATA_SPEC With
            {
            .Duration = V6.T_GENERAL_DATA_SPECDuration.AprOct,
            .DurationSpecified = True,
            .DescriptionSpecified = False,
            .Value = OtherCreditUtilizedDetails.Trim
            }
            lst.Add(tempRow)

            ' Returns a one-element array of V6.T_GENERAL_DATA_SPEC, a different row type from the
            ' numeric builders.
            Return lst.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getUtilizedSpecifys ", ex.Message, ex.StackTrace),
                                                              "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error) Else MessageBox.Show("V6.getUtilizedSpecifys " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' An exception can only arise before the Add here, so this return yields an empty
            ' array.
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the I3_3_4 series with the same layout as the other numeric builders: six rows for
    ''' Monthly, two rows otherwise.
    ''' </summary>
    Friend Function V6_getOtherCreditUtilized() As V6.T_GENERAL_DATA_TWO()
        Dim lst As New List(Of V6.T_GENERAL_DATA_TWO)
        Try


            Dim tempRow As V6.T_GENERAL_DATA_TWO = Nothing
            ' Each monthly row takes the I3_3_4 field whose ordinal matches its position, so
            ' I3_3_4_Fourth lands on JulJan.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_4_First.ToString("F0")
                }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_4_Second.ToString("F0")
                }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_4_Third.ToString("F0")
                }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_4_Fourth.ToString("F0")
                }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_4_Fifth.ToString("F0")
                }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_4_Sixth.ToString("F0")
                }
                lst.Add(tempRow)
            Else 'Quarterly
                ' For any non-monthly period, I3_3_4_Second, not I3_3_4_Fourth, supplies the
                ' JulJan row, so the same duration draws on a different field depending on the
                ' period.
                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_4_First.ToString("F0")
                }
                lst.Add(tempRow)

                tempRow = New V6.T_GENERAL_DATA_TWO With
                {
                .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                .Value = I3_3_4_Second.ToString("F0")
                }
                lst.Add(tempRow)
            End If

            Return lst.ToArray
        Catch ex As Exception
            ' Reports the failure under this method's label and then falls through to return the
            ' partial list.
            If Debugger.IsAttached Then MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getOtherCreditUtilized ", ex.Message, ex.StackTrace),
                                                              "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error) Else MessageBox.Show("V6.getOtherCreditUtilized " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lst.ToArray
        End Try
    End Function


End Class

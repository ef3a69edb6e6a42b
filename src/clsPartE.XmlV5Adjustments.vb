' Turns four groups of numeric amounts held on the class (the E5, E6, E7 and E8 properties) into
' arrays of V5 schema rows, one method per group. Each method reads m_ReturnUnitPeriod to pick a
' layout. Under Monthly it emits six period rows and then a total row; under any other value it
' emits two period rows and a total row. Each row uses its paired Specified flags to mark which
' optional field it carries, since XmlSerializer only writes a value-type member whose Specified
' flag is True. Any exception is shown in a message box, and the rows built so far are still
' returned; because the methods only read class state, they can be called in any order.
Partial Public Class clsPartE
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Builds the rows from E5_First through E5_Total. Without an exception the result has 7 rows
    ''' for Monthly and 3 otherwise, and in both layouts the total row comes last.
    ''' </summary>
    Public Function V5_getExcessPaidEarlierAdjusts4A() As V5.T_GENERAL_DATA_ONE()
        ' Rows are appended in output order, so the array follows the sequence of Add calls.
        ' Collecting into a list also lets the Catch block return whatever was added before a
        ' failure.
        Dim lstDatas As New List(Of V5.T_GENERAL_DATA_ONE)

        Dim vData() As V5.T_GENERAL_DATA_ONE
        Try

            ' Reassigned to a fresh instance for every row, so the list never holds the same
            ' object twice and later With blocks cannot overwrite earlier rows.
            Dim objData As V5.T_GENERAL_DATA_ONE = Nothing

            ' Only the Monthly value selects the six-period layout; every other value of
            ' m_ReturnUnitPeriod falls to the Else branch.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    ' DurationSpecified must be True, or the Duration just assigned is left out of
                    ' the serialized row. DescriptionSpecified is set False so only the period
                    ' label identifies this row.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 gives a fixed-point string with no decimals and no group separators,
                    ' rounding away the fraction: 1234.6 becomes "1235" and 1234.4 becomes "1234".
                    .Value = E5_First.ToString("F0")
                End With
                lstDatas.Add(objData)

                ' The period rows pair First to Sixth with AprOct, MayNov, JunDec, JulJan, AugFeb
                ' and SepMar, in that order.
                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E5_Second.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E5_Third.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E5_Fourth.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E5_Fifth.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E5_Sixth.ToString("F0")
                End With
                lstDatas.Add(objData)

                ' The total row reverses the flags. DurationSpecified False keeps its
                ' never-assigned Duration out of the output, and Description Total identifies the
                ' row instead.
                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' E5_Total is written as given rather than summed from the period rows here,
                    ' so the output carries whatever the property holds even if it differs from
                    ' the sum of the six rows.
                    .Value = E5_Total.ToString("F0")
                End With
                lstDatas.Add(objData)

            Else

                ' The non-monthly layout has only two period rows: E5_First goes to AprOct and
                ' E5_Second to JulJan. E5_Third to E5_Sixth are not read, and the MayNov, JunDec,
                ' AugFeb and SepMar labels never appear.
                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E5_First.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E5_Second.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = E5_Total.ToString("F0")
                End With
                lstDatas.Add(objData)

            End If
            ' Reached only when every row was added; ToArray copies the list into a new array of
            ' its current length.
            vData = lstDatas.ToArray

        Catch ex As Exception
            ' With a debugger attached, the message includes the stack trace and shows OK/Cancel
            ' buttons with an error icon. Otherwise only the method label and the exception
            ' message are shown. The pressed button is not read in either case, and the exception
            ' is not rethrown.
            If (Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getExcessPaidEarlierAdjusts4A ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getExcessPaidEarlierAdjusts4A " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the rows added before the failure, so a caller can receive a shorter array
            ' that is still in order. For example, it holds four rows if formatting E5_Fifth fails
            ' in the monthly layout, or an empty array rather than Nothing if the first row fails.
            vData = lstDatas.ToArray
        End Try
        Return vData

    End Function

    ''' <summary>
    ''' Same two layouts and flag handling as the E5 builder, but reading E6_First through E6_Total.
    ''' Nothing shared enforces that the two stay alike, so a change to one layout has to be
    ''' repeated here.
    ''' </summary>
    Public Function V5_getExcessPaidEarlierAdjusts4C() As V5.T_GENERAL_DATA_ONE()
        Dim lstDatas As New List(Of V5.T_GENERAL_DATA_ONE)

        Dim vData() As V5.T_GENERAL_DATA_ONE
        Try

            Dim objData As V5.T_GENERAL_DATA_ONE = Nothing

            ' Same branch rule as before: only Monthly yields seven rows, and any other period
            ' value yields three.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then


                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Each E6 amount is rounded to a whole number by F0 before it is stored as
                    ' text.
                    .Value = E6_First.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E6_Second.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E6_Third.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E6_Fourth.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E6_Fifth.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E6_Sixth.ToString("F0")
                End With
                lstDatas.Add(objData)

                ' The total row comes from E6_Total directly and, like the E5 total, is not
                ' checked against the six period amounts.
                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = E6_Total.ToString("F0")
                End With
                lstDatas.Add(objData)

            Else

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E6_First.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    ' In the short layout the second amount is labelled JulJan, not MayNov,
                    ' matching the E5 builder's pairing.
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E6_Second.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = E6_Total.ToString("F0")
                End With
                lstDatas.Add(objData)

            End If
            ' Array conversion happens only on full success; the Catch path repeats it with
            ' whatever rows exist.
            vData = lstDatas.ToArray

        Catch ex As Exception
            ' The message label names this method, which is the only way the dialog tells the
            ' builders apart.
            If (Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getExcessPaidEarlierAdjusts4C ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getExcessPaidEarlierAdjusts4C " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' A partial array here still keeps its rows in order, with any missing rows at the
            ' end.
            vData = lstDatas.ToArray
        End Try
        Return vData

    End Function

    ''' <summary>
    ''' Builds rows from E7_First through E7_Total with the same Monthly and non-monthly layouts as
    ''' the E5 and E6 builders, returning the same row type.
    ''' </summary>
    Public Function V5_getBookGovtDeptAdjs() As V5.T_GENERAL_DATA_ONE()
        Dim lstDatas As New List(Of V5.T_GENERAL_DATA_ONE)

        Dim vData() As V5.T_GENERAL_DATA_ONE
        Try

            Dim objData As V5.T_GENERAL_DATA_ONE = Nothing

            ' Monthly gives six E7 period rows plus the total; any other period gives AprOct,
            ' JulJan and the total.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then


                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Period rows take Duration with DurationSpecified True, so each E7 amount is
                    ' serialized against its period label.
                    .Value = E7_First.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E7_Second.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E7_Third.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E7_Fourth.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E7_Fifth.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E7_Sixth.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' E7_Total supplies the total row unchanged apart from F0 rounding.
                    .Value = E7_Total.ToString("F0")
                End With
                lstDatas.Add(objData)

            Else

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E7_First.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .Duration = V5.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' E7_Second fills the JulJan slot in the short layout; E7_Third onward are
                    ' read only under Monthly.
                    .Value = E7_Second.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_ONE
                With objData
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = E7_Total.ToString("F0")
                End With
                lstDatas.Add(objData)

            End If
            ' Both layouts reach this conversion unless a row fails, in which case the Catch block
            ' returns the partial list.
            vData = lstDatas.ToArray

        Catch ex As Exception
            If (Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getBookGovtDeptAdjs ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getBookGovtDeptAdjs " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The rows added so far are returned even after an error, so this method never returns
            ' Nothing.
            vData = lstDatas.ToArray
        End Try
        Return vData

    End Function

    ''' <summary>
    ''' Uses V5.T_GENERAL_DATA_THREE and its own Duration and Description enums in place of the ONE
    ''' types. The row order, flags and branch rule are the same, but enum values from the ONE types
    ''' cannot be assigned here.
    ''' </summary>
    Public Function V5_getTotalTaxPaids() As V5.T_GENERAL_DATA_THREE()
        Dim lstDatas As New List(Of V5.T_GENERAL_DATA_THREE)

        Dim vData() As V5.T_GENERAL_DATA_THREE
        Try

            Dim objData As V5.T_GENERAL_DATA_THREE = Nothing

            ' Monthly selects the seven-row E8 layout; every other period value selects the
            ' three-row layout.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then


                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' E8_First is rounded by F0, for example 99.5 becomes "100" under the usual
                    ' midpoint handling of fixed-point formatting.
                    .Value = E8_First.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E8_Second.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E8_Third.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E8_Fourth.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E8_Fifth.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E8_Sixth.ToString("F0")
                End With
                lstDatas.Add(objData)

                ' The E8 total row omits Duration through DurationSpecified False and is marked
                ' only by Description Total.
                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = E8_Total.ToString("F0")
                End With
                lstDatas.Add(objData)

            Else

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E8_First.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' E8_Second maps to JulJan in the short layout, as in the other three
                    ' builders.
                    .Value = E8_Second.ToString("F0")
                End With
                lstDatas.Add(objData)

                objData = New V5.T_GENERAL_DATA_THREE
                With objData
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = E8_Total.ToString("F0")
                End With
                lstDatas.Add(objData)

            End If
            ' Conversion on success produces 7 or 3 rows depending on the branch taken.
            vData = lstDatas.ToArray

        Catch ex As Exception
            If (Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getTotalTaxPaids ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getTotalTaxPaids " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' After a failure the array holds only the E8 rows built before it, possibly none.
            vData = lstDatas.ToArray
        End Try
        Return vData

    End Function

End Class

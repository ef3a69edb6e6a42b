' Turns the B2 payable amounts held by this class into arrays of V6 general-data records, one
' array for each of four levy rows: row 19, row 20, row 21 and the SB cess row. The four functions
' share one shape. Each reads m_ReturnUnitPeriod, emits one record per period column in a fixed
' order, and ends with a Total record, with every amount written as a whole-number string. A
' Monthly return gives seven records and any other period gives three. No call order is needed
' between them, since each reads only its own B2 properties and the period setting, and each
' catches its own errors and returns whatever it had built.
Partial Public Class clsPartB2
    Implements System.ComponentModel.INotifyPropertyChanged


    ''' <summary>
    ''' Builds the row-19 array. In Monthly mode the record order is AprOct, MayNov, JunDec, JulJan,
    ''' AugFeb, SepMar, then Total. In other modes it is AprOct, JulJan, then Total.
    ''' </summary>
    Friend Function V6_getNetSTaxPayables() As V6.T_GENERAL_DATA_THREE()
        ' The list is declared outside the Try so that the Catch block can still return the
        ' entries that were added before a failure.
        Dim oGenList As List(Of V6.T_GENERAL_DATA_THREE) = New List(Of V6.T_GENERAL_DATA_THREE)
        Try
            Dim oGen As V6.T_GENERAL_DATA_THREE = Nothing
            ' Only the exact Monthly value selects the six-column layout. Every other
            ' enReturnUnitPeriod value falls through to the Else branch, which has two columns.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oGen = New V6.T_GENERAL_DATA_THREE
                With oGen
                    ' A period record sets Duration, with DurationSpecified True and
                    ' DescriptionSpecified False, so it carries a period and no description. The
                    ' Total record further down reverses both flags.
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" writes the amount with no decimal places and no group separators,
                    ' rounding the fraction. For example, 1234.4 becomes "1234" and 1234.6 becomes
                    ' "1235".
                    .Value = B2_19_First.ToString("F0")
                End With
                oGenList.Add(oGen)
                ' A new object is created for each entry. If oGen were reused without New, the
                ' list would hold the same reference several times, and every entry would show the
                ' last values assigned.
                oGen = New V6.T_GENERAL_DATA_THREE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_Second.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_THREE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_Third.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_THREE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_Fourth.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_THREE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_Fifth.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_THREE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_Sixth.ToString("F0")
                End With
                oGenList.Add(oGen)
                ' The total is read from B2_19_Total itself, not summed from the column strings.
                ' After rounding, the written columns need not add up to it: columns of 10.6 and
                ' 10.6 are written as "11" and "11", while a total of 21.2 is written as "21".
                oGen = New V6.T_GENERAL_DATA_THREE
                With oGen
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_19_Total.ToString("F0")
                End With
                oGenList.Add(oGen)
            Else
                ' In this branch the second amount is placed under JulJan rather than MayNov.
                ' B2_19_First and B2_19_Second therefore fill the only two period columns, and
                ' B2_19_Third through B2_19_Sixth are not read at all.
                oGen = New V6.T_GENERAL_DATA_THREE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_First.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_THREE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_19_Second.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_THREE
                With oGen
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_19_Total.ToString("F0")
                End With
                oGenList.Add(oGen)
            End If

            ' On success this returns seven records in Monthly mode and three otherwise, always
            ' with Total last.
            Return oGenList.ToArray
        Catch ex As Exception
            ' With a debugger attached, the message also shows the stack trace with OK and Cancel
            ' buttons and an error icon. Otherwise it shows only the exception text with an OK
            ' button. The button the user presses is ignored in both cases.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getNetSTaxPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getNetSTaxPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The caller receives a partial array rather than an exception. For example, if
            ' reading B2_19_Third throws in Monthly mode, only the AprOct and MayNov records come
            ' back, with no Total record.
            Return oGenList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Row-20 builder, using the T_GENERAL_DATA_FIVE type and its own Duration and Description
    ''' enums. Its layout, record order and error handling match V6_getNetSTaxPayables.
    ''' </summary>
    Friend Function V6_getEduCessPayables() As V6.T_GENERAL_DATA_FIVE()
        Dim oGenList As List(Of V6.T_GENERAL_DATA_FIVE) = New List(Of V6.T_GENERAL_DATA_FIVE)
        Try
            Dim oGen As V6.T_GENERAL_DATA_FIVE = Nothing
            ' As in the row-19 builder, any value other than Monthly takes the two-column branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Each period amount is rounded independently with "F0", so a column of 0.4 is
                    ' written as "0".
                    .Value = B2_20_First.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_Second.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_Third.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_Fourth.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_Fifth.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_Sixth.ToString("F0")
                End With
                oGenList.Add(oGen)
                ' The closing record marks itself with Description Total and clears
                ' DurationSpecified, so it carries no period.
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_20_Total.ToString("F0")
                End With
                oGenList.Add(oGen)
            Else
                ' Non-monthly layout: B2_20_First goes under AprOct, B2_20_Second under JulJan,
                ' and B2_20_Fifth and B2_20_Sixth are never read.
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_First.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_20_Second.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_20_Total.ToString("F0")
                End With
                oGenList.Add(oGen)
            End If

            ' Returns seven records for Monthly and three otherwise.
            Return oGenList.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getEduCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getEduCessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns whatever was added before the failure, possibly an empty array if the first
            ' read threw.
            Return oGenList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Row-21 builder. It reads B2_21_First through B2_21_Sixth and B2_21_Total, and uses the same
    ''' layout, record order and error handling as the row-20 builder.
    ''' </summary>
    Friend Function V6_getSHECessPayables() As V6.T_GENERAL_DATA_FIVE()
        Dim oGenList As List(Of V6.T_GENERAL_DATA_FIVE) = New List(Of V6.T_GENERAL_DATA_FIVE)
        Try
            Dim oGen As V6.T_GENERAL_DATA_FIVE = Nothing
            ' The Monthly check decides how many B2_21 properties are read: seven in this branch
            ' and three in the Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_First.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_Second.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_Third.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_Fourth.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_Fifth.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_Sixth.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    ' Rounding applies to the total separately, so its string can differ from the
                    ' sum of the column strings written above.
                    .Value = B2_21_Total.ToString("F0")
                End With
                oGenList.Add(oGen)
            Else
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_First.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    ' The second amount is labelled JulJan here, whereas in Monthly mode the same
                    ' B2_21_Second property is labelled MayNov.
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_21_Second.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_21_Total.ToString("F0")
                End With
                oGenList.Add(oGen)
            End If

            Return oGenList.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSHECessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getSHECessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' A failure is reported in a message box and never rethrown, so an incomplete array
            ' reaches the caller with nothing else to signal the error.
            Return oGenList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' SB cess builder. It reads the B2_SBCess properties and follows the same seven-or-three
    ''' record layout as the other builders in this class.
    ''' </summary>
    Friend Function V6_getServiceSBCessPayables() As V6.T_GENERAL_DATA_FIVE()
        Dim oGenList As List(Of V6.T_GENERAL_DATA_FIVE) = New List(Of V6.T_GENERAL_DATA_FIVE)
        Try
            Dim oGen As V6.T_GENERAL_DATA_FIVE = Nothing
            ' Any period other than Monthly gives the AprOct, JulJan and Total records.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" drops the decimals, so a cess of 12.5 is written as a whole number, not
                    ' as "12.50".
                    .Value = B2_SBCess_First.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_SBCess_Second.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_SBCess_Third.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_SBCess_Fourth.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_SBCess_Fifth.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_SBCess_Sixth.ToString("F0")
                End With
                oGenList.Add(oGen)
                ' The Total record is built last in both branches, so it is always the final
                ' element of the array.
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_SBCess_Total.ToString("F0")
                End With
                oGenList.Add(oGen)
            Else
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_SBCess_First.ToString("F0")
                End With
                oGenList.Add(oGen)
                ' Only two period records are built in this branch, and the B2_SBCess_Third
                ' through B2_SBCess_Sixth values are left unread.
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_SBCess_Second.ToString("F0")
                End With
                oGenList.Add(oGen)
                oGen = New V6.T_GENERAL_DATA_FIVE
                With oGen
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_SBCess_Total.ToString("F0")
                End With
                oGenList.Add(oGen)
            End If

            ' The list is turned into an array here, so the caller receives an array and the list
            ' is not kept after the method returns.
            Return oGenList.ToArray
        Catch ex As Exception
            ' The error path mirrors the other builders: in debug sessions the stack trace is
            ' added to the message, and the label "V6.getServiceSBCessPayables" identifies which
            ' builder failed.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getServiceSBCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getServiceSBCessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The partial result is returned here, so callers cannot tell a failed build from a
            ' complete one except by the missing Total record.
            Return oGenList.ToArray
        End Try
    End Function


End Class

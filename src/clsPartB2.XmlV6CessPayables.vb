' Builds arrays of V6.T_GENERAL_DATA_FIVE rows from the B2_23 to B2_26 figure groups, one array
' per group, so that each group can be written out through System.Xml.Serialization. The four
' methods share one shape. Each reads m_ReturnUnitPeriod and emits either six period rows plus a
' total row (Monthly) or two period rows plus a total row (any other value). Every value becomes a
' whole-number string, and the total is taken from its own member rather than added up here. On
' any exception the user sees a message box, and the rows built up to that point are still
' returned.
Imports System.Xml.Serialization

Partial Public Class clsPartB2
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "Service Tax Cess Payable"

#Region "SB Cess Payable "
    ''' <summary>
    ''' Builds the rows for the B2_23 figures. The figures are mapped to Duration members by
    ''' position: the first to sixth monthly figures go to AprOct, MayNov, JunDec, JulJan, AugFeb
    ''' and SepMar in that order.
    ''' </summary>
    Friend Function V6_getSpcSBCessPayables() As V6.T_GENERAL_DATA_FIVE()
        ' Declared outside the Try so that the Catch block can still return whatever rows were
        ' added before a failure.
        Dim objList As New List(Of V6.T_GENERAL_DATA_FIVE)
        Try
            ' One variable is reused, but each row is a fresh New instance, so the list never
            ' holds the same object twice and later edits to objRow cannot change a row already
            ' added.
            Dim objRow As V6.T_GENERAL_DATA_FIVE = Nothing

            ' Only Monthly takes this seven-row path; every other period value falls to the Else
            ' branch and gives three rows, so callers must not assume a fixed array length.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                objRow = New V6.T_GENERAL_DATA_FIVE 'Apr-May
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    ' XmlSerializer treats a Boolean named DurationSpecified as the switch for
                    ' writing Duration. Setting it True, with DescriptionSpecified False, makes a
                    ' period row carry its Duration and no Description. Left False, the Duration
                    ' would be dropped from the output even though it is set.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 formats with no decimal places and no group separators, so the fraction
                    ' is rounded off: 1234.6 becomes "1235" and 1234.4 becomes "1234". Rounding
                    ' therefore happens here, before the value reaches the serializer.
                    .Value = B2_23_First.ToString("F0")
                End With
                objList.Add(objRow) 'Added 1

                objRow = New V6.T_GENERAL_DATA_FIVE 'Jun-Jul
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_23_Second.ToString("F0")
                End With
                objList.Add(objRow) 'Added 2

                objRow = New V6.T_GENERAL_DATA_FIVE 'Aug-Sep
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_23_Third.ToString("F0")
                End With
                objList.Add(objRow) 'Added 3

                objRow = New V6.T_GENERAL_DATA_FIVE 'Oct-Nov
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_23_Forth.ToString("F0")
                End With
                objList.Add(objRow) 'Added 4


                objRow = New V6.T_GENERAL_DATA_FIVE 'Dec-Jan
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_23_Fifth.ToString("F0")
                End With
                objList.Add(objRow) 'Added 5


                objRow = New V6.T_GENERAL_DATA_FIVE 'Feb-Mar
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_23_Sixth.ToString("F0")
                End With
                objList.Add(objRow) 'Added 6

                ' The total row mirrors a period row: Duration is suppressed and Description is
                ' written as Total, which is what marks this row apart from the periods.
                objRow = New V6.T_GENERAL_DATA_FIVE
                With objRow
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    ' The total is copied from B2_23_Total, not summed from the rows above, and it
                    ' is rounded on its own. Two periods of 10.4 print as "10" and "10", while a
                    ' total of 20.8 prints as "21".
                    .Value = B2_23_Total.ToString("F0")
                End With
                objList.Add(objRow)
            Else
                ' Two-row layout: the first and second figures go to AprOct and JulJan, the same
                ' members the monthly path uses for its first and fourth rows. B2_23_Third to
                ' B2_23_Sixth are not read on this path.
                objRow = New V6.T_GENERAL_DATA_FIVE 'Apr-Sep
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_23_First.ToString("F0")
                End With
                objList.Add(objRow) 'Added 1

                objRow = New V6.T_GENERAL_DATA_FIVE 'Oct-Mar
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_23_Second.ToString("F0")
                End With
                objList.Add(objRow) 'Added 2

                ' Same total row as the monthly path, so both layouts end with the
                ' Description-only entry.
                objRow = New V6.T_GENERAL_DATA_FIVE
                With objRow
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_23_Total.ToString("F0")
                End With
                objList.Add(objRow)

            End If
            ' Normal exit: seven rows for Monthly, three otherwise, with the total row last in
            ' both cases.
            Return objList.ToArray()
        Catch ex As Exception
            ' With a debugger attached, the box shows the method label, the message and the stack
            ' trace on separate lines: {0} is the newline, {1} the label, {2} the message and {3}
            ' the stack. The OK/Cancel result is not read, so either button just closes the box.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSpcSBCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger, only the label and the message are shown, in an information
                ' box with a single OK button.
                MessageBox.Show("V6.getSpcSBCessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The partial list is returned instead of the exception being rethrown. A failure
            ' while building the third row yields two rows; a failure before the first Add yields
            ' an empty array. Either way the caller receives no exception.
            Return objList.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Same layout and flag settings as V6_getSpcSBCessPayables, reading the B2_24 figures instead;
    ''' only the source members and the error label differ.
    ''' </summary>
    Friend Function V6_getTotalSBCessPayables() As V6.T_GENERAL_DATA_FIVE()
        Dim objList As New List(Of V6.T_GENERAL_DATA_FIVE)
        Try
            Dim objRow As V6.T_GENERAL_DATA_FIVE = Nothing

            ' Each of the four methods in this file has its own copy of this period test, so a
            ' change to how periods are laid out has to be made in every one of them.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                objRow = New V6.T_GENERAL_DATA_FIVE 'Apr-May
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Rounded to a whole number by F0 like every other value, e.g. 99.5 is written
                    ' without decimals.
                    .Value = B2_24_First.ToString("F0")
                End With
                objList.Add(objRow) 'Added 1

                objRow = New V6.T_GENERAL_DATA_FIVE 'Jun-Jul
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_24_Second.ToString("F0")
                End With
                objList.Add(objRow) 'Added 2

                objRow = New V6.T_GENERAL_DATA_FIVE 'Aug-Sep
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_24_Third.ToString("F0")
                End With
                objList.Add(objRow) 'Added 3

                objRow = New V6.T_GENERAL_DATA_FIVE 'Oct-Nov
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_24_Forth.ToString("F0")
                End With
                objList.Add(objRow) 'Added 4


                ' Fifth figure to AugFeb, matching the position used for B2_23_Fifth above.
                objRow = New V6.T_GENERAL_DATA_FIVE 'Dec-Jan
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_24_Fifth.ToString("F0")
                End With
                objList.Add(objRow) 'Added 5


                objRow = New V6.T_GENERAL_DATA_FIVE 'Feb-Mar
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_24_Sixth.ToString("F0")
                End With
                objList.Add(objRow) 'Added 6

                objRow = New V6.T_GENERAL_DATA_FIVE
                With objRow
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    ' B2_24_Total is written as given and rounded separately, with no check
                    ' against the six figures above.
                    .Value = B2_24_Total.ToString("F0")
                End With
                objList.Add(objRow)
            Else
                ' Non-monthly path: B2_24_First and B2_24_Second only, under AprOct and JulJan.
                objRow = New V6.T_GENERAL_DATA_FIVE 'Apr-Sep
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_24_First.ToString("F0")
                End With
                objList.Add(objRow) 'Added 1

                objRow = New V6.T_GENERAL_DATA_FIVE 'Oct-Mar
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_24_Second.ToString("F0")
                End With
                objList.Add(objRow) 'Added 2

                objRow = New V6.T_GENERAL_DATA_FIVE
                With objRow
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_24_Total.ToString("F0")
                End With
                objList.Add(objRow)

            End If
            ' Seven rows for Monthly, three otherwise.
            Return objList.ToArray()
        Catch ex As Exception
            If Debugger.IsAttached Then
                ' The label names this method, which tells the user which builder failed.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getTotalSBCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getTotalSBCessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' As above, any rows added before the failure are returned and the exception goes no
            ' further.
            Return objList.ToArray()
        End Try
    End Function
#End Region

#Region "KK Cess Payable "

    ''' <summary>
    ''' Builds the rows for the B2_25 figures, with the same seven-or-three layout and the same
    ''' Specified flags as the two methods above.
    ''' </summary>
    Friend Function V6_getServiceKKCessPayables() As V6.T_GENERAL_DATA_FIVE()
        Dim objList As New List(Of V6.T_GENERAL_DATA_FIVE)
        Try
            Dim objRow As V6.T_GENERAL_DATA_FIVE = Nothing

            ' Monthly gives six period rows from B2_25_First to B2_25_Sixth plus a total; any
            ' other period gives two rows plus a total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                objRow = New V6.T_GENERAL_DATA_FIVE 'Apr-May
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Text value from F0 formatting; 0 is written as "0", not left empty, so a
                    ' zero figure still produces its element.
                    .Value = B2_25_First.ToString("F0")
                End With
                objList.Add(objRow) 'Added 1

                objRow = New V6.T_GENERAL_DATA_FIVE 'Jun-Jul
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_25_Second.ToString("F0")
                End With
                objList.Add(objRow) 'Added 2

                objRow = New V6.T_GENERAL_DATA_FIVE 'Aug-Sep
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_25_Third.ToString("F0")
                End With
                objList.Add(objRow) 'Added 3

                objRow = New V6.T_GENERAL_DATA_FIVE 'Oct-Nov
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_25_Forth.ToString("F0")
                End With
                objList.Add(objRow) 'Added 4


                objRow = New V6.T_GENERAL_DATA_FIVE 'Dec-Jan
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_25_Fifth.ToString("F0")
                End With
                objList.Add(objRow) 'Added 5


                objRow = New V6.T_GENERAL_DATA_FIVE 'Feb-Mar
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_25_Sixth.ToString("F0")
                End With
                objList.Add(objRow) 'Added 6

                ' DurationSpecified False keeps the total row free of a Duration, so it is
                ' recognised only by its Total description.
                objRow = New V6.T_GENERAL_DATA_FIVE
                With objRow
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    ' Taken from B2_25_Total, not computed from the rows above.
                    .Value = B2_25_Total.ToString("F0")
                End With
                objList.Add(objRow)
            Else
                ' Only the first two figures are read here; B2_25_Third onward have no effect when
                ' the period is not Monthly.
                objRow = New V6.T_GENERAL_DATA_FIVE 'Apr-Sep
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_25_First.ToString("F0")
                End With
                objList.Add(objRow) 'Added 1

                objRow = New V6.T_GENERAL_DATA_FIVE 'Oct-Mar
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_25_Second.ToString("F0")
                End With
                objList.Add(objRow) 'Added 2

                objRow = New V6.T_GENERAL_DATA_FIVE
                With objRow
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_25_Total.ToString("F0")
                End With
                objList.Add(objRow)

            End If
            ' Normal exit with the total row last.
            Return objList.ToArray()
        Catch ex As Exception
            If Debugger.IsAttached Then
                ' This label carries the V6_ prefix, unlike the labels in the two SB methods, so
                ' the text shown to the user is exactly this string.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.V6_getServiceKKCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.V6_getServiceKKCessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Partial or empty array on failure, never an exception.
            Return objList.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Builds the rows for the B2_26 figures; only the source members and the error label differ
    ''' from V6_getServiceKKCessPayables.
    ''' </summary>
    Friend Function V6_getSpcKKCessPayables() As V6.T_GENERAL_DATA_FIVE()
        Dim objList As New List(Of V6.T_GENERAL_DATA_FIVE)
        Try
            Dim objRow As V6.T_GENERAL_DATA_FIVE = Nothing

            ' The same Monthly test as in the other three methods; any other value gives the
            ' three-row form.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                objRow = New V6.T_GENERAL_DATA_FIVE 'Apr-May
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' First monthly figure to AprOct, rounded to a whole number by F0.
                    .Value = B2_26_First.ToString("F0")
                End With
                objList.Add(objRow) 'Added 1

                objRow = New V6.T_GENERAL_DATA_FIVE 'Jun-Jul
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_26_Second.ToString("F0")
                End With
                objList.Add(objRow) 'Added 2

                objRow = New V6.T_GENERAL_DATA_FIVE 'Aug-Sep
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_26_Third.ToString("F0")
                End With
                objList.Add(objRow) 'Added 3

                objRow = New V6.T_GENERAL_DATA_FIVE 'Oct-Nov
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_26_Forth.ToString("F0")
                End With
                objList.Add(objRow) 'Added 4


                objRow = New V6.T_GENERAL_DATA_FIVE 'Dec-Jan
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_26_Fifth.ToString("F0")
                End With
                objList.Add(objRow) 'Added 5


                objRow = New V6.T_GENERAL_DATA_FIVE 'Feb-Mar
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Sixth figure to SepMar, the last period row before the total.
                    .Value = B2_26_Sixth.ToString("F0")
                End With
                objList.Add(objRow) 'Added 6

                objRow = New V6.T_GENERAL_DATA_FIVE
                With objRow
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    ' B2_26_Total is used as stored and rounded on its own, so it can differ by
                    ' one from the sum of the rounded period values.
                    .Value = B2_26_Total.ToString("F0")
                End With
                objList.Add(objRow)
            Else
                objRow = New V6.T_GENERAL_DATA_FIVE 'Apr-Sep
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Non-monthly first half from B2_26_First under AprOct; the second half
                    ' follows from B2_26_Second under JulJan.
                    .Value = B2_26_First.ToString("F0")
                End With
                objList.Add(objRow) 'Added 1

                objRow = New V6.T_GENERAL_DATA_FIVE 'Oct-Mar
                With objRow
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_26_Second.ToString("F0")
                End With
                objList.Add(objRow) 'Added 2

                objRow = New V6.T_GENERAL_DATA_FIVE
                With objRow
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_26_Total.ToString("F0")
                End With
                objList.Add(objRow)

            End If
            ' Seven rows for Monthly, three otherwise.
            Return objList.ToArray()
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.V6_getSpcKKCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Short information message when no debugger is attached.
                MessageBox.Show("V6.V6_getSpcKKCessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the rows built so far, which may be none, so the caller always gets an
            ' array.
            Return objList.ToArray()
        End Try
    End Function

#End Region

#End Region
End Class

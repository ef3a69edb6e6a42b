' Builds the payable-data rows for four B1 items of an XML return, each as an array of
' V6.T_GENERAL_DATA_PAYABLE shaped for XmlSerializer. The four functions follow the same path.
' Each reads m_ReturnUnitPeriod and creates one row per period column from the matching B1_n_First
' to B1_n_Sixth fields. It then appends a final row holding that item's B1_n_Total. A Monthly
' period yields seven rows (six Duration columns plus the total), and any other period value
' yields three (AprOct, JulJan and the total). On an exception each function shows a message box
' and returns whatever rows it had already built instead of throwing.
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports Microsoft.VisualBasic


Partial Public Class clsPartB1
    Implements INotifyPropertyChanged

#Region "getServiceGrossAmount, getAmountReceivedAdvance, getAmountRule6_1Proviso, getAmountTaxProvidedServices"

    ''' <summary>
    ''' Collects the B1_1 fields into serializable rows. The list is declared before Try so that the
    ''' Catch block can still return the rows added before a failure. Example: with a Monthly period
    ''' and B1_1_First holding 12345.67, the first row gets Duration AprOct and Value "12346".
    ''' </summary>
    Friend Function V6_getServiceGrossAmount() As V6.T_GENERAL_DATA_PAYABLE()
        Dim AL_GenData As New List(Of V6.T_GENERAL_DATA_PAYABLE)
        Try
            Dim m As V6.T_GENERAL_DATA_PAYABLE = Nothing
            ' Only the exact Monthly value takes this branch; every other enReturnUnitPeriod value
            ' falls through to the shorter Else layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' A new object is created for every row. Reusing one instance would put the same
                ' reference in the list several times, so every row would show the values set
                ' last.
                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    ' XmlSerializer writes a member only when its matching Specified flag is True.
                    ' These two flags make this row emit a Duration and no Description.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Format "F0" leaves no decimal places, so any fraction is rounded away before
                    ' the value is stored as text in the row.
                    .Value = B1_1_First.ToString("F0")
                End With
                ' Rows are added in column order, and the array and the serialized XML keep that
                ' order, so moving an Add moves the column in the output.
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    ' The second monthly column uses MayNov; the same field maps to a different
                    ' Duration in the non-monthly layout.
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_1_Second.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_1_Third.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_1_Fourth.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_1_Fifth.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_1_Sixth.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    ' The total row is marked by Description instead of Duration.
                    ' DurationSpecified False keeps the unset Duration out of the XML, while
                    ' Description Total is written.
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' The total is taken from B1_1_Total as stored and is not summed from the rows
                    ' above. It agrees with them only if the class keeps that field in step.
                    .Value = B1_1_Total.ToString("F0")
                End With
                AL_GenData.Add(m)
            Else
                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_1_First.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    ' B1_1_Second goes to JulJan here, not to MayNov as in the monthly branch. The
                    ' same field therefore lands in a different column depending on the period.
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_1_Second.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_1_Total.ToString("F0")
                End With
                AL_GenData.Add(m)
            End If
            ' ToArray gives the array form that the XML type expects; the list itself is not kept
            ' after the call.
            Return AL_GenData.ToArray
        Catch ex As Exception
            ' With a debugger attached, the dialog adds the exception message and stack trace;
            ' otherwise it shows only the function label and message. The button the user picks is
            ' not read.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getServiceGrossAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getServiceGrossAmount" & " " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the rows built before the exception. There may be fewer than seven or three
            ' rows, or none, so callers cannot count on a fixed length or on the total row being
            ' present.
            Return AL_GenData.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Same layout as V6_getServiceGrossAmount, filled from the B1_2 fields: seven rows when
    ''' Monthly, three otherwise, with the total always last when no exception occurs.
    ''' </summary>
    Friend Function V6_getAmountReceivedAdvance() As V6.T_GENERAL_DATA_PAYABLE()
        Dim AL_GenData As New List(Of V6.T_GENERAL_DATA_PAYABLE)
        Try
            Dim m As V6.T_GENERAL_DATA_PAYABLE = Nothing
            ' The period check is repeated in each function rather than shared, so a change to the
            ' period rules must be made in all four.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_2_First.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    ' As in the other functions, the second field takes MayNov only in the monthly
                    ' layout.
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_2_Second.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_2_Third.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_2_Fourth.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_2_Fifth.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_2_Sixth.ToString("F0")
                End With
                AL_GenData.Add(m)

                ' A fresh object again, with Duration left unset and omitted through
                ' DurationSpecified False.
                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' B1_2_Total is written as stored and is not recomputed from the six period
                    ' values.
                    .Value = B1_2_Total.ToString("F0")
                End With
                AL_GenData.Add(m)
            Else
                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_2_First.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    ' B1_2_Second maps to JulJan in this layout, matching the pattern in
                    ' V6_getServiceGrossAmount.
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_2_Second.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_2_Total.ToString("F0")
                End With
                AL_GenData.Add(m)
            End If
            ' On success the array always holds seven rows for Monthly and three otherwise.
            Return AL_GenData.ToArray
        Catch ex As Exception
            ' The label passed to the dialog names this function, so a message shows which B1 item
            ' failed.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getAmountReceivedAdvance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getAmountReceivedAdvance" & " " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Partial rows are returned on failure, just as in the other three functions.
            Return AL_GenData.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Builds the B1_3 rows in the same shape. The Value of each row is its B1_3 field formatted
    ''' with "F0", and the list is returned even when building stops early.
    ''' </summary>
    Friend Function V6_getAmountRule6_1Proviso() As V6.T_GENERAL_DATA_PAYABLE()
        Dim AL_GenData As New List(Of V6.T_GENERAL_DATA_PAYABLE)
        Try
            Dim m As V6.T_GENERAL_DATA_PAYABLE = Nothing
            ' Monthly gives six Duration rows from AprOct to SepMar plus the total; anything else
            ' gives AprOct, JulJan and the total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_3_First.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_3_Second.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_3_Third.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    ' B1_3_Fourth fills JulJan in the monthly layout, while in the non-monthly
                    ' layout JulJan comes from B1_3_Second.
                    .DescriptionSpecified = False
                    .Value = B1_3_Fourth.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_3_Fifth.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_3_Sixth.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    ' Only Description marks this row as the total, so a consumer reading Duration
                    ' would find none here.
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_3_Total.ToString("F0")
                End With
                AL_GenData.Add(m)
            Else
                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_3_First.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    ' The second non-monthly column is JulJan, so the Second field covers a
                    ' different Duration than it does for a Monthly return.
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_3_Second.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_3_Total.ToString("F0")
                End With
                AL_GenData.Add(m)
            End If
            ' Row order here matches the other three functions, so the four arrays line up column
            ' by column.
            Return AL_GenData.ToArray
        Catch ex As Exception
            ' The error path reports and does not rethrow, so the caller receives an array either
            ' way.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getAmountRule6_1Proviso ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getAmountRule6_1Proviso" & " " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The returned array may be empty if the exception came before the first Add.
            Return AL_GenData.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Builds the B1_4 rows with the same layout and error handling as the three functions above.
    ''' </summary>
    Friend Function V6_getAmountTaxProvidedServices() As V6.T_GENERAL_DATA_PAYABLE()
        Dim AL_GenData As New List(Of V6.T_GENERAL_DATA_PAYABLE)
        Try
            Dim m As V6.T_GENERAL_DATA_PAYABLE = Nothing
            ' An unrecognized period value still produces the three-row layout, not an error.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Example: if B1_4_First holds 0.4, format "F0" writes "0" for the AprOct row.
                    .Value = B1_4_First.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_4_Second.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_4_Third.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_4_Fourth.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_4_Fifth.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_4_Sixth.ToString("F0")
                End With
                AL_GenData.Add(m)

                ' The total row for B1_4 follows the same rule: DescriptionSpecified True and
                ' DurationSpecified False.
                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_4_Total.ToString("F0")
                End With
                AL_GenData.Add(m)
            Else
                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_4_First.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    ' B1_4_Second maps to JulJan in the non-monthly layout, as in the other three
                    ' functions.
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_4_Second.ToString("F0")
                End With
                AL_GenData.Add(m)

                m = New V6.T_GENERAL_DATA_PAYABLE
                With m
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' B1_4_Total is copied as stored and is not checked against B1_4_First and
                    ' B1_4_Second.
                    .Value = B1_4_Total.ToString("F0")
                End With
                AL_GenData.Add(m)
            End If
            ' A normal return gives seven rows for Monthly and three for any other period.
            Return AL_GenData.ToArray
        Catch ex As Exception
            ' Each branch of the dialog uses the same caption, and only the detail shown depends
            ' on whether a debugger is attached.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getAmountTaxProvidedServices ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getAmountTaxProvidedServices" & " " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Whatever rows exist at the failure point are returned, so output for B1_4 can be
            ' incomplete while the other items are whole.
            Return AL_GenData.ToArray
        End Try
    End Function

#End Region

End Class

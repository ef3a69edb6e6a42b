' Turns the B1_9 to B1_12 amounts and the B12_Specification text into arrays of V6 entries. Each
' method reads those values at the moment it runs, so callers must fill them in first. The four
' payable methods share one shape: m_ReturnUnitPeriod picks a seven-entry layout for Monthly (six
' two-month Duration entries, then a Total) or a three-entry layout for any other period (AprOct,
' JulJan, Total). V6_getSpecification wraps one trimmed text in a one-entry array. The methods
' share no state besides the fields they read and need no call order, and on any exception each
' shows a message box and returns the entries already added.
Imports System.ComponentModel
Imports EvsaTia.V6
Partial Public Class clsPartB1
    Implements INotifyPropertyChanged

#Region "V6"
    ''' <summary>
    ''' Fills the entries for the B1_9 values. Each amount becomes a whole-number string through
    ''' ToString("F0"), which writes no decimal digits, so an amount of 1234.6 is filed as "1235"
    ''' and 1234 as "1234". The Total entry takes B1_9_Total as it stands, and nothing here checks
    ''' that it equals the sum of the period entries.
    ''' </summary>
    Friend Function V6_getExcemptService() As V6.T_GENERAL_DATA_PAYABLE()
        ' The list is declared outside the Try so that the Catch block can still return the
        ' entries added before a failure.
        Dim lstObj As New List(Of V6.T_GENERAL_DATA_PAYABLE)
        Try
            ' One variable is reused for every entry, but each assignment below builds a new
            ' object, so the list never holds the same instance twice.
            Dim oSTC As V6.T_GENERAL_DATA_PAYABLE = Nothing
            ' Any period value other than Monthly falls to the Else branch and gets the
            ' three-entry layout, not only Yearly.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' Under the XmlSerializer Specified pattern, DurationSpecified set to True makes
                ' the Duration value appear in the output, and DescriptionSpecified set to False
                ' keeps the Description out. Dropping the first flag would leave the entry with a
                ' value but no period.
                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.AprOct,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_9_First.ToString("F0")}
                ' The order of the Add calls fixes the order of the returned array: AprOct,
                ' MayNov, JunDec, JulJan, AugFeb, SepMar, then Total, fed from First through Sixth
                ' in that order.
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.MayNov,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_9_Second.ToString("F0")}
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.JunDec,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_9_Third.ToString("F0")}
                lstObj.Add(oSTC)

                ' The fourth entry, JulJan, takes B1_9_Fourth here, while the yearly layout below
                ' fills JulJan from B1_9_Second.
                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.JulJan,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_9_Fourth.ToString("F0")}
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.AugFeb,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_9_Fifth.ToString("F0")}
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.SepMar,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_9_Sixth.ToString("F0")}
                lstObj.Add(oSTC)

                ' The Total entry reverses the flags: DurationSpecified is False and
                ' DescriptionSpecified is True, so the entry is marked by the Description Total
                ' instead of a period, and its Duration is left unset.
                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.DurationSpecified = False,
                                                .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total,
                                                .DescriptionSpecified = True,
                                            .Value = B1_9_Total.ToString("F0")}
                ' Appended last, so when no exception occurs the Total is always the final element
                ' of the array.
                lstObj.Add(oSTC)


            Else
                'Case Yearly
                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.AprOct,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_9_First.ToString("F0")}
                ' This layout reads only the First and Second values, so the array holds AprOct,
                ' JulJan and Total, in that order.
                lstObj.Add(oSTC)

                ' Second is filed under JulJan here, not under MayNov as in the Monthly layout, so
                ' the same property lands in a different Duration depending on the period.
                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.JulJan,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_9_Second.ToString("F0")}
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.DurationSpecified = False,
                                                .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total,
                                                .DescriptionSpecified = True,
                                            .Value = B1_9_Total.ToString("F0")}
                lstObj.Add(oSTC)

            End If

            ' ToArray gives the caller a new array copied from the list, seven entries long for
            ' Monthly and three long otherwise.
            Return lstObj.ToArray
        Catch ex As Exception
            ' The debugger branch shows a longer message that includes the stack trace. The OK or
            ' Cancel choice from MessageBox.Show is not acted on, so either button just closes the
            ' box and the method goes on to return.
            If Debugger.IsAttached Then
                ' In the format string {1} is the method label, {0} the line break, {2} the
                ' exception message and {3} the stack trace, so the text reads as the label, then
                ' an Err line, then a Stack line.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V6.getExcemptService ", ex.Message, ex.StackTrace), _
                                          "Dortaza easy to e-file ST3",
                                          MessageBoxButtons.OKCancel,
                                          MessageBoxIcon.Error)
            Else
                ' Outside a debugger only the method label and the exception message are shown,
                ' with an information icon and a single OK button.
                MessageBox.Show("V6.getExcemptService " & ex.Message,
                                           "Dortaza easy to e-file ST3",
                                           MessageBoxButtons.OK,
                                           MessageBoxIcon.Information)
            End If
            ' The exception is not rethrown. The caller gets an array holding only the entries
            ' added before the failure: for example, two entries if reading or formatting
            ' B1_9_Third threw in the Monthly branch.
            Return lstObj.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the B1_10 entries the same way as V6_getExcemptService, with the same two layouts,
    ''' flag settings and whole-number formatting. Keeping the four payable methods alike needs the
    ''' same edit made in each of them.
    ''' </summary>
    Friend Function V6_getPureAgentAmount() As V6.T_GENERAL_DATA_PAYABLE()
        Dim lstObj As New List(Of V6.T_GENERAL_DATA_PAYABLE)
        Try
            Dim oSTC As V6.T_GENERAL_DATA_PAYABLE = Nothing
            ' As in the method above, only Monthly gives six period entries, and any other value
            ' gives the AprOct, JulJan and Total layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.AprOct,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_10_First.ToString("F0")}
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.MayNov,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_10_Second.ToString("F0")}
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.JunDec,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_10_Third.ToString("F0")}
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.JulJan,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_10_Fourth.ToString("F0")}
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.AugFeb,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_10_Fifth.ToString("F0")}
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.SepMar,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_10_Sixth.ToString("F0")}
                lstObj.Add(oSTC)

                ' The Total is read from B1_10_Total and formatted alone, not summed from the six
                ' values above, so after rounding it can differ from the sum of the filed entries:
                ' amounts of 10.6 and 10.6 are filed as 11 and 11, while a total of 21.2 is filed
                ' as 21.
                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.DurationSpecified = False,
                                                .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total,
                                                .DescriptionSpecified = True,
                                            .Value = B1_10_Total.ToString("F0")}
                lstObj.Add(oSTC)


            Else
                'Case Yearly
                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.AprOct,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_10_First.ToString("F0")}
                ' First entry of the three-entry layout: B1_10_First under AprOct.
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.JulJan,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_10_Second.ToString("F0")}
                ' Second entry of the three-entry layout: B1_10_Second under JulJan, matching the
                ' other payable methods.
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.DurationSpecified = False,
                                                .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total,
                                                .DescriptionSpecified = True,
                                            .Value = B1_10_Total.ToString("F0")}
                lstObj.Add(oSTC)

            End If

            ' On success the array holds every entry built above, in the order they were added.
            Return lstObj.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V6.getPureAgentAmount ", ex.Message, ex.StackTrace), _
                                          "Dortaza easy to e-file ST3",
                                          MessageBoxButtons.OKCancel,
                                          MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getPureAgentAmount " & ex.Message,
                                           "Dortaza easy to e-file ST3",
                                           MessageBoxButtons.OK,
                                           MessageBoxIcon.Information)
            End If
            ' Failures are reported and swallowed here as well, so a short or empty array can
            ' reach the caller without any exception.
            Return lstObj.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the B1_11 entries with the same structure as the two methods above; only the property
    ''' names read and the label in the error messages differ.
    ''' </summary>
    Friend Function V6_getAbatementAmount() As V6.T_GENERAL_DATA_PAYABLE()
        Dim lstObj As New List(Of V6.T_GENERAL_DATA_PAYABLE)
        Try
            Dim oSTC As V6.T_GENERAL_DATA_PAYABLE = Nothing
            ' m_ReturnUnitPeriod is read once, at this test, so the layout of the whole array
            ' follows its value at the moment of the call.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.AprOct,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_11_First.ToString("F0")}
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.MayNov,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_11_Second.ToString("F0")}
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.JunDec,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_11_Third.ToString("F0")}
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.JulJan,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_11_Fourth.ToString("F0")}
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.AugFeb,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_11_Fifth.ToString("F0")}
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.SepMar,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_11_Sixth.ToString("F0")}
                lstObj.Add(oSTC)

                ' Total entry for B1_11, marked by Description instead of Duration, as in the
                ' other payable methods.
                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.DurationSpecified = False,
                                                .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total,
                                                .DescriptionSpecified = True,
                                            .Value = B1_11_Total.ToString("F0")}
                lstObj.Add(oSTC)


            Else
                'Case Yearly
                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.AprOct,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_11_First.ToString("F0")}
                lstObj.Add(oSTC)

                ' As in the other yearly layouts, the Second value goes to the JulJan entry.
                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.JulJan,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_11_Second.ToString("F0")}
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.DurationSpecified = False,
                                                .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total,
                                                .DescriptionSpecified = True,
                                            .Value = B1_11_Total.ToString("F0")}
                lstObj.Add(oSTC)

            End If

            Return lstObj.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V6.getAbatementAmount ", ex.Message, ex.StackTrace), _
                                          "Dortaza easy to e-file ST3",
                                          MessageBoxButtons.OKCancel,
                                          MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getAbatementAmount " & ex.Message,
                                           "Dortaza easy to e-file ST3",
                                           MessageBoxButtons.OK,
                                           MessageBoxIcon.Information)
            End If
            ' If the very first entry failed, the list is still empty and the caller receives an
            ' empty array, not Nothing.
            Return lstObj.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the B1_12 entries in the same pattern, giving seven entries for Monthly and three for
    ''' any other period.
    ''' </summary>
    Friend Function V6_getSpecificClaimedAmount() As V6.T_GENERAL_DATA_PAYABLE()
        Dim lstObj As New List(Of V6.T_GENERAL_DATA_PAYABLE)
        Try
            Dim oSTC As V6.T_GENERAL_DATA_PAYABLE = Nothing
            ' The period test and both layouts match those of the three methods above, so the
            ' arrays they return line up entry for entry.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.AprOct,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_12_First.ToString("F0")}
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.MayNov,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_12_Second.ToString("F0")}
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.JunDec,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_12_Third.ToString("F0")}
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.JulJan,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_12_Fourth.ToString("F0")}
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.AugFeb,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_12_Fifth.ToString("F0")}
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.SepMar,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_12_Sixth.ToString("F0")}
                lstObj.Add(oSTC)

                ' The Total comes from B1_12_Total, formatted with "F0" like the period entries,
                ' and is added after them.
                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.DurationSpecified = False,
                                                .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total,
                                                .DescriptionSpecified = True,
                                            .Value = B1_12_Total.ToString("F0")}
                lstObj.Add(oSTC)


            Else
                'Case Yearly
                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.AprOct,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_12_First.ToString("F0")}
                ' In the three-entry layout only B1_12_First and B1_12_Second are read before the
                ' Total.
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.Duration =
                                                V6.T_GENERAL_DATA_PAYABLEDuration.JulJan,
                                                .DurationSpecified = True,
                                                .DescriptionSpecified = False,
                                                .Value = B1_12_Second.ToString("F0")}
                lstObj.Add(oSTC)

                oSTC = New V6.T_GENERAL_DATA_PAYABLE With {.DurationSpecified = False,
                                                .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total,
                                                .DescriptionSpecified = True,
                                            .Value = B1_12_Total.ToString("F0")}
                lstObj.Add(oSTC)

            End If

            ' A full array is returned when no value fails to read or format.
            Return lstObj.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V6.getSpecificClaimedAmount ", ex.Message, ex.StackTrace), _
                                          "Dortaza easy to e-file ST3",
                                          MessageBoxButtons.OKCancel,
                                          MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getSpecificClaimedAmount " & ex.Message,
                                           "Dortaza easy to e-file ST3",
                                           MessageBoxButtons.OK,
                                           MessageBoxIcon.Information)
            End If
            ' The label in the message names this method, so a reported error can be traced to the
            ' B1_12 entries.
            Return lstObj.ToArray
        End Try
    End Function


    ''' <summary>
    ''' Wraps the B12_Specification text in a one-element array of T_GENERAL_DATA_SPEC, always
    ''' tagged with the AprOct duration whatever m_ReturnUnitPeriod holds.
    ''' </summary>
    Friend Function V6_getSpecification() As V6.T_GENERAL_DATA_SPEC()
        Dim lstObj As New List(Of V6.T_GENERAL_DATA_SPEC)
        Try
            ' The flags follow the same rule as the payable entries: DurationSpecified is True so
            ' the period is written, and DescriptionSpecified is False so no description is.
            Dim oSTC As V6.T_GENERAL_DATA_SPEC = Nothing
            ' Trim drops leading and trailing white space before the text is filed.
            oSTC = New V6.T_GENERAL_DATA_SPEC With {.Duration =
                                             V6.T_GENERAL_DATA_SPECDuration.AprOct,
                                             .DurationSpecified = True,
                                             .DescriptionSpecified = False,
                                             .Value = B12_Specification.Trim}
            ' Only this one entry is ever added, so there is no Total or other period here.
            lstObj.Add(oSTC)

            ' On success the array has exactly one element, even when the trimmed text is empty.
            Return lstObj.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                ' Same debugger-only detailed message as the payable methods, labelled with this
                ' method's name.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V6.getSpecification ", ex.Message, ex.StackTrace), _
                                          "Dortaza easy to e-file ST3",
                                          MessageBoxButtons.OKCancel,
                                          MessageBoxIcon.Error)
            Else
                ' Without a debugger only the label and the exception message are shown.
                MessageBox.Show("V6.getSpecification " & ex.Message,
                                           "Dortaza easy to e-file ST3",
                                           MessageBoxButtons.OK,
                                           MessageBoxIcon.Information)
            End If
            ' If B12_Specification is Nothing, calling Trim throws a NullReferenceException, the
            ' message box is shown, and this returns an empty array.
            Return lstObj.ToArray
        End Try
    End Function
#End Region

End Class

' Builds, for rows 6 to 10 of Part B1, arrays of amounts tagged by period for the V4 data types,
' reading each row's First to Sixth and Total members of this class. Each builder checks
' m_ReturnUnitPeriod once. Monthly gives six period entries (AprOct through SepMar) followed by a
' Total entry, and any other value gives AprOct, JulJan and Total. Every amount is written as a
' whole-number string. Each entry marks either its Duration or its Description as present through
' the paired Specified flags, and never both. The five methods share no state beyond the fields
' they read, so they can be called in any order. An exception inside one is shown in a message
' box, and the entries built so far are returned.
Partial Public Class clsPartB1
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Emits the B1_6 members as V4.T_GENERAL_DATA_PAYABLE entries. The same shape is repeated by
    ''' the four builders below, so a change to the period layout has to be made in all five.
    ''' </summary>
    Public Function v4_getAmountPayableUnderPartialRevCharge() As V4.T_GENERAL_DATA_PAYABLE()
        ' Declared outside the Try so that the Catch block can still return whatever was added
        ' before a failure.
        Dim lstClsGeneralData = New List(Of V4.T_GENERAL_DATA_PAYABLE)()
        Try
            ' Reassigned to a new instance before every entry, so each list element is built from
            ' a fresh object that holds only its own Duration, flags and Value.
            Dim objclsGeneralData As V4.T_GENERAL_DATA_PAYABLE = Nothing
            ' Monthly gives seven entries in the order AprOct, MayNov, JunDec, JulJan, AugFeb,
            ' SepMar, Total. Every other period value falls to the Else branch and gives three
            ' entries. A caller that indexes the array by position has to allow for both lengths.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    ' Under the XmlSerializer Specified convention, Duration is written only when
                    ' this flag is True. DescriptionSpecified is cleared because a period entry
                    ' carries no Description.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 formats with no decimal places and no group separators, rounding off the
                    ' fraction. A stored 1234.4 is sent as "1234", 1234.6 as "1235", and 150000 as
                    ' "150000".
                    .Value = B1_6_First.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_6_Second.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_6_Third.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_6_Fourth.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_6_Fifth.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_6_Sixth.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    ' The Total entry reverses the flags: Duration is marked absent, and
                    ' Description = Total identifies the entry instead.
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' Taken from B1_6_Total as stored, not summed from the six period values here.
                    ' It matches them only if whatever sets B1_6_Total keeps it in step.
                    .Value = B1_6_Total.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
            Else
                ' Non-monthly returns use only two period slots. B1_6_Third to B1_6_Sixth are not
                ' read in this branch, whatever they hold.
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_6_First.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    ' The second slot is JulJan here, not MayNov as in the monthly branch. So
                    ' B1_6_Second stands for a different period depending on m_ReturnUnitPeriod.
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_6_Second.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_6_Total.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
            End If
            ' Each Value is already a string, so the returned array is a snapshot. Later changes
            ' to the B1_6 members do not show up in it.
            Return lstClsGeneralData.ToArray()
        Catch ex As Exception
            ' A failure is shown to the user rather than rethrown, so the caller cannot tell from
            ' the return value alone that the row is incomplete. The message prefix names the
            ' builder that failed.
            MessageBox.Show("getAmountPayableUnderPartialRevCharge " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Holds only the entries added before the exception, possibly none. For example, a
            ' failure while reading B1_6_Third in the monthly branch returns just the AprOct and
            ' MayNov entries.
            Return lstClsGeneralData.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Same layout as the row 6 builder, but for the B1_7 members, and built from
    ''' V4.T_GENERAL_DATA_TWO with its own Duration and Description enums. Those enums are separate
    ''' types from the PAYABLE ones, so values cannot be shared between this builder and the other
    ''' four.
    ''' </summary>
    Public Function v4_getGrossTaxableAmount() As V4.T_GENERAL_DATA_TWO()
        Dim lstClsGeneralData = New List(Of V4.T_GENERAL_DATA_TWO)()
        Try
            Dim objclsGeneralData As V4.T_GENERAL_DATA_TWO = Nothing
            ' Seven entries when monthly and three otherwise, in the same order as for row 6.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                objclsGeneralData = New V4.T_GENERAL_DATA_TWO()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Rounded to a whole number like every other amount, so any fraction in
                    ' B1_7_First is lost in the output.
                    .Value = B1_7_First.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_TWO()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_7_Second.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_TWO()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_7_Third.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_TWO()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_7_Fourth.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_TWO()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_7_Fifth.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_TWO()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_7_Sixth.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_TWO()
                With objclsGeneralData
                    ' Closes the list with the row total: Duration is marked absent and
                    ' Description is present.
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_TWODescription.Total
                    .DescriptionSpecified = True
                    ' B1_7_Total is written as stored, independent of the six values above.
                    .Value = B1_7_Total.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
            Else
                ' Any value other than Monthly takes this branch, not one specific period.
                objclsGeneralData = New V4.T_GENERAL_DATA_TWO()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_7_First.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_TWO()
                With objclsGeneralData
                    ' B1_7_Second fills JulJan in this branch, so the entry order is AprOct,
                    ' JulJan, Total.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_7_Second.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_TWO()
                With objclsGeneralData
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_TWODescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_7_Total.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
            End If
            Return lstClsGeneralData.ToArray()
        Catch ex As Exception
            ' Shown with an OK button and Information icon only. Execution then continues, and the
            ' partial array is returned below.
            MessageBox.Show("getGrossTaxableAmount " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstClsGeneralData.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Emits the B1_8 members in the same seven-or-three layout, using T_GENERAL_DATA_PAYABLE like
    ''' rows 6, 9 and 10.
    ''' </summary>
    Public Function v4_getExportService() As V4.T_GENERAL_DATA_PAYABLE()
        Dim lstClsGeneralData = New List(Of V4.T_GENERAL_DATA_PAYABLE)()
        Try
            Dim objclsGeneralData As V4.T_GENERAL_DATA_PAYABLE = Nothing
            ' Example: Monthly, with B1_8_First to B1_8_Sixth of 100, 0, 250.4, 0, 0, 75 and a
            ' Total of 425.4, gives "100", "0", "250", "0", "0", "75", "425". Zero amounts are
            ' still emitted, never skipped.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_8_First.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_8_Second.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_8_Third.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_8_Fourth.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_8_Fifth.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_8_Sixth.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' The total is rounded on its own, so it can differ from the sum of the
                    ' rounded periods. For example, 0.4 in each of six periods gives six "0"
                    ' entries but a Total of "2" if B1_8_Total holds 2.4.
                    .Value = B1_8_Total.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
            Else
                ' Example: non-monthly, with B1_8_First 500 and B1_8_Second 300, gives AprOct
                ' "500" and JulJan "300", then the Total from B1_8_Total.
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_8_First.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_8_Second.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_8_Total.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
            End If
            Return lstClsGeneralData.ToArray()
        Catch ex As Exception
            ' The reads of the B1_8 members happen inside the Try, so a failure while reading them
            ' is also caught and reported here.
            MessageBox.Show("getExportService " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstClsGeneralData.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Emits the B1_9 members in the same layout. Apart from the field names and the message
    ''' prefix, it matches the row 8 builder line for line.
    ''' </summary>
    Public Function v4_getExcemptService() As V4.T_GENERAL_DATA_PAYABLE()
        Dim lstClsGeneralData = New List(Of V4.T_GENERAL_DATA_PAYABLE)()
        Try
            Dim objclsGeneralData As V4.T_GENERAL_DATA_PAYABLE = Nothing
            ' The same period check as the other four builders, so all five rows always agree on
            ' the number of entries for one return.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_9_First.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_9_Second.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_9_Third.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_9_Fourth.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_9_Fifth.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_9_Sixth.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' As in every builder, the Total entry comes last, after the period entries,
                    ' in both branches.
                    .Value = B1_9_Total.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
            Else
                ' Only B1_9_First and B1_9_Second feed period entries here.
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_9_First.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    ' JulJan again takes the second slot. A period filled under MayNov in monthly
                    ' mode has no entry of its own here.
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_9_Second.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_9_Total.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
            End If
            Return lstClsGeneralData.ToArray()
        Catch ex As Exception
            ' The prefix here identifies the row 9 builder, so a message can be traced back to the
            ' failing method.
            MessageBox.Show("getExcemptService " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstClsGeneralData.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Emits the B1_10 members, the last of the five rows built in this part of the class, in the
    ''' same layout.
    ''' </summary>
    Public Function v4_getPureAgentAmount() As V4.T_GENERAL_DATA_PAYABLE()
        Dim lstClsGeneralData = New List(Of V4.T_GENERAL_DATA_PAYABLE)()
        Try
            Dim objclsGeneralData As V4.T_GENERAL_DATA_PAYABLE = Nothing
            ' Monthly again gives seven entries, from B1_10_First through B1_10_Sixth plus
            ' B1_10_Total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_10_First.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_10_Second.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_10_Third.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_10_Fourth.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_10_Fifth.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_10_Sixth.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    ' The Total entry has DurationSpecified set False and DescriptionSpecified set
                    ' True, so under the Specified convention only the Description is written for
                    ' it.
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_10_Total.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
            Else
                ' Non-monthly gives three entries: AprOct from B1_10_First, JulJan from
                ' B1_10_Second, then Total.
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_10_First.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    ' Matches the other builders: the second non-monthly amount is always tagged
                    ' JulJan.
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B1_10_Second.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
                objclsGeneralData = New V4.T_GENERAL_DATA_PAYABLE()
                With objclsGeneralData
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B1_10_Total.ToString("F0")
                End With
                lstClsGeneralData.Add(objclsGeneralData)
            End If
            ' The result is a new array on each call. Calling twice builds two independent arrays
            ' from the current B1_10 values.
            Return lstClsGeneralData.ToArray()
        Catch ex As Exception
            ' The message box blocks until dismissed, and the method then returns the entries
            ' built before the failure rather than an error.
            MessageBox.Show("getPureAgentAmount " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstClsGeneralData.ToArray()
        End Try
    End Function

End Class

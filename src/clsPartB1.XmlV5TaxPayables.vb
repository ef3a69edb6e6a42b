' Turns four families of numeric properties (B1_17, B1_18, B1_19, B1_20) into arrays of entries,
' each tagged with a period or with Total, whose values are rounded to whole numbers. All four
' methods follow one pattern and differ only in the entry type and the property family they read.
' Each one reads m_ReturnUnitPeriod to choose its layout. Monthly gives six period entries plus a
' Total, and any other value gives two period entries plus a Total. None of the methods writes to
' shared state, so they can be called in any order once the properties hold their final values. A
' failure shows a dialog and returns only the entries built so far, instead of throwing.
Partial Public Class clsPartB1
    Implements System.ComponentModel.INotifyPropertyChanged


    ''' <summary>
    ''' Builds the B1_17 entries as V5.T_GENERAL_DATA_THREE items in a fixed period order and always
    ''' puts the Total entry last. A caller that indexes the array by position must use the layout
    ''' that m_ReturnUnitPeriod selects.
    ''' </summary>
    Public Function V5_getTaxPayables() As V5.T_GENERAL_DATA_THREE()
        ' The list is declared outside the Try so the Catch block can still return whatever was
        ' added before the failure.
        Dim dataList As New List(Of V5.T_GENERAL_DATA_THREE)
        Try


            Dim item As V5.T_GENERAL_DATA_THREE = Nothing
            ' Only Monthly takes the six-period layout. Every other m_ReturnUnitPeriod value,
            ' including any added to the enum later, falls through to the two-period layout below.
            If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                ' Each entry gets a new object instead of reusing the previous one, because the
                ' list holds references and reusing one would make every element the same item.
                item = New V5.T_GENERAL_DATA_THREE
                With item
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AprOct
                    ' A period entry sets DurationSpecified to True and DescriptionSpecified to
                    ' False, so each entry carries either a period or the Total description and
                    ' never both.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 formats with no decimal places and rounds, so 1234.6 becomes "1235" and
                    ' 1234.4 becomes "1234". The fractional part never reaches the output.
                    .Value = Me.B1_17_First.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_THREE
                With item
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_17_Second.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_THREE
                With item
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_17_Third.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_THREE
                With item
                    ' In the monthly layout JulJan is the fourth entry and holds B1_17_Fourth. In
                    ' the two-period layout JulJan is the second entry and holds B1_17_Second.
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_17_Fourth.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_THREE
                With item
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_17_Fifth.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_THREE
                With item
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_17_Sixth.ToString("F0")
                End With
                dataList.Add(item)

                ' Duration is never assigned on the Total entry and its flag is False, so only the
                ' Description marks this entry. B1_17_Total is read as it is and is not computed
                ' from the six values above.
                item = New V5.T_GENERAL_DATA_THREE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B1_17_Total.ToString("F0")
                End With
                dataList.Add(item)
            Else
                ' Two-period layout: B1_17_First goes to AprOct, B1_17_Second goes to JulJan, then
                ' the Total. B1_17_Third through B1_17_Sixth are not read on this path.
                item = New V5.T_GENERAL_DATA_THREE
                With item
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_17_First.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_THREE
                With item
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_17_Second.ToString("F0")
                End With
                dataList.Add(item)

                ' The Total entry is built the same way in both layouts, so the last element is
                ' always the Total entry whichever branch runs.
                item = New V5.T_GENERAL_DATA_THREE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B1_17_Total.ToString("F0")
                End With
                dataList.Add(item)
            End If

            ' A successful call returns 7 elements in the monthly layout and 3 in the other
            ' layout.
            Return dataList.ToArray

        Catch ex As Exception
            ' With a debugger attached, the dialog also shows the stack trace and offers OK and
            ' Cancel buttons. The button chosen is ignored and execution continues in the same
            ' way.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V5.getNetTaxableAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger, only the exception message is shown. The dialog blocks the
                ' calling thread until the user closes it.
                MessageBox.Show("V5.getNetTaxableAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns a partial array. If a property getter throws on the third monthly entry, the
            ' caller gets only the AprOct and MayNov entries and no exception.
            Return dataList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Same layout rules as V5_getTaxPayables, but this method reads the B1_18 family and builds
    ''' V5.T_GENERAL_DATA_FIVE items with their own Duration and Description enums.
    ''' </summary>
    Public Function V5_getRnDCessPayables() As V5.T_GENERAL_DATA_FIVE()
        Dim dataList As New List(Of V5.T_GENERAL_DATA_FIVE)
        Try


            Dim item As V5.T_GENERAL_DATA_FIVE = Nothing
            ' Chooses between the seven-entry monthly array and the three-entry array for every
            ' other period setting.
            If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                item = New V5.T_GENERAL_DATA_FIVE
                With item
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' B1_18_First is rounded to a whole number here, and again in the other
                    ' branch, so the AprOct entry holds the same text in both layouts.
                    .Value = Me.B1_18_First.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_FIVE
                With item
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_18_Second.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_FIVE
                With item
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_18_Third.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_FIVE
                With item
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_18_Fourth.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_FIVE
                With item
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_18_Fifth.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_FIVE
                With item
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_18_Sixth.ToString("F0")
                End With
                dataList.Add(item)

                ' The B1_18 Total entry carries only the Total description, and its value is
                ' B1_18_Total as stored.
                item = New V5.T_GENERAL_DATA_FIVE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B1_18_Total.ToString("F0")
                End With
                dataList.Add(item)
            Else
                item = New V5.T_GENERAL_DATA_FIVE
                With item
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_18_First.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_FIVE
                With item
                    ' B1_18_Second is tagged JulJan here, but MayNov in the monthly branch. Which
                    ' half of the year a Second value belongs to therefore depends on the period
                    ' setting.
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_18_Second.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_FIVE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B1_18_Total.ToString("F0")
                End With
                dataList.Add(item)
            End If

            ' A successful call gives 7 or 3 items, depending on the branch taken.
            Return dataList.ToArray

        Catch ex As Exception
            ' The error handling matches the other methods: a debug-time dialog with the stack
            ' trace, or a plain message otherwise.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V5.getRnDCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getRnDCessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The caller cannot tell a failed call from a successful one except by the array being
            ' shorter than 7 or 3.
            Return dataList.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Reads the B1_19 family into V5.T_GENERAL_DATA_THREE items, the same entry type that
    ''' V5_getTaxPayables uses, with the same period order and Total placement.
    ''' </summary>
    Public Function V5_getNetSTaxPayables() As V5.T_GENERAL_DATA_THREE()
        Dim dataList As New List(Of V5.T_GENERAL_DATA_THREE)
        Try


            Dim item As V5.T_GENERAL_DATA_THREE = Nothing
            ' The monthly branch reads B1_19_First through B1_19_Sixth and then B1_19_Total. The
            ' other branch reads only First, Second and Total.
            If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                item = New V5.T_GENERAL_DATA_THREE
                With item
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The value is rounded with F0, so a value of 0.5 or more in the fractional
                    ' part moves the whole-number text up by one.
                    .Value = Me.B1_19_First.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_THREE
                With item
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_19_Second.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_THREE
                With item
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_19_Third.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_THREE
                With item
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_19_Fourth.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_THREE
                With item
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_19_Fifth.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_THREE
                With item
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_19_Sixth.ToString("F0")
                End With
                dataList.Add(item)

                ' The Total entry ends the monthly array. A value of B1_19_Total that differs from
                ' the sum of the six entries passes through unchanged.
                item = New V5.T_GENERAL_DATA_THREE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B1_19_Total.ToString("F0")
                End With
                dataList.Add(item)
            Else
                item = New V5.T_GENERAL_DATA_THREE
                With item
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_19_First.ToString("F0")
                End With
                dataList.Add(item)

                ' Second position in the two-period array is tagged JulJan and holds B1_19_Second.
                item = New V5.T_GENERAL_DATA_THREE
                With item
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_19_Second.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_THREE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B1_19_Total.ToString("F0")
                End With
                dataList.Add(item)
            End If

            ' Returns a fresh array on each call, so changes a caller makes to it do not affect
            ' the next call.
            Return dataList.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V5.getNetSTaxPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getNetSTaxPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' After an error the returned array may even be empty, if the very first property read
            ' throws.
            Return dataList.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Reads the B1_20 family into V5.T_GENERAL_DATA_FIVE items, the same entry type that
    ''' V5_getRnDCessPayables uses, using the same two layouts.
    ''' </summary>
    Public Function V5_getEduCessPayables() As V5.T_GENERAL_DATA_FIVE()
        Dim dataList As New List(Of V5.T_GENERAL_DATA_FIVE)
        Try


            Dim item As V5.T_GENERAL_DATA_FIVE = Nothing
            ' The same Monthly test as the other three methods, so all four arrays share one
            ' layout for a given m_ReturnUnitPeriod.
            If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                item = New V5.T_GENERAL_DATA_FIVE
                With item
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_20_First.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_FIVE
                With item
                    ' In monthly order MayNov follows AprOct. The order of the Add calls alone
                    ' decides the element positions.
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_20_Second.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_FIVE
                With item
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_20_Third.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_FIVE
                With item
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_20_Fourth.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_FIVE
                With item
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_20_Fifth.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_FIVE
                With item
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_20_Sixth.ToString("F0")
                End With
                dataList.Add(item)

                ' The last monthly element carries the Total description with B1_20_Total, and no
                ' Duration is specified on it.
                item = New V5.T_GENERAL_DATA_FIVE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B1_20_Total.ToString("F0")
                End With
                dataList.Add(item)
            Else
                item = New V5.T_GENERAL_DATA_FIVE
                With item
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_20_First.ToString("F0")
                End With
                dataList.Add(item)

                ' In the two-period layout JulJan holds B1_20_Second, right after AprOct.
                item = New V5.T_GENERAL_DATA_FIVE
                With item
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_20_Second.ToString("F0")
                End With
                dataList.Add(item)

                item = New V5.T_GENERAL_DATA_FIVE
                With item
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B1_20_Total.ToString("F0")
                End With
                dataList.Add(item)
            End If

            ' Returns 7 items for Monthly and 3 items for any other setting.
            Return dataList.ToArray

        Catch ex As Exception
            ' The debugger check only changes how much detail the dialog shows. The return value
            ' is the same either way.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V5.getEduCessPayables ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getEduCessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns whatever B1_20 entries were added before the exception, so the caller should
            ' check the length if it needs the full layout.
            Return dataList.ToArray
        End Try
    End Function

End Class

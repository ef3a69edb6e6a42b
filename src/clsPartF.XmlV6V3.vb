' Builds the row arrays for several return tables from amounts already stored on this partial
' class. F7 and F8 feed types in the V6 namespace, and F1 to F4 feed types in the ST3V3 namespace.
' Every method reads m_ReturnUnitPeriod to choose between a monthly layout and a shorter one, so
' that field and the amount fields must be loaded before any method here is called. Each row is a
' new object that carries either a Duration or a Total Description, chosen through the paired
' Specified flags, plus an amount formatted with "F0". On an exception a method shows a message
' box and returns whatever rows it had already added, not Nothing.
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.IO
Imports System.Linq
Imports System.Data.SqlServerCe
Partial Public Class clsPartF
    Implements INotifyPropertyChanged

#Region "Custom Functions"


    ''' <summary>
    ''' Returns the F7 amounts as V6 rows in a fixed order. A monthly return gives six period rows
    ''' and then a Total row. Any other period gives two period rows and then Total. The caller gets
    ''' the rows in the order they are added here.
    ''' </summary>
    Friend Function V6_getBookGovtDeptAdjs() As V6.T_GENERAL_DATA_ONE()
        ' The list is declared outside the Try so the Catch path can still return the rows built
        ' before a failure.
        Dim ListT_GENERAL_DATA_ONE As New List(Of V6.T_GENERAL_DATA_ONE)
        Try
            ' A single variable is reused for every row, but each block assigns a New instance
            ' first, so rows already in the list are not changed by later blocks. Dropping one of
            ' the New lines would make two list entries point to the same object, and the later
            ' values would overwrite the earlier row.
            Dim st3_5_N As V6.T_GENERAL_DATA_ONE = Nothing
            ' Any value other than Monthly, including ones this code does not name, takes the
            ' shorter Else layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                st3_5_N = New V6.T_GENERAL_DATA_ONE
                With st3_5_N
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    ' Each period row sets DurationSpecified to True and DescriptionSpecified to
                    ' False. Under the XmlSerializer Specified pattern, only the Duration is
                    ' written and the Description is left out.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" gives a fixed-point string with no decimals and no group separators.
                    ' For example, 1234.56 becomes "1235" and 123456.4 becomes "123456". A
                    ' negative amount keeps its sign.
                    .Value = F7_First.ToString("F0")
                End With
                ListT_GENERAL_DATA_ONE.Add(st3_5_N)

                st3_5_N = New V6.T_GENERAL_DATA_ONE
                With st3_5_N
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F7_Second.ToString("F0")
                End With
                ListT_GENERAL_DATA_ONE.Add(st3_5_N)


                st3_5_N = New V6.T_GENERAL_DATA_ONE
                With st3_5_N
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F7_Third.ToString("F0")
                End With
                ListT_GENERAL_DATA_ONE.Add(st3_5_N)


                ' In the monthly layout the six buckets map in order: First to AprOct, Second to
                ' MayNov, Third to JunDec, Fourth to JulJan, Fifth to AugFeb and Sixth to SepMar.
                st3_5_N = New V6.T_GENERAL_DATA_ONE
                With st3_5_N
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F7_Fourth.ToString("F0")
                End With
                ListT_GENERAL_DATA_ONE.Add(st3_5_N)


                st3_5_N = New V6.T_GENERAL_DATA_ONE
                With st3_5_N
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F7_Fifth.ToString("F0")
                End With
                ListT_GENERAL_DATA_ONE.Add(st3_5_N)


                st3_5_N = New V6.T_GENERAL_DATA_ONE
                With st3_5_N
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F7_Sixth.ToString("F0")
                End With
                ListT_GENERAL_DATA_ONE.Add(st3_5_N)


                ' The Total row reverses the flags, so Description is emitted and Duration is not.
                ' Duration keeps its default value on this object, but that value is never
                ' written.
                st3_5_N = New V6.T_GENERAL_DATA_ONE
                With st3_5_N
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' F7_Total is formatted as stored. It is not recomputed from the period values
                    ' here, so it only agrees with them if the code that set it keeps it in step.
                    .Value = F7_Total.ToString("F0")
                End With
                ListT_GENERAL_DATA_ONE.Add(st3_5_N)
            Else
                ' The non-monthly layout has only two period rows.
                st3_5_N = New V6.T_GENERAL_DATA_ONE
                With st3_5_N
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F7_First.ToString("F0")
                End With
                ListT_GENERAL_DATA_ONE.Add(st3_5_N)


                st3_5_N = New V6.T_GENERAL_DATA_ONE
                With st3_5_N
                    ' In the non-monthly layout, the JulJan row takes F7_Second, while the monthly
                    ' layout fills JulJan from F7_Fourth. Changing either mapping changes which
                    ' stored amount lands in that period.
                    .Duration = V6.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F7_Second.ToString("F0")
                End With
                ListT_GENERAL_DATA_ONE.Add(st3_5_N)


                st3_5_N = New V6.T_GENERAL_DATA_ONE
                With st3_5_N
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = F7_Total.ToString("F0")
                End With
                ListT_GENERAL_DATA_ONE.Add(st3_5_N)
            End If
            ' On success the method returns from inside the Try, so the final Return below runs
            ' only after the Catch.
            Return ListT_GENERAL_DATA_ONE.ToArray
        Catch ex As Exception
            ' With a debugger attached, the message includes the stack trace and shows OK and
            ' Cancel buttons. The button the user picks is not read, so both lead to the same
            ' return.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getBookGovtDeptAdjs ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger, the message shows only the method tag and the exception
                ' text.
                MessageBox.Show("V6.getBookGovtDeptAdjs " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' Reached only after an exception. The array holds the rows added before the failure. For
        ' example, if formatting F7_Third fails, only the AprOct and MayNov rows come back.
        Return ListT_GENERAL_DATA_ONE.ToArray()
    End Function

    ''' <summary>
    ''' Same layout as V6_getBookGovtDeptAdjs, but it reads the F8 amounts and builds the V6 THREE
    ''' row type. Monthly gives six period rows plus Total. Otherwise it gives AprOct and JulJan
    ''' plus Total.
    ''' </summary>
    Friend Function V6_getTotalTaxPaids() As V6.T_GENERAL_DATA_THREE()
        Dim ListT_GENERAL_DATA_THREE As New List(Of V6.T_GENERAL_DATA_THREE)
        Try
            Dim st3_5_G As V6.T_GENERAL_DATA_THREE = Nothing
            ' As in the F7 method, Monthly is the only value that selects the six-row layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                st3_5_G = New V6.T_GENERAL_DATA_THREE
                With st3_5_G
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Each period amount is formatted with "F0", so any fractional part is rounded
                    ' away in the output string.
                    .Value = F8_First.ToString("F0")
                End With
                ListT_GENERAL_DATA_THREE.Add(st3_5_G)

                st3_5_G = New V6.T_GENERAL_DATA_THREE
                With st3_5_G
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F8_Second.ToString("F0")
                End With
                ListT_GENERAL_DATA_THREE.Add(st3_5_G)


                st3_5_G = New V6.T_GENERAL_DATA_THREE
                With st3_5_G
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F8_Third.ToString("F0")
                End With
                ListT_GENERAL_DATA_THREE.Add(st3_5_G)


                st3_5_G = New V6.T_GENERAL_DATA_THREE
                With st3_5_G
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F8_Fourth.ToString("F0")
                End With
                ListT_GENERAL_DATA_THREE.Add(st3_5_G)


                st3_5_G = New V6.T_GENERAL_DATA_THREE
                With st3_5_G
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F8_Fifth.ToString("F0")
                End With
                ListT_GENERAL_DATA_THREE.Add(st3_5_G)


                st3_5_G = New V6.T_GENERAL_DATA_THREE
                With st3_5_G
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F8_Sixth.ToString("F0")
                End With
                ListT_GENERAL_DATA_THREE.Add(st3_5_G)


                ' The Total row sets only the Description. Its value comes from F8_Total, not from
                ' a sum of the rows above.
                st3_5_G = New V6.T_GENERAL_DATA_THREE
                With st3_5_G
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = F8_Total.ToString("F0")
                End With
                ListT_GENERAL_DATA_THREE.Add(st3_5_G)
            Else
                st3_5_G = New V6.T_GENERAL_DATA_THREE
                With st3_5_G
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F8_First.ToString("F0")
                End With
                ListT_GENERAL_DATA_THREE.Add(st3_5_G)

                st3_5_G = New V6.T_GENERAL_DATA_THREE
                With st3_5_G
                    ' Here too, JulJan takes F8_Second in the non-monthly layout, but F8_Fourth in
                    ' the monthly one.
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F8_Second.ToString("F0")
                End With
                ListT_GENERAL_DATA_THREE.Add(st3_5_G)

                st3_5_G = New V6.T_GENERAL_DATA_THREE
                With st3_5_G
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = F8_Total.ToString("F0")
                End With
                ListT_GENERAL_DATA_THREE.Add(st3_5_G)
            End If
            ' Normal exit: the full array of three or seven rows, depending on the layout.
            Return ListT_GENERAL_DATA_THREE.ToArray
        Catch ex As Exception
            ' The error display matches the F7 method, with stack details and OK/Cancel only when
            ' a debugger is attached.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getTotalTaxPaids ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getTotalTaxPaids " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' Only reached through the Catch, returning any rows built before the exception.
        Return ListT_GENERAL_DATA_THREE.ToArray()
    End Function
    ''' <summary>
    ''' Builds ST3V3 rows from the F1 amounts. The monthly layout emits only the last three periods
    ''' (JulJan, AugFeb and SepMar, from F1_Fourth, F1_Fifth and F1_Sixth), plus Total. F1_First to
    ''' F1_Third are not read at all.
    ''' </summary>
    Function getSHECessPaidInCash_Ver3() As ST3V3.T_GENERAL_DATA_ONE()

        ' Kept outside the Try so a partial list can be returned after an error.
        Dim _list As New List(Of ST3V3.T_GENERAL_DATA_ONE)
        Try
            Dim st3_5_N As ST3V3.T_GENERAL_DATA_ONE = Nothing

            ' Non-monthly returns get just one period row plus Total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N
                    ' JulJan is the first row here, whereas the V6 methods start at AprOct.
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F1_Fourth.ToString("F0")
                End With
                _list.Add(st3_5_N)

                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F1_Fifth.ToString("F0")
                End With

                _list.Add(st3_5_N)


                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F1_Sixth.ToString("F0")
                End With

                _list.Add(st3_5_N)


                ' The Total row emits only the Description and F1_Total. The Duration flag stays
                ' False.
                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total

                    .DescriptionSpecified = True
                    .Value = F1_Total.ToString("F0")
                End With
                _list.Add(st3_5_N)
            Else

                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' In the non-monthly layout the single JulJan row takes F1_Second, not
                    ' F1_Fourth as in the monthly layout.
                    .Value = F1_Second.ToString("F0")
                End With

                _list.Add(st3_5_N)


                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N

                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total

                    .DescriptionSpecified = True
                    .Value = F1_Total.ToString("F0")
                End With
                _list.Add(st3_5_N)
            End If

            ' Successful result: four rows for monthly, two otherwise.
            Return _list.ToArray
        Catch ex As Exception
            ' These ST3V3 methods show the same short message whether or not a debugger is
            ' attached, without stack details.
            MessageBox.Show("getSHECessPaidInCash_Ver3 " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        ' Returns whatever was added before the exception. For example, a failure while formatting
        ' F1_Fifth leaves only the JulJan row.
        Return _list.ToArray

    End Function

    ''' <summary>
    ''' Same layout as getSHECessPaidInCash_Ver3, reading the F2 amounts instead of F1.
    ''' </summary>
    Function getSHECessPaidByCenvatCredit_Ver3() As ST3V3.T_GENERAL_DATA_ONE()

        Dim _list As New List(Of ST3V3.T_GENERAL_DATA_ONE)
        Try
            Dim st3_5_N As ST3V3.T_GENERAL_DATA_ONE = Nothing

            ' Monthly takes F2_Fourth to F2_Sixth for JulJan, AugFeb and SepMar. F2_First to
            ' F2_Third are not used.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F2_Fourth.ToString("F0")
                End With
                _list.Add(st3_5_N)

                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F2_Fifth.ToString("F0")
                End With

                _list.Add(st3_5_N)


                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F2_Sixth.ToString("F0")
                End With

                _list.Add(st3_5_N)


                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total

                    .DescriptionSpecified = True
                    ' Total comes straight from F2_Total, with no check against the period rows.
                    .Value = F2_Total.ToString("F0")
                End With
                _list.Add(st3_5_N)
            Else

                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The non-monthly JulJan row uses F2_Second.
                    .Value = F2_Second.ToString("F0")
                End With

                _list.Add(st3_5_N)


                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N

                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total

                    .DescriptionSpecified = True
                    .Value = F2_Total.ToString("F0")
                End With
                _list.Add(st3_5_N)
            End If

            Return _list.ToArray
        Catch ex As Exception
            ' On an error the message shows, and then the partial list below is returned.
            MessageBox.Show("getSHECessPaidByCenvatCredit_Ver3 " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Return _list.ToArray

    End Function
    ''' <summary>
    ''' Same layout again, reading the F3 amounts: three period rows plus Total when monthly, one
    ''' plus Total otherwise.
    ''' </summary>
    Function getTaxRuleSixOneAs_Ver3() As ST3V3.T_GENERAL_DATA_ONE()

        Dim _list As New List(Of ST3V3.T_GENERAL_DATA_ONE)
        Try
            Dim st3_5_N As ST3V3.T_GENERAL_DATA_ONE = Nothing

            ' Monthly rows map F3_Fourth, F3_Fifth and F3_Sixth to JulJan, AugFeb and SepMar.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F3_Fourth.ToString("F0")
                End With
                _list.Add(st3_5_N)

                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F3_Fifth.ToString("F0")
                End With

                _list.Add(st3_5_N)


                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F3_Sixth.ToString("F0")
                End With

                _list.Add(st3_5_N)


                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total

                    .DescriptionSpecified = True
                    .Value = F3_Total.ToString("F0")
                End With
                _list.Add(st3_5_N)
            Else

                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The non-monthly JulJan row takes F3_Second.
                    .Value = F3_Second.ToString("F0")
                End With

                _list.Add(st3_5_N)


                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N

                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total

                    .DescriptionSpecified = True
                    .Value = F3_Total.ToString("F0")
                End With
                _list.Add(st3_5_N)
            End If

            Return _list.ToArray
        Catch ex As Exception
            ' The caller gets no signal of the failure apart from a shorter array.
            MessageBox.Show("getTaxRuleSixOneAs_Ver3 " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Return _list.ToArray

    End Function
    ''' <summary>
    ''' Same layout again, reading the F4 amounts. The row order, the Specified flags and the "F0"
    ''' formatting match the three methods above.
    ''' </summary>
    Function getExcessPaidEarlierAdjusts6_3_Ver3() As ST3V3.T_GENERAL_DATA_ONE()

        Dim _list As New List(Of ST3V3.T_GENERAL_DATA_ONE)
        Try
            Dim st3_5_N As ST3V3.T_GENERAL_DATA_ONE = Nothing

            ' Monthly maps F4_Fourth, F4_Fifth and F4_Sixth to JulJan, AugFeb and SepMar, then
            ' adds the F4_Total row.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F4_Fourth.ToString("F0")
                End With
                _list.Add(st3_5_N)

                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F4_Fifth.ToString("F0")
                End With

                _list.Add(st3_5_N)


                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F4_Sixth.ToString("F0")
                End With

                _list.Add(st3_5_N)


                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total

                    .DescriptionSpecified = True
                    .Value = F4_Total.ToString("F0")
                End With
                _list.Add(st3_5_N)
            Else

                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The non-monthly JulJan row takes F4_Second.
                    .Value = F4_Second.ToString("F0")
                End With

                _list.Add(st3_5_N)


                st3_5_N = New ST3V3.T_GENERAL_DATA_ONE
                With st3_5_N

                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total

                    .DescriptionSpecified = True
                    .Value = F4_Total.ToString("F0")
                End With
                _list.Add(st3_5_N)
            End If

            Return _list.ToArray
        Catch ex As Exception
            ' The message tag names this method, so the caller can tell which table failed.
            MessageBox.Show("getExcessPaidEarlierAdjusts6_3_Ver3 " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        ' Reached only after the Catch, with the rows added before the exception.
        Return _list.ToArray

    End Function

#End Region


End Class

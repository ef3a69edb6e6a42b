' Builds the arrays of V5 XML data rows for part B1. The rows cover abatement, specific claimed,
' total deduction and net taxable amounts, plus a specification text, and are read from this
' class's B1_11 to B1_14 and B12_Specification members. Each amount function checks
' m_ReturnUnitPeriod: the monthly case yields six period rows and a total, and any other case
' yields AprOct, JulJan and a total. The functions share no state beyond those members and the
' period setting, so they can be called in any order once the members hold their values. On an
' exception each one shows a message box and returns whatever rows it had already added.
Imports System.IO
Imports System.Data.SqlServerCe
Imports System.Xml.Serialization
Imports EvsaTia.V5

Partial Public Class clsPartB1
    Implements System.ComponentModel.INotifyPropertyChanged



#Region "V5"

    ''' <summary>
    ''' Returns the abatement rows taken from the B1_11 members, in period order with the total
    ''' last: seven rows for a monthly return and three otherwise. Each amount is written with
    ''' format F0, so it carries no decimal places; for example 1500.4 becomes "1500".
    ''' </summary>
    Function V5_getAbatementAmount() As V5.T_GENERAL_DATA_PAYABLE()

        ' The list is built up row by row so the catch block can still return the rows added
        ' before a failure.
        Dim rr_Data As New List(Of V5.T_GENERAL_DATA_PAYABLE)

        ' All the property reads sit inside the Try, so an exception thrown by a getter is caught
        ' here and does not reach the caller.
        Try
            'Abatement Amount
            Dim obj As V5.T_GENERAL_DATA_PAYABLE = Nothing

            ' Any value other than Monthly takes the two-period branch below.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then


                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    ' Duration and DurationSpecified are set together, and DescriptionSpecified is
                    ' cleared. Under the XmlSerializer rule, a value-type member whose matching
                    ' Specified flag is False is left out of the output, so a period row carries a
                    ' duration and no description.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_11_First.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    ' The six monthly rows run AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar and
                    ' take First through Sixth in that order, so B1_11_Fourth lands in the JulJan
                    ' row.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.MayNov : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_11_Second.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JunDec : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_11_Third.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_11_Fourth.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AugFeb : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_11_Fifth.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.SepMar : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_11_Sixth.ToString("F0")
                End With
                rr_Data.Add(obj)

                ' The total row reverses the flags: DurationSpecified is False so no duration is
                ' written, and the Total description marks the row instead. B1_11_Total is sent as
                ' stored and is not summed from the period rows here.
                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total : .DescriptionSpecified = True
                    .Value = Me.B1_11_Total.ToString("F0")
                End With
                rr_Data.Add(obj)

            Else

                ' In the two-period layout First goes to AprOct and Second to JulJan. Second
                ' therefore fills the JulJan row here, while in the monthly branch it fills
                ' MayNov, and Third to Sixth are not read at all.
                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_11_First.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_11_Second.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total : .DescriptionSpecified = True
                    .Value = Me.B1_11_Total.ToString("F0")
                End With
                rr_Data.Add(obj)

            End If


            ' ToArray copies the list, so the caller gets a fresh array.
            Return rr_Data.ToArray

        Catch ex As Exception
            ' With a debugger attached the dialog shows the method tag, message and stack trace on
            ' separate lines, using Environment.NewLine as {0}; otherwise it shows only the tag
            ' and message. The OKCancel result is not read, so both buttons lead to the same
            ' return.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getAbatementAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getAbatementAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the rows added before the failure: an empty array if it came before the
            ' first Add, or three rows if, say, the fourth row's getter threw.
            Return rr_Data.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Uses the same row layout as V5_getAbatementAmount, filled from the B1_12 members instead.
    ''' </summary>
    Function V5_getSpecificClaimedAmount() As V5.T_GENERAL_DATA_PAYABLE()

        Dim rr_Data As New List(Of V5.T_GENERAL_DATA_PAYABLE)

        Try
            'Specific Claimed Amount
            Dim obj As V5.T_GENERAL_DATA_PAYABLE = Nothing

            ' The period check mirrors the abatement function, so for a given return both arrays
            ' have the same length and duration order.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then


                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_12_First.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.MayNov : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_12_Second.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JunDec : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_12_Third.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_12_Fourth.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AugFeb : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_12_Fifth.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.SepMar : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_12_Sixth.ToString("F0")
                End With
                rr_Data.Add(obj)

                ' The total row takes B1_12_Total and is marked by its description rather than a
                ' duration.
                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total : .DescriptionSpecified = True
                    .Value = Me.B1_12_Total.ToString("F0")
                End With
                rr_Data.Add(obj)

            Else

                ' For a non-monthly return, B1_12_First and B1_12_Second fill AprOct and JulJan.
                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_12_First.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_12_Second.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_PAYABLE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total : .DescriptionSpecified = True
                    .Value = Me.B1_12_Total.ToString("F0")
                End With
                rr_Data.Add(obj)

            End If


            Return rr_Data.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSpecificClaimedAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSpecificClaimedAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' As in the abatement function, a partial array is returned and no exception reaches
            ' the caller.
            Return rr_Data.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Returns exactly one specification row, tagged AprOct whatever m_ReturnUnitPeriod is,
    ''' carrying the B12_Specification text with surrounding spaces trimmed; for example "  ABC " is
    ''' sent as "ABC".
    ''' </summary>
    Function V5_getSpecification() As V5.T_GENERAL_DATA_SPEC()

        Dim rr_Data As New List(Of V5.T_GENERAL_DATA_SPEC)

        Try

            Dim obj As V5.T_GENERAL_DATA_SPEC = Nothing

            obj = New V5.T_GENERAL_DATA_SPEC
            With obj
                .Duration = V5.T_GENERAL_DATA_SPECDuration.AprOct : .DurationSpecified = True
                ' The description is left out, so only the duration identifies the row.
                .DescriptionSpecified = False
                ' Leading and trailing spaces are removed before the text is sent.
                .Value = Me.B12_Specification.Trim
            End With
            rr_Data.Add(obj)

            Return rr_Data.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSpecification ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSpecification " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' If B12_Specification is Nothing, Trim throws, the message box appears, and an empty
            ' array is returned because the row was never added.
            Return rr_Data.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Builds total deduction rows from the B1_13 members using T_GENERAL_DATA_TWO and its own
    ''' Duration and Description enums rather than the payable ones, with the same seven-or-three
    ''' row pattern.
    ''' </summary>
    Function V5_getTotalDeductionAmount() As V5.T_GENERAL_DATA_TWO()

        Dim rr_Data As New List(Of V5.T_GENERAL_DATA_TWO)

        Try
            'Total Deduction Amount
            Dim obj As V5.T_GENERAL_DATA_TWO = Nothing

            ' The monthly check again decides between six period rows and two.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then


                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_13_First.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_13_Second.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_13_Third.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_13_Fourth.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_13_Fifth.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_13_Sixth.ToString("F0")
                End With
                rr_Data.Add(obj)

                ' The total row carries B1_13_Total as given, whether or not it equals the sum of
                ' the period rows.
                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_TWODescription.Total : .DescriptionSpecified = True
                    .Value = Me.B1_13_Total.ToString("F0")
                End With
                rr_Data.Add(obj)

            Else

                ' Only First and Second are read here, mapped to AprOct and JulJan.
                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_13_First.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_13_Second.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_TWO
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_TWODescription.Total : .DescriptionSpecified = True
                    .Value = Me.B1_13_Total.ToString("F0")
                End With
                rr_Data.Add(obj)

            End If


            Return rr_Data.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getTotalDeductionAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getTotalDeductionAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns a partial result on failure, as the other functions do.
            Return rr_Data.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds net taxable rows from the B1_14 members in T_GENERAL_DATA_FIVE form. For a monthly
    ''' return with B1_14_First to Sixth of 100, 200, 0, 0, 0, 50 and a total of 350, the array
    ''' holds seven rows: AprOct "100", MayNov "200", JunDec "0", JulJan "0", AugFeb "0", SepMar
    ''' "50", then Total "350".
    ''' </summary>
    Function V5_getNetTaxableAmount() As V5.T_GENERAL_DATA_FIVE()

        Dim rr_Data As New List(Of V5.T_GENERAL_DATA_FIVE)

        Try
            'Total Net Taxable Amount
            Dim obj As V5.T_GENERAL_DATA_FIVE = Nothing

            ' Non-monthly returns take the Else branch and produce three rows.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                obj = New V5.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_14_First.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.MayNov : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_14_Second.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JunDec : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_14_Third.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_14_Fourth.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AugFeb : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_14_Fifth.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.SepMar : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_14_Sixth.ToString("F0")
                End With
                rr_Data.Add(obj)

                ' As in the other amount functions, the total row is last, so callers reading by
                ' position find it at index 6 for monthly returns and index 2 otherwise.
                obj = New V5.T_GENERAL_DATA_FIVE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_FIVEDescription.Total : .DescriptionSpecified = True
                    .Value = Me.B1_14_Total.ToString("F0")
                End With
                rr_Data.Add(obj)

            Else

                ' For the same values in a non-monthly return, only "100" (AprOct), "200" (JulJan)
                ' and "350" (Total) are produced.
                obj = New V5.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.AprOct : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_14_First.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_FIVE
                With obj
                    .Duration = V5.T_GENERAL_DATA_FIVEDuration.JulJan : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_14_Second.ToString("F0")
                End With
                rr_Data.Add(obj)

                obj = New V5.T_GENERAL_DATA_FIVE
                With obj
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_FIVEDescription.Total : .DescriptionSpecified = True
                    .Value = Me.B1_14_Total.ToString("F0")
                End With
                rr_Data.Add(obj)

            End If
            ' The catch path below returns the same list in whatever state it reached.
            Return rr_Data.ToArray

        Catch ex As Exception
            ' The detailed dialog with the stack trace appears only when a debugger is attached,
            ' using the Error icon; otherwise the shorter message uses the Information icon.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getNetTaxableAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getNetTaxableAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return rr_Data.ToArray
        End Try
    End Function


#End Region


End Class

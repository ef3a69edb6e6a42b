' Turns the schedule B1 amounts held on this object into arrays of V5.T_GENERAL_DATA_PAYABLE rows
' for the V5 XML return, with one array per schedule line. Each of the four functions reads one
' family of B1_n amounts (n = 3, 4, 5, 6). All four branch the same way on the shared field
' m_ReturnUnitPeriod: a Monthly return gives seven rows (six rolling seven-month periods plus a
' Total), and any other value gives three rows. Every row sets either Duration or Description, and
' the paired Specified flags let the XML serializer write only that one. No fields are assigned,
' so the functions can be called in any order, but they read m_ReturnUnitPeriod and the amounts at
' call time.
Imports System.ComponentModel

Partial Public Class clsPartB1
    Implements INotifyPropertyChanged


    Public Function V5_getAmountRule6_1Proviso() As V5.T_GENERAL_DATA_PAYABLE()
        ' ______________________________________________________________
        ' 3. Amount of tax under proviso to rule 6(1) -------------------------------
        ' 
        '    NOTE: In Forms/st3_new.js, only if txt-search-lot is "7","8" then period is "Monthly" 
        '    APR-OCT  | NOV-MAR  | APR-SEP  |  OCT-MAR |   TOTAL
        ' ----------------------------------------------------------
        Dim lst As New List(Of V5.T_GENERAL_DATA_PAYABLE)

        ' Every property read, format and row build is inside the Try, so a failure ends in a
        ' message box and a return value rather than an exception for the caller.
        Try
            ' One variable is reused for every row, so each row needs its own New before its With
            ' block. Without it, the list would hold the same object several times and each later
            ' assignment would overwrite the earlier rows.
            Dim obj0 As V5.T_GENERAL_DATA_PAYABLE = Nothing


            ' Any value of m_ReturnUnitPeriod other than Monthly falls to the three-row Else
            ' branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then


                'MONTHLY    APR-OCT | MAY-NOV | JUN-DEC | JUL-JAN | AUG-FEB | SEP-MAR |  TOTAL (5)
                '----------------------------------------------------------
                obj0 = New V5.T_GENERAL_DATA_PAYABLE
                With obj0
                    ' A period row carries a Duration and no Description, and the two Specified
                    ' flags decide which of the two the serializer writes.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct '"APR-OCT"
                    .DurationSpecified = True
                    .DescriptionSpecified = False  ' Make explicitly false to hide from xml

                    ' F0 formats with no decimal places and no group separators, so the XML gets a
                    ' plain whole number; for example, an amount of 1234.4 becomes "1234".
                    .Value = Me.B1_3_First.ToString("F0")
                End With
                ' Rows are appended in period order, and ToArray keeps that order in the returned
                ' array.
                lst.Add(obj0)

                obj0 = New V5.T_GENERAL_DATA_PAYABLE
                With obj0
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.MayNov '"MAY-NOV"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_3_Second.ToString("F0")
                End With
                lst.Add(obj0)

                obj0 = New V5.T_GENERAL_DATA_PAYABLE
                With obj0
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JunDec '"JUN-DEC"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_3_Third.ToString("F0")
                End With
                lst.Add(obj0)

                obj0 = New V5.T_GENERAL_DATA_PAYABLE
                With obj0
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan '"JUL-JAN"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_3_Fourth.ToString("F0")
                End With
                lst.Add(obj0)

                obj0 = New V5.T_GENERAL_DATA_PAYABLE
                With obj0
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AugFeb '"AUG-FEB"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_3_Fifth.ToString("F0")
                End With
                lst.Add(obj0)

                obj0 = New V5.T_GENERAL_DATA_PAYABLE
                With obj0
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.SepMar '"SEP-MAR"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_3_Sixth.ToString("F0")
                End With
                lst.Add(obj0)

                ' The Total row mirrors a period row: Description is set and flagged, and Duration
                ' is left unflagged, so no period is written for it.
                obj0 = New V5.T_GENERAL_DATA_PAYABLE
                With obj0
                    .DurationSpecified = False  ' Make explicitly false to hide from xml
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True

                    ' The period rows are not summed here, so the Total written is whatever
                    ' B1_3_Total holds at call time.
                    .Value = Me.B1_3_Total.ToString("F0")
                End With
                lst.Add(obj0)
            Else
                'No need to fill 6 rows
                obj0 = New V5.T_GENERAL_DATA_PAYABLE
                With obj0
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct '"APR-OCT"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_3_First.ToString("F0")
                End With
                lst.Add(obj0)

                obj0 = New V5.T_GENERAL_DATA_PAYABLE
                With obj0
                    ' In this branch B1_3_Second, not B1_3_Fourth, supplies the JUL-JAN row, so
                    ' the same property stands for a different period depending on
                    ' m_ReturnUnitPeriod.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan '"JUL-JAN"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_3_Second.ToString("F0")
                End With
                lst.Add(obj0)

                obj0 = New V5.T_GENERAL_DATA_PAYABLE
                With obj0
                    .DurationSpecified = False  ' Make explicitly false to hide from xml
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True

                    ' The same Total property is used in both layouts, so the total is written
                    ' whichever branch runs.
                    .Value = Me.B1_3_Total.ToString("F0")
                End With
                lst.Add(obj0)
            End If

            ' The result is a fixed-size array of 7 rows for Monthly or 3 rows otherwise.
            Return lst.ToArray

        Catch ex As Exception
            ' With a debugger attached, the message adds the stack trace and offers OK and Cancel.
            ' The button pressed is not checked, so both lead to the same return.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getAmountRule6_1Proviso ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getAmountRule6_1Proviso " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns whatever rows were added before the exception. The array can therefore be
            ' shorter than 7 or 3, and it is empty if the first property read failed.
            Return lst.ToArray
        End Try
    End Function

    Public Function V5_getAmountTaxProvidedServices() As V5.T_GENERAL_DATA_PAYABLE()
        Dim lst As New List(Of V5.T_GENERAL_DATA_PAYABLE)

        Try

            Dim obji As V5.T_GENERAL_DATA_PAYABLE = Nothing
            ' This is the same test as in the other three functions, so for one value of
            ' m_ReturnUnitPeriod all four arrays have the same length when each function
            ' completes.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                obji = New V5.T_GENERAL_DATA_PAYABLE
                With obji
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct '"APR-OCT"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_4_First.ToString("F0")
                End With
                lst.Add(obji)

                obji = New V5.T_GENERAL_DATA_PAYABLE
                With obji
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.MayNov '"MAY-NOV"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_4_Second.ToString("F0")
                End With
                lst.Add(obji)

                obji = New V5.T_GENERAL_DATA_PAYABLE
                With obji
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JunDec '"JUN-DEC"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_4_Third.ToString("F0")
                End With
                lst.Add(obji)

                obji = New V5.T_GENERAL_DATA_PAYABLE
                With obji
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan '"JUL-JAN"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_4_Fourth.ToString("F0")
                End With
                lst.Add(obji)

                obji = New V5.T_GENERAL_DATA_PAYABLE
                With obji
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AugFeb '"AUG-FEB"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_4_Fifth.ToString("F0")
                End With
                lst.Add(obji)

                obji = New V5.T_GENERAL_DATA_PAYABLE
                With obji
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.SepMar '"SEP-MAR"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_4_Sixth.ToString("F0")
                End With
                lst.Add(obji)

                obji = New V5.T_GENERAL_DATA_PAYABLE
                With obji
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True

                    ' Nothing here adds up the rows. If B1_4_First to B1_4_Sixth were 100, 200, 0,
                    ' 0, 0, 0 and B1_4_Total were 250, the XML would still carry 250 as the Total.
                    .Value = Me.B1_4_Total.ToString("F0")
                End With
                lst.Add(obji)
            Else

                obji = New V5.T_GENERAL_DATA_PAYABLE
                With obji
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct '"APR-OCT"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_4_First.ToString("F0")
                End With
                lst.Add(obji)

                obji = New V5.T_GENERAL_DATA_PAYABLE
                With obji
                    ' B1_4_Second feeds JUL-JAN here, while in the Monthly branch it feeds
                    ' MAY-NOV.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan '"JUL-JAN"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_4_Second.ToString("F0")
                End With
                lst.Add(obji)

                obji = New V5.T_GENERAL_DATA_PAYABLE
                With obji
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.B1_4_Total.ToString("F0")
                End With
                lst.Add(obji)

            End If

            ' Returns 7 or 3 rows in period order, with the Total last.
            Return lst.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getAmountTaxProvidedServices ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getAmountTaxProvidedServices " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' On failure this returns the partial list. The message names the function, so a
            ' failure on this line can be told apart from one on the other lines.
            Return lst.ToArray
        End Try
    End Function

    Public Function V5_getMoneyEquivalentNonMoneyConsideration() As V5.T_GENERAL_DATA_PAYABLE()
        Dim lst As New List(Of V5.T_GENERAL_DATA_PAYABLE)
        Try
            Dim obj2 As V5.T_GENERAL_DATA_PAYABLE = Nothing
            ' For a Monthly return, B1_5_First to B1_5_Sixth fill APR-OCT, MAY-NOV, JUN-DEC,
            ' JUL-JAN, AUG-FEB and SEP-MAR, in that order.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                obj2 = New V5.T_GENERAL_DATA_PAYABLE
                With obj2
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct '"APR-OCT"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_5_First.ToString("F0")
                End With
                lst.Add(obj2)

                obj2 = New V5.T_GENERAL_DATA_PAYABLE
                With obj2
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.MayNov '"MAY-NOV"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_5_Second.ToString("F0")
                End With
                lst.Add(obj2)

                obj2 = New V5.T_GENERAL_DATA_PAYABLE
                With obj2
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JunDec '"JUN-DEC"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_5_Third.ToString("F0")
                End With
                lst.Add(obj2)

                obj2 = New V5.T_GENERAL_DATA_PAYABLE
                With obj2
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan '"JUL-JAN"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_5_Fourth.ToString("F0")
                End With
                lst.Add(obj2)

                obj2 = New V5.T_GENERAL_DATA_PAYABLE
                With obj2
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AugFeb '"AUG-FEB"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_5_Fifth.ToString("F0")
                End With
                lst.Add(obj2)

                obj2 = New V5.T_GENERAL_DATA_PAYABLE
                With obj2
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.SepMar '"SEP-MAR"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_5_Sixth.ToString("F0")
                End With
                lst.Add(obj2)

                obj2 = New V5.T_GENERAL_DATA_PAYABLE
                With obj2
                    ' Duration is never assigned on this row, so it holds its default enum value;
                    ' the False flag keeps that value out of the XML.
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.B1_5_Total.ToString("F0")
                End With
                lst.Add(obj2)

            Else

                obj2 = New V5.T_GENERAL_DATA_PAYABLE
                With obj2
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct '"APR-OCT"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_5_First.ToString("F0")
                End With
                lst.Add(obj2)

                obj2 = New V5.T_GENERAL_DATA_PAYABLE
                With obj2
                    ' In the short layout, the second amount again maps to JUL-JAN.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan '"JUL-JAN"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_5_Second.ToString("F0")
                End With
                lst.Add(obj2)

                obj2 = New V5.T_GENERAL_DATA_PAYABLE
                With obj2
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.B1_5_Total.ToString("F0")
                End With
                lst.Add(obj2)

            End If

            Return lst.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getMoneyEquivalentNonMoneyConsideration ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getMoneyEquivalentNonMoneyConsideration " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Same partial-result return as the other functions.
            Return lst.ToArray
        End Try
    End Function

    Public Function V5_getAmountPayableUnderPartialRevCharge() As V5.T_GENERAL_DATA_PAYABLE()
        Dim lst As New List(Of V5.T_GENERAL_DATA_PAYABLE)

        Try
            Dim obj3 As V5.T_GENERAL_DATA_PAYABLE = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                obj3 = New V5.T_GENERAL_DATA_PAYABLE
                With obj3
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct '"APR-OCT"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    ' If reading or formatting B1_6_First throws, the list is still empty, so the
                    ' function shows the message and returns a zero-length array.
                    .Value = Me.B1_6_First.ToString("F0")
                End With
                lst.Add(obj3)

                obj3 = New V5.T_GENERAL_DATA_PAYABLE
                With obj3
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.MayNov '"MAY-NOV"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_6_Second.ToString("F0")
                End With
                lst.Add(obj3)

                obj3 = New V5.T_GENERAL_DATA_PAYABLE
                With obj3
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JunDec '"JUN-DEC"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_6_Third.ToString("F0")
                End With
                lst.Add(obj3)

                obj3 = New V5.T_GENERAL_DATA_PAYABLE
                With obj3
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan '"JUL-JAN"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_6_Fourth.ToString("F0")
                End With
                lst.Add(obj3)

                obj3 = New V5.T_GENERAL_DATA_PAYABLE
                With obj3
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AugFeb '"AUG-FEB"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_6_Fifth.ToString("F0")
                End With
                lst.Add(obj3)

                obj3 = New V5.T_GENERAL_DATA_PAYABLE
                With obj3
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.SepMar '"SEP-MAR"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_6_Sixth.ToString("F0")
                End With
                lst.Add(obj3)

                obj3 = New V5.T_GENERAL_DATA_PAYABLE
                With obj3
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True

                    ' As on the other lines, the Total comes straight from B1_6_Total and is not
                    ' checked against the six period rows.
                    .Value = Me.B1_6_Total.ToString("F0")
                End With
                lst.Add(obj3)
            Else

                obj3 = New V5.T_GENERAL_DATA_PAYABLE
                With obj3
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.AprOct '"APR-OCT"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_6_First.ToString("F0")
                End With
                lst.Add(obj3)

                obj3 = New V5.T_GENERAL_DATA_PAYABLE
                With obj3
                    ' B1_6_Third to B1_6_Sixth are not read in this branch, so for a non-monthly
                    ' return their values do not reach the XML.
                    .Duration = V5.T_GENERAL_DATA_PAYABLEDuration.JulJan '"JUL-JAN"
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = Me.B1_6_Second.ToString("F0")
                End With
                lst.Add(obj3)

                obj3 = New V5.T_GENERAL_DATA_PAYABLE
                With obj3
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True

                    .Value = Me.B1_6_Total.ToString("F0")
                End With
                lst.Add(obj3)

            End If

            Return lst.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getAmountPayableUnderPartialRevCharge ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getAmountPayableUnderPartialRevCharge " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The caller gets the rows built before the failure, in the same order they would have
            ' had on success.
            Return lst.ToArray
        End Try
    End Function


End Class

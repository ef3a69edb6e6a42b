' Builds arrays of V6 payable rows for Part B1, with one method for each group of properties:
' B1_19, B1_20, B1_21 and B1_SBCess. Each of the four methods reads m_ReturnUnitPeriod to choose a
' layout. Monthly gives six period rows and then a Total row; any other value gives an AprOct row,
' a JulJan row and a Total row. The figures are read from this class's own properties when the
' method is called, so those properties must already hold their final amounts. All four methods
' handle errors the same way: they show a message box and return the rows built before the
' failure.
Imports System.Data.SqlServerCe
Partial Public Class clsPartB1
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Returns the B1_19 figures as T_GENERAL_DATA_THREE rows. The array keeps the order in which
    ''' rows are added, so a Monthly return is AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar,
    ''' Total, and any other return is AprOct, JulJan, Total.
    ''' </summary>
    Friend Function V6_getNetSTaxPayables() As V6.T_GENERAL_DATA_THREE()
        ' The list is declared outside the Try so that the Return after End Try can still hand
        ' back the rows added before an exception.
        Dim lstNetStaxPayables As New List(Of V6.T_GENERAL_DATA_THREE)
        Try
            ' One variable is reused for each row, but every row starts from a new instance, so no
            ' entry shares state with the previous one.
            Dim p As V6.T_GENERAL_DATA_THREE = Nothing

            ' Only the Monthly value takes this branch; every other member of enReturnUnitPeriod
            ' falls through to the three-row layout in the Else.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                '-1-
                p = New V6.T_GENERAL_DATA_THREE
                ' A period row sets Duration and marks DurationSpecified True and
                ' DescriptionSpecified False, so the row carries a period and no description.
                With p
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The F0 format string gives a numeric value with no decimal places, so 1234.6
                    ' is written as "1235"; the schema value is text, not a number.
                    .Value = Me.B1_19_First.ToString("F0")
                End With
                ' Rows must be added in period order, because callers receive them in exactly this
                ' sequence.
                lstNetStaxPayables.Add(p)
                '-2-
                p = New V6.T_GENERAL_DATA_THREE
                With p
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_19_Second.ToString("F0")
                End With
                lstNetStaxPayables.Add(p)
                '-3-
                p = New V6.T_GENERAL_DATA_THREE
                With p
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_19_Third.ToString("F0")
                End With
                lstNetStaxPayables.Add(p)
                '-4-
                p = New V6.T_GENERAL_DATA_THREE
                With p
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_19_Fourth.ToString("F0")
                End With
                lstNetStaxPayables.Add(p)
                '-5-
                p = New V6.T_GENERAL_DATA_THREE
                With p
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_19_Fifth.ToString("F0")
                End With
                lstNetStaxPayables.Add(p)
                '-6-
                p = New V6.T_GENERAL_DATA_THREE
                With p
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_19_Sixth.ToString("F0")
                End With
                lstNetStaxPayables.Add(p)
                '-7-
                p = New V6.T_GENERAL_DATA_THREE
                With p
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    ' B1_19_Total is read from its own property and is not summed here, so the
                    ' Total row matches the period rows only if that property is kept equal to
                    ' their sum.
                    .Value = Me.B1_19_Total.ToString("F0")
                End With
                lstNetStaxPayables.Add(p)
            Else
                '-1-
                p = New V6.T_GENERAL_DATA_THREE
                With p
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_19_First.ToString("F0")
                End With
                lstNetStaxPayables.Add(p)
                '-2-
                p = New V6.T_GENERAL_DATA_THREE
                With p
                    ' The second figure is reported under JulJan in this layout; MayNov, JunDec,
                    ' AugFeb and SepMar are left out entirely.
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_19_Second.ToString("F0")
                End With
                lstNetStaxPayables.Add(p)
                '-7-
                p = New V6.T_GENERAL_DATA_THREE
                With p
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B1_19_Total.ToString("F0")
                End With
                lstNetStaxPayables.Add(p)
            End If
            ' On success the method returns here, with seven rows for Monthly and three otherwise.
            Return lstNetStaxPayables.ToArray
        Catch ex As System.Exception
            ' When a debugger is attached, the box shows the message and the stack trace with OK
            ' and Cancel buttons. The button pressed is ignored and execution continues after End
            ' Try either way.
            If System.Diagnostics.Debugger.IsAttached Then     'For trouble shooting purposes
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getNetSTaxPayables ", ex.Message, ex.StackTrace), _
                                "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger, only the method label and the exception message are shown,
                ' and the exception is not rethrown.
                MessageBox.Show("V6.getNetSTaxPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' Reached only after a caught exception. The array holds whichever rows were added before
        ' the failure, possibly none, so callers cannot tell a partial result from a complete one
        ' by its type.
        Return lstNetStaxPayables.ToArray
    End Function
    ''' <summary>
    ''' Same structure as V6_getNetSTaxPayables, but it reads the B1_20 properties and produces
    ''' T_GENERAL_DATA_FIVE rows, whose Duration and Description enums are separate types from those
    ''' of T_GENERAL_DATA_THREE.
    ''' </summary>
    Friend Function V6_getEduCessPayables() As V6.T_GENERAL_DATA_FIVE()
        Dim lstEduCessPayables As New List(Of V6.T_GENERAL_DATA_FIVE)
        Try
            Dim p As V6.T_GENERAL_DATA_FIVE = Nothing

            ' Here the first row is created before its marker comment, but the order of steps is
            ' the same as in the other branches: create the row, fill it, then add it.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                p = New V6.T_GENERAL_DATA_FIVE
                '-1-
                With p
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_20_First.ToString("F0")
                End With
                lstEduCessPayables.Add(p)
                '-2-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    ' In the Monthly layout the second figure goes under MayNov; compare the Else
                    ' branch below.
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_20_Second.ToString("F0")
                End With
                lstEduCessPayables.Add(p)
                '-3-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_20_Third.ToString("F0")
                End With
                lstEduCessPayables.Add(p)
                '-4-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_20_Fourth.ToString("F0")
                End With
                lstEduCessPayables.Add(p)
                '-5-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_20_Fifth.ToString("F0")
                End With
                lstEduCessPayables.Add(p)
                '-6-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_20_Sixth.ToString("F0")
                End With
                lstEduCessPayables.Add(p)
                '-7-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .DurationSpecified = False
                    ' The Total row takes DescriptionSpecified True and DurationSpecified False,
                    ' so it is told apart from the six period rows by its description alone.
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B1_20_Total.ToString("F0")
                End With
                lstEduCessPayables.Add(p)
            Else
                '-1-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_20_First.ToString("F0")
                End With
                lstEduCessPayables.Add(p)
                '-2-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    ' B1_20_Second is paired with JulJan in this branch, matching the other three
                    ' methods' non-monthly layout.
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_20_Second.ToString("F0")
                End With
                lstEduCessPayables.Add(p)
                '-7-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B1_20_Total.ToString("F0")
                End With
                lstEduCessPayables.Add(p)
            End If
            ' Success path: a seven-row array for Monthly, otherwise three rows.
            Return lstEduCessPayables.ToArray
        Catch ex As System.Exception
            ' Same reporting as the first method, with a label naming this method so that the
            ' message shows which group failed.
            If System.Diagnostics.Debugger.IsAttached Then     'For trouble shooting purposes
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getEduCessPayables ", ex.Message, ex.StackTrace), _
                                "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getEduCessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' Reached only after an exception was caught and shown; the array may be shorter than the
        ' layout requires, or empty.
        Return lstEduCessPayables.ToArray
    End Function


    ''' <summary>
    ''' Same layout rules as the other methods, filled from the B1_21 properties into
    ''' T_GENERAL_DATA_FIVE rows. Any change to one layout should be made in all four methods to
    ''' keep them matching.
    ''' </summary>
    Friend Function V6_getSHECessPayables() As V6.T_GENERAL_DATA_FIVE()
        Dim lstSHECessPayables As New List(Of V6.T_GENERAL_DATA_FIVE)
        Try
            Dim p As V6.T_GENERAL_DATA_FIVE = Nothing

            ' Monthly selects the six-period layout; any other enum value gives AprOct, JulJan and
            ' Total.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                '-1-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' B1_21_First is always the AprOct figure, in both layouts.
                    .Value = Me.B1_21_First.ToString("F0")
                End With
                lstSHECessPayables.Add(p)
                '-2-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_21_Second.ToString("F0")
                End With
                lstSHECessPayables.Add(p)
                '-3-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_21_Third.ToString("F0")
                End With
                lstSHECessPayables.Add(p)
                '-4-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_21_Fourth.ToString("F0")
                End With
                lstSHECessPayables.Add(p)
                '-5-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_21_Fifth.ToString("F0")
                End With
                lstSHECessPayables.Add(p)
                '-6-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_21_Sixth.ToString("F0")
                End With
                lstSHECessPayables.Add(p)
                '-7-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    ' The Total row holds B1_21_Total as stored, rounded with F0 like the period
                    ' rows. Because each figure is rounded on its own, the written total can
                    ' differ by a unit from the sum of the written period values: for 10.4, 10.4
                    ' and a total of 20.8, the output is 10, 10 and 21.
                    .Value = Me.B1_21_Total.ToString("F0")
                End With
                lstSHECessPayables.Add(p)
            Else
                '-1-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_21_First.ToString("F0")
                End With
                lstSHECessPayables.Add(p)
                '-2-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    ' In this layout the second row is labelled JulJan, not MayNov, so a Monthly
                    ' and a non-monthly return put B1_21_Second under different periods.
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_21_Second.ToString("F0")
                End With
                lstSHECessPayables.Add(p)
                '-7-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B1_21_Total.ToString("F0")
                End With
                lstSHECessPayables.Add(p)
            End If
            ' Normal return: seven rows for Monthly, three otherwise, each built from a new
            ' instance.
            Return lstSHECessPayables.ToArray
        Catch ex As System.Exception
            ' The debugger check only changes how much detail the message shows; in both cases the
            ' method carries on and returns the partial list.
            If System.Diagnostics.Debugger.IsAttached Then     'For trouble shooting purposes
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSHECessPayables ", ex.Message, ex.StackTrace), _
                                "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getSHECessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' Only reached after a caught exception, returning the rows that were added before it.
        Return lstSHECessPayables.ToArray
    End Function
    ''' <summary>
    ''' Builds the B1_SBCess rows with the same two layouts and the same Total handling as the
    ''' methods above, as T_GENERAL_DATA_FIVE rows.
    ''' </summary>
    Friend Function V6_getServiceSBCessPayables() As V6.T_GENERAL_DATA_FIVE()
        Dim lstSBCessPayables As New List(Of V6.T_GENERAL_DATA_FIVE)
        Try
            Dim p As V6.T_GENERAL_DATA_FIVE = Nothing

            ' The branch depends only on m_ReturnUnitPeriod; no B1_SBCess value is checked, so
            ' zero amounts still produce rows, written as "0".
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                '-1-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' As in the other methods, a period row sets Duration and leaves Description
                    ' unset.
                    .Value = Me.B1_SBCess_First.ToString("F0")
                End With
                lstSBCessPayables.Add(p)
                '-2-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_SBCess_Second.ToString("F0")
                End With
                lstSBCessPayables.Add(p)
                '-3-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_SBCess_Third.ToString("F0")
                End With
                lstSBCessPayables.Add(p)
                '-4-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_SBCess_Fourth.ToString("F0")
                End With
                lstSBCessPayables.Add(p)
                '-5-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_SBCess_Fifth.ToString("F0")
                End With
                lstSBCessPayables.Add(p)
                '-6-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_SBCess_Sixth.ToString("F0")
                End With
                lstSBCessPayables.Add(p)
                '-7-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    ' B1_SBCess_Total is taken as it is, not computed from the six rows above.
                    .Value = Me.B1_SBCess_Total.ToString("F0")
                End With
                lstSBCessPayables.Add(p)
            Else
                '-1-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_SBCess_First.ToString("F0")
                End With
                lstSBCessPayables.Add(p)
                '-2-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    ' The second non-monthly row is labelled JulJan, as in the other three
                    ' methods.
                    .Duration = V6.T_GENERAL_DATA_FIVEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_SBCess_Second.ToString("F0")
                End With
                lstSBCessPayables.Add(p)
                '-7-
                p = New V6.T_GENERAL_DATA_FIVE
                With p
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_FIVEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B1_SBCess_Total.ToString("F0")
                End With
                ' The Total row is always added last, giving three rows in this layout.
                lstSBCessPayables.Add(p)
            End If
            Return lstSBCessPayables.ToArray
        Catch ex As System.Exception
            If System.Diagnostics.Debugger.IsAttached Then     'For trouble shooting purposes
                ' The method label in the message is the only thing that tells this method's
                ' errors apart from those of the other three.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getServiceSBCessPayables ", ex.Message, ex.StackTrace), _
                                "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getServiceSBCessPayables " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' Reached only after the exception message has been shown, returning the partial list of
        ' rows.
        Return lstSBCessPayables.ToArray
    End Function ' V6_getServiceSBCessPayables

End Class

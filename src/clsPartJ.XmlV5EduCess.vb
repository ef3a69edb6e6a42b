' Builds arrays of dated rows and one education cess credit object for the V5 XML return, using
' the J-numbered amounts held on this partial class. Each row builder reads m_ReturnUnitPeriod and
' emits one row per duration: six rows when it is Monthly and two for any other value, each amount
' formatted as a whole-number string. V5_getEduCessDistributed is the public entry point. It fills
' an EDUCESSCENVATCRS by calling the builders in a fixed order and assigning each result to its
' own property. Every method here catches its own exceptions, shows a message box and still
' returns what it has built so far, so callers get partial data instead of an exception. The J
' fields and m_ReturnUnitPeriod must be set before these methods run, because they are read
' directly.
Imports System.Windows.Forms
Imports System.ComponentModel
Partial Public Class clsPartJ
    Implements INotifyPropertyChanged
#Region "Common"
#End Region

#Region "90. Details of input tax credit distributed to manufacturing/providing output services and non-manufacturing/non-providing output services "
#Region "Education Cess"
    ''' <summary>
    ''' Produces the closing balance rows from J15_First through J15_Sixth as T_GENERAL_DATA_FOUR
    ''' items. It uses the same row layout and period rules as the T_GENERAL_DATA_TWO builders
    ''' below.
    ''' </summary>
    Private Function V5_getClosingBalance() As V5.T_GENERAL_DATA_FOUR()
        ' Rows collect in a list so the catch path can still return the rows added before a
        ' failure.
        Dim LOC As New List(Of V5.T_GENERAL_DATA_FOUR)
        Try
            Dim objRow As V5.T_GENERAL_DATA_FOUR = Nothing
            ' Only Monthly selects the six-row layout; every other period value falls to the
            ' two-row Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' A fresh object is created for each row because the list stores references.
                ' Reusing one instance would leave every entry pointing at the last values
                ' written.
                objRow = New V5.T_GENERAL_DATA_FOUR
                With objRow
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct
                    ' Under the ...Specified pattern of .NET XML serialization, Duration is
                    ' written out only when this flag is True, so each row sets it.
                    .DurationSpecified = True
                    ' "F0" gives fixed-point text with no decimals and no group separators,
                    ' rounding the fraction. For example, 1234.56 becomes "1235" and 1234.4
                    ' becomes "1234".
                    .Value = J15_First.ToString("F0")
                End With
                ' The rows are added in calendar order, AprOct through SepMar, each paired with
                ' the J15 field of matching position. Reordering these blocks changes the order of
                ' the output array.
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_FOUR
                With objRow
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = J15_Second.ToString("F0")
                End With
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_FOUR
                With objRow
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = J15_Third.ToString("F0")
                End With
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_FOUR
                With objRow
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = J15_Fourth.ToString("F0")
                End With
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_FOUR
                With objRow
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = J15_Fifth.ToString("F0")
                End With
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_FOUR
                With objRow
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = J15_Sixth.ToString("F0")
                End With
                LOC.Add(objRow)
            Else
                ' In the non-monthly layout only two rows are produced, AprOct and JulJan.
                ' J15_Third to J15_Sixth are not read on this path.
                objRow = New V5.T_GENERAL_DATA_FOUR
                With objRow
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = J15_First.ToString("F0")
                End With
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_FOUR
                With objRow
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    ' The JulJan row here takes J15_Second, not J15_Fourth as in the monthly
                    ' branch. For example, with J15_Second = 500 and J15_Fourth = 900, this row
                    ' holds "500".
                    .Value = J15_Second.ToString("F0")
                End With
                LOC.Add(objRow)
            End If
            ' On success the array holds 6 or 2 rows, depending on the branch taken.
            Return LOC.ToArray()
        Catch ex As Exception
            ' With a debugger attached, a detailed dialog including the stack trace is shown;
            ' otherwise the user sees a short message. Which button is clicked has no effect on
            ' the result.
            If Debugger.IsAttached Then
                ' In the format string, {1} is the method label, {0} the line break, {2} the
                ' exception message and {3} the stack trace.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                                Environment.NewLine, "V5.getClosingBalance ", ex.Message, ex.StackTrace),
                "Dortaza easy to e-file ST3",
                MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getClosingBalance " & ex.Message, "Dortaza easy to e-file ST3",
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' Reached only after an exception. It returns the rows completed before the failure, which
        ' can be anywhere from zero up to all of them.
        Return LOC.ToArray()
    End Function

    ''' <summary>
    ''' Assembles the education cess credit object in five steps: opening balance, input services,
    ''' distributed credits, non-distributable credits and closing balances. Each result goes into
    ''' its matching property.
    ''' </summary>
    Public Function V5_getEduCessDistributed() As V5.EDUCESSCENVATCRS
        ' The object is created before the Try so the catch path can still return it.
        Dim LOC As New V5.EDUCESSCENVATCRS
        Try
            With LOC
                ' Each builder handles its own exceptions and returns a possibly partial array. So
                ' a failure inside one builder does not stop the later assignments here.
                .OPBALEDUCESSCRS = V5_getEduCessOpeningBalance()
                .INPUTSERVICEEDUCESSCRS = V5_getEduCessInputServices()
                .EDUCESSDSTRBTDCRS = V5_getEduCessDistributedCredits()
                .EDUCESSNODSTRBTDCRS = V5_getEduCessNonDistributableCredits()
                .EDUCLOSINGBALANCES = V5_getEduCessClosingBalance()
            End With
            ' On success every one of the five properties has been assigned from its builder.
            Return LOC
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                                Environment.NewLine, "V5.getEduCessDistributed ", ex.Message, ex.StackTrace),
                "Dortaza easy to e-file ST3",
                MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getEduCessDistributed " & ex.Message, "Dortaza easy to e-file ST3",
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' Reached only if an exception escapes this With block. Properties assigned before the
        ' failure keep their arrays, and the rest keep whatever the constructor gave them.
        Return LOC
    End Function

#Region "Opening Balance"
    ''' <summary>
    ''' Builds the opening balance rows from J21_First through J21_Sixth, using the same period
    ''' logic as the closing balance rows.
    ''' </summary>
    Private Function V5_getEduCessOpeningBalance() As V5.T_GENERAL_DATA_TWO()
        Dim LOC As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim objRow As V5.T_GENERAL_DATA_TWO = Nothing
            ' Monthly yields six rows, AprOct through SepMar. Any other period yields only AprOct
            ' and JulJan.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    ' DescriptionSpecified = False keeps Description out of the serialized row, so
                    ' only the Duration and Value are emitted.
                    .DescriptionSpecified = False
                    ' For example, J21_First = 0 produces the text "0", not an empty value, so
                    ' zero amounts still appear as rows.
                    .Value = J21_First.ToString("F0")
                End With
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J21_Second.ToString("F0")
                End With
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J21_Third.ToString("F0")
                End With
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J21_Fourth.ToString("F0")
                End With
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J21_Fifth.ToString("F0")
                End With
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J21_Sixth.ToString("F0")
                End With
                LOC.Add(objRow)
            Else
                ' The two-row layout reads only J21_First and J21_Second. Later J21 fields are
                ' ignored here.
                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J21_First.ToString("F0")
                End With
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' JulJan takes the second amount in this branch, mirroring the closing balance
                    ' builder.
                    .Value = J21_Second.ToString("F0")
                End With
                LOC.Add(objRow)
            End If
            ' Returns 6 rows for Monthly and 2 otherwise.
            Return LOC.ToArray()
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                                Environment.NewLine, "V5.getEduCessOpeningBalance ", ex.Message, ex.StackTrace),
                "Dortaza easy to e-file ST3",
                MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getEduCessOpeningBalance " & ex.Message, "Dortaza easy to e-file ST3",
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' Reached only after an exception. It returns the rows gathered up to that point.
        Return LOC.ToArray()
    End Function
#End Region

#Region "Input Services"
    ''' <summary>
    ''' Builds the input services rows from J22_First through J22_Sixth, with the same row shape and
    ''' branch rules as the opening balance builder.
    ''' </summary>
    Private Function V5_getEduCessInputServices() As V5.T_GENERAL_DATA_TWO()
        Dim LOC As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim objRow As V5.T_GENERAL_DATA_TWO = Nothing
            ' The period test decides both how many rows there are and which J22 fields are read.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The amount is rounded to whole units by "F0". For example, 75.5 gives "76"
                    ' when the midpoint rounds away from zero.
                    .Value = J22_First.ToString("F0")
                End With
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J22_Second.ToString("F0")
                End With
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J22_Third.ToString("F0")
                End With
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J22_Fourth.ToString("F0")
                End With
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J22_Fifth.ToString("F0")
                End With
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J22_Sixth.ToString("F0")
                End With
                LOC.Add(objRow)
            Else
                ' Non-monthly mode emits AprOct from J22_First and JulJan from J22_Second.
                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J22_First.ToString("F0")
                End With
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J22_Second.ToString("F0")
                End With
                LOC.Add(objRow)
            End If
            ' The array order follows the order of the Add calls above.
            Return LOC.ToArray()
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                                Environment.NewLine, "V5.getEduCessInputServices ", ex.Message, ex.StackTrace),
                "Dortaza easy to e-file ST3",
                MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getEduCessInputServices " & ex.Message, "Dortaza easy to e-file ST3",
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' Fallback after an error: a partial array, possibly empty if the first row failed.
        Return LOC.ToArray()
    End Function
#End Region

#Region "Distributed"
    ''' <summary>
    ''' Builds the distributed credit rows from J23_First through J23_Sixth, following the same row
    ''' and period rules as the other T_GENERAL_DATA_TWO builders.
    ''' </summary>
    Private Function V5_getEduCessDistributedCredits() As V5.T_GENERAL_DATA_TWO()
        Dim LOC As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim objRow As V5.T_GENERAL_DATA_TWO = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Each row holds one J23 amount rounded to a whole number, with Description
                    ' left unset.
                    .Value = J23_First.ToString("F0")
                End With
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J23_Second.ToString("F0")
                End With
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J23_Third.ToString("F0")
                End With
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J23_Fourth.ToString("F0")
                End With
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J23_Fifth.ToString("F0")
                End With
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J23_Sixth.ToString("F0")
                End With
                LOC.Add(objRow)
            Else
                ' With any non-monthly period only two rows are built, so J23_Third to J23_Sixth
                ' never reach the output.
                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J23_First.ToString("F0")
                End With
                LOC.Add(objRow)

                objRow = New V5.T_GENERAL_DATA_TWO
                With objRow
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' JulJan is filled from J23_Second in this branch.
                    .Value = J23_Second.ToString("F0")
                End With
                LOC.Add(objRow)
            End If
            ' Normal exit with 6 or 2 rows.
            Return LOC.ToArray()
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                                Environment.NewLine, "V5.getEduCessDistributedCredits ", ex.Message, ex.StackTrace),
                "Dortaza easy to e-file ST3",
                MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getEduCessDistributedCredits " & ex.Message, "Dortaza easy to e-file ST3",
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' Returns whatever rows were added before the exception, which becomes the
        ' EDUCESSDSTRBTDCRS array when called from V5_getEduCessDistributed.
        Return LOC.ToArray()
    End Function
#End Region
#End Region
#End Region

End Class

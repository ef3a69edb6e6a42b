' Builds the V4 row arrays for the B1_11, B1_12, B1_13 and B1_14 figures of this object, plus a
' one-row array holding the B12_Specification text. Each numeric builder checks m_ReturnUnitPeriod
' to choose the shape. A monthly return gives seven rows: six period rows, AprOct through SepMar,
' then a total. Any other period gives three rows: AprOct, JulJan and a total. None of the
' builders assigns to a field, so they can be called in any order once the figures are set. Each
' one catches every exception, shows it in a message box and returns the rows built up to that
' point.
Option Strict Off
Option Explicit On

Imports System.Data.SqlServerCe
Imports System.Collections.Generic
Imports System.Windows.Forms.MessageBox

Partial Public Class clsPartB1
    Implements System.ComponentModel.INotifyPropertyChanged


#Region "Sanitization START v4"

    ''' <summary>
    ''' Reads B1_11_First to B1_11_Sixth and B1_11_Total. For a monthly return the rows are
    ''' AprOct=First, MayNov=Second, JunDec=Third, JulJan=Fourth, AugFeb=Fifth, SepMar=Sixth, then
    ''' Total. Otherwise they are AprOct=First, JulJan=Second, then Total, so the same Second field
    ''' lands under a different Duration depending on the period.
    ''' </summary>
    Public Function v4_getAbatementAmount() As V4.T_GENERAL_DATA_PAYABLE()
        ' The list is created before the Try so the Catch can still return it. A caller therefore
        ' gets an array in every case, never Nothing: empty if the first getter throws, or partial
        ' if a later one does.
        Dim eleList As New List(Of V4.T_GENERAL_DATA_PAYABLE)
        Try
            ' The variable is reused for every row, but each New creates a separate object, so
            ' reassigning it does not alter rows already added to the list.
            Dim element As V4.T_GENERAL_DATA_PAYABLE = Nothing

            ' Only Monthly takes the seven-row branch; every other value of m_ReturnUnitPeriod
            ' falls to the three-row Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' Each period row sets DurationSpecified True and DescriptionSpecified False, so
                ' Duration alone identifies it. "F0" drops all decimal digits, for example 1234.6
                ' becomes "1235" and 1234.4 becomes "1234".
                element = New V4.T_GENERAL_DATA_PAYABLE() With {
                .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_11_First.ToString("F0")  ' Round to nearest integer
                }
                ' The order of the Add calls is the order of the returned array: the six period
                ' rows in sequence, with the total last.
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_PAYABLE() With {
                .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.MayNov,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_11_Second.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_PAYABLE() With {
                .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JunDec,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_11_Third.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_PAYABLE() With {
                .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_11_Fourth.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_PAYABLE() With {
                .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AugFeb,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_11_Fifth.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_PAYABLE() With {
                .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.SepMar,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_11_Sixth.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                ' The total row leaves Duration at its default and sets DurationSpecified False,
                ' so only the Description flag marks it. B1_11_Total is formatted on its own
                ' rather than summed from the rounded rows. Period values of 10.4 and 10.4 give
                ' "10" and "10", while a total of 20.8 gives "21".
                element = New V4.T_GENERAL_DATA_PAYABLE() With {
                .DurationSpecified = False,
                .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total,
                .DescriptionSpecified = True,
                    .Value = Me.B1_11_Total.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

            Else
                ' In this branch only First, Second and Total are read; Third to Sixth are ignored
                ' even when they hold nonzero values.
                element = New V4.T_GENERAL_DATA_PAYABLE() With {
                .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_11_First.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                ' Second is placed under JulJan here, whereas the monthly branch puts it under
                ' MayNov and puts Fourth under JulJan.
                element = New V4.T_GENERAL_DATA_PAYABLE() With {
                .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_11_Second.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_PAYABLE() With {
                .DurationSpecified = False,
                .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total,
                .DescriptionSpecified = True,
                    .Value = Me.B1_11_Total.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

            End If

            ' On success the array holds either seven or three rows, always with the total last.
            Return eleList.ToArray()
        Catch ex As Exception
            ' The message names the method without its v4_ prefix. After the box is closed,
            ' execution continues to the partial return instead of rethrowing.
            MessageBox.Show("getAbatementAmount " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return eleList.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Same shapes and Duration mapping as v4_getAbatementAmount, but it reads the B1_12 fields:
    ''' seven rows for a monthly return, three for any other period.
    ''' </summary>
    Public Function v4_getSpecificClaimedAmount() As V4.T_GENERAL_DATA_PAYABLE()
        Dim eleList As New List(Of V4.T_GENERAL_DATA_PAYABLE)
        Try
            Dim element As V4.T_GENERAL_DATA_PAYABLE = Nothing

            ' The period check is repeated in every numeric builder; it is not shared, so each
            ' method has to keep its own branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' The first row always comes from B1_12_First under AprOct, in both branches.
                element = New V4.T_GENERAL_DATA_PAYABLE() With {
                .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_12_First.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_PAYABLE() With {
                .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.MayNov,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_12_Second.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_PAYABLE() With {
                .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JunDec,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_12_Third.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_PAYABLE() With {
                .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_12_Fourth.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_PAYABLE() With {
                .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AugFeb,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_12_Fifth.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_PAYABLE() With {
                .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.SepMar,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_12_Sixth.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                ' The total row is formatted from B1_12_Total directly, so it can differ by
                ' rounding from the sum of the six formatted period values.
                element = New V4.T_GENERAL_DATA_PAYABLE() With {
                .DurationSpecified = False,
                .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total,
                .DescriptionSpecified = True,
                    .Value = Me.B1_12_Total.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

            Else
                ' The non-monthly rows read only B1_12_First, B1_12_Second and B1_12_Total.
                element = New V4.T_GENERAL_DATA_PAYABLE() With {
                .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_12_First.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                ' B1_12_Second goes under JulJan here, not MayNov.
                element = New V4.T_GENERAL_DATA_PAYABLE() With {
                .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_12_Second.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_PAYABLE() With {
                .DurationSpecified = False,
                .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total,
                .DescriptionSpecified = True,
                    .Value = Me.B1_12_Total.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

            End If

            Return eleList.ToArray()
        Catch ex As Exception
            ' Any exception is swallowed after this message, and the caller receives whatever rows
            ' were added before the failure.
            MessageBox.Show("getSpecificClaimedAmount " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return eleList.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Always returns exactly one row under AprOct, whatever m_ReturnUnitPeriod is, and sets no
    ''' total row.
    ''' </summary>
    Public Function v4_getSpecification() As V4.T_GENERAL_DATA_SPEC()
        ' The list sits outside the Try so that an empty array can be returned if building the
        ' single row fails.
        Dim eleList As New List(Of V4.T_GENERAL_DATA_SPEC)
        Try
            Dim element As V4.T_GENERAL_DATA_SPEC = Nothing

            ' Unlike the other builders, Value is trimmed text, not a formatted number, and
            ' m_ReturnUnitPeriod plays no part. A blank specification still produces one row with
            ' an empty Value rather than no row. If B12_Specification is Nothing, calling Trim on
            ' it throws a NullReferenceException, which the Catch turns into a message and an
            ' empty array.
            element = New V4.T_GENERAL_DATA_SPEC() With {
            .Duration = V4.T_GENERAL_DATA_SPECDuration.AprOct,
            .DurationSpecified = True,
            .DescriptionSpecified = False,
            .Value = Me.B12_Specification.Trim()
            }
            eleList.Add(element)


            ' On success the array has length one.
            Return eleList.ToArray()
        Catch ex As Exception
            ' The message box here replaces the exception, so callers cannot tell a failed build
            ' from a missing specification except by the empty array.
            MessageBox.Show("getSpecification " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return eleList.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Fills T_GENERAL_DATA_TWO rows from the B1_13 fields, using that type's own Duration and
    ''' Description enums, with the same seven-row or three-row shape as the other numeric builders.
    ''' </summary>
    Public Function v4_getTotalDeductionAmount() As V4.T_GENERAL_DATA_TWO()
        Dim eleList As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim element As V4.T_GENERAL_DATA_TWO = Nothing

            ' The monthly branch maps First to Sixth onto AprOct, MayNov, JunDec, JulJan, AugFeb
            ' and SepMar in that order.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                element = New V4.T_GENERAL_DATA_TWO() With {
                .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_13_First.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_TWO() With {
                .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_13_Second.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_TWO() With {
                .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_13_Third.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_TWO() With {
                .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_13_Fourth.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_TWO() With {
                .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_13_Fifth.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_TWO() With {
                .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_13_Sixth.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                ' The total row carries only a Description flag, and its value comes straight from
                ' B1_13_Total.
                element = New V4.T_GENERAL_DATA_TWO() With {
                .DurationSpecified = False,
                .Description = V4.T_GENERAL_DATA_TWODescription.Total,
                .DescriptionSpecified = True,
                    .Value = Me.B1_13_Total.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

            Else
                ' Outside the monthly case only B1_13_First, B1_13_Second and B1_13_Total are
                ' read.
                element = New V4.T_GENERAL_DATA_TWO() With {
                .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_13_First.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                ' B1_13_Second goes under JulJan, matching the three-row layout of the other
                ' builders.
                element = New V4.T_GENERAL_DATA_TWO() With {
                .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_13_Second.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_TWO() With {
                .DurationSpecified = False,
                .Description = V4.T_GENERAL_DATA_TWODescription.Total,
                .DescriptionSpecified = True,
                    .Value = Me.B1_13_Total.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

            End If

            ' Returns seven or three rows, with the total always last.
            Return eleList.ToArray()
        Catch ex As Exception
            ' Failures are reported by name and swallowed, returning the rows built so far.
            MessageBox.Show("getTotalDeductionAmount " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return eleList.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Fills T_GENERAL_DATA_FIVE rows from the B1_14 fields in the same seven-row or three-row
    ''' layout. Because each figure is formatted separately, the rounded rows here are not checked
    ''' against the other builders' rounded rows.
    ''' </summary>
    Public Function v4_getNetTaxableAmount() As V4.T_GENERAL_DATA_FIVE()
        Dim eleList As New List(Of V4.T_GENERAL_DATA_FIVE)
        Try
            Dim element As V4.T_GENERAL_DATA_FIVE = Nothing

            ' Any period other than Monthly yields just the AprOct, JulJan and Total rows below.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                element = New V4.T_GENERAL_DATA_FIVE() With {
                .Duration = V4.T_GENERAL_DATA_FIVEDuration.AprOct,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_14_First.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_FIVE() With {
                .Duration = V4.T_GENERAL_DATA_FIVEDuration.MayNov,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_14_Second.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_FIVE() With {
                .Duration = V4.T_GENERAL_DATA_FIVEDuration.JunDec,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_14_Third.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_FIVE() With {
                .Duration = V4.T_GENERAL_DATA_FIVEDuration.JulJan,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_14_Fourth.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_FIVE() With {
                .Duration = V4.T_GENERAL_DATA_FIVEDuration.AugFeb,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_14_Fifth.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_FIVE() With {
                .Duration = V4.T_GENERAL_DATA_FIVEDuration.SepMar,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_14_Sixth.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                ' The total comes from B1_14_Total alone. If the period values are 3.5 and 3.5 and
                ' the total is 7, the rows read "4", "4" and "7".
                element = New V4.T_GENERAL_DATA_FIVE() With {
                .DurationSpecified = False,
                .Description = V4.T_GENERAL_DATA_FIVEDescription.Total,
                .DescriptionSpecified = True,
                    .Value = Me.B1_14_Total.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

            Else
                ' Only B1_14_First and B1_14_Second feed period rows here; the remaining period
                ' fields are not read.
                element = New V4.T_GENERAL_DATA_FIVE() With {
                .Duration = V4.T_GENERAL_DATA_FIVEDuration.AprOct,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_14_First.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                ' As in every non-monthly branch, the second figure is placed under JulJan.
                element = New V4.T_GENERAL_DATA_FIVE() With {
                .Duration = V4.T_GENERAL_DATA_FIVEDuration.JulJan,
                .DurationSpecified = True,
                .DescriptionSpecified = False,
                    .Value = Me.B1_14_Second.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

                element = New V4.T_GENERAL_DATA_FIVE() With {
                .DurationSpecified = False,
                .Description = V4.T_GENERAL_DATA_FIVEDescription.Total,
                .DescriptionSpecified = True,
                    .Value = Me.B1_14_Total.ToString("F0")  ' Round to nearest integer
                }
                eleList.Add(element)

            End If

            ' The caller gets seven rows for a monthly return and three otherwise.
            Return eleList.ToArray()
        Catch ex As Exception
            ' After the message the method still returns normally, with an empty or partial array.
            MessageBox.Show("getNetTaxableAmount " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return eleList.ToArray()
        End Try
    End Function

#End Region
End Class

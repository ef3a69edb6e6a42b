#Region "Imports"

Imports System.Data.SqlServerCe
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.Collections.Generic
#End Region
Partial Public Class clsPartB2
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "V4 Functions"

#Region "getNonTaxableTerritoryAmounts"
    ''' <summary>
    ''' Returns the non-taxable territory figures as V4 rows, in column order with the Total row
    ''' last. It never throws; on error it returns whatever rows were built so far, which may be
    ''' none.
    ''' </summary>
    Public Function V4_getNonTaxableTerritoryAmounts() As V4.T_GENERAL_DATA_PAYABLE()
        ' The list is declared outside the Try so that the Catch block can still return the rows
        ' built before a failure. On success a Monthly return yields seven rows and any other
        ' period yields three.
        Dim xB2_5 As New List(Of V4.T_GENERAL_DATA_PAYABLE)
        Try
            ' obj is only a working variable. It points at a new instance before each row is
            ' filled, so its initial Nothing is never dereferenced.
            Dim obj As V4.T_GENERAL_DATA_PAYABLE = Nothing
            ' Only an exact Monthly match takes this branch, so a new enum member would get the
            ' half-year layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' Every row needs a fresh instance. Reusing one object would add the same
                ' reference several times, and every row would end up holding the last values
                ' written.
                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    ' AprOct is the first column in both branches and always carries the First
                    ' field.
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    ' The Specified flags follow the XmlSerializer convention: a value-type member
                    ' is written only when its matching Specified flag is True. A period row
                    ' therefore carries a Duration and no Description.
                    .DurationSpecified = True
                    ' With DescriptionSpecified False, whatever the Description member holds on
                    ' this new instance is left out of the serialized row.
                    .DescriptionSpecified = False
                    ' "F0" writes a whole number with no decimals and no group separators, so
                    ' 1234.6 becomes "1235". The negative sign follows the current culture.
                    .Value = B2_5_First.ToString("F0")
                End With
                ' Add stores the reference that obj holds. The next New rebinds obj to another
                ' instance, so this row keeps the values set above.
                xB2_5.Add(obj)

                ' In the monthly layout the Second field goes to MayNov. The half-year layout
                ' below sends the same field to JulJan instead.
                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_5_Second.ToString("F0")
                End With
                xB2_5.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_5_Third.ToString("F0")
                End With
                xB2_5.Add(obj)

                ' Here JulJan is filled from B2_5_Fourth. Only the monthly branch reads the Third
                ' to Sixth fields, so their values never reach the output for any other period.
                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_5_Fourth.ToString("F0")
                End With
                xB2_5.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_5_Fifth.ToString("F0")
                End With
                xB2_5.Add(obj)

                ' SepMar is the sixth and last period row, and the Total row follows it. A monthly
                ' array therefore has period rows at indexes 0 to 5 and the total at index 6.
                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_5_Sixth.ToString("F0")
                End With
                xB2_5.Add(obj)

                ' The Total row is the reverse of a period row. Duration is left unset and not
                ' written, and the Description marks the row as the total.
                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj

                    ' Duration is never assigned on this instance, so it keeps its enum's default
                    ' value. Because DurationSpecified is False, that value is not written.
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' The total is formatted from its own value, not added up from the rounded
                    ' columns, so it can differ from their sum. Columns of 10.4 and 10.4 print as
                    ' "10" and "10", while a total holding 20.8 prints "21".
                    .Value = B2_5_Total.ToString("F0")
                End With
                xB2_5.Add(obj)
            Else
                ' Any m_ReturnUnitPeriod other than Monthly lands here. With First 500.4, Second
                ' 700.6 and Total 1201, the rows read AprOct "500", JulJan "701" and Total "1201".
                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_5_First.ToString("F0")
                End With
                xB2_5.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    ' In this layout JulJan carries B2_5_Second, not B2_5_Fourth, so each branch
                    ' pairs fields with durations differently.
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_5_Second.ToString("F0")
                End With
                xB2_5.Add(obj)

                ' The total is index 2 of the half-year array, after the two period rows.
                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj

                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_5_Total.ToString("F0")
                End With
                xB2_5.Add(obj)
            End If

            ' Callers receive rows in the order they were added, so the column order above is the
            ' order in the output.
            Return xB2_5.ToArray

        Catch ex As Exception
            ' The error is only shown to the user, not rethrown. The list returned below may be
            ' partial, lacking the Total row, or empty.
            MessageBox.Show("getNonTaxableTerritoryAmounts " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' This line runs only after something above threw. If reading B2_5_Third failed, the
            ' monthly array would hold just the AprOct and MayNov rows and no Total.
            Return xB2_5.ToArray
        End Try
    End Function
#End Region

#Region "getOtherThanImportNonTaxable"
    ''' <summary>
    ''' Same layout, row order and error handling as V4_getNonTaxableTerritoryAmounts, fed from the
    ''' B2_6 fields.
    ''' </summary>
    Public Function V4_getOtherThanImportNonTaxable() As V4.T_GENERAL_DATA_PAYABLE()
        ' The list is built like the B2_5 one. It is filled inside the Try and also returned from
        ' the Catch, so a failure still hands back the rows made up to that point.
        Dim xB2_6 As New List(Of V4.T_GENERAL_DATA_PAYABLE)
        Try

            Dim obj As V4.T_GENERAL_DATA_PAYABLE = Nothing
            ' The period is read once, here, so a single call never mixes monthly and half-year
            ' rows.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    ' Each B2_6 field is formatted with "F0" when its row is built, so a value of
                    ' 99.7 reaches the output as "100".
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_6_First.ToString("F0")
                End With
                xB2_6.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_6_Second.ToString("F0")
                End With
                xB2_6.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_6_Third.ToString("F0")
                End With
                xB2_6.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    ' JulJan gets B2_6_Fourth here, while the half-year branch fills the same
                    ' Duration from B2_6_Second. One output column therefore draws on different
                    ' fields depending on the period.
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_6_Fourth.ToString("F0")
                End With
                xB2_6.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_6_Fifth.ToString("F0")
                End With
                xB2_6.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_6_Sixth.ToString("F0")
                End With
                xB2_6.Add(obj)

                ' On success the Total row comes last in both layouts, so the final element is the
                ' total whichever branch ran.
                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj

                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_6_Total.ToString("F0")
                End With
                xB2_6.Add(obj)
            Else
                ' Only B2_6_First, B2_6_Second and B2_6_Total are read on this path.
                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_6_First.ToString("F0")
                End With
                xB2_6.Add(obj)

                ' As in the other half-year branches, JulJan carries the Second field here.
                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_6_Second.ToString("F0")
                End With
                xB2_6.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj

                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_6_Total.ToString("F0")
                End With
                xB2_6.Add(obj)

            End If
            Return xB2_6.ToArray
        Catch ex As Exception
            ' The method name at the start of the message identifies which builder failed, since
            ' they all share the same caption, button and icon.
            MessageBox.Show("getOtherThanImportNonTaxable " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' This is reached only after a failure. The array may lack the Total row or be empty,
            ' and nothing else signals the error to the caller.
            Return xB2_6.ToArray
        End Try
    End Function
#End Region

#Region "getAmountPayableUnderPartialRevCharge"
    ''' <summary>
    ''' Same layout, row order and error handling as V4_getNonTaxableTerritoryAmounts, fed from the
    ''' B2_7 fields.
    ''' </summary>
    Public Function V4_getAmountPayableUnderPartialRevCharge() As V4.T_GENERAL_DATA_PAYABLE()
        ' The same pattern as the other builders: rows are collected in a list and converted to an
        ' array on both exit paths.
        Dim xB2_7 As New List(Of V4.T_GENERAL_DATA_PAYABLE)
        Try

            Dim obj As V4.T_GENERAL_DATA_PAYABLE = Nothing
            ' Monthly gives six period rows plus Total. Every other period gives AprOct, JulJan
            ' and Total.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    ' The order of the Add calls is the output order: AprOct, MayNov, JunDec,
                    ' JulJan, AugFeb, SepMar, then Total.
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_7_First.ToString("F0")
                End With
                xB2_7.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_7_Second.ToString("F0")
                End With
                xB2_7.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_7_Third.ToString("F0")
                End With
                xB2_7.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_7_Fourth.ToString("F0")
                End With
                xB2_7.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    ' AugFeb and SepMar appear only in the monthly layout, so B2_7_Fifth and
                    ' B2_7_Sixth are ignored for other periods.
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_7_Fifth.ToString("F0")
                End With
                xB2_7.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_7_Sixth.ToString("F0")
                End With
                xB2_7.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj

                    ' As in the other Total rows, Duration is left unassigned and flagged
                    ' unspecified, and only Description identifies the row.
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_7_Total.ToString("F0")
                End With
                xB2_7.Add(obj)
            Else
                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_7_First.ToString("F0")
                End With
                xB2_7.Add(obj)

                ' In this branch JulJan is the second of only two period rows and carries
                ' B2_7_Second.
                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_7_Second.ToString("F0")
                End With
                xB2_7.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj

                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_7_Total.ToString("F0")
                End With
                xB2_7.Add(obj)

            End If
            ' On success the monthly array has seven elements and the half-year array has three,
            ' each ending with the Total row.
            Return xB2_7.ToArray
        Catch ex As Exception
            ' A failure is reported in a message box and then swallowed. The Catch returns
            ' whatever the list holds at that moment.
            MessageBox.Show("getAmountPayableUnderPartialRevCharge " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return xB2_7.ToArray
        End Try
    End Function
#End Region

#Region "getGrossTaxableAmount"
    ''' <summary>
    ''' Same layout and error handling, but the rows are T_GENERAL_DATA_TWO, so every row uses that
    ''' type's own Duration and Description enums instead of the PAYABLE ones.
    ''' </summary>
    Public Function V4_getGrossTaxableAmount() As V4.T_GENERAL_DATA_TWO()
        ' Only the row type and its enums differ from the PAYABLE builders. The branch test, the
        ' field-to-column pairing and the Total placement are the same.
        Dim xB2_8 As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim obj As V4.T_GENERAL_DATA_TWO = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Value receives the same "F0" text as in the other builders, so a B2_8_First
                    ' of 2500.25 is written as "2500".
                    .Value = B2_8_First.ToString("F0")
                End With
                xB2_8.Add(obj)

                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_8_Second.ToString("F0")
                End With
                xB2_8.Add(obj)

                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_8_Third.ToString("F0")
                End With
                xB2_8.Add(obj)

                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    ' JulJan holds the Fourth field in the monthly layout and the Second field in
                    ' the half-year layout below.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_8_Fourth.ToString("F0")
                End With
                xB2_8.Add(obj)

                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_8_Fifth.ToString("F0")
                End With
                xB2_8.Add(obj)

                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_8_Sixth.ToString("F0")
                End With
                xB2_8.Add(obj)

                obj = New V4.T_GENERAL_DATA_TWO
                With obj

                    ' The Total row is the only one with DescriptionSpecified True. Every period
                    ' row sets it False and sets DurationSpecified True instead.
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_TWODescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_8_Total.ToString("F0")
                End With
                xB2_8.Add(obj)
            Else
                ' The half-year path reads only B2_8_First, B2_8_Second and B2_8_Total. AprOct and
                ' JulJan are its only period columns.
                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_8_First.ToString("F0")
                End With
                xB2_8.Add(obj)

                obj = New V4.T_GENERAL_DATA_TWO
                With obj
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_8_Second.ToString("F0")
                End With
                xB2_8.Add(obj)

                obj = New V4.T_GENERAL_DATA_TWO
                With obj

                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_TWODescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_8_Total.ToString("F0")
                End With
                xB2_8.Add(obj)

            End If
            ' The array returned here is built from T_GENERAL_DATA_TWO rows, matching the
            ' function's declared return type.
            Return xB2_8.ToArray
        Catch ex As Exception
            ' The message names getGrossTaxableAmount, while the rows come from the B2_8 fields.
            MessageBox.Show("getGrossTaxableAmount " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return xB2_8.ToArray
        End Try
    End Function
#End Region

#Region "getExcemptService"
    ''' <summary>
    ''' Same layout, row order and error handling as V4_getNonTaxableTerritoryAmounts, fed from the
    ''' B2_9 fields.
    ''' </summary>
    Public Function V4_getExcemptService() As V4.T_GENERAL_DATA_PAYABLE()
        ' B2_9 rows go back to the PAYABLE type, like the first three builders in this region.
        Dim xB2_9 As New List(Of V4.T_GENERAL_DATA_PAYABLE)
        Try
            Dim obj As V4.T_GENERAL_DATA_PAYABLE = Nothing
            ' Each builder in this region repeats both layouts in full. A change to the monthly or
            ' half-year row set has to be made in every one of them to keep their outputs aligned.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_9_First.ToString("F0")
                End With
                xB2_9.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_9_Second.ToString("F0")
                End With
                xB2_9.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_9_Third.ToString("F0")
                End With
                xB2_9.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    ' As in the other monthly branches, JulJan here is the fourth period row and
                    ' takes the Fourth field.
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_9_Fourth.ToString("F0")
                End With
                xB2_9.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_9_Fifth.ToString("F0")
                End With
                xB2_9.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_9_Sixth.ToString("F0")
                End With
                xB2_9.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj

                    ' The Total row's Value comes straight from B2_9_Total. It is not summed from
                    ' the period rows above, so the two can differ after rounding.
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_9_Total.ToString("F0")
                End With
                xB2_9.Add(obj)
            Else
                ' Non-Monthly periods fall through to this two-column layout: AprOct from
                ' B2_9_First, then JulJan from B2_9_Second.
                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_9_First.ToString("F0")
                End With
                xB2_9.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_9_Second.ToString("F0")
                End With
                xB2_9.Add(obj)

                obj = New V4.T_GENERAL_DATA_PAYABLE
                With obj

                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_9_Total.ToString("F0")
                End With
                xB2_9.Add(obj)

            End If
            Return xB2_9.ToArray
        Catch ex As Exception
            ' The text passed to MessageBox carries the method name and the exception message. No
            ' exception reaches the caller.
            MessageBox.Show("getExcemptService " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' After a failure the returned array may be empty or may stop before the Total row.
            Return xB2_9.ToArray
        End Try
    End Function
#End Region

#End Region
End Class

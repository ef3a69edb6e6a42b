' Builds, for the B2_5 through B2_11 field groups, the arrays of ST3V3 amount records that the
' class returns for its version-3 data, with one public function per group. Each function reads
' the shared field m_ReturnUnitPeriod to pick a layout. In the Monthly case it emits three period
' records from the group's Fourth, Fifth and Sixth fields, followed by a Total record. In any
' other case it emits a single JulJan record from the Second field, followed by the Total. None of
' the functions assigns to a class field, so they can be called in any order and repeatedly.
Option Explicit On

Imports System.ComponentModel

Partial Public Class clsPartB2
    Implements INotifyPropertyChanged

#Region "PART B - 2"

    ''' <summary>
    ''' Returns the B2_5 amounts: four records in the order JulJan, AugFeb, SepMar, Total when
    ''' Monthly, otherwise two records, JulJan then Total. For example, Monthly with B2_5_Fourth =
    ''' 100, B2_5_Fifth = 200, B2_5_Sixth = 0 and B2_5_Total = 300 yields the values "100", "200",
    ''' "0", "300".
    ''' </summary>
    Public Function getNonTaxableTerritoryAmounts_Ver3() As ST3V3.T_GENERAL_DATA_PAYABLE()
        ' Records go into a list that becomes an array only on return, so the Catch block can
        ' still hand back whatever was added before a failure.
        Dim retValue As New List(Of ST3V3.T_GENERAL_DATA_PAYABLE)

        Try
            ' The variable is reused, but each record is a fresh New instance, so later
            ' assignments never overwrite a record already in the list.
            Dim data1 As ST3V3.T_GENERAL_DATA_PAYABLE = Nothing

            ' Any value of m_ReturnUnitPeriod other than Monthly falls through to the two-record
            ' layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    ' Fourth, Fifth and Sixth map in turn to the JulJan, AugFeb and SepMar
                    ' durations, and the order of the Add calls fixes their order in the returned
                    ' array.
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    ' Period records flag Duration as specified and Description as not, while the
                    ' Total record does the reverse, so every record carries exactly one of the
                    ' two.
                    .DescriptionSpecified = False
                    ' "F0" writes the amount with no decimal places, so a fractional amount such
                    ' as 1234.6 comes out as "1235" rather than being cut to 1234.
                    .Value = B2_5_Fourth.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_5_Fifth.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_5_Sixth.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    ' Duration is left at its default and flagged unspecified, so the Total record
                    ' is identified only through Description.
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' The total is read as stored in B2_5_Total and is not summed from the three
                    ' period values here, so it agrees with them only if that field was kept in
                    ' step.
                    .Value = B2_5_Total.ToString("F0")
                End With
                retValue.Add(data1)

            Else
                ' In the non-monthly layout the Second field is labelled JulJan, and Fourth, Fifth
                ' and Sixth are not read at all.
                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_5_Second.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_5_Total.ToString("F0")
                End With
                retValue.Add(data1)
            End If

            ' A call that completes returns exactly four records for Monthly and two otherwise,
            ' and never returns Nothing.
            Return retValue.ToArray

        Catch ex As Exception
            ' The message box is modal and shows the function name with the exception text, so
            ' each failing call stops the user once.
            MessageBox.Show("getNonTaxableTerritoryAmounts_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' After an exception the array can be empty or lack its Total record, so its length
            ' does not reliably show which layout was chosen.
            Return retValue.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Same layout as the B2_5 function, reading the B2_6 fields instead; Monthly gives JulJan,
    ''' AugFeb, SepMar and Total, otherwise JulJan and Total.
    ''' </summary>
    Public Function getOtherThanImportNonTaxable_Ver3() As ST3V3.T_GENERAL_DATA_PAYABLE()
        Dim retValue As New List(Of ST3V3.T_GENERAL_DATA_PAYABLE)

        Try
            Dim data1 As ST3V3.T_GENERAL_DATA_PAYABLE = Nothing

            ' The layout depends only on m_ReturnUnitPeriod at the moment of the call, so changing
            ' that field between calls changes how many records come back.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' B2_6_Fourth feeds the JulJan record; a value of 2500.4 is written as "2500".
                    .Value = B2_6_Fourth.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_6_Fifth.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_6_Sixth.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' As in every Total record here, B2_6_Total is emitted as stored and can
                    ' differ from the sum of the three period values.
                    .Value = B2_6_Total.ToString("F0")
                End With
                retValue.Add(data1)

            Else
                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' B2_6_Second supplies the only period record when the return is not Monthly.
                    .Value = B2_6_Second.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_6_Total.ToString("F0")
                End With
                retValue.Add(data1)
            End If

            Return retValue.ToArray

        Catch ex As Exception
            ' The name in the message identifies which of the seven builders failed, because they
            ' otherwise share identical code.
            MessageBox.Show("getOtherThanImportNonTaxable_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return retValue.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Builds the B2_7 records with the same two layouts and the same T_GENERAL_DATA_PAYABLE type
    ''' used by the B2_5 and B2_6 functions.
    ''' </summary>
    Public Function getAmountPayableUnderPartialRevCharge_Ver3() As ST3V3.T_GENERAL_DATA_PAYABLE()
        Dim retValue As New List(Of ST3V3.T_GENERAL_DATA_PAYABLE)

        Try
            Dim data1 As ST3V3.T_GENERAL_DATA_PAYABLE = Nothing

            ' Monthly selects the three-period layout from B2_7_Fourth, B2_7_Fifth and B2_7_Sixth.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_7_Fourth.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_7_Fifth.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' SepMar is always the last period record, read from the Sixth field.
                    .Value = B2_7_Sixth.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' The Total record comes last in both layouts, so a caller that takes the
                    ' final element gets the total only on success.
                    .Value = B2_7_Total.ToString("F0")
                End With
                retValue.Add(data1)

            Else
                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' With a non-monthly return, B2_7_Second = 750 and B2_7_Total = 750 give two
                    ' records with values "750" and "750".
                    .Value = B2_7_Second.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_7_Total.ToString("F0")
                End With
                retValue.Add(data1)
            End If

            Return retValue.ToArray

        Catch ex As Exception
            MessageBox.Show("getAmountPayableUnderPartialRevCharge_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Returns the records built so far rather than rethrowing, so the caller sees no
            ' exception.
            Return retValue.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Unlike the other six builders, creates T_GENERAL_DATA_TWO records from the B2_8 fields,
    ''' using that type's own Duration and Description enums; the record counts and order are the
    ''' same.
    ''' </summary>
    Public Function getGrossTaxableAmount_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        Dim retValue As New List(Of ST3V3.T_GENERAL_DATA_TWO)

        Try
            Dim data1 As ST3V3.T_GENERAL_DATA_TWO = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                data1 = New ST3V3.T_GENERAL_DATA_TWO
                With data1
                    ' The durations come from T_GENERAL_DATA_TWODuration, so changes to the
                    ' PAYABLE enums do not affect this function.
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_8_Fourth.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_TWO
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_8_Fifth.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_TWO
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' B2_8_Sixth feeds SepMar; an amount of 0 is still emitted as "0", so all four
                    ' records are present even when empty.
                    .Value = B2_8_Sixth.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_TWO
                With data1
                    .DurationSpecified = False
                    ' The Total marker is T_GENERAL_DATA_TWODescription.Total, matching the record
                    ' type built here.
                    .Description = ST3V3.T_GENERAL_DATA_TWODescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_8_Total.ToString("F0")
                End With
                retValue.Add(data1)

            Else
                data1 = New ST3V3.T_GENERAL_DATA_TWO
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' B2_8_Second is the single period amount for non-monthly returns.
                    .Value = B2_8_Second.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_TWO
                With data1
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_TWODescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_8_Total.ToString("F0")
                End With
                retValue.Add(data1)
            End If

            Return retValue.ToArray

        Catch ex As Exception
            MessageBox.Show("getGrossTaxableAmount_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' On failure this returns T_GENERAL_DATA_TWO records, possibly none, never mixed with
            ' PAYABLE records.
            Return retValue.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Builds the B2_9 records as PAYABLE entries, laid out the same way as the B2_5 function.
    ''' </summary>
    Public Function getExcemptService_Ver3() As ST3V3.T_GENERAL_DATA_PAYABLE()
        Dim retValue As New List(Of ST3V3.T_GENERAL_DATA_PAYABLE)

        Try
            Dim data1 As ST3V3.T_GENERAL_DATA_PAYABLE = Nothing

            ' The three-period layout reads B2_9_Fourth, B2_9_Fifth and B2_9_Sixth.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_9_Fourth.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_9_Fifth.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_9_Sixth.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' B2_9_Total is written whole, so 10.6 becomes "11" even if the periods were
                    ' written as "3", "3" and "5".
                    .Value = B2_9_Total.ToString("F0")
                End With
                retValue.Add(data1)

            Else
                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Only B2_9_Second is read as a period amount outside the Monthly case.
                    .Value = B2_9_Second.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_9_Total.ToString("F0")
                End With
                retValue.Add(data1)
            End If

            Return retValue.ToArray

        Catch ex As Exception
            ' The user sees the exception text, and the caller gets the partial array.
            MessageBox.Show("getExcemptService_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return retValue.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Builds the B2_10 records, following the same layout and error handling as the other PAYABLE
    ''' builders.
    ''' </summary>
    Public Function getPureAgentAmount_Ver3() As ST3V3.T_GENERAL_DATA_PAYABLE()
        Dim retValue As New List(Of ST3V3.T_GENERAL_DATA_PAYABLE)

        Try
            Dim data1 As ST3V3.T_GENERAL_DATA_PAYABLE = Nothing

            ' Monthly uses B2_10_Fourth, B2_10_Fifth and B2_10_Sixth for JulJan, AugFeb and
            ' SepMar.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_10_Fourth.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_10_Fifth.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_10_Sixth.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' The Total is emitted from B2_10_Total after the three period records.
                    .Value = B2_10_Total.ToString("F0")
                End With
                retValue.Add(data1)

            Else
                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Non-monthly emits B2_10_Second as JulJan, followed by the Total.
                    .Value = B2_10_Second.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_10_Total.ToString("F0")
                End With
                retValue.Add(data1)
            End If

            Return retValue.ToArray

        Catch ex As Exception
            MessageBox.Show("getPureAgentAmount_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Partial results can lack the Total record if the failure came before it was added.
            Return retValue.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Builds the B2_11 records; this is the last of the seven builders and uses the same PAYABLE
    ''' layout.
    ''' </summary>
    Public Function getAbatementAmount_Ver3() As ST3V3.T_GENERAL_DATA_PAYABLE()
        Dim retValue As New List(Of ST3V3.T_GENERAL_DATA_PAYABLE)

        Try
            Dim data1 As ST3V3.T_GENERAL_DATA_PAYABLE = Nothing

            ' The Monthly check again chooses between four records and two.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_11_Fourth.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_11_Fifth.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = B2_11_Sixth.ToString("F0")
                End With
                ' After SepMar is added, only the Total remains to complete the four-record
                ' layout.
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' B2_11_Total is written with no decimal places, like every other amount in
                    ' these builders.
                    .Value = B2_11_Total.ToString("F0")
                End With
                retValue.Add(data1)

            Else
                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .Duration = ST3V3.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' B2_11_Second is the only period value used outside the Monthly case.
                    .Value = B2_11_Second.ToString("F0")
                End With
                retValue.Add(data1)

                data1 = New ST3V3.T_GENERAL_DATA_PAYABLE
                With data1
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = B2_11_Total.ToString("F0")
                End With
                retValue.Add(data1)
            End If

            ' The returned array is a new copy of the list, so changes the caller makes to it do
            ' not reach any shared state.
            Return retValue.ToArray

        Catch ex As Exception
            MessageBox.Show("getAbatementAmount_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' As in the other builders, failure produces a message box and a possibly short array
            ' instead of an exception.
            Return retValue.ToArray
        End Try
    End Function

#End Region

End Class

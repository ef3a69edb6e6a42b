Imports System.ComponentModel
Partial Public Class clsPartB1 : Implements INotifyPropertyChanged


#Region "Start v4 implementation"

    ''' <summary>
    ''' Produces row 1.1, the value of services, as a payable array. For Monthly the array holds
    ''' seven entries in the order AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar, then Total.
    ''' Otherwise it holds AprOct, JulJan, then Total. The caller receives the entries in exactly
    ''' this order, because they come from the list in the order they were added.
    ''' </summary>
    Public Function v4_getServiceGrossAmount() As V4.T_GENERAL_DATA_PAYABLE()
        ' The list is declared outside the Try so that the Catch block can still return whatever
        ' was added before a failure.
        Dim lstType As New System.Collections.Generic.List(Of V4.T_GENERAL_DATA_PAYABLE)
        Try
            ' One variable is reused for every entry, but each block first assigns a fresh New
            ' instance. Without that, every Add would store the same object and all entries would
            ' end up holding the last values written.
            Dim itemt As V4.T_GENERAL_DATA_PAYABLE = Nothing
            '1.1 value of services
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' Monthly branch: six period entries, each taking the next of the First..Sixth
                ' properties, followed by the Total entry.
                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    ' Under the XmlSerializer "Specified" convention, only members whose flag is
                    ' True are written. Period entries therefore carry Duration and leave
                    ' Description out.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" formats the value in fixed-point with no decimal places, so a value of
                    ' 1234.6 is sent as "1235" and 1234.4 as "1234".
                    .Value = Me.B1_1_First.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_1_Second.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_1_Third.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_1_Fourth.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_1_Fifth.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_1_Sixth.ToString("F0")
                End With
                lstType.Add(itemt)
                ' The Total entry swaps the flags: Duration is marked unspecified and Description
                ' is set to Total, so this entry is identified by its description instead of a
                ' period.
                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    ' The total comes straight from the B1_1_Total property. It is not summed from
                    ' the entries above, so it matches them only if that property is kept
                    ' consistent elsewhere.
                    .Value = Me.B1_1_Total.ToString("F0")
                End With
                lstType.Add(itemt)
            Else
                ' Any period value other than Monthly, not just one specific alternative, lands
                ' here and produces three entries.
                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_1_First.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    ' In this branch the Second property maps to JulJan, not MayNov as it does in
                    ' the Monthly branch. First and Second therefore fill the two half-yearly
                    ' columns.
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_1_Second.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B1_1_Total.ToString("F0")
                End With
                lstType.Add(itemt)
            End If

            ' Converts the accumulated list to a new array on the success path. An empty array is
            ' impossible here, since both branches add at least three entries.
            Return lstType.ToArray
        Catch ex As Exception
            ' The exception is swallowed after the message is shown. If, for example, reading
            ' B1_1_Third throws in the Monthly branch, the caller silently receives a two-entry
            ' array (AprOct and MayNov) instead of seven.
            MessageBox.Show("getServiceGrossAmount " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstType.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Produces row 1.2, the amount received in advance, from the B1_2 properties. It follows
    ''' exactly the same layout and period mapping as the 1.1 function, so the two arrays line up
    ''' column by column.
    ''' </summary>
    Public Function v4_getAmountReceivedAdvance() As V4.T_GENERAL_DATA_PAYABLE()
        Dim lstType As New System.Collections.Generic.List(Of V4.T_GENERAL_DATA_PAYABLE)
        Try
            Dim itemt As V4.T_GENERAL_DATA_PAYABLE = Nothing
            '1.2 amount received in advance
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' Monthly: seven entries built from B1_2_First through B1_2_Sixth plus B1_2_Total,
                ' each value rounded to a whole number by "F0".
                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_2_First.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_2_Second.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_2_Third.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_2_Fourth.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_2_Fifth.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_2_Sixth.ToString("F0")
                End With
                lstType.Add(itemt)
                ' The closing Total entry is identified by Description rather than Duration. Its
                ' Duration field is left at its default and, with DurationSpecified False, is not
                ' serialized.
                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B1_2_Total.ToString("F0")
                End With
                lstType.Add(itemt)
            Else
                ' Non-monthly: AprOct from B1_2_First, JulJan from B1_2_Second, then the total,
                ' giving a three-element array.
                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_2_First.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_2_Second.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B1_2_Total.ToString("F0")
                End With
                lstType.Add(itemt)
            End If
            Return lstType.ToArray
        Catch ex As Exception
            ' The message prefix names the function without its v4_ prefix. The Information icon
            ' is shown even though this reports an exception, and no error reaches the caller.
            MessageBox.Show("getAmountReceivedAdvance " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstType.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Produces row 1.3 from the B1_3 properties, in the same seven-entry or three-entry shape as
    ''' the rows before it. Which shape is used depends only on whether m_ReturnUnitPeriod equals
    ''' Monthly.
    ''' </summary>
    Public Function v4_getAmountRule6_1Proviso() As V4.T_GENERAL_DATA_PAYABLE()
        Dim lstType As New System.Collections.Generic.List(Of V4.T_GENERAL_DATA_PAYABLE)
        Try
            Dim itemt As V4.T_GENERAL_DATA_PAYABLE = Nothing
            '1.3
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' The six monthly entries run in a fixed order. Keeping First with AprOct through
                ' Sixth with SepMar matters because the array order is the order the entries are
                ' emitted.
                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_3_First.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_3_Second.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_3_Third.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_3_Fourth.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_3_Fifth.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_3_Sixth.ToString("F0")
                End With
                lstType.Add(itemt)
                ' The total is written from B1_3_Total as given, after rounding. For example, a
                ' total of 999.5 and parts that sum to 999 are not reconciled here.
                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B1_3_Total.ToString("F0")
                End With
                lstType.Add(itemt)
            Else
                ' Half-yearly layout: only the First and Second properties are used. Any values in
                ' Third through Sixth are ignored in this branch.
                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_3_First.ToString("F0")
                End With
                lstType.Add(itemt)

                ' B1_3_Second is placed under JulJan, the second half-yearly column, so the MayNov
                ' slot never appears for non-monthly returns.
                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_3_Second.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B1_3_Total.ToString("F0")
                End With
                lstType.Add(itemt)
            End If

            Return lstType.ToArray
        Catch ex As Exception
            ' If an exception occurs, the partial list built so far is returned. A failure on the
            ' very first property gives an empty array.
            MessageBox.Show("getAmountRule6_1Proviso " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstType.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Produces row 1.4 from the B1_4 properties with the same entry structure, so all five
    ''' functions return arrays of equal length for the same return period.
    ''' </summary>
    Public Function v4_getAmountTaxProvidedServices() As V4.T_GENERAL_DATA_PAYABLE()
        Dim lstType As New System.Collections.Generic.List(Of V4.T_GENERAL_DATA_PAYABLE)
        Try
            Dim itemt As V4.T_GENERAL_DATA_PAYABLE = Nothing
            '1.4
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' Each monthly period entry sets DurationSpecified True and DescriptionSpecified
                ' False, so only the period and the value are serialized for it.
                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_4_First.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_4_Second.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_4_Third.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_4_Fourth.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_4_Fifth.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_4_Sixth.ToString("F0")
                End With
                lstType.Add(itemt)
                ' The total entry for row 1.4 is appended last. With the reused variable, a new
                ' instance here is essential so that the SepMar entry already in the list is not
                ' overwritten.
                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B1_4_Total.ToString("F0")
                End With
                lstType.Add(itemt)
            Else
                ' For any non-Monthly period the result is three entries: AprOct, JulJan and
                ' Total.
                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_4_First.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_4_Second.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B1_4_Total.ToString("F0")
                End With
                lstType.Add(itemt)
            End If
            Return lstType.ToArray
        Catch ex As Exception
            ' Displays a modal message box, so a failure here pauses the caller until the user
            ' closes it. Execution then continues with the partially filled array.
            MessageBox.Show("getAmountTaxProvidedServices " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstType.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Produces row 1.5, the money equivalent of non-money consideration, from the B1_5 properties.
    ''' It uses the same period mapping, rounding and error handling as the other four row builders.
    ''' </summary>
    Public Function v4_getMoneyEquivalentNonMoneyConsideration() As V4.T_GENERAL_DATA_PAYABLE()
        Dim lstType As New System.Collections.Generic.List(Of V4.T_GENERAL_DATA_PAYABLE)
        Try
            Dim itemt As V4.T_GENERAL_DATA_PAYABLE = Nothing
            '1.5
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' Monthly: entries are built in AprOct to SepMar order from B1_5_First to
                ' B1_5_Sixth, each rounded to zero decimals.
                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_5_First.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_5_Second.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_5_Third.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_5_Fourth.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_5_Fifth.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_5_Sixth.ToString("F0")
                End With
                lstType.Add(itemt)
                ' As in the other rows, the total is marked by Description Total with Duration
                ' left unspecified, and it is taken directly from B1_5_Total.
                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B1_5_Total.ToString("F0")
                End With
                lstType.Add(itemt)
            Else
                ' Non-monthly: B1_5_First goes to AprOct and B1_5_Second to JulJan. The remaining
                ' period properties are not read.
                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_5_First.ToString("F0")
                End With
                lstType.Add(itemt)

                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .Duration = V4.T_GENERAL_DATA_PAYABLEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.B1_5_Second.ToString("F0")
                End With
                lstType.Add(itemt)

                ' Closing Total entry for the half-yearly layout, built the same way as in the
                ' monthly branch.
                itemt = New V4.T_GENERAL_DATA_PAYABLE
                With itemt
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_PAYABLEDescription.Total
                    .DescriptionSpecified = True
                    .Value = Me.B1_5_Total.ToString("F0")
                End With
                lstType.Add(itemt)
            End If
            ' On success the array holds seven entries for Monthly and three otherwise, matching
            ' the other row builders for the same period setting.
            Return lstType.ToArray
        Catch ex As Exception
            ' Reports the failure by the function name and swallows the exception. The caller
            ' cannot tell a short array from a complete one except by checking its length against
            ' the expected seven or three.
            MessageBox.Show("getMoneyEquivalentNonMoneyConsideration " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstType.ToArray
        End Try
    End Function

#End Region

End Class

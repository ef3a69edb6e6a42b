' Turns this part's figures into arrays of ST3V3 general-data rows for XML output, and exposes its
' per-cell Double inputs as properties that report changes. Each get..._Ver3 builder picks its row
' layout from m_ReturnUnitPeriod. A monthly return gets JulJan, AugFeb and SepMar rows from the
' Fourth, Fifth and Sixth cells of one F series, followed by a Total row; any other period gets
' one JulJan row from the Second cell, followed by Total. The property setters store the value,
' set m_Changed, raise PropertyChanged and call ReCalculate unless IsBusyInCalculating is set.
' Builders catch every error, show it in a message box and return the rows finished before the
' failure.
Partial Public Class clsPartF
    Implements System.ComponentModel.INotifyPropertyChanged
    ''' <summary>
    ''' Builds the F5 rows. Monthly gives four rows in this order: JulJan from F5_Fourth, AugFeb
    ''' from F5_Fifth, SepMar from F5_Sixth, then Total from F5_Total. Any other period gives two
    ''' rows: JulJan from F5_Second, then Total from F5_Total. Every value is a whole-number string.
    ''' </summary>
    Public Function getExcessPaidEarlierAdjusts4A_Ver3() As ST3V3.T_GENERAL_DATA_ONE()

        ' Rows build up in a list rather than a fixed array, so the Catch block can still hand
        ' back whatever was finished before an exception.
        Dim oCol As New List(Of ST3V3.T_GENERAL_DATA_ONE)

        Try
            ' One variable is reused, but each row gets a fresh New instance before being filled
            ' and added. Without the New, every list entry would point at the same object and end
            ' up holding the last values.
            Dim oRow As ST3V3.T_GENERAL_DATA_ONE = Nothing

            'update 16
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then


                oRow = New ST3V3.T_GENERAL_DATA_ONE()
                With oRow
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    ' Duration is a value-type enum, so XmlSerializer writes it only when
                    ' DurationSpecified is True. Leaving the flag False would drop the period from
                    ' the output even though Duration is set.
                    .DurationSpecified = True
                    ' Clearing DescriptionSpecified keeps period rows from carrying a Description
                    ' element, so only the Total row has one.
                    .DescriptionSpecified = False
                    ' F0 rounds the double to no decimal places. For example, 1234.6 becomes
                    ' "1235", 0.4 becomes "0" and -2.7 becomes "-3". The sign follows the current
                    ' culture's format settings.
                    .Value = F5_Fourth.ToString("F0")
                End With
                oCol.Add(oRow)

                oRow = New ST3V3.T_GENERAL_DATA_ONE()
                With oRow
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F5_Fifth.ToString("F0")
                End With
                oCol.Add(oRow)

                oRow = New ST3V3.T_GENERAL_DATA_ONE()
                With oRow
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F5_Sixth.ToString("F0")
                End With
                oCol.Add(oRow)

                oRow = New ST3V3.T_GENERAL_DATA_ONE()
                With oRow
                    ' The Total row is the mirror of the period rows: Duration is not serialized
                    ' and only Description Total is. The object's Duration still holds its default
                    ' enum value, but it is suppressed by this flag.
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = F5_Total.ToString("F0")
                End With
                oCol.Add(oRow)

            Else

                ' In the non-monthly layout the single JulJan row is taken from the Second cell,
                ' not the Fourth as in the monthly branch, so the two branches read different
                ' columns for the same Duration.
                oRow = New ST3V3.T_GENERAL_DATA_ONE()
                With oRow
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F5_Second.ToString("F0")
                End With
                oCol.Add(oRow)

                oRow = New ST3V3.T_GENERAL_DATA_ONE()
                With oRow
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = F5_Total.ToString("F0")
                End With
                oCol.Add(oRow)

            End If


            ' ToArray copies the list into a new array, so the caller's array is independent of
            ' oCol.
            Return (oCol.ToArray)

        Catch ex As Exception
            ' The error is shown and not rethrown, so callers cannot tell a failure from success
            ' except by the array's length. For example, if reading F5_Fifth throws in monthly
            ' mode, only the JulJan row comes back.
            MessageBox.Show("getExcessPaidEarlierAdjusts4A_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Return (oCol.ToArray)
        End Try

    End Function

    ''' <summary>
    ''' Same four-or-two row layout as the F5 builder above, read from the F6 cells: F6_Fourth,
    ''' F6_Fifth, F6_Sixth and F6_Total when monthly, otherwise F6_Second and F6_Total.
    ''' </summary>
    Public Function getExcessPaidEarlierAdjusts4C_Ver3() As ST3V3.T_GENERAL_DATA_ONE()
        Dim oCol As New List(Of ST3V3.T_GENERAL_DATA_ONE)

        Try
            Dim oRow As ST3V3.T_GENERAL_DATA_ONE = Nothing

            'update 16
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                oRow = New ST3V3.T_GENERAL_DATA_ONE()
                With oRow
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' As in every builder here, the monthly JulJan row comes from the Fourth cell
                    ' of the series.
                    .Value = F6_Fourth.ToString("F0")
                End With
                oCol.Add(oRow)

                oRow = New ST3V3.T_GENERAL_DATA_ONE()
                With oRow
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F6_Fifth.ToString("F0")
                End With
                oCol.Add(oRow)

                oRow = New ST3V3.T_GENERAL_DATA_ONE()
                With oRow
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F6_Sixth.ToString("F0")
                End With
                oCol.Add(oRow)

                oRow = New ST3V3.T_GENERAL_DATA_ONE()
                With oRow
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = F6_Total.ToString("F0")
                End With
                oCol.Add(oRow)

            Else

                oRow = New ST3V3.T_GENERAL_DATA_ONE()
                With oRow
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The Second cell supplies the only period row when the return is not monthly.
                    .Value = F6_Second.ToString("F0")
                End With
                oCol.Add(oRow)

                oRow = New ST3V3.T_GENERAL_DATA_ONE()
                With oRow
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = F6_Total.ToString("F0")
                End With
                oCol.Add(oRow)

            End If


            Return (oCol.ToArray)
        Catch ex As Exception
            ' Any exception is shown to the user and the rows built so far are returned, the same
            ' as in the other builders.
            MessageBox.Show("getExcessPaidEarlierAdjusts4A_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Return (oCol.ToArray)
        End Try
    End Function

    ''' <summary>
    ''' Builds the F7 rows with the shared layout: F7_Fourth, F7_Fifth and F7_Sixth plus F7_Total
    ''' when monthly, otherwise F7_Second plus F7_Total.
    ''' </summary>
    Public Function getBookGovtDeptAdjs_Ver3() As ST3V3.T_GENERAL_DATA_ONE()
        Dim oCol As New List(Of ST3V3.T_GENERAL_DATA_ONE)

        Try
            Dim oRow As ST3V3.T_GENERAL_DATA_ONE = Nothing

            'update 16
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                oRow = New ST3V3.T_GENERAL_DATA_ONE()
                With oRow
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F7_Fourth.ToString("F0")
                End With
                oCol.Add(oRow)

                oRow = New ST3V3.T_GENERAL_DATA_ONE()
                With oRow
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F7_Fifth.ToString("F0")
                End With
                oCol.Add(oRow)

                oRow = New ST3V3.T_GENERAL_DATA_ONE()
                With oRow
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F7_Sixth.ToString("F0")
                End With
                oCol.Add(oRow)

                oRow = New ST3V3.T_GENERAL_DATA_ONE()
                With oRow
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' Total comes straight from F7_Total and is not summed from the period rows
                    ' here, so it shows whatever that member holds.
                    .Value = F7_Total.ToString("F0")
                End With
                oCol.Add(oRow)

            Else

                oRow = New ST3V3.T_GENERAL_DATA_ONE()
                With oRow
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F7_Second.ToString("F0")
                End With
                oCol.Add(oRow)

                oRow = New ST3V3.T_GENERAL_DATA_ONE()
                With oRow
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = F7_Total.ToString("F0")
                End With
                oCol.Add(oRow)

            End If


            Return (oCol.ToArray)
        Catch ex As Exception
            MessageBox.Show("getBookGovtDeptAdjs_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Return (oCol.ToArray)
        End Try
    End Function
    ''' <summary>
    ''' Uses T_GENERAL_DATA_THREE, whose Duration and Description enums are separate types from
    ''' those of T_GENERAL_DATA_ONE, so these rows cannot go into the ONE arrays. Layout and source
    ''' cells follow the same pattern with the F8 series.
    ''' </summary>
    Public Function getTotalTaxPaids_Ver3() As ST3V3.T_GENERAL_DATA_THREE()

        Dim oCol As New List(Of ST3V3.T_GENERAL_DATA_THREE)

        Try
            Dim oRow As ST3V3.T_GENERAL_DATA_THREE = Nothing

            'update 16
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                oRow = New ST3V3.T_GENERAL_DATA_THREE()
                With oRow
                    ' The enum members must come from T_GENERAL_DATA_THREEDuration to match the
                    ' row type, even though the period names are the same as in the ONE builders.
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F8_Fourth.ToString("F0")
                End With
                oCol.Add(oRow)

                oRow = New ST3V3.T_GENERAL_DATA_THREE()
                With oRow
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F8_Fifth.ToString("F0")
                End With
                oCol.Add(oRow)

                oRow = New ST3V3.T_GENERAL_DATA_THREE()
                With oRow
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F8_Sixth.ToString("F0")
                End With
                oCol.Add(oRow)

                oRow = New ST3V3.T_GENERAL_DATA_THREE()
                With oRow
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = F8_Total.ToString("F0")
                End With
                oCol.Add(oRow)

            Else

                oRow = New ST3V3.T_GENERAL_DATA_THREE()
                With oRow
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = F8_Second.ToString("F0")
                End With
                oCol.Add(oRow)

                oRow = New ST3V3.T_GENERAL_DATA_THREE()
                With oRow
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    ' The non-monthly Total row comes from F8_Total, the same member the monthly
                    ' Total row uses.
                    .Value = F8_Total.ToString("F0")
                End With
                oCol.Add(oRow)

            End If

            ' Returns two or four rows on success, depending on the period.
            Return (oCol.ToArray)

        Catch ex As Exception
            MessageBox.Show("getTotalTaxPaids_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Return (oCol.ToArray)
        End Try

    End Function
    Public Event SHECessCenvatCreditChanged As SHECessCenvatCreditChangedEventHandler
    Public Event CashPaymentRowChanged As CashPaymentRowChangedEventHandler

    ''' <summary>
    ''' A Boolean switch with the same change-guarded setter as the numeric cells. Toggling it marks
    ''' the part changed, notifies bound controls and recalculates.
    ''' </summary>
    Public Property AutoFillF1Row() As Boolean
        Get
            Return m_AutoFillF1Row
        End Get
        Set(ByVal value As Boolean)
            ' VB reads this as (m_AutoFillF1Row = value) = False, so the body runs only when the
            ' new value differs. Assigning the current value does nothing at all, not even a
            ' PropertyChanged.
            If m_AutoFillF1Row = value = False Then
                m_AutoFillF1Row = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoFillF1Row"))
                ' ReCalculate is skipped while IsBusyInCalculating is True, so assignments made
                ' during a calculation do not start a nested one.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Holds a clsReturnRow reference and, unlike the cells, does not report its changes through
    ''' PropertyChanged.
    ''' </summary>
    Public Property SHECessPayableTotalRow() As clsReturnRow
        Get
            Return m_SHECessPayableTotalRow
        End Get
        Set(ByVal value As clsReturnRow)
            ' This setter has no equality check, sets no m_Changed flag and raises no
            ' PropertyChanged. Assigning the same row again still triggers ReCalculate, and bound
            ' controls are not told of the change.
            m_SHECessPayableTotalRow = value
            If IsBusyInCalculating = False Then ReCalculate()
        End Set
    End Property

    ''' <summary>
    ''' The F-cell properties from here on share one setter shape: store the value, mark m_Changed,
    ''' notify under the matching name, then recalculate.
    ''' </summary>
    Public Property F1_First() As Double
        Get
            Return m_F1_First
        End Get
        Set(ByVal value As Double)
            ' Double comparison is exact, so 0.1 + 0.2 against a stored 0.3 counts as a change.
            ' NaN never equals itself, so assigning NaN always counts as a change and runs the
            ' whole sequence again.
            If m_F1_First = value = False Then
                m_F1_First = value
                ' m_Changed is only ever set to True here; nothing in this setter clears it.
                m_Changed = True
                ' The name string must match the property name exactly, or bound controls keep
                ' showing the old value.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F1_First"))
                ' Each changed cell triggers its own ReCalculate while IsBusyInCalculating is
                ' False. Setting five cells in a row therefore recalculates five times.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    Public Property F2_First() As Double
        Get
            Return m_F2_First
        End Get
        Set(ByVal value As Double)
            If m_F2_First = value = False Then
                m_F2_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F2_First"))
                ' Same guard as above: an unchanged value neither marks the part dirty nor
                ' recalculates.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    Public Property F3_First() As Double
        Get
            Return m_F3_First
        End Get
        Set(ByVal value As Double)
            If m_F3_First = value = False Then
                m_F3_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F3_First"))
                ' Recalculation runs after PropertyChanged, so handlers of that event see the new
                ' value before ReCalculate has run.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    Public Property F4_First() As Double
        Get
            Return m_F4_First
        End Get
        Set(ByVal value As Double)
            If m_F4_First = value = False Then
                m_F4_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F4_First"))
                ' Skipped while a calculation is flagged busy, like every setter in this set.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    Public Property F5_First() As Double
        Get
            Return m_F5_First
        End Get
        Set(ByVal value As Double)
            If m_F5_First = value = False Then
                m_F5_First = value
                m_Changed = True
                ' A copy-pasted setter must also change the string here; a stale name would notify
                ' the wrong property.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F5_First"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    Public Property F6_First() As Double
        Get
            Return m_F6_First
        End Get
        Set(ByVal value As Double)
            If m_F6_First = value = False Then
                m_F6_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F6_First"))
                ' Recalculation follows the notification, as for the other cells.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    Public Property F7_First() As Double
        Get
            Return m_F7_First
        End Get
        Set(ByVal value As Double)
            If m_F7_First = value = False Then
                m_F7_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F7_First"))
                ' Same order as the other cells: store, flag, notify, recalculate.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    Public Property F8_First() As Double
        Get
            Return m_F8_First
        End Get
        Set(ByVal value As Double)
            If m_F8_First = value = False Then
                m_F8_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F8_First"))
                ' An unchanged assignment returns here without side effects.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    ''' <summary>
    ''' The Second column begins here. For the F5 to F8 series, this column supplies the only period
    ''' row when the return is not monthly.
    ''' </summary>
    Public Property F1_Second() As Double
        Get
            Return m_F1_Second
        End Get
        Set(ByVal value As Double)
            If m_F1_Second = value = False Then
                m_F1_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F1_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    Public Property F2_Second() As Double
        Get
            Return m_F2_Second
        End Get
        Set(ByVal value As Double)
            If m_F2_Second = value = False Then
                m_F2_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F2_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    Public Property F3_Second() As Double
        Get
            Return m_F3_Second
        End Get
        Set(ByVal value As Double)
            If m_F3_Second = value = False Then
                m_F3_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F3_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    Public Property F4_Second() As Double
        Get
            Return m_F4_Second
        End Get
        Set(ByVal value As Double)
            If m_F4_Second = value = False Then
                m_F4_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F4_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    ''' <summary>
    ''' getExcessPaidEarlierAdjusts4A_Ver3 reads F5_Second for its single JulJan row when the period
    ''' is not monthly.
    ''' </summary>
    Public Property F5_Second() As Double
        Get
            Return m_F5_Second
        End Get
        Set(ByVal value As Double)
            If m_F5_Second = value = False Then
                m_F5_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F5_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    ''' <summary>
    ''' getExcessPaidEarlierAdjusts4C_Ver3 reads F6_Second in its non-monthly branch.
    ''' </summary>
    Public Property F6_Second() As Double
        Get
            Return m_F6_Second
        End Get
        Set(ByVal value As Double)
            If m_F6_Second = value = False Then
                m_F6_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F6_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    ''' <summary>
    ''' getBookGovtDeptAdjs_Ver3 reads F7_Second in its non-monthly branch.
    ''' </summary>
    Public Property F7_Second() As Double
        Get
            Return m_F7_Second
        End Get
        Set(ByVal value As Double)
            If m_F7_Second = value = False Then
                m_F7_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F7_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    ''' <summary>
    ''' getTotalTaxPaids_Ver3 reads F8_Second in its non-monthly branch.
    ''' </summary>
    Public Property F8_Second() As Double
        Get
            Return m_F8_Second
        End Get
        Set(ByVal value As Double)
            If m_F8_Second = value = False Then
                m_F8_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F8_Second"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    ''' <summary>
    ''' The Third column uses the same change-guarded setter.
    ''' </summary>
    Public Property F1_Third() As Double
        Get
            Return m_F1_Third
        End Get
        Set(ByVal value As Double)
            If m_F1_Third = value = False Then
                m_F1_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F1_Third"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    Public Property F2_Third() As Double
        Get
            Return m_F2_Third
        End Get
        Set(ByVal value As Double)
            If m_F2_Third = value = False Then
                m_F2_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F2_Third"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    Public Property F3_Third() As Double
        Get
            Return m_F3_Third
        End Get
        Set(ByVal value As Double)
            If m_F3_Third = value = False Then
                m_F3_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F3_Third"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    Public Property F4_Third() As Double
        Get
            Return m_F4_Third
        End Get
        Set(ByVal value As Double)
            If m_F4_Third = value = False Then
                m_F4_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F4_Third"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    Public Property F5_Third() As Double
        Get
            Return m_F5_Third
        End Get
        Set(ByVal value As Double)
            ' Exact comparison, as with every Double cell: a difference in the last bit still
            ' counts as a change.
            If m_F5_Third = value = False Then
                m_F5_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F5_Third"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    Public Property F6_Third() As Double
        Get
            Return m_F6_Third
        End Get
        Set(ByVal value As Double)
            If m_F6_Third = value = False Then
                m_F6_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F6_Third"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    Public Property F7_Third() As Double
        Get
            Return m_F7_Third
        End Get
        Set(ByVal value As Double)
            If m_F7_Third = value = False Then
                m_F7_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F7_Third"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    Public Property F8_Third() As Double
        Get
            Return m_F8_Third
        End Get
        Set(ByVal value As Double)
            If m_F8_Third = value = False Then
                m_F8_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F8_Third"))
                ' Recalculates only when not already busy.
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property


    ''' <summary>
    ''' The Fourth column begins here. For F5 to F8, the builders above read this column for the
    ''' JulJan row when the return is monthly.
    ''' </summary>
    Public Property F1_Fourth() As Double
        Get
            Return m_F1_Fourth
        End Get
        Set(ByVal value As Double)
            If m_F1_Fourth = value = False Then
                m_F1_Fourth = value
                m_Changed = True
                ' Notification uses the exact property name, as in every other setter.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("F1_Fourth"))
                If IsBusyInCalculating = False Then ReCalculate()
            End If
        End Set
    End Property

End Class

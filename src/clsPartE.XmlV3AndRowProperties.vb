' Exposes the E section's editable cells as change-notifying properties and turns the E5 to E8
' values into arrays of ST3V3 period rows for XML serialization. Every numeric and Boolean setter
' follows one sequence: ignore an unchanged value, store it, set m_Changed, raise PropertyChanged,
' then call ReCalculate unless IsBusyInCalculating is set. EduCessPayableTotalRow is the one
' setter that skips the comparison, the flag and the event. The four get..._Ver3 builders branch
' on m_ReturnUnitPeriod. A Monthly return yields three dated rows from the Fourth, Fifth and Sixth
' cells plus a Total row, and any other period yields one dated row from the Second cell plus a
' Total row.
Imports System.Xml.Serialization


Partial Public Class clsPartE
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "E1"

    ''' <summary>
    ''' Boolean switch stored in m_AutoFillE1Row. Toggling it counts as an edit, so it marks the
    ''' part changed and reruns the calculation just as the numeric cells do.
    ''' </summary>
    Public Property AutoFillE1Row() As Boolean
        Get
            Return m_AutoFillE1Row
        End Get
        Set(ByVal value As Boolean)
            ' Skipping equal values means assigning True twice produces one notification and one
            ' recalculation, not two.
            If m_AutoFillE1Row <> value Then
                m_AutoFillE1Row = value
                ' These setters only ever set m_Changed to True and never clear it, so it stays
                ' True until code outside these properties resets it.
                m_Changed = True
                ' The event fires before ReCalculate, so a listener sees the new value of this
                ' property while anything recalculated from it still holds the old result.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoFillE1Row"))
                ' IsBusyInCalculating guards against re-entry. If this setter is reached during a
                ' recalculation, the value is stored and announced but no nested ReCalculate
                ' starts.
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
#End Region
#Region "E2"

    ''' <summary>
    ''' Holds a clsReturnRow reference rather than a number. The setter stores it without
    ''' comparison, so reassigning the same object still reruns ReCalculate. It neither marks
    ''' m_Changed nor raises PropertyChanged.
    ''' </summary>
    Public Property EduCessPayableTotalRow() As clsReturnRow
        Get
            Return m_EduCessPayableTotalRow
        End Get
        Set(ByVal value As clsReturnRow)
            m_EduCessPayableTotalRow = value
            ' Assigning Nothing is stored as is and still triggers ReCalculate when not busy.
            If IsBusyInCalculating = False Then
                ReCalculate()
            End If
        End Set
    End Property
#End Region

#Region "E1_E8"
    ''' <summary>
    ''' Builds the ST3V3 rows for the E5 cells. Example: Monthly with E5_Fourth = 1200.4, E5_Fifth =
    ''' 0, E5_Sixth = 350.6 and E5_Total = 1551 gives the values "1200", "0", "351", "1551", tagged
    ''' JulJan, AugFeb, SepMar and Total.
    ''' </summary>
    Public Function getExcessPaidEarlierAdjusts4A_Ver3() As ST3V3.T_GENERAL_DATA_ONE()
        ' Rows are collected in a list so the method can still return whatever was built if an
        ' exception stops it part way.
        Dim objItems As New List(Of ST3V3.T_GENERAL_DATA_ONE)
        Try
            Dim objItem As ST3V3.T_GENERAL_DATA_ONE = Nothing

            ' Only the Monthly value selects the four-row layout. Every other enReturnUnitPeriod
            ' value falls through to the two-row layout in the Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then


                ' A fresh object is created for each row because the list stores references.
                ' Reusing one instance would make every entry point at the last row written.
                objItem = New ST3V3.T_GENERAL_DATA_ONE()
                With objItem
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    ' XmlSerializer treats a Boolean member named after another member plus
                    ' Specified as the switch for emitting that member, so dated rows emit
                    ' Duration and omit Description.
                    .DescriptionSpecified = False
                    ' F0 formats with no decimal places and rounds the fraction, so 1200.4 becomes
                    ' "1200" and 1200.6 becomes "1201".
                    .Value = E5_Fourth.ToString("F0")
                End With
                objItems.Add(objItem)

                objItem = New ST3V3.T_GENERAL_DATA_ONE()
                With objItem
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E5_Fifth.ToString("F0")
                End With
                objItems.Add(objItem)

                objItem = New ST3V3.T_GENERAL_DATA_ONE()
                With objItem
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E5_Sixth.ToString("F0")
                End With
                objItems.Add(objItem)

                objItem = New ST3V3.T_GENERAL_DATA_ONE()
                With objItem
                    ' The Total row is the mirror image. Duration is suppressed and Description
                    ' carries the Total marker, so the serialized row is told apart from the
                    ' period rows by which member is present.
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = E5_Total.ToString("F0")
                End With
                objItems.Add(objItem)


            Else
                ' A non-monthly return reports a single period tagged JulJan, whose amount comes
                ' from E5_Second rather than from any of the Fourth to Sixth cells.
                objItem = New ST3V3.T_GENERAL_DATA_ONE()
                With objItem
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E5_Second.ToString("F0")
                End With
                objItems.Add(objItem)

                objItem = New ST3V3.T_GENERAL_DATA_ONE()
                With objItem
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = E5_Total.ToString("F0")
                End With
                objItems.Add(objItem)

            End If
        Catch ex As Exception
            ' An exception is reported in a message box instead of being rethrown, so the caller
            ' still receives an array holding only the rows added before the failure.
            MessageBox.Show("getExcessPaidEarlierAdjusts4A_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

        ' ToArray produces the array shape the ST3V3 types expect. It has four elements on the
        ' Monthly path and two otherwise, unless an exception cut the build short.
        Return objItems.ToArray()
    End Function
    ''' <summary>
    ''' Uses the same layout as the E5 builder but is fed from the E6 cells. It reads E6_Fourth to
    ''' E6_Sixth and E6_Total for Monthly, and E6_Second and E6_Total otherwise.
    ''' </summary>
    Public Function getExcessPaidEarlierAdjusts4C_Ver3() As ST3V3.T_GENERAL_DATA_ONE()
        Dim objItems As New List(Of ST3V3.T_GENERAL_DATA_ONE)
        Try
            Dim objItem As ST3V3.T_GENERAL_DATA_ONE = Nothing

            ' Branching on the same field as the E5 builder means that, for a given return, the E5
            ' and E6 arrays describe the same periods in the same order.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                objItem = New ST3V3.T_GENERAL_DATA_ONE()
                With objItem
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E6_Fourth.ToString("F0")
                End With
                objItems.Add(objItem)

                objItem = New ST3V3.T_GENERAL_DATA_ONE()
                With objItem
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E6_Fifth.ToString("F0")
                End With
                objItems.Add(objItem)

                objItem = New ST3V3.T_GENERAL_DATA_ONE()
                With objItem
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E6_Sixth.ToString("F0")
                End With
                objItems.Add(objItem)

                objItem = New ST3V3.T_GENERAL_DATA_ONE()
                With objItem
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = E6_Total.ToString("F0")
                End With
                objItems.Add(objItem)

            Else
                ' Example: a non-Monthly return with E6_Second = 0 and E6_Total = 0 still yields
                ' two rows, each with the value "0". No row is dropped for a zero amount.
                objItem = New ST3V3.T_GENERAL_DATA_ONE()
                With objItem
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E6_Second.ToString("F0")
                End With
                objItems.Add(objItem)

                objItem = New ST3V3.T_GENERAL_DATA_ONE()
                With objItem
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = E6_Total.ToString("F0")
                End With
                objItems.Add(objItem)

            End If

        Catch ex As Exception
            MessageBox.Show("getExcessPaidEarlierAdjusts4A_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
        Return objItems.ToArray()
    End Function
    ''' <summary>
    ''' Produces the E7 rows with the identical pattern. It reads E7_Fourth, E7_Fifth, E7_Sixth and
    ''' E7_Total for Monthly returns, and E7_Second with E7_Total otherwise.
    ''' </summary>
    Public Function getBookGovtDeptAdjs_Ver3() As ST3V3.T_GENERAL_DATA_ONE()
        Dim objItems As New List(Of ST3V3.T_GENERAL_DATA_ONE)
        Try
            Dim objItem As ST3V3.T_GENERAL_DATA_ONE = Nothing

            ' Each value is rounded on its own, so the dated strings need not add up to the Total
            ' string. Example: E7_Fourth = 99.6, E7_Fifth = 99.6, E7_Sixth = 0 and E7_Total =
            ' 199.2 give "100", "100", "0" and "199".
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                objItem = New ST3V3.T_GENERAL_DATA_ONE()
                With objItem
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E7_Fourth.ToString("F0")
                End With
                objItems.Add(objItem)

                objItem = New ST3V3.T_GENERAL_DATA_ONE()
                With objItem
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E7_Fifth.ToString("F0")
                End With
                objItems.Add(objItem)

                objItem = New ST3V3.T_GENERAL_DATA_ONE()
                With objItem
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E7_Sixth.ToString("F0")
                End With
                objItems.Add(objItem)

                objItem = New ST3V3.T_GENERAL_DATA_ONE()
                With objItem
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = E7_Total.ToString("F0")
                End With
                objItems.Add(objItem)

            Else
                ' The single dated row is still tagged JulJan, matching the E5 and E6 builders, so
                ' all three arrays line up for non-monthly returns.
                objItem = New ST3V3.T_GENERAL_DATA_ONE()
                With objItem
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E7_Second.ToString("F0")
                End With
                objItems.Add(objItem)

                objItem = New ST3V3.T_GENERAL_DATA_ONE()
                With objItem
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = E7_Total.ToString("F0")
                End With
                objItems.Add(objItem)

            End If
        Catch ex As Exception
            MessageBox.Show("getBookGovtDeptAdjs_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
        Return objItems.ToArray()
    End Function

    ''' <summary>
    ''' Works like the other builders but returns ST3V3.T_GENERAL_DATA_THREE rows. Their Duration
    ''' and Description enums are separate types from the T_GENERAL_DATA_ONE ones, so the members
    ''' must come from the THREE enums even though the names match.
    ''' </summary>
    Public Function getTotalTaxPaids_Ver3() As ST3V3.T_GENERAL_DATA_THREE()
        Dim objItems As New List(Of ST3V3.T_GENERAL_DATA_THREE)
        Try
            Dim objItem As ST3V3.T_GENERAL_DATA_THREE = Nothing

            ' Monthly: E8_Fourth, E8_Fifth and E8_Sixth feed the JulJan, AugFeb and SepMar rows,
            ' then E8_Total feeds the Total row.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                objItem = New ST3V3.T_GENERAL_DATA_THREE()
                With objItem
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E8_Fourth.ToString("F0")
                End With
                objItems.Add(objItem)

                objItem = New ST3V3.T_GENERAL_DATA_THREE()
                With objItem
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E8_Fifth.ToString("F0")
                End With
                objItems.Add(objItem)

                objItem = New ST3V3.T_GENERAL_DATA_THREE()
                With objItem
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E8_Sixth.ToString("F0")
                End With
                objItems.Add(objItem)

                objItem = New ST3V3.T_GENERAL_DATA_THREE()
                With objItem
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = E8_Total.ToString("F0")
                End With
                objItems.Add(objItem)

            Else
                ' Non-monthly: E8_Second becomes the only dated row, followed by the E8_Total row.
                objItem = New ST3V3.T_GENERAL_DATA_THREE()
                With objItem
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = E8_Second.ToString("F0")
                End With
                objItems.Add(objItem)

                objItem = New ST3V3.T_GENERAL_DATA_THREE()
                With objItem
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = E8_Total.ToString("F0")
                End With
                objItems.Add(objItem)

            End If
        Catch ex As Exception
            ' As in the other builders, the error is shown rather than propagated, and the rows
            ' already added are still returned.
            MessageBox.Show("getTotalTaxPaids_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
        Return objItems.ToArray()
    End Function

#End Region

#Region "E1-E8"


    ''E1_First
    Public Property E1_First() As Double
        Get
            ' Each cell is a plain Double backed by its m_ field. The getter returns the stored
            ' value without starting any calculation.
            Return m_E1_First
        End Get
        Set(ByVal value As Double)
            ' The comparison is exact, so replacing 1200 with 1200.0000001 counts as a change. A
            ' NaN assignment always counts too, because NaN compares unequal to itself.
            If m_E1_First <> value Then
                m_E1_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E1_First"))
                If IsBusyInCalculating = False Then
                    ' ReCalculate is called synchronously, so the setter returns only after it has
                    ' finished.
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''E2_First
    Public Property E2_First() As Double
        Get
            Return m_E2_First
        End Get
        Set(ByVal value As Double)
            If m_E2_First <> value Then
                m_E2_First = value
                m_Changed = True
                ' The property name passed to PropertyChangedEventArgs is a literal string. It has
                ' to match the property name exactly, or listeners watching E2_First are not told
                ' of the change.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E2_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''E3_First
    Public Property E3_First() As Double
        Get
            Return m_E3_First
        End Get
        Set(ByVal value As Double)
            If m_E3_First <> value Then
                m_E3_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E3_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''E4_First
    Public Property E4_First() As Double
        Get
            Return m_E4_First
        End Get
        Set(ByVal value As Double)
            If m_E4_First <> value Then
                m_E4_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E4_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''E5_First
    Public Property E5_First() As Double
        Get
            Return m_E5_First
        End Get
        Set(ByVal value As Double)
            If m_E5_First <> value Then
                m_E5_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E5_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''E6_First
    Public Property E6_First() As Double
        Get
            Return m_E6_First
        End Get
        Set(ByVal value As Double)
            If m_E6_First <> value Then
                m_E6_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E6_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''E7_First
    Public Property E7_First() As Double
        Get
            Return m_E7_First
        End Get
        Set(ByVal value As Double)
            If m_E7_First <> value Then
                m_E7_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E7_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''E8_First
    Public Property E8_First() As Double
        Get
            Return m_E8_First
        End Get
        Set(ByVal value As Double)
            If m_E8_First <> value Then
                m_E8_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E8_First"))
                ' Same sequence as E1_First: store the value, flag the change, notify listeners,
                ' then recalculate when IsBusyInCalculating is False.
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property


    ''E1_Second
    Public Property E1_Second() As Double
        Get
            Return m_E1_Second
        End Get
        Set(ByVal value As Double)
            ' The get..._Ver3 builders read the Second cells of rows E5 to E8 for non-monthly
            ' returns. For those rows, a change to a Second cell alters the single JulJan value
            ' the arrays carry.
            If m_E1_Second <> value Then
                m_E1_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E1_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''E2_Second
    Public Property E2_Second() As Double
        Get
            Return m_E2_Second
        End Get
        Set(ByVal value As Double)
            If m_E2_Second <> value Then
                m_E2_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E2_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''E3_Second
    Public Property E3_Second() As Double
        Get
            Return m_E3_Second
        End Get
        Set(ByVal value As Double)
            If m_E3_Second <> value Then
                m_E3_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E3_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''E4_Second
    Public Property E4_Second() As Double
        Get
            Return m_E4_Second
        End Get
        Set(ByVal value As Double)
            If m_E4_Second <> value Then
                m_E4_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E4_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''E5_Second
    Public Property E5_Second() As Double
        Get
            Return m_E5_Second
        End Get
        Set(ByVal value As Double)
            ' On a non-monthly return, E5_Second supplies the JulJan value of
            ' getExcessPaidEarlierAdjusts4A_Ver3 the next time that array is built.
            If m_E5_Second <> value Then
                m_E5_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E5_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''E6_Second
    Public Property E6_Second() As Double
        Get
            Return m_E6_Second
        End Get
        Set(ByVal value As Double)
            If m_E6_Second <> value Then
                m_E6_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E6_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''E7_Second
    Public Property E7_Second() As Double
        Get
            Return m_E7_Second
        End Get
        Set(ByVal value As Double)
            If m_E7_Second <> value Then
                m_E7_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E7_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''E8_Second
    Public Property E8_Second() As Double
        Get
            Return m_E8_Second
        End Get
        Set(ByVal value As Double)
            ' E8_Second feeds the JulJan row of getTotalTaxPaids_Ver3 for non-monthly returns.
            If m_E8_Second <> value Then
                m_E8_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E8_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''E1_Third
    Public Property E1_Third() As Double
        Get
            Return m_E1_Third
        End Get
        Set(ByVal value As Double)
            ' Each cell setter calls ReCalculate separately. Filling several Third cells one after
            ' another therefore runs one recalculation per changed cell, unless
            ' IsBusyInCalculating is True while they are set.
            If m_E1_Third <> value Then
                m_E1_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E1_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''E2_Third
    Public Property E2_Third() As Double
        Get
            Return m_E2_Third
        End Get
        Set(ByVal value As Double)
            If m_E2_Third <> value Then
                m_E2_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E2_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''E3_Third
    Public Property E3_Third() As Double
        Get
            Return m_E3_Third
        End Get
        Set(ByVal value As Double)
            If m_E3_Third <> value Then
                m_E3_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E3_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''E4_Third
    Public Property E4_Third() As Double
        Get
            Return m_E4_Third
        End Get
        Set(ByVal value As Double)
            If m_E4_Third <> value Then
                m_E4_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E4_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''E5_Third
    Public Property E5_Third() As Double
        Get
            Return m_E5_Third
        End Get
        Set(ByVal value As Double)
            If m_E5_Third <> value Then
                m_E5_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E5_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''E6_Third
    Public Property E6_Third() As Double
        Get
            Return m_E6_Third
        End Get
        Set(ByVal value As Double)
            If m_E6_Third <> value Then
                m_E6_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E6_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''E7_Third
    Public Property E7_Third() As Double
        Get
            Return m_E7_Third
        End Get
        Set(ByVal value As Double)
            ' An unchanged value returns straight away, so writing identical data back neither
            ' sets m_Changed nor triggers a recalculation.
            If m_E7_Third <> value Then
                m_E7_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("E7_Third"))
                ' This call is skipped while IsBusyInCalculating is True, so a value written here
                ' during a recalculation is stored but does not start another one.
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

#End Region

End Class

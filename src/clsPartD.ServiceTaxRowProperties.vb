' Turns the part-D figures of a return into arrays of ST3V3 data items and keeps the grid-style
' row properties consistent with recalculation. The two `_Ver3` methods read the D7 and D8 column
' values. When the return period is monthly they emit three period entries plus a total; otherwise
' they emit one period entry plus a total. The remaining properties share one pattern. A setter
' stores the value, sets the m_Changed flag and raises PropertyChanged, then calls ReCalculate
' unless IsBusyInCalculating is True. The export methods read whatever values are stored at the
' moment they are called.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Resources

Partial Public Class clsPartD
    Implements System.ComponentModel.INotifyPropertyChanged
    


    ''26
    Public Function getBookGovtDeptAdjs_Ver3() As ST3V3.T_GENERAL_DATA_ONE()
        ' Builds the D7 row for export. A Monthly period yields four items: JulJan from D7_Fourth,
        ' AugFeb from D7_Fifth, SepMar from D7_Sixth, then a Total item. Any other period yields
        ' two items: JulJan from D7_Second, then Total.
        Dim mlstag As New List(Of ST3V3.T_GENERAL_DATA_ONE)
        Dim mitem As ST3V3.T_GENERAL_DATA_ONE
        ' On any exception the Catch shows a message and still returns the items added so far. A
        ' failure after the second Add in the monthly branch therefore returns a two-element
        ' array, not an empty one.
        Try
            mitem = Nothing
            ' Only the Monthly value takes this branch; every other value of m_ReturnUnitPeriod
            ' falls to the two-item Else branch. For example, with D7_Fourth=100.4,
            ' D7_Fifth=200.6, D7_Sixth=0 and D7_Total=301, the values written are "100", "201",
            ' "0" and "301".
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                mitem = New ST3V3.T_GENERAL_DATA_ONE
                With mitem
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    ' The xxxSpecified pairs follow the XmlSerializer convention for optional
                    ' members: Duration is emitted because DurationSpecified is True, and
                    ' Description is left out because DescriptionSpecified is False.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" formats with no decimal places and no group separators, so a value such
                    ' as 1234.56 becomes "1235". The number is rounded only in the text; D7_Fourth
                    ' itself keeps its fraction.
                    .Value = D7_Fourth.ToString("F0")
                End With
                mlstag.Add(mitem)

                mitem = New ST3V3.T_GENERAL_DATA_ONE
                With mitem
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D7_Fifth.ToString("F0")
                End With
                mlstag.Add(mitem)

                mitem = New ST3V3.T_GENERAL_DATA_ONE
                With mitem
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D7_Sixth.ToString("F0")
                End With
                mlstag.Add(mitem)

                mitem = New ST3V3.T_GENERAL_DATA_ONE
                With mitem
                    ' The total item reverses the flags: it carries a Description of Total and no
                    ' Duration. Each item sets exactly one of the two, so consumers can tell
                    ' period rows from the total row.
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' The total comes from D7_Total as stored and is not summed here. It may
                    ' differ from the sum of the rounded period strings, e.g. 100.4 + 200.4 rounds
                    ' to "100" + "200" while a total of 300.8 prints as "301".
                    .Value = D7_Total.ToString("F0")
                End With
                mlstag.Add(mitem)

            Else
                ' The non-monthly entry is labelled JulJan but its value is taken from the Second
                ' column, not the Fourth column used in the monthly branch.
                mitem = New ST3V3.T_GENERAL_DATA_ONE
                With mitem
                    .Duration = ST3V3.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D7_Second.ToString("F0")
                End With
                mlstag.Add(mitem)

                mitem = New ST3V3.T_GENERAL_DATA_ONE


                With mitem
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = D7_Total.ToString("F0")
                End With
                mlstag.Add(mitem)
            End If

            ' ToArray copies the list into a new array, so later changes to the list cannot reach
            ' the caller.
            Return mlstag.ToArray


        Catch ex As Exception
            MessageBox.Show("getBookGovtDeptAdjs_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return mlstag.ToArray
        End Try


    End Function


    ''28
    Public Function getTotalTaxPaids_Ver3() As ST3V3.T_GENERAL_DATA_THREE()
        ' Builds the D8 row the same way, using T_GENERAL_DATA_THREE items. Monthly gives the
        ' three periods from D8_Fourth, D8_Fifth and D8_Sixth plus D8_Total; otherwise it gives
        ' JulJan from D8_Second plus D8_Total.
        Dim mlstag As New List(Of ST3V3.T_GENERAL_DATA_THREE)
        Dim mitem As ST3V3.T_GENERAL_DATA_THREE
        Try
            mitem = Nothing
            ' The branch choice must stay in step with getBookGovtDeptAdjs_Ver3 so that both
            ' exported rows have the same number of period entries for a given return period.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                mitem = New ST3V3.T_GENERAL_DATA_THREE
                With mitem
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D8_Fourth.ToString("F0")
                End With
                mlstag.Add(mitem)

                mitem = New ST3V3.T_GENERAL_DATA_THREE
                With mitem
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D8_Fifth.ToString("F0")
                End With
                mlstag.Add(mitem)

                mitem = New ST3V3.T_GENERAL_DATA_THREE
                With mitem
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D8_Sixth.ToString("F0")
                End With
                mlstag.Add(mitem)

                mitem = New ST3V3.T_GENERAL_DATA_THREE
                With mitem
                    ' As in the D7 row, the total item sets Description instead of Duration and
                    ' takes its value directly from D8_Total.
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = D8_Total.ToString("F0")
                End With
                mlstag.Add(mitem)


            Else
                mitem = New ST3V3.T_GENERAL_DATA_THREE
                With mitem
                    .Duration = ST3V3.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = D8_Second.ToString("F0")
                End With
                mlstag.Add(mitem)

                mitem = New ST3V3.T_GENERAL_DATA_THREE
                With mitem
                    .DurationSpecified = False
                    .Description = ST3V3.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = D8_Total.ToString("F0")
                End With
                mlstag.Add(mitem)

            End If

            Return mlstag.ToArray


        Catch ex As Exception
            ' The message names the method, and the items built before the failure are still
            ' returned, as in the D7 method.
            MessageBox.Show("getTotalTaxPaids_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return mlstag.ToArray
        End Try


    End Function

    ''' <summary>
    ''' Flag for the D1 row. A real change marks the object changed, notifies and recalculates
    ''' unless a calculation is running.
    ''' </summary>
    Public Property AutoFillD1Row As Boolean
        Get
            Return m_AutoFillD1Row
        End Get
        Set(value As Boolean)
            If m_AutoFillD1Row <> value Then
                m_AutoFillD1Row = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoFillD1Row"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
            ' These six notifications are raised after the If, so they fire on every assignment,
            ' even when the flag did not change. Bound views re-read all D1 columns whenever the
            ' flag is set.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D1_First"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D1_Second"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D1_Third"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D1_Fourth"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D1_Fifth"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D1_Sixth"))
        End Set
    End Property
    ''' <summary>
    ''' Same behaviour as AutoFillD1Row, applied to the DA1 row and its six column notifications.
    ''' </summary>
    Public Property AutoFillDA1Row As Boolean
        Get
            Return m_AutoFillDA1Row
        End Get
        Set(value As Boolean)
            If m_AutoFillDA1Row <> value Then
                m_AutoFillDA1Row = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoFillDA1Row"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
            ' Raised on every assignment, changed or not, so views bound to the DA1 columns
            ' refresh each time the flag is written.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA1_First"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA1_Second"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA1_Third"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA1_Fourth"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA1_Fifth"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DA1_Sixth"))
        End Set
    End Property
    ''' <summary>
    ''' Same behaviour as AutoFillD1Row, applied to the DB1 row; the DB1 column notifications below
    ''' are likewise unconditional.
    ''' </summary>
    Public Property AutoFillDB1Row As Boolean
        Get
            Return m_AutoFillDB1Row
        End Get
        Set(value As Boolean)
            If m_AutoFillDB1Row <> value Then
                m_AutoFillDB1Row = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AutoFillDB1Row"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB1_First"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB1_Second"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB1_Third"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB1_Fourth"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB1_Fifth"))
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DB1_Sixth"))
        End Set
    End Property
    ''' <summary>
    ''' Unlike the Double properties, this setter has no equality check, does not set m_Changed and
    ''' raises no PropertyChanged. Assigning the same reference again still triggers ReCalculate
    ''' when no calculation is in progress.
    ''' </summary>
    Public Property ServiceTaxPayableTotalRow As clsReturnRow
        Get
            Return m_ServiceTaxPayableTotalRow
        End Get
        Set(value As clsReturnRow)
            ' The reference is stored as given; a Nothing value is accepted here with no check.
            m_ServiceTaxPayableTotalRow = value
            If IsBusyInCalculating = False Then
                ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same as ServiceTaxPayableTotalRow: the value is stored unconditionally and a recalculation
    ''' follows unless IsBusyInCalculating is True.
    ''' </summary>
    Public Property SBCessPayableTotalRow As clsReturnRow
        Get
            Return m_SBCessPayableTotalRow
        End Get
        Set(value As clsReturnRow)
            m_SBCessPayableTotalRow = value
            If IsBusyInCalculating = False Then
                ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same as the other total-row properties. Bindings are not notified when the row is replaced,
    ''' so a view must re-read it itself.
    ''' </summary>
    Public Property KrishiCessPayableTotalRow As clsReturnRow
        Get
            Return m_KrishiCessPayableTotalRow
        End Get
        Set(value As clsReturnRow)
            m_KrishiCessPayableTotalRow = value
            If IsBusyInCalculating = False Then
                ReCalculate()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Template for every column property below. The &lt;&gt; guard makes a repeated assignment of
    ''' the same value a no-op: no m_Changed, no event, no recalculation. NaN is the exception,
    ''' because NaN &lt;&gt; NaN is True, so assigning NaN always counts as a change.
    ''' </summary>
    Public Property D1_First As Double
        Get
            Return m_D1_First
        End Get
        Set(value As Double)
            If m_D1_First <> value Then
                m_D1_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D1_First"))
                ' While IsBusyInCalculating is True the value is still stored and the event still
                ' raised, but no new ReCalculate starts, so assignments made during a calculation
                ' do not nest another one.
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' D2 column one; a real change here triggers a full ReCalculate, not just an update of this
    ''' cell.
    ''' </summary>
    Public Property D2_First As Double
        Get
            Return m_D2_First
        End Get
        Set(value As Double)
            If m_D2_First <> value Then
                m_D2_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D2_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' D3 column one. The notification is raised before ReCalculate runs, so listeners see the new
    ''' input before any recalculated values.
    ''' </summary>
    Public Property D3_First As Double
        Get
            Return m_D3_First
        End Get
        Set(value As Double)
            If m_D3_First <> value Then
                m_D3_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D3_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' D4 column one; m_Changed is set only on a real change, so writing back an unchanged value
    ''' leaves the object unmarked.
    ''' </summary>
    Public Property D4_First As Double
        Get
            Return m_D4_First
        End Get
        Set(value As Double)
            If m_D4_First <> value Then
                m_D4_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D4_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' D5 column one, following the same guarded store, notify and recalculate sequence.
    ''' </summary>
    Public Property D5_First As Double
        Get
            Return m_D5_First
        End Get
        Set(value As Double)
            If m_D5_First <> value Then
                m_D5_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D5_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' D6 column one; on a real change the PropertyChanged name passed must match the property name
    ''' exactly for bindings to refresh.
    ''' </summary>
    Public Property D6_First As Double
        Get
            Return m_D6_First
        End Get
        Set(value As Double)
            If m_D6_First <> value Then
                m_D6_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D6_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' Neither export method in this file reads the First column of rows D7 or D8; they use the
    ''' Second, Fourth, Fifth, Sixth and Total values.
    ''' </summary>
    Public Property D7_First As Double
        Get
            Return m_D7_First
        End Get
        Set(value As Double)
            If m_D7_First <> value Then
                m_D7_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D7_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' D8 column one; as with D7_First, it is not read by getTotalTaxPaids_Ver3.
    ''' </summary>
    Public Property D8_First As Double
        Get
            Return m_D8_First
        End Get
        Set(value As Double)
            If m_D8_First <> value Then
                m_D8_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D8_First"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' One of the D1 columns whose change notification AutoFillD1Row also raises on every
    ''' assignment of that flag.
    ''' </summary>
    Public Property D1_Second As Double
        Get
            Return m_D1_Second
        End Get
        Set(value As Double)
            If m_D1_Second <> value Then
                m_D1_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D1_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property D2_Second As Double
        Get
            Return m_D2_Second
        End Get
        Set(value As Double)
            If m_D2_Second <> value Then
                m_D2_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D2_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property D3_Second As Double
        Get
            Return m_D3_Second
        End Get
        Set(value As Double)
            If m_D3_Second <> value Then
                m_D3_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D3_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property D4_Second As Double
        Get
            Return m_D4_Second
        End Get
        Set(value As Double)
            If m_D4_Second <> value Then
                m_D4_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D4_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property D5_Second As Double
        Get
            Return m_D5_Second
        End Get
        Set(value As Double)
            If m_D5_Second <> value Then
                m_D5_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D5_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property D6_Second As Double
        Get
            Return m_D6_Second
        End Get
        Set(value As Double)
            If m_D6_Second <> value Then
                m_D6_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D6_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' Read by the non-monthly branch of getBookGovtDeptAdjs_Ver3 as the JulJan value, so changing
    ''' it alters that export when the period is not Monthly.
    ''' </summary>
    Public Property D7_Second As Double
        Get
            Return m_D7_Second
        End Get
        Set(value As Double)
            If m_D7_Second <> value Then
                m_D7_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D7_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' Read by the non-monthly branch of getTotalTaxPaids_Ver3 as the JulJan value of the D8 row.
    ''' </summary>
    Public Property D8_Second As Double
        Get
            Return m_D8_Second
        End Get
        Set(value As Double)
            If m_D8_Second <> value Then
                m_D8_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D8_Second"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' Third D1 column, also refreshed through the notifications raised by AutoFillD1Row.
    ''' </summary>
    Public Property D1_Third As Double
        Get
            Return m_D1_Third
        End Get
        Set(value As Double)
            If m_D1_Third <> value Then
                m_D1_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D1_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property D2_Third As Double
        Get
            Return m_D2_Third
        End Get
        Set(value As Double)
            If m_D2_Third <> value Then
                m_D2_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D2_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property D3_Third As Double
        Get
            Return m_D3_Third
        End Get
        Set(value As Double)
            If m_D3_Third <> value Then
                m_D3_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D3_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property D4_Third As Double
        Get
            Return m_D4_Third
        End Get
        Set(value As Double)
            If m_D4_Third <> value Then
                m_D4_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D4_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property D5_Third As Double
        Get
            Return m_D5_Third
        End Get
        Set(value As Double)
            If m_D5_Third <> value Then
                m_D5_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D5_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property D6_Third As Double
        Get
            Return m_D6_Third
        End Get
        Set(value As Double)
            If m_D6_Third <> value Then
                m_D6_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D6_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' The Third columns of D7 and D8 are not used by either export method; the monthly branches
    ''' start at the Fourth column.
    ''' </summary>
    Public Property D7_Third As Double
        Get
            Return m_D7_Third
        End Get
        Set(value As Double)
            If m_D7_Third <> value Then
                m_D7_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D7_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property D8_Third As Double
        Get
            Return m_D8_Third
        End Get
        Set(value As Double)
            If m_D8_Third <> value Then
                m_D8_Third = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D8_Third"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' Fourth D1 column, included in the AutoFillD1Row refresh set.
    ''' </summary>
    Public Property D1_Fourth As Double
        Get
            Return m_D1_Fourth
        End Get
        Set(value As Double)
            If m_D1_Fourth <> value Then
                m_D1_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D1_Fourth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' D2 column four; like every setter here it recalculates on a real change unless a calculation
    ''' is already running.
    ''' </summary>
    Public Property D2_Fourth As Double
        Get
            Return m_D2_Fourth
        End Get
        Set(value As Double)
            If m_D2_Fourth <> value Then
                m_D2_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D2_Fourth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    Public Property D3_Fourth As Double
        Get
            Return m_D3_Fourth
        End Get
        Set(value As Double)
            If m_D3_Fourth <> value Then
                m_D3_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D3_Fourth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' D4 column four; the event carries only this property name, and any values changed by
    ''' ReCalculate raise their own notifications if their setters are used.
    ''' </summary>
    Public Property D4_Fourth As Double
        Get
            Return m_D4_Fourth
        End Get
        Set(value As Double)
            If m_D4_Fourth <> value Then
                m_D4_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D4_Fourth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' D5 column four, the last column property in this part of the class, with the same guarded
    ''' setter pattern.
    ''' </summary>
    Public Property D5_Fourth As Double
        Get
            Return m_D5_Fourth
        End Get
        Set(value As Double)
            If m_D5_Fourth <> value Then
                m_D5_Fourth = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("D5_Fourth"))
                If IsBusyInCalculating = False Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property


End Class

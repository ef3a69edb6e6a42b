' Turns the form's computed row values into arrays of XML-serializable schema entries, and exposes
' the form's inputs, row labels and row visibility flags as properties that notify listeners when
' they change. Each export function reads m_ReturnUnitPeriod to choose a shape. A Monthly return
' gives three dated entries taken from the row's _Fourth, _Fifth and _Sixth values. Any other
' period gives one JulJan entry taken from the row's _Second value. The numeric setters share one
' sequence: store the value, set m_Changed, raise PropertyChanged, then call ReCalculate unless
' IsBusyInCalculating is True, which keeps a recalculation from starting itself again when it
' assigns these properties.
Imports System.Data.SqlServerCe
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.Xml.Schema

Partial Public Class clsPartJ
    Implements System.ComponentModel.INotifyPropertyChanged


    ''' <summary>
    ''' Builds the J31 row for the schema. For a Monthly return the result holds three entries, in
    ''' the order JulJan, AugFeb, SepMar. Otherwise it holds one JulJan entry. Callers that index
    ''' the array need to check m_ReturnUnitPeriod first, because the length is either 3 or 1.
    ''' </summary>
    Public Function getSHECOpeningBalance_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        Dim list As New List(Of ST3V3.T_GENERAL_DATA_TWO)
        Dim arr_list As ST3V3.T_GENERAL_DATA_TWO
        Try

            arr_list = Nothing

            ' Only the Monthly value takes the three-entry branch; every other enReturnUnitPeriod
            ' value goes to the Else branch. For example, a Monthly return with J31_Fourth=100,
            ' J31_Fifth=200 and J31_Sixth=300 yields JulJan "100", AugFeb "200", SepMar "300".
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                arr_list = New ST3V3.T_GENERAL_DATA_TWO
                With arr_list
                    ' Each loop through the With block uses a fresh instance. Reusing one object
                    ' would leave every list slot pointing at the same entry, so all of them would
                    ' show the last Duration and Value.
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    ' XmlSerializer emits an optional value-type member only when its matching
                    ' ...Specified flag is True, so without this line Duration would be left out
                    ' of the XML.
                    .DurationSpecified = True
                    ' With this flag False, the serializer leaves Description out of each entry.
                    .DescriptionSpecified = False
                    ' "F0" formats the Double as a fixed-point number with no decimals, so
                    ' fractions are rounded rather than truncated: 1234.6 becomes "1235" and
                    ' 1234.4 becomes "1234".
                    .Value = J31_Fourth.ToString("F0")
                End With
                list.Add(arr_list)
                arr_list = New ST3V3.T_GENERAL_DATA_TWO
                With arr_list
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J31_Fifth.ToString("F0")
                End With
                list.Add(arr_list)
                arr_list = New ST3V3.T_GENERAL_DATA_TWO
                With arr_list
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J31_Sixth.ToString("F0")
                End With

                list.Add(arr_list)

            Else
                ' A non-Monthly return reports a single period, so only the JulJan slot is filled,
                ' and it takes its value from the _Second column instead of _Fourth.
                arr_list = New ST3V3.T_GENERAL_DATA_TWO
                With arr_list
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J31_Second.ToString("F0")
                End With
                list.Add(arr_list)
            End If


            ' Assigning to the function name sets the return value. ToArray copies the list, so
            ' later changes to the list do not reach the caller.
            getSHECOpeningBalance_Ver3 = list.ToArray
        Catch ex As Exception
            ' On any exception the user sees a message box, and the function still returns
            ' whatever had been added to the list before the failure. If the second value throws,
            ' the caller gets a one-element array rather than an exception or Nothing.
            MessageBox.Show("getSHECOpeningBalance_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            getSHECOpeningBalance_Ver3 = list.ToArray
        End Try
    End Function


    ''' <summary>
    ''' Builds the J32 row the same way as the opening balance: three entries from
    ''' J32_Fourth/Fifth/Sixth for Monthly, otherwise one JulJan entry from J32_Second. The order of
    ''' entries matches the order the Duration values are assigned.
    ''' </summary>
    Public Function getSHECInputServices_Ver3() As ST3V3.T_GENERAL_DATA_TWO()

        Dim list As New List(Of ST3V3.T_GENERAL_DATA_TWO)
        Dim arr_list As ST3V3.T_GENERAL_DATA_TWO
        Try
            arr_list = Nothing


            ' The branch on m_ReturnUnitPeriod has to stay the same as in the other row functions
            ' so that every row in the exported document has the same number of periods.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                arr_list = New ST3V3.T_GENERAL_DATA_TWO
                With arr_list
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J32_Fourth.ToString("F0")
                End With
                list.Add(arr_list)
                arr_list = New ST3V3.T_GENERAL_DATA_TWO
                With arr_list
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J32_Fifth.ToString("F0")
                End With
                list.Add(arr_list)
                arr_list = New ST3V3.T_GENERAL_DATA_TWO
                With arr_list
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J32_Sixth.ToString("F0")
                End With

                list.Add(arr_list)

            Else
                arr_list = New ST3V3.T_GENERAL_DATA_TWO
                With arr_list
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J32_Second.ToString("F0")
                End With
                list.Add(arr_list)
            End If
            ' The same partial-result rule as the other row functions applies here if an exception
            ' is caught below.
            getSHECInputServices_Ver3 = list.ToArray
        Catch ex As Exception
            MessageBox.Show("getSHECInputServices_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            getSHECInputServices_Ver3 = list.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the J33 row. The Monthly branch reads J33_Fourth, J33_Fifth and J33_Sixth; any other
    ''' period reads J33_Second into a single JulJan entry.
    ''' </summary>
    Public Function getSHECDistributedCredits_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        Dim list As New List(Of ST3V3.T_GENERAL_DATA_TWO)
        Dim arr_list As ST3V3.T_GENERAL_DATA_TWO
        Try
            arr_list = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                arr_list = New ST3V3.T_GENERAL_DATA_TWO
                With arr_list
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_Fourth.ToString("F0")
                End With
                list.Add(arr_list)
                arr_list = New ST3V3.T_GENERAL_DATA_TWO
                With arr_list
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_Fifth.ToString("F0")
                End With
                list.Add(arr_list)
                arr_list = New ST3V3.T_GENERAL_DATA_TWO
                With arr_list
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_Sixth.ToString("F0")
                End With

                list.Add(arr_list)

            Else
                arr_list = New ST3V3.T_GENERAL_DATA_TWO
                With arr_list
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_Second.ToString("F0")
                End With
                list.Add(arr_list)
            End If
            getSHECDistributedCredits_Ver3 = list.ToArray
        Catch ex As Exception
            MessageBox.Show("getSHECDistributedCredits_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            getSHECDistributedCredits_Ver3 = list.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the J34 row with the same two shapes. With J34_Second=0 and a non-Monthly period, the
    ''' result is one JulJan entry whose Value is "0", not an empty array.
    ''' </summary>
    Public Function getSHECNonDistributableCredits_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        Dim list As New List(Of ST3V3.T_GENERAL_DATA_TWO)
        Dim arr_list As ST3V3.T_GENERAL_DATA_TWO
        Try
            arr_list = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                arr_list = New ST3V3.T_GENERAL_DATA_TWO
                With arr_list
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_Fourth.ToString("F0")
                End With
                list.Add(arr_list)
                arr_list = New ST3V3.T_GENERAL_DATA_TWO
                With arr_list
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_Fifth.ToString("F0")
                End With
                list.Add(arr_list)
                arr_list = New ST3V3.T_GENERAL_DATA_TWO
                With arr_list
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_Sixth.ToString("F0")
                End With

                list.Add(arr_list)

            Else
                arr_list = New ST3V3.T_GENERAL_DATA_TWO
                With arr_list
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_Second.ToString("F0")
                End With
                list.Add(arr_list)
            End If
            getSHECNonDistributableCredits_Ver3 = list.ToArray
        Catch ex As Exception
            MessageBox.Show("getSHECNonDistributableCredits_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            getSHECNonDistributableCredits_Ver3 = list.ToArray
        End Try
    End Function


    ''' <summary>
    ''' Builds the J35 row using T_GENERAL_DATA_FOUR and its own Duration enumeration rather than
    ''' T_GENERAL_DATA_TWO. No Description flag is set on these entries, only Duration and Value.
    ''' </summary>
    Public Function getSHECClosingBalance_Ver3() As ST3V3.T_GENERAL_DATA_FOUR()
        Dim list As New List(Of ST3V3.T_GENERAL_DATA_FOUR)
        Dim arr_list As ST3V3.T_GENERAL_DATA_FOUR
        Try
            arr_list = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                arr_list = New ST3V3.T_GENERAL_DATA_FOUR
                With arr_list
                    ' This must be a T_GENERAL_DATA_FOURDuration member; the ..._TWO enumeration
                    ' is a separate type even though its member names are the same.
                    .Duration = ST3V3.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = J35_Fourth.ToString("F0")
                End With
                list.Add(arr_list)
                arr_list = New ST3V3.T_GENERAL_DATA_FOUR
                With arr_list
                    .Duration = ST3V3.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = J35_Fifth.ToString("F0")
                End With
                list.Add(arr_list)
                arr_list = New ST3V3.T_GENERAL_DATA_FOUR
                With arr_list
                    .Duration = ST3V3.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = J35_Sixth.ToString("F0")
                End With

                list.Add(arr_list)

            Else
                ' A non-Monthly return gives one JulJan entry from J35_Second, which keeps this
                ' row's length the same as the J31–J34 rows.
                arr_list = New ST3V3.T_GENERAL_DATA_FOUR
                With arr_list
                    .Duration = ST3V3.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = J35_Second.ToString("F0")
                End With

                list.Add(arr_list)

            End If
            getSHECClosingBalance_Ver3 = list.ToArray
        Catch ex As Exception
            MessageBox.Show("getSHECClosingBalance_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            getSHECClosingBalance_Ver3 = list.ToArray
        End Try
    End Function


    ''' <summary>
    ''' Friend, so only code in this assembly can change the schema version. A change triggers
    ''' ReCalculate but raises no PropertyChanged, so bound controls are not told about it.
    ''' </summary>
    Friend Property SchemaVersion() As enmSchemaVersions
        Get
            Return m_SchemaVersion
        End Get
        Set(ByVal value As enmSchemaVersions)
            ' Setting the same version again does nothing, which avoids needless recalculation.
            If m_SchemaVersion <> value Then
                m_SchemaVersion = value
                ' If the version changes while IsBusyInCalculating is True, the new value is
                ' stored without a recalculation, so later results depend on the calculation that
                ' is already running.
                If Not IsBusyInCalculating Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property


    ''' <summary>
    ''' Display-only flag. Changing it raises PropertyChanged so bindings update, but it neither
    ''' sets m_Changed nor calls ReCalculate.
    ''' </summary>
    Public Property OldJ4RowVisible() As Boolean
        Get
            Return m_OldJ4RowVisible
        End Get
        Set(ByVal value As Boolean)
            If m_OldJ4RowVisible <> value Then
                m_OldJ4RowVisible = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("OldJ4RowVisible"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Display-only like OldJ4RowVisible: it notifies listeners on a real change and leaves the
    ''' calculation and the m_Changed flag untouched.
    ''' </summary>
    Public Property J1J2J3FourthRowVisible() As Boolean
        Get
            Return m_J1J2J3FourthRowVisible
        End Get
        Set(ByVal value As Boolean)
            If m_J1J2J3FourthRowVisible <> value Then
                m_J1J2J3FourthRowVisible = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J1J2J3FourthRowVisible"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Row caption for binding. It raises PropertyChanged only and does not count as a data change.
    ''' </summary>
    Public Property J15RowLabel() As String
        Get
            Return m_J15RowLabel
        End Get
        Set(ByVal value As String)
            ' The VB string <> operator treats Nothing and "" as equal, so switching between them
            ' raises no PropertyChanged.
            If m_J15RowLabel <> value Then
                m_J15RowLabel = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J15RowLabel"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same notify-only pattern as J15RowLabel, for the J25 row caption.
    ''' </summary>
    Public Property J25RowLabel() As String
        Get
            Return m_J25RowLabel
        End Get
        Set(ByVal value As String)
            If m_J25RowLabel <> value Then
                m_J25RowLabel = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J25RowLabel"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same notify-only pattern, for the J35 row caption.
    ''' </summary>
    Public Property J35RowLabel() As String
        Get
            Return m_J35RowLabel
        End Get
        Set(ByVal value As String)
            If m_J35RowLabel <> value Then
                m_J35RowLabel = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J35RowLabel"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Numeric input for the first column of row J11. Each data setter in this file follows the
    ''' same order, so a new row property should copy it exactly: compare, store, set m_Changed,
    ''' raise PropertyChanged, then recalculate.
    ''' </summary>
    Public Property J11_First() As Double
        Get
            Return m_J11_First
        End Get
        Set(ByVal value As Double)
            ' Assigning an equal value ends here with no event and no recalculation. Because NaN
            ' <> NaN is True, assigning NaN always goes through the full sequence.
            If (m_J11_First <> value) Then
                ' The field is written before the event is raised, so a handler that reads
                ' J11_First gets the new value.
                m_J11_First = value
                ' Only the numeric inputs set this flag; labels and visibility flags never do.
                m_Changed = True
                ' Listeners are notified before ReCalculate runs, so when this event fires, the
                ' derived values they read have not been updated yet.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J11_First"))
                ' ReCalculate can assign these properties itself. This guard stops each such
                ' assignment from starting another nested recalculation.
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same setter sequence as J11_First; any change to this input triggers a full ReCalculate when
    ''' no calculation is running.
    ''' </summary>
    Public Property J12_First() As Double
        Get
            Return m_J12_First
        End Get
        Set(ByVal value As Double)
            If (m_J12_First <> value) Then
                m_J12_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J12_First"))
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J13_First() As Double
        Get
            Return m_J13_First
        End Get
        Set(ByVal value As Double)
            If (m_J13_First <> value) Then
                m_J13_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J13_First"))
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J14_First() As Double
        Get
            Return m_J14_First
        End Get
        Set(ByVal value As Double)
            If (m_J14_First <> value) Then
                m_J14_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J14_First"))
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Last first-column input of the J1x group, with the same compare, store, flag, notify and
    ''' recalculate sequence.
    ''' </summary>
    Public Property J15_First() As Double
        Get
            Return m_J15_First
        End Get
        Set(ByVal value As Double)
            If (m_J15_First <> value) Then
                m_J15_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J15_First"))
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property


    ''' <summary>
    ''' First-column inputs of the J2x rows begin here. They follow the same setter order as the J1x
    ''' rows.
    ''' </summary>
    Public Property J21_First() As Double
        Get
            Return m_J21_First
        End Get
        Set(ByVal value As Double)
            If (m_J21_First <> value) Then
                m_J21_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J21_First"))
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J22_First() As Double
        Get
            Return m_J22_First
        End Get
        Set(ByVal value As Double)
            If (m_J22_First <> value) Then
                m_J22_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J22_First"))
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J23_First() As Double
        Get
            Return m_J23_First
        End Get
        Set(ByVal value As Double)
            If (m_J23_First <> value) Then
                m_J23_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J23_First"))
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J24_First() As Double
        Get
            Return m_J24_First
        End Get
        Set(ByVal value As Double)
            If (m_J24_First <> value) Then
                m_J24_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J24_First"))
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as the other J2x inputs; the caption of this row is held separately in
    ''' J25RowLabel.
    ''' </summary>
    Public Property J25_First() As Double
        Get
            Return m_J25_First
        End Get
        Set(ByVal value As Double)
            If (m_J25_First <> value) Then
                m_J25_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J25_First"))
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property


    ''' <summary>
    ''' First-column inputs of the J3x rows begin here, following the same setter sequence as
    ''' J11_First.
    ''' </summary>
    Public Property J31_First() As Double
        Get
            Return m_J31_First
        End Get
        Set(ByVal value As Double)
            If (m_J31_First <> value) Then
                m_J31_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J31_First"))
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J32_First() As Double
        Get
            Return m_J32_First
        End Get
        Set(ByVal value As Double)
            If (m_J32_First <> value) Then
                m_J32_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J32_First"))
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J33_First() As Double
        Get
            Return m_J33_First
        End Get
        Set(ByVal value As Double)
            If (m_J33_First <> value) Then
                m_J33_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J33_First"))
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J34_First() As Double
        Get
            Return m_J34_First
        End Get
        Set(ByVal value As Double)
            If (m_J34_First <> value) Then
                m_J34_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J34_First"))
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same setter sequence. The J35 row's caption is held separately in J35RowLabel.
    ''' </summary>
    Public Property J35_First() As Double
        Get
            Return m_J35_First
        End Get
        Set(ByVal value As Double)
            If (m_J35_First <> value) Then
                m_J35_First = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J35_First"))
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' Second-column inputs begin here, starting with J11_Second. Each one repeats the first-column
    ''' sequence: store, mark changed, notify, recalculate when not busy.
    ''' </summary>
    Public Property J11_Second() As Double
        Get
            Return m_J11_Second
        End Get
        Set(ByVal value As Double)
            If (m_J11_Second <> value) Then
                m_J11_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J11_Second"))
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J12_Second() As Double
        Get
            Return m_J12_Second
        End Get
        Set(ByVal value As Double)
            If (m_J12_Second <> value) Then
                m_J12_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J12_Second"))
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J13_Second() As Double
        Get
            Return m_J13_Second
        End Get
        Set(ByVal value As Double)
            If (m_J13_Second <> value) Then
                m_J13_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J13_Second"))
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J14_Second() As Double
        Get
            Return m_J14_Second
        End Get
        Set(ByVal value As Double)
            If (m_J14_Second <> value) Then
                m_J14_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J14_Second"))
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same setter sequence as the other second-column inputs; the J15 row caption is held in
    ''' J15RowLabel.
    ''' </summary>
    Public Property J15_Second() As Double
        Get
            Return m_J15_Second
        End Get
        Set(ByVal value As Double)
            If (m_J15_Second <> value) Then
                m_J15_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J15_Second"))
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property


    ''' <summary>
    ''' Second-column inputs of the J2x rows, with the same setter order as above.
    ''' </summary>
    Public Property J21_Second() As Double
        Get
            Return m_J21_Second
        End Get
        Set(ByVal value As Double)
            If (m_J21_Second <> value) Then
                m_J21_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J21_Second"))
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J22_Second() As Double
        Get
            Return m_J22_Second
        End Get
        Set(ByVal value As Double)
            If (m_J22_Second <> value) Then
                m_J22_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J22_Second"))
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J23_Second() As Double
        Get
            Return m_J23_Second
        End Get
        Set(ByVal value As Double)
            If (m_J23_Second <> value) Then
                m_J23_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J23_Second"))
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    Public Property J24_Second() As Double
        Get
            Return m_J24_Second
        End Get
        Set(ByVal value As Double)
            If (m_J24_Second <> value) Then
                m_J24_Second = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J24_Second"))
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Last input shown. It keeps the same order as the others, and the field is stored before
    ''' m_Changed is set and before listeners are notified.
    ''' </summary>
    Public Property J25_Second() As Double
        Get
            Return m_J25_Second
        End Get
        Set(ByVal value As Double)
            If (m_J25_Second <> value) Then
                m_J25_Second = value

                m_Changed = True
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("J25_Second"))
                ' When IsBusyInCalculating is True, the new value is kept but not recalculated
                ' here, so it counts only if the calculation that is running reads it afterwards.
                If Not (IsBusyInCalculating) Then
                    ReCalculate()
                End If
            End If
        End Set
    End Property


End Class

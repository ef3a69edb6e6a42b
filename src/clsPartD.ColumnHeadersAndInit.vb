' Supplies the labels for a return grid of six fixed slots plus a total, holds the two period
' settings those labels depend on, and prepares the validation message lists. ColumnHeader reads
' ReturnUnitPeriod and ReturnPeriod on every call and caches nothing, so labels follow whichever
' values are set at that moment. ReturnPeriod raises PropertyChanged when its value changes, while
' ReturnUnitPeriod only stores its value. InitNew creates ErrorMessages and WarningMessages only
' while they are Nothing, so calling it again keeps the lists and their entries.
Partial Public Class clsPartD
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Handler shape with the usual sender plus EventArgs pair, so handlers written for a standard
    ''' EventHandler signature fit it.
    ''' </summary>
    Public Delegate Sub KKCessCenvatCreditChangedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub STCenvatCreditChangedEventHandler(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' Enum members First to Sixth are fixed column slots, not months. Their labels depend on both the
    ''' half-year and the unit period. For example, a monthly October_March return labels slot First
    ''' "October" and slot Fourth "January".
    ''' </summary>
    Friend Default ReadOnly Property ColumnHeader(ByVal Col As enmRetCol) As String
        Get
            ' Any unit period other than Monthly takes the quarterly branch below, including the
            ' initial Select value.
            If ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                If ReturnPeriod = enmST_Return_Period.April_September Then
                    Select Case Col
                        Case enmRetCol.First
                            Return "April"
                        Case enmRetCol.Second
                            Return "May"
                        Case enmRetCol.Third
                            Return "June"
                        Case enmRetCol.Fourth
                            Return "July"
                        Case enmRetCol.Fifth
                            Return "August"
                        Case enmRetCol.Sixth
                            Return "September"
                        Case enmRetCol.Total
                            Return "Total"
                    End Select
                ElseIf ReturnPeriod = enmST_Return_Period.October_March Then
                    Select Case Col
                        Case enmRetCol.First
                            Return "October"
                        Case enmRetCol.Second
                            Return "November"
                        Case enmRetCol.Third
                            Return "December"
                        Case enmRetCol.Fourth
                            Return "January"
                        Case enmRetCol.Fifth
                            Return "February"
                        Case enmRetCol.Sixth
                            Return "March"
                        Case enmRetCol.Total
                            Return "Total"
                    End Select
                Else
                    ' Reached when ReturnPeriod is neither half-year, for example before one is
                    ' chosen. Each slot then names both possible months, so First reads "Apr/Oct"
                    ' and Sixth reads "Sep/Mar".
                    Select Case Col
                        Case enmRetCol.First
                            Return "Apr/Oct"
                        Case enmRetCol.Second
                            Return "May/Nov"
                        Case enmRetCol.Third
                            Return "Jun/Dec"
                        Case enmRetCol.Fourth
                            Return "Jul/Jan"
                        Case enmRetCol.Fifth
                            Return "Aug/Feb"
                        Case enmRetCol.Sixth
                            Return "Sep/Mar"
                        Case enmRetCol.Total
                            Return "Total"
                    End Select
                End If
            Else
                ' A quarterly return fills only slots First and Second, one per quarter. Slots
                ' Third to Sixth return empty strings, so those columns show blank headers rather
                ' than "?".
                If ReturnPeriod = enmST_Return_Period.April_September Then
                    Select Case Col
                        Case enmRetCol.First
                            Return "Apr-Jun"
                        Case enmRetCol.Second
                            Return "Jul-Sep"
                        Case enmRetCol.Third
                            Return ""
                        Case enmRetCol.Fourth
                            Return ""
                        Case enmRetCol.Fifth
                            Return ""
                        Case enmRetCol.Sixth
                            Return ""
                        Case enmRetCol.Total
                            Return "Total"
                    End Select
                ElseIf ReturnPeriod = enmST_Return_Period.October_March Then
                    Select Case Col
                        Case enmRetCol.First
                            Return "Oct-Dec"
                        Case enmRetCol.Second
                            Return "Jan-Mar"
                        Case enmRetCol.Third
                            Return ""
                        Case enmRetCol.Fourth
                            Return ""
                        Case enmRetCol.Fifth
                            Return ""
                        Case enmRetCol.Sixth
                            Return ""
                        Case enmRetCol.Total
                            Return "Total"
                    End Select
                Else
                    ' When no half-year is chosen, the quarterly labels pair both halves, so First
                    ' reads "Apr-Jun/Oct-Dec".
                    Select Case Col
                        Case enmRetCol.First
                            Return "Apr-Jun/Oct-Dec"
                        Case enmRetCol.Second
                            Return "Jul-Sep/Jan-Mar"
                        Case enmRetCol.Third
                            Return ""
                        Case enmRetCol.Fourth
                            Return ""
                        Case enmRetCol.Fifth
                            Return ""
                        Case enmRetCol.Sixth
                            Return ""
                        Case enmRetCol.Total
                            Return "Total"
                    End Select
                End If
            End If
            ' Reached only when Col matches none of the cases in the chosen branch, such as an
            ' enmRetCol value other than First to Sixth or Total.
            Return "?"
        End Get
    End Property
    Public Property ReturnPeriod As enmST_Return_Period
        Get
            Return m_ReturnPeriod
        End Get
        Set(ByVal value As enmST_Return_Period)
            ' Assigning the current value again raises no event, so bound views are refreshed only
            ' on a real change.
            If Not m_ReturnPeriod = value Then
                m_ReturnPeriod = value
                ' The name passed here must match the property name exactly, or binding clients
                ' will not re-read ReturnPeriod and the month labels that depend on it.
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ReturnPeriod"))
            End If
        End Set
    End Property
    ''' <summary>
    ''' Starts at Select, which ColumnHeader handles like any other non-monthly value, giving
    ''' quarterly labels until Monthly is set.
    ''' </summary>
    Private m_ReturnUnitPeriod As enReturnUnitPeriod = enReturnUnitPeriod.Select

    Public Property ReturnUnitPeriod As enReturnUnitPeriod
        Get
            Return m_ReturnUnitPeriod
        End Get
        Set(ByVal value As enReturnUnitPeriod)
            ' Only the backing field is updated. Because no PropertyChanged is raised, code that
            ' shows ColumnHeader must read the labels again itself after this value changes.
            If Not m_ReturnUnitPeriod = value Then
                m_ReturnUnitPeriod = value
            End If
        End Set
    End Property

    Public Sub InitNew()
        Try
            ' Creating a list only when none exists keeps earlier messages and keeps any control
            ' already bound to the same list object.
            If ErrorMessages Is Nothing Then ErrorMessages = New System.ComponentModel.BindingList(Of clsValidateInfo)
            If WarningMessages Is Nothing Then WarningMessages = New System.ComponentModel.BindingList(Of clsValidateInfo)
        Catch ex As Exception
            ' With a debugger attached, the box shows the message and stack trace on separate
            ' lines, using placeholder {0} for the line break. Otherwise it shows only the message
            ' text.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "InitNew PartD ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("InitNew PartD " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

End Class

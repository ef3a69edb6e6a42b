' Two serializable classes that tell bound listeners about property changes through
' INotifyPropertyChanged. clsSpecificRateValueHolder keeps six period slots for each of five
' amount groups. Every setter that changes a slot sets the shared Changed flag, but only the
' SpecificTotal setters raise PropertyChanged. getHtmExplanation reads the slots and the caller's
' period flags to build an HTML table whose footer sums the selected periods. clsAcesListItem
' pairs a display string with an integer value; its ToString returns the display text, so list
' controls show that text.
Imports System.ComponentModel

<Serializable()> _
Public Class clsSpecificRateValueHolder
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Dirty flag shared by all thirty amount setters, which set it True whenever a value actually
    ''' changes. Nothing in the class sets it back to False, so a caller must clear it itself, for
    ''' example after saving.
    ''' </summary>
    Private _Changed As Boolean

    ''' <summary>
    ''' Unlike the amount properties, this setter has no equality guard and raises no
    ''' PropertyChanged event.
    ''' </summary>
    Public Property Changed() As Boolean
        Get
            Return _Changed
        End Get
        Set(ByVal value As Boolean)
            _Changed = value
        End Set
    End Property

    ''' <summary>
    ''' Slot n of each group (First = 1 through Sixth = 6) pairs with flag C_n of getHtmExplanation.
    ''' A new instance holds 0.0 in every slot, so periods never assigned add nothing to the footer
    ''' sums.
    ''' </summary>
    Private m_SpecificTotalFirst As Double
    Public Property SpecificTotalFirst() As Double
        Get
            Return m_SpecificTotalFirst
        End Get
        Set(value As Double)
            ' The equality guard means assigning the current value leaves Changed alone and raises
            ' no event. The comparison is exact for Double, so 0.1 + 0.2 is not equal to 0.3 and
            ' still counts as a change. NaN never equals itself, so assigning NaN always counts as
            ' a change.
            If m_SpecificTotalFirst <> value Then
                m_SpecificTotalFirst = value
                Changed = True
                ' The field and Changed are both updated before the event fires, so a handler
                ' reading either sees the new state.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SpecificTotalFirst"))
            End If
        End Set
    End Property

    Private m_SpecificTotalSecond As Double
    Public Property SpecificTotalSecond() As Double
        Get
            Return m_SpecificTotalSecond
        End Get
        Set(value As Double)
            If m_SpecificTotalSecond <> value Then
                m_SpecificTotalSecond = value
                Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SpecificTotalSecond"))
            End If
        End Set
    End Property

    Private m_SpecificTotalThird As Double
    Public Property SpecificTotalThird() As Double
        Get
            Return m_SpecificTotalThird
        End Get
        Set(value As Double)
            If m_SpecificTotalThird <> value Then
                m_SpecificTotalThird = value
                ' In this setter and the next three, the event fires before Changed is set. A
                ' handler that reads Changed during the event therefore sees its earlier value,
                ' whereas in the First and Second setters it already sees True.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SpecificTotalThird"))
                Changed = True
            End If
        End Set
    End Property

    Private m_SpecificTotalFourth As Double
    Public Property SpecificTotalFourth() As Double
        Get
            Return m_SpecificTotalFourth
        End Get
        Set(value As Double)
            If m_SpecificTotalFourth <> value Then
                m_SpecificTotalFourth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SpecificTotalFourth"))
                Changed = True
            End If
        End Set
    End Property

    Private m_SpecificTotalFifth As Double
    Public Property SpecificTotalFifth() As Double
        Get
            Return m_SpecificTotalFifth
        End Get
        Set(value As Double)
            If m_SpecificTotalFifth <> value Then
                m_SpecificTotalFifth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SpecificTotalFifth"))
                Changed = True
            End If
        End Set
    End Property

    Private m_SpecificTotalSixth As Double
    Public Property SpecificTotalSixth() As Double
        Get
            Return m_SpecificTotalSixth
        End Get
        Set(value As Double)
            If m_SpecificTotalSixth <> value Then
                m_SpecificTotalSixth = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SpecificTotalSixth"))
                Changed = True
            End If
        End Set
    End Property



    ''' <summary>
    ''' This setter and the other Education, SHE, SB and KrishiKalyan cess setters only mark
    ''' Changed. They raise no PropertyChanged, so listeners learn of these updates only by polling
    ''' or by reading Changed.
    ''' </summary>
    Private m_EdCessAmountFirst As Double
    Public Property EdCessAmountFirst() As Double
        Get
            Return m_EdCessAmountFirst
        End Get
        Set(value As Double)
            If m_EdCessAmountFirst <> value Then
                m_EdCessAmountFirst = value
                Changed = True
            End If
        End Set
    End Property

    Private m_EdCessAmountSecond As Double
    Public Property EdCessAmountSecond() As Double
        Get
            Return m_EdCessAmountSecond
        End Get
        Set(value As Double)
            If m_EdCessAmountSecond <> value Then
                m_EdCessAmountSecond = value
                Changed = True
            End If
        End Set
    End Property

    Private m_EdCessAmountThird As Double
    Public Property EdCessAmountThird() As Double
        Get
            Return m_EdCessAmountThird
        End Get
        Set(value As Double)
            If m_EdCessAmountThird <> value Then
                m_EdCessAmountThird = value
                Changed = True
            End If
        End Set
    End Property

    Private m_EdCessAmountFourth As Double
    Public Property EdCessAmountFourth() As Double
        Get
            Return m_EdCessAmountFourth
        End Get
        Set(value As Double)
            If m_EdCessAmountFourth <> value Then
                m_EdCessAmountFourth = value
                Changed = True
            End If
        End Set
    End Property

    Private m_EdCessAmountFifth As Double
    Public Property EdCessAmountFifth() As Double
        Get
            Return m_EdCessAmountFifth
        End Get
        Set(value As Double)
            If m_EdCessAmountFifth <> value Then
                m_EdCessAmountFifth = value
                Changed = True
            End If
        End Set
    End Property

    Private m_EdCessAmountSixth As Double
    Public Property EdCessAmountSixth() As Double
        Get
            Return m_EdCessAmountSixth
        End Get
        Set(value As Double)
            If m_EdCessAmountSixth <> value Then
                m_EdCessAmountSixth = value
                Changed = True
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as the Education cess group. This group supplies the third footer column in
    ''' getHtmExplanation.
    ''' </summary>
    Private m_SHECAmountFirst As Double
    Public Property SHECAmountFirst() As Double
        Get
            Return m_SHECAmountFirst
        End Get
        Set(value As Double)
            If m_SHECAmountFirst <> value Then
                m_SHECAmountFirst = value
                Changed = True
            End If
        End Set
    End Property

    Private m_SHECAmountSecond As Double
    Public Property SHECAmountSecond() As Double
        Get
            Return m_SHECAmountSecond
        End Get
        Set(value As Double)
            If m_SHECAmountSecond <> value Then
                m_SHECAmountSecond = value
                Changed = True
            End If
        End Set
    End Property

    Private m_SHECAmountThird As Double
    Public Property SHECAmountThird() As Double
        Get
            Return m_SHECAmountThird
        End Get
        Set(value As Double)
            If m_SHECAmountThird <> value Then
                m_SHECAmountThird = value
                Changed = True
            End If
        End Set
    End Property

    Private m_SHECAmountFourth As Double
    Public Property SHECAmountFourth() As Double
        Get
            Return m_SHECAmountFourth
        End Get
        Set(value As Double)
            If m_SHECAmountFourth <> value Then
                m_SHECAmountFourth = value
                Changed = True
            End If
        End Set
    End Property

    Private m_SHECAmountFifth As Double
    Public Property SHECAmountFifth() As Double
        Get
            Return m_SHECAmountFifth
        End Get
        Set(value As Double)
            If m_SHECAmountFifth <> value Then
                m_SHECAmountFifth = value
                Changed = True
            End If
        End Set
    End Property

    Private m_SHECAmountSixth As Double
    Public Property SHECAmountSixth() As Double
        Get
            Return m_SHECAmountSixth
        End Get
        Set(value As Double)
            If m_SHECAmountSixth <> value Then
                m_SHECAmountSixth = value
                Changed = True
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same six-slot, Changed-only pattern as the other cess groups.
    ''' </summary>
    Private m_SBCessAmountFirst As Double
    Public Property SBCessAmountFirst() As Double
        Get
            Return m_SBCessAmountFirst
        End Get
        Set(value As Double)
            If m_SBCessAmountFirst <> value Then
                m_SBCessAmountFirst = value
                Changed = True
            End If
        End Set
    End Property

    Private m_SBCessAmountSecond As Double
    Public Property SBCessAmountSecond() As Double
        Get
            Return m_SBCessAmountSecond
        End Get
        Set(value As Double)
            If m_SBCessAmountSecond <> value Then
                m_SBCessAmountSecond = value
                Changed = True
            End If
        End Set
    End Property

    Private m_SBCessAmountThird As Double
    Public Property SBCessAmountThird() As Double
        Get
            Return m_SBCessAmountThird
        End Get
        Set(value As Double)
            If m_SBCessAmountThird <> value Then
                m_SBCessAmountThird = value
                Changed = True
            End If
        End Set
    End Property

    Private m_SBCessAmountFourth As Double
    Public Property SBCessAmountFourth() As Double
        Get
            Return m_SBCessAmountFourth
        End Get
        Set(value As Double)
            If m_SBCessAmountFourth <> value Then
                m_SBCessAmountFourth = value
                Changed = True
            End If
        End Set
    End Property

    Private m_SBCessAmountFifth As Double
    Public Property SBCessAmountFifth() As Double
        Get
            Return m_SBCessAmountFifth
        End Get
        Set(value As Double)
            If m_SBCessAmountFifth <> value Then
                m_SBCessAmountFifth = value
                Changed = True
            End If
        End Set
    End Property

    Private m_SBCessAmountSixth As Double
    Public Property SBCessAmountSixth() As Double
        Get
            Return m_SBCessAmountSixth
        End Get
        Set(value As Double)
            If m_SBCessAmountSixth <> value Then
                m_SBCessAmountSixth = value
                Changed = True
            End If
        End Set
    End Property

    ''' <summary>
    ''' Last six-slot group, with the same guard and Changed-only behaviour as the other cess
    ''' groups.
    ''' </summary>
    Private m_KrishiKalyanCessAmountFirst As Double
    Public Property KrishiKalyanCessAmountFirst() As Double
        Get
            Return m_KrishiKalyanCessAmountFirst
        End Get
        Set(value As Double)
            If m_KrishiKalyanCessAmountFirst <> value Then
                m_KrishiKalyanCessAmountFirst = value
                Changed = True
            End If
        End Set
    End Property

    Private m_KrishiKalyanCessAmountSecond As Double
    Public Property KrishiKalyanCessAmountSecond() As Double
        Get
            Return m_KrishiKalyanCessAmountSecond
        End Get
        Set(value As Double)
            If m_KrishiKalyanCessAmountSecond <> value Then
                m_KrishiKalyanCessAmountSecond = value
                Changed = True
            End If
        End Set
    End Property

    Private m_KrishiKalyanCessAmountThird As Double
    Public Property KrishiKalyanCessAmountThird() As Double
        Get
            Return m_KrishiKalyanCessAmountThird
        End Get
        Set(value As Double)
            If m_KrishiKalyanCessAmountThird <> value Then
                m_KrishiKalyanCessAmountThird = value
                Changed = True
            End If
        End Set
    End Property

    Private m_KrishiKalyanCessAmountFourth As Double
    Public Property KrishiKalyanCessAmountFourth() As Double
        Get
            Return m_KrishiKalyanCessAmountFourth
        End Get
        Set(value As Double)
            If m_KrishiKalyanCessAmountFourth <> value Then
                m_KrishiKalyanCessAmountFourth = value
                Changed = True
            End If
        End Set
    End Property

    Private m_KrishiKalyanCessAmountFifth As Double
    Public Property KrishiKalyanCessAmountFifth() As Double
        Get
            Return m_KrishiKalyanCessAmountFifth
        End Get
        Set(value As Double)
            If m_KrishiKalyanCessAmountFifth <> value Then
                m_KrishiKalyanCessAmountFifth = value
                Changed = True
            End If
        End Set
    End Property

    Private m_KrishiKalyanCessAmountSixth As Double
    Public Property KrishiKalyanCessAmountSixth() As Double
        Get
            Return m_KrishiKalyanCessAmountSixth
        End Get
        Set(value As Double)
            If m_KrishiKalyanCessAmountSixth <> value Then
                m_KrishiKalyanCessAmountSixth = value
                Changed = True
            End If
        End Set
    End Property


    ''' <summary>
    ''' Builds an HTML fragment with a four-column table. The footer row sums the periods whose
    ''' flag is True for specific tax, Edu cess and SHE cess only; SBCess and KrishiKalyan amounts
    ''' do not appear in it.
    ''' </summary>
    Friend Function getHtmExplanation(ByVal ChildRows As List(Of String),
                              Optional ByVal C_1 As Boolean = True,
                              Optional ByVal C_2 As Boolean = True,
                              Optional ByVal C_3 As Boolean = True,
                              Optional ByVal C_4 As Boolean = True,
                              Optional ByVal C_5 As Boolean = True,
                              Optional ByVal C_6 As Boolean = True) As String
        ' The builder is created outside the Try, so anything appended before an exception is
        ' still returned by the final line.
        Dim sb As New System.Text.StringBuilder
        Try
            ' Leading line break, so the fragment starts on a new line when it is joined after
            ' other text.
            sb.AppendLine()

            ' This opens the table and writes its four-column header. The table is closed only by
            ' the footer AppendFormat, so if an exception occurs before the footer, the returned
            ' text ends inside an open table.
            sb.AppendLine("<h3>Specific Rate.</h3><table style='border: thin #800000 solid;width: 100%;'><tr><th>Period</th><th>Tax Payable<br />Units&times;Rate</th><th>Edu Cess<br />TP&times;Edu %</th><th>SHE Cess<br />TP&times;SHEC %</th></tr>")
            ' A Nothing or empty list produces one placeholder row spanning all four columns.
            ' Otherwise each string is appended verbatim with no escaping, between the header and
            ' the footer, so each must be complete row markup for the table to stay well formed.
            If ChildRows Is Nothing OrElse ChildRows.Count = 0 Then
                sb.Append("<tr><td colspan='4'>No Specific Rows</td></tr>")
            Else
                For Each crItem As String In ChildRows
                    sb.Append(crItem)
                Next
            End If
            ' Each footer column adds six slots and uses 0.0 for any period whose flag is False.
            ' Example: C_1 to C_3 True and C_4 to C_6 False, with SpecificTotalFirst 100, Second
            ' 50.5, Third 0 and Fourth 999, gives 150.5. That is formatted as "150.5000" under the
            ' current culture's N4 pattern, which also inserts group separators, such as 1234.5
            ' becoming "1,234.5000" in en-US.
            sb.AppendFormat("<tr><td><b>Specific</b></td><td><b><div><span class='sum'>{0}</span></div></b></td><td><b><div><span class='sum'>{1}</span></div></b></td><td><b><div><span class='sum'>{2}</span></div></b></td></tr></table>",
                            (If(C_1, SpecificTotalFirst, 0.0) + If(C_2, SpecificTotalSecond, 0.0) + If(C_3, SpecificTotalThird, 0.0) + If(C_4, SpecificTotalFourth, 0.0) + If(C_5, SpecificTotalFifth, 0.0) + If(C_6, SpecificTotalSixth, 0.0)).ToString("N4"),
                            (If(C_1, EdCessAmountFirst, 0.0) + If(C_2, EdCessAmountSecond, 0.0) + If(C_3, EdCessAmountThird, 0.0) + If(C_4, EdCessAmountFourth, 0.0) + If(C_5, EdCessAmountFifth, 0.0) + If(C_6, EdCessAmountSixth, 0.0)).ToString("N4"),
                            (If(C_1, SHECAmountFirst, 0.0) + If(C_2, SHECAmountSecond, 0.0) + If(C_3, SHECAmountThird, 0.0) + If(C_4, SHECAmountFourth, 0.0) + If(C_5, SHECAmountFifth, 0.0) + If(C_6, SHECAmountSixth, 0.0)).ToString("N4"))
        Catch ex As Exception
            ' Exceptions are swallowed. A message box appears only while a debugger is attached;
            ' otherwise the failure is silent and the partial HTML is returned.
            If Debugger.IsAttached Then MessageBox.Show("Src: getHtmExplanation" & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Raised only by the six SpecificTotal setters, each time with that property's name.
    ''' </summary>
    Public Event PropertyChanged(sender As Object, e As PropertyChangedEventArgs) Implements INotifyPropertyChanged.PropertyChanged
End Class

''' <summary>
''' A display/value pair for list controls. The default constructor gives value -1, which a caller
''' can treat as "no selection".
''' </summary>
<Serializable()> _
Public Class clsAcesListItem
    Implements INotifyPropertyChanged

    Public Event PropertyChanged(sender As Object, e As PropertyChangedEventArgs) Implements INotifyPropertyChanged.PropertyChanged

    Private m_DisplayItem As String
    Public Property DisplayItem() As String
        Get
            Return m_DisplayItem
        End Get
        Set(ByVal value As String)
            ' VB string comparison treats Nothing and "" as equal. So on a new instance, where the
            ' field starts as Nothing, assigning "" raises no event and leaves the field Nothing.
            If m_DisplayItem <> value Then
                m_DisplayItem = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("DisplayItem"))
            End If
        End Set
    End Property

    Private m_ValueItem As Integer
    Public Property ValueItem() As Integer
        Get
            Return m_ValueItem
        End Get
        Set(ByVal value As Integer)
            ' The same guard for the integer value: assigning 0 to a new instance, whose field is
            ' already 0, raises no event.
            If m_ValueItem <> value Then
                m_ValueItem = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("ValueItem"))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Both values go through the property setters, so the equality guards apply. Any
    ''' PropertyChanged raised here reaches no handler, because nobody can have subscribed before
    ''' construction finishes.
    ''' </summary>
    Public Sub New(ByVal pDisplayItem As String, ByVal pValueItem As Integer)
        DisplayItem = pDisplayItem
        ValueItem = pValueItem
    End Sub

    ''' <summary>
    ''' Chains to the main constructor with "" and -1. Because of the Nothing/"" equality,
    ''' DisplayItem remains Nothing here rather than "".
    ''' </summary>
    Public Sub New()
        Me.New("", -1)
    End Sub

    Public Overrides Function ToString() As String
        ' Returns whatever DisplayItem holds, which is Nothing for items built with "" or with the
        ' default constructor, as traced above.
        Return DisplayItem
    End Function
End Class

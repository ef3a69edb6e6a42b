' Builds the header captions for the return grids from two settings, the return period and the
' return unit period. clsColumnHeadings stores both settings together with a set of caption holder
' objects. Whenever either setting actually changes, it works out each column's text through
' ColumnHeader and writes it into the sheet, ad valorem and specific caption holders. Those
' holders raise PropertyChanged so that bound grids can repaint. clsSheetColumns is one such
' holder: eight string captions that notify only when a caption's text differs. The challan and
' document holders are created and exposed here, but none of the refresh methods writes to them.
Option Strict Off
Option Explicit On 

Imports System.ComponentModel

#Region "Return Column Heading Class"

<Serializable()> _
Public Class clsColumnHeadings
    Implements INotifyPropertyChanged
#Region "Fields"
    ''' <summary>
    ''' Starts at the enum's default value. The setter refreshes only when the value differs, so
    ''' assigning that same default never computes captions; call ChangeHeaders after construction.
    ''' </summary>
    Dim m_ReturnPeriod As enmST_Return_Period
    Dim m_ReturnUnitPeriod As enReturnUnitPeriod
    Dim m_SheetColumns As clsSheetColumns
    Dim m_AdvaloremColumns As clsAdvSpcColumns
    Dim m_SpecificColumns As clsAdvSpcColumns
    Dim m_HChallanColumns As clsHChallanColumns
    Dim m_HDocColumns As clsHDocumentColumns
#End Region
#Region "Public Properties"

    ''' <summary>
    ''' Chooses the caption in two steps, first by unit period (Monthly or anything else) and then
    ''' by return period. Monthly layouts name six months. Every other unit period fills at most the
    ''' first two columns with quarter ranges and returns "" for the rest. For example, Monthly with
    ''' October_March gives "January" for Fourth, and a non-monthly unit with April_September gives
    ''' "Jul-Sep" for Second.
    ''' </summary>
    Friend ReadOnly Property ColumnHeader(ByVal Col As enmRetCol) As String
        Get
            ' Any unit period other than Monthly, HalfYearly included, takes the quarterly table
            ' below.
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
                ElseIf ReturnPeriod = enmST_Return_Period.July_September2012_13 Then
                    ' The first three months are blank, so July to September stay in the Fourth to
                    ' Sixth positions, where April_September also puts them.
                    Select Case Col
                        Case enmRetCol.First
                            Return ""
                        Case enmRetCol.Second
                            Return ""
                        Case enmRetCol.Third
                            Return ""
                        Case enmRetCol.Fourth
                            Return "July"
                        Case enmRetCol.Fifth
                            Return "August"
                        Case enmRetCol.Sixth
                            Return "September"
                        Case enmRetCol.Total
                            Return "Total"
                    End Select

                Else
                    ' Any other return period gets combined captions covering both halves of the
                    ' year, such as "Apr/Oct" for the first column.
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
                ' In the quarterly tables only First and Second carry text, and Third to Sixth are
                ' always "".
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
                ElseIf ReturnPeriod = enmST_Return_Period.July_September2012_13 Then
                    ' Only the second quarter column carries text. This matches where "Jul-Sep"
                    ' sits in the April_September quarterly layout.
                    Select Case Col
                        Case enmRetCol.First
                            Return ""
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

                Else
                    ' Combined quarter captions for any period not matched above, for example
                    ' "Apr-Jun/Oct-Dec" for the first column.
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
            ' Every branch above returns for all seven enmRetCol members, so this is reached only
            ' for a Col value outside those seven.
            Return "?"
        End Get

    End Property


    Public Property ReturnPeriod() As enmST_Return_Period
        Get
            Return m_ReturnPeriod
        End Get
        Set(ByVal value As enmST_Return_Period)
            ' The caption refresh runs only on a real change. PropertyChanged is raised before the
            ' refresh, so a listener that reacts to ReturnPeriod still sees the old captions.
            If m_ReturnPeriod <> value Then
                m_ReturnPeriod = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ReturnPeriod"))
                ChangeSheetHeaders()
                ChangeAdvaloremHeaders()
                ChangeSpecificHeaders()
            End If
        End Set
    End Property

    Public Property ReturnUnitPeriod() As enReturnUnitPeriod
        Get
            Return m_ReturnUnitPeriod
        End Get
        Set(ByVal value As enReturnUnitPeriod)
            ' Same order as the ReturnPeriod setter: notify first, then rebuild the three caption
            ' sets from the new unit period.
            If m_ReturnUnitPeriod <> value Then
                m_ReturnUnitPeriod = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ReturnUnitPeriod"))
                ChangeSheetHeaders()
                ChangeAdvaloremHeaders()
                ChangeSpecificHeaders()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Rebuilds all three caption sets even when neither setting changed; this is the way to fill
    ''' captions after construction. Each call below catches its own exceptions, so a failure in one
    ''' still lets the next one run.
    ''' </summary>
    Public Sub ChangeHeaders()
        Try
            ChangeSheetHeaders()
            ChangeAdvaloremHeaders()
            ChangeSpecificHeaders()
        Catch ex As Exception
            MessageBox.Show("ChangeHeaders " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub
    ''' <summary>
    ''' Writes the period label and the seven column captions into SheetColumns. If SheetColumns has
    ''' been set to Nothing, the With block throws, and the catch shows the message instead of
    ''' propagating it.
    ''' </summary>
    Public Sub ChangeSheetHeaders()
        Try
            With SheetColumns
                ' HalfYearly labels the period "Quarter", and every other unit period labels it
                ' "Month".
                If ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                    .Period = String.Format("Quarter")
                Else
                    .Period = String.Format("Month")
                End If

                ' Formatting with "{0}" passes the ColumnHeader text through unchanged. Each
                ' assignment raises PropertyChanged only if the caption text differs from the
                ' current one.
                .ColumnFirst = String.Format("{0}", ColumnHeader(enmRetCol.First))
                .ColumnSecond = String.Format("{0}", ColumnHeader(enmRetCol.Second))
                .ColumnThird = String.Format("{0}", ColumnHeader(enmRetCol.Third))
                .ColumnFourth = String.Format("{0}", ColumnHeader(enmRetCol.Fourth))
                .ColumnFifth = String.Format("{0}", ColumnHeader(enmRetCol.Fifth))
                .ColumnSixth = String.Format("{0}", ColumnHeader(enmRetCol.Sixth))
                .ColumnTotal = String.Format("{0}", ColumnHeader(enmRetCol.Total))
            End With
        Catch ex As Exception
            MessageBox.Show(" ChangeSheetHeaders " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub
    Public Sub ChangeAdvaloremHeaders()
        Try
            With AdvaloremColumns
                ' Fixed captions that do not depend on the period settings; they are rewritten on
                ' every refresh.
                .TaxRateColumn = String.Format("Tax Rate%")
                .EduCessRateColumn = String.Format("EduCess Rate%")
                .SHECRateColumn = String.Format("SHECess Rate%")

                ' Each caption is two lines, for example "Taxable Value" + NewLine + "April". A
                ' column whose ColumnHeader is "" still gets "Taxable Value" followed by a line
                ' break, so its caption is never empty.
                .ColumnFirst = String.Format("Taxable Value{0}{1}", Environment.NewLine, ColumnHeader(enmRetCol.First))
                .ColumnSecond = String.Format("Taxable Value{0}{1}", Environment.NewLine, ColumnHeader(enmRetCol.Second))
                .ColumnThird = String.Format("Taxable Value{0}{1}", Environment.NewLine, ColumnHeader(enmRetCol.Third))
                .ColumnFourth = String.Format("Taxable Value{0}{1}", Environment.NewLine, ColumnHeader(enmRetCol.Fourth))
                .ColumnFifth = String.Format("Taxable Value{0}{1}", Environment.NewLine, ColumnHeader(enmRetCol.Fifth))
                .ColumnSixth = String.Format("Taxable Value{0}{1}", Environment.NewLine, ColumnHeader(enmRetCol.Sixth))
                .ColumnTotal = String.Format("Taxable Value{0}{1}", Environment.NewLine, ColumnHeader(enmRetCol.Total))
            End With
        Catch ex As Exception
            MessageBox.Show(" ChangeAdvaloremHeaders " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub
    Public Sub ChangeSpecificHeaders()
        Try
            With SpecificColumns
                ' Shares the two cess captions with the ad valorem set, but labels the rate column
                ' "Specific Rate" without a percent sign.
                .TaxRateColumn = String.Format("Specific Rate")
                .EduCessRateColumn = String.Format("EduCess Rate%")
                .SHECRateColumn = String.Format("SHECess Rate%")

                ' Same two-line pattern as the ad valorem captions, but with "Taxable Units" as
                ' the first line.
                .ColumnFirst = String.Format("Taxable Units{0}{1}", Environment.NewLine, ColumnHeader(enmRetCol.First))
                .ColumnSecond = String.Format("Taxable Units{0}{1}", Environment.NewLine, ColumnHeader(enmRetCol.Second))
                .ColumnThird = String.Format("Taxable Units{0}{1}", Environment.NewLine, ColumnHeader(enmRetCol.Third))
                .ColumnFourth = String.Format("Taxable Units{0}{1}", Environment.NewLine, ColumnHeader(enmRetCol.Fourth))
                .ColumnFifth = String.Format("Taxable Units{0}{1}", Environment.NewLine, ColumnHeader(enmRetCol.Fifth))
                .ColumnSixth = String.Format("Taxable Units{0}{1}", Environment.NewLine, ColumnHeader(enmRetCol.Sixth))
                .ColumnTotal = String.Format("Taxable Units{0}{1}", Environment.NewLine, ColumnHeader(enmRetCol.Total))
            End With
        Catch ex As Exception
            MessageBox.Show(" ChangeSpecificHeaders " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub
    ''' <summary>
    ''' Unlike the period setters, this raises PropertyChanged on every assignment, even for the
    ''' same instance. A replacement object keeps its own captions until ChangeHeaders or
    ''' ChangeSheetHeaders runs.
    ''' </summary>
    Public Property SheetColumns() As clsSheetColumns
        Get
            Return m_SheetColumns
        End Get
        Set(ByVal value As clsSheetColumns)
            m_SheetColumns = value
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("SheetColumns"))
        End Set
    End Property
    Public Property AdvaloremColumns() As clsAdvSpcColumns
        Get
            Return m_AdvaloremColumns
        End Get
        Set(ByVal value As clsAdvSpcColumns)
            m_AdvaloremColumns = value
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("AdvaloremColumns"))
        End Set
    End Property
    Public Property SpecificColumns() As clsAdvSpcColumns
        Get
            Return m_SpecificColumns
        End Get
        Set(ByVal value As clsAdvSpcColumns)
            m_SpecificColumns = value
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("SpecificColumns"))
        End Set
    End Property
    ''' <summary>
    ''' No refresh method in this class writes to the challan or document holders, so their captions
    ''' come only from the holder objects themselves.
    ''' </summary>
    Public Property HChallanColumns() As clsHChallanColumns
        Get
            Return m_HChallanColumns
        End Get
        Set(ByVal value As clsHChallanColumns)
            m_HChallanColumns = value
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("HChallanColumns"))
        End Set
    End Property
    Public Property HDocColumns() As clsHDocumentColumns
        Get
            Return m_HDocColumns
        End Get
        Set(ByVal value As clsHDocumentColumns)
            m_HDocColumns = value
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("HDocColumns"))
        End Set
    End Property
#End Region
#Region "Public Methods"
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Assigns through the property setters, so PropertyChanged fires five times before any handler
    ''' can be attached. No captions are computed here.
    ''' </summary>
    Public Sub New()
        SheetColumns = New clsSheetColumns
        AdvaloremColumns = New clsAdvSpcColumns
        SpecificColumns = New clsAdvSpcColumns
        HChallanColumns = New clsHChallanColumns
        HDocColumns = New clsHDocumentColumns
    End Sub
#End Region
End Class
#End Region
#Region "Sheet Headings"
''' <summary>
''' Holds the period label and seven column captions for one grid. It notifies listeners per caption
''' and only when a caption's text actually changes.
''' </summary>
<Serializable()> _
Public Class clsSheetColumns
    Implements INotifyPropertyChanged

#Region "Fields"
    ''' <summary>
    ''' Nothing until a setter stores a value that differs from the current one.
    ''' </summary>
    Dim m_Period As String
    Dim m_ColumnFirst As String
    Dim m_ColumnSecond As String
    Dim m_ColumnThird As String
    Dim m_ColumnFourth As String
    Dim m_ColumnFifth As String
    Dim m_ColumnSixth As String
    Dim m_ColumnTotal As String
#End Region
#Region "Public Properties"
    Public Property Period() As String
        Get
            Return m_Period
        End Get
        Set(ByVal value As String)
            ' VB's <> on strings treats Nothing and "" as equal. Assigning "" to a field that is
            ' still Nothing therefore stores nothing and raises no event, and the getter keeps
            ' returning Nothing.
            If m_Period <> value Then
                m_Period = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("Period"))
            End If
        End Set
    End Property
    Public Property ColumnFirst() As String
        Get
            Return m_ColumnFirst
        End Get
        Set(ByVal value As String)
            If m_ColumnFirst <> value Then
                m_ColumnFirst = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ColumnFirst"))
            End If
        End Set
    End Property
    Public Property ColumnSecond() As String
        Get
            Return m_ColumnSecond
        End Get
        Set(ByVal value As String)
            If m_ColumnSecond <> value Then
                m_ColumnSecond = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ColumnSecond"))
            End If
        End Set
    End Property
    Public Property ColumnThird() As String
        Get
            Return m_ColumnThird
        End Get
        Set(ByVal value As String)
            If m_ColumnThird <> value Then
                m_ColumnThird = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ColumnThird"))
            End If
        End Set
    End Property
    Public Property ColumnFourth() As String
        Get
            Return m_ColumnFourth
        End Get
        Set(ByVal value As String)
            If m_ColumnFourth <> value Then
                m_ColumnFourth = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ColumnFourth"))
            End If
        End Set
    End Property
    Public Property ColumnFifth() As String
        Get
            Return m_ColumnFifth
        End Get
        Set(ByVal value As String)
            If m_ColumnFifth <> value Then
                m_ColumnFifth = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ColumnFifth"))
            End If
        End Set
    End Property
    Public Property ColumnSixth() As String
        Get
            Return m_ColumnSixth
        End Get
        Set(ByVal value As String)
            If m_ColumnSixth <> value Then
                m_ColumnSixth = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ColumnSixth"))
            End If
        End Set
    End Property
    Public Property ColumnTotal() As String
        Get
            Return m_ColumnTotal
        End Get
        Set(ByVal value As String)
            If m_ColumnTotal <> value Then
                m_ColumnTotal = value
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs("ColumnTotal"))
            End If
        End Set
    End Property

#End Region
#Region "Public Methods"
    ''' <summary>
    ''' Reinitialise
    ''' </summary>
    Public Sub Change(ByVal _Period As String, ByVal _ColumnFirst As String, ByVal _ColumnSecond As String, ByVal _ColumnTotal As String)
        Me.Period = _Period
        Me.ColumnFirst = _ColumnFirst
        Me.ColumnSecond = _ColumnSecond
        Me.ColumnThird = ""
        Me.ColumnFourth = ""
        Me.ColumnFifth = ""
        Me.ColumnSixth = ""

        Me.ColumnTotal = _ColumnTotal
    End Sub
#End Region
#Region "Sub New"
    ''' <summary>
    ''' Assigns through the setters, so the equality check above applies: any argument equal to ""
    ''' leaves its field as Nothing.
    ''' </summary>
    Public Sub New(ByVal _Period As String, ByVal _ColumnFirst As String, ByVal _ColumnSecond As String, ByVal _ColumnThird As String, ByVal _ColumnFourth As String, ByVal _ColumnFifth As String, ByVal _ColumnSixth As String, ByVal _ColumnTotal As String)
        Me.Period = _Period
        Me.ColumnFirst = _ColumnFirst
        Me.ColumnSecond = _ColumnSecond
        Me.ColumnThird = _ColumnThird
        Me.ColumnFourth = _ColumnFourth
        Me.ColumnFifth = _ColumnFifth
        Me.ColumnSixth = _ColumnSixth
        Me.ColumnTotal = _ColumnTotal
    End Sub
    Public Sub New(ByVal _Period As String, ByVal _ColumnFirst As String, ByVal _ColumnSecond As String, ByVal _ColumnTotal As String)
        ' Two-column form that passes "" for the third to sixth captions.
        Me.New(_Period, _ColumnFirst, _ColumnSecond, "", "", "", "", _ColumnTotal)
    End Sub
    Public Sub New()

        ' Every argument is "", and each compares equal to an unset field, so all eight captions
        ' stay Nothing after this constructor.
        Me.New("", "", "", "", "", "", "", "")
    End Sub
#End Region

    ''' <summary>
    ''' Raised by every setter in this class, and only when the new text differs from the stored
    ''' text.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
End Class
#End Region

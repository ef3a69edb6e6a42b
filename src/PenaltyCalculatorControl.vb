' Shows a clsPenaltyFinder's penalty calculation and lets the user edit it through data binding.
' BindIt binds the finder's settings to the input controls and its PenaltyRows to a five-column
' grid, and the link labels call the finder's calculate, reset and fill methods. The finder's
' events come back to set error text on the Period cells, list those errors after a calculation,
' and hide rows outside the chosen return period. FinancialYear below 2015 or from 2015 on decides
' which grid columns are editable or visible and what the labels say.
Imports System.ComponentModel
Public Class PenaltyCalculatorControl
    ''' <summary>
    ''' Created in BindIt over the current finder. Every control binding goes through it, so all the
    ''' controls share one currency manager on the finder.
    ''' </summary>
    Private m_PenaltyBindSource As BindingSource
    ''' <summary>
    ''' Raised only when the close label is clicked. The control does not hide or dispose itself, so
    ''' the host decides what closing means.
    ''' </summary>
    Public Event CloseButtonClicked(ByVal Sender As PenaltyCalculatorControl, ByVal e As EventArgs)

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The items are enum values rather than strings, so the SelectedItem binding to
        ' Return_Period made in BindIt can match them directly.
        Me.cmbReturnPeriod.DataSource = [Enum].GetValues(GetType(enmST_Return_Period))
        ' The mover is created here because EnableMoving calls it without a null check.
        Mover = New clsControlMover()
        Mover.SetMoverObject(lblText)
        AddHandler lblClose.Click, AddressOf lblClose_Click
        AddHandler llblCalculate.LinkClicked, AddressOf llblCalculate_LinkClicked
        AddHandler lnklblReset.LinkClicked, AddressOf lnklblReset_LinkClicked
        AddHandler llblFillIn.LinkClicked, AddressOf llblFillIn_LinkClicked
        ' Each time the grid's data source changes, rows outside the selected return period are
        ' hidden again.
        AddHandler DataGridView1.DataSourceChanged, AddressOf DataGridView1_DataSourceChanged
        ' Mono makes the rows after DataSourceChanged, so they are worked out again once bound.
        AddHandler DataGridView1.DataBindingComplete, AddressOf DataGridView1_DataSourceChanged

    End Sub

    ''' <summary>
    ''' WithEvents lets the Handles clauses below receive Calculated, the limit events and
    ''' ReturnPeriodChanged. Assigning a new finder through PenaltyFinder moves those handlers to
    ''' the new instance. BindIt replaces this initial instance.
    ''' </summary>
    Private WithEvents m_PenaltyCalculator As New clsPenaltyFinder()
    Public Property PenaltyFinder() As clsPenaltyFinder
        Get
            Return m_PenaltyCalculator
        End Get
        Set(ByVal value As clsPenaltyFinder)
            m_PenaltyCalculator = value
        End Set
    End Property

    ''' <summary>
    ''' Binds the given finder to every control and builds the grid columns. It returns True on
    ''' success, or False after showing the exception message.
    ''' </summary>
    Public Function BindIt(ByVal mPenaltyFinder As clsPenaltyFinder) As Boolean
        Try
            Me.PenaltyFinder = mPenaltyFinder
            m_PenaltyBindSource = New BindingSource()
            m_PenaltyBindSource.DataSource = m_PenaltyCalculator
            Me.cmbReturnPeriod.SelectedItem = m_PenaltyCalculator.Return_Period
            ' OnPropertyChanged writes each edit to the finder as soon as the control's property
            ' changes, instead of waiting for the control to lose focus.
            Dim bnd As New Binding("SelectedItem", m_PenaltyBindSource, "Return_Period", False, DataSourceUpdateMode.OnPropertyChanged)
            Me.cmbReturnPeriod.DataBindings.Add(bnd)

            bnd = New Binding("Value", m_PenaltyBindSource, "PenaltyRate", False, DataSourceUpdateMode.OnPropertyChanged)
            Me.nudPercent.DataBindings.Add(bnd)

            bnd = New Binding("Value", m_PenaltyBindSource, "PenaltyPerDayAmount", False, DataSourceUpdateMode.OnPropertyChanged)
            Me.nudPerDay.DataBindings.Add(bnd)

            bnd = New Binding("Text", m_PenaltyBindSource, "PenaltyGrandTotal", False, DataSourceUpdateMode.OnPropertyChanged)
            Me.ntxtOutput.DataBindings.Add(bnd)

            bnd = New Binding("Value", m_PenaltyBindSource, "PenaltyLimitPercent", False, DataSourceUpdateMode.OnPropertyChanged)
            Me.nudLimit.DataBindings.Add(bnd)

            With Me.DataGridView1
                ' With automatic columns off, only the five columns added below appear, each tied
                ' to a row property by its DataPropertyName.
                .AutoGenerateColumns = False
                ' Later code reads these columns by index: 0 for Tax Payable, 1 for Period
                ' (AdjustGridToReturnPeriod), and 2 and 3 for the dates. The order here must stay
                ' as it is.
                .Columns.AddRange(New DataGridViewColumn() {New DataGridViewTextBoxColumn(), New DataGridViewTextBoxColumn(), New CalendarColumn(), New CalendarColumn(), New DataGridViewTextBoxColumn()})
                .RowHeadersVisible = False
                .AllowUserToResizeRows = False
                .AllowUserToResizeColumns = False
                .AllowUserToDeleteRows = False
                .AllowUserToAddRows = False
                ' Mono's MinimumHeight also lifts a template height still unset up to it (rows 3 px
                ' tall), so the default height is set first.
                .RowTemplate.Height = .RowTemplate.Height
                .RowTemplate.MinimumHeight = 2
                .Columns(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(0).Name = "TaxPayable"
                .Columns(0).DataPropertyName = "TaxPayable"
                .Columns(0).HeaderText = "Tax Payable"
                ' Tax Payable can be edited only from financial year 2015 on. For example, with
                ' 2014 this column is read-only and both date columns below are visible, while
                ' with 2015 it is editable and the date columns are hidden.
                .Columns(0).ReadOnly = m_PenaltyCalculator.FinancialYear < 2015
                .Columns(0).Width = 70

                .Columns(1).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(1).Name = "PeriodName"
                .Columns(1).DataPropertyName = "PeriodName"
                .Columns(1).HeaderText = "Period"
                .Columns(1).ReadOnly = True
                .Columns(1).Width = 70

                .Columns(2).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(2).Name = "DueDate"
                .Columns(2).DataPropertyName = "DueDate"
                .Columns(2).HeaderText = "Due Date"
                .Columns(2).Width = 80
                .Columns(2).Visible = m_PenaltyCalculator.FinancialYear < 2015

                .Columns(3).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(3).Name = "PaidDate"
                .Columns(3).DataPropertyName = "PaidDate"
                .Columns(3).HeaderText = "Paid Date"
                .Columns(3).Width = 80
                .Columns(3).Visible = m_PenaltyCalculator.FinancialYear < 2015

                .Columns(4).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(4).Name = "Penalty"
                .Columns(4).DataPropertyName = "Penalty"
                .Columns(4).HeaderText = "Penalty"
                .Columns(4).ReadOnly = True
                ' Fill gives the Penalty column all the width left over after the fixed-width
                ' columns.
                .Columns(4).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            End With
            ' Binding the grid's DataSource to PenaltyRows means a new row list from the finder
            ' rebinds the grid. That raises DataSourceChanged, which hides out-of-period rows
            ' again.
            bnd = New Binding("DataSource", m_PenaltyBindSource, "PenaltyRows", False, DataSourceUpdateMode.OnPropertyChanged)
            Me.DataGridView1.DataBindings.Add(bnd)
            ' Rows created by the first binding are shown or hidden here, before the user sees the
            ' grid.
            Me.AdjustGridToReturnPeriod()

            Try
                ' For half-yearly returns from 2015 on, the finder is asked to raise a property
                ' change. Any failure here is ignored, so BindIt still returns True.
                If m_PenaltyCalculator.FinancialYear >= 2015 AndAlso m_PenaltyCalculator.ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                    Me.PenaltyFinder.CallAProprtyChange()
                End If
            Catch ex As Exception
            End Try
            Return True
        Catch ex As Exception
            MessageBox.Show("Penalty Sync " + ex.Message)
            Return False
        End Try
    End Function

    Private m_Mover As clsControlMover

    Private Property Mover() As clsControlMover
        Get
            Return m_Mover
        End Get
        Set(ByVal value As clsControlMover)
            m_Mover = value
        End Set
    End Property
    ''' <summary>
    ''' The parameter is ByRef, but this method never reassigns it. A failure in the mover is
    ''' reported and returns False.
    ''' </summary>
    Public Function EnableMoving(ByRef MovingObj As Control) As Boolean
        Try
            Mover.SetMovingObject(MovingObj)
            Return True
        Catch ex As Exception
            MessageBox.Show("Moving Enable " + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

    Private Sub lblClose_Click(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent CloseButtonClicked(Me, New System.EventArgs())
    End Sub

    Private Sub llblCalculate_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        ' Results come back through the Calculated and limit events, handled below, not through a
        ' return value.
        m_PenaltyCalculator.CalculateAllRowTotal()
    End Sub

    Private Sub lnklblReset_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        m_PenaltyCalculator.ResetToDefaults()
    End Sub

    Private Sub llblFillIn_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)

        ' The fill runs only when a finder is set.
        If PenaltyFinder IsNot Nothing Then

            PenaltyFinder.FillPenaltiesToclsPartG()

        End If
    End Sub

    Private Sub DataGridView1_DataSourceChanged(ByVal sender As Object, ByVal e As EventArgs)
        Me.AdjustGridToReturnPeriod()
    End Sub

    ''' <summary>
    ''' Collects the error text that the limit handlers put on each Period cell, one "+ " line per
    ''' row. For example, two flagged rows give two lines and then the section reference. No message
    ''' is shown when no row has error text.
    ''' </summary>
    Private Sub PenaltyCalculator_Calculated(ByVal sender As Object, ByVal e As EventArgs) Handles m_PenaltyCalculator.Calculated
        Try
            Dim Errormessage As String = String.Empty
            For Each PeriodRow As DataGridViewRow In DataGridView1.Rows
                If PeriodRow.Cells("PeriodName").ErrorText <> String.Empty Then
                    Errormessage &= "+ " + PeriodRow.Cells("PeriodName").ErrorText + Environment.NewLine
                End If
            Next
            If Not Errormessage.Trim().Equals(String.Empty) Then
                Errormessage &= "Refer proviso of Section 76 of Finance Act 1994."
                MessageBox.Show(Errormessage, "Penalty", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If
        Catch ex As Exception
            MessageBox.Show("Refresh " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The sender is either a single clsPenaltyRow or a List(Of clsPenaltyRow). For a single row,
    ''' only the grid row bound to it gets e.Message and the other rows keep their text. For a list,
    ''' every row is cleared first and then each listed row gets its own PenaltyLimitExceedMessage,
    ''' so rows left out of the list end with no error. Grid rows are matched to data rows with
    ''' Equals on DataBoundItem.
    ''' </summary>
    Private Sub m_PenaltyCalculator_PenaltyPercentLimitExceeded(ByVal sender As Object, ByVal e As CalculatorNotifyEventArgs) Handles m_PenaltyCalculator.PenaltyPercentLimitExceeded
        Dim penaltyRow As clsPenaltyRow = TryCast(sender, clsPenaltyRow)
        If penaltyRow IsNot Nothing Then
            For Each dgRow As DataGridViewRow In DataGridView1.Rows
                If (dgRow.DataBoundItem.Equals(penaltyRow)) Then
                    dgRow.Cells("PeriodName").ErrorText = e.Message
                End If
            Next
        Else
            Dim ListPenaltyRows As List(Of clsPenaltyRow) = TryCast(sender, List(Of clsPenaltyRow))
            Try
                For Each dgRow As DataGridViewRow In DataGridView1.Rows
                    dgRow.Cells("PeriodName").ErrorText = String.Empty
                Next
                For Each listRow As clsPenaltyRow In ListPenaltyRows
                    For Each dgRow As DataGridViewRow In DataGridView1.Rows
                        If (dgRow.DataBoundItem.Equals(listRow)) Then
                            dgRow.Cells("PeriodName").ErrorText = listRow.PenaltyLimitExceedMessage
                        End If
                    Next
                Next
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Clears the error only for a single-row sender. A list sender changes nothing here.
    ''' </summary>
    Private Sub m_PenaltyCalculator_PenaltyPercentWithinLimit(ByVal sender As Object, ByVal e As CalculatorNotifyEventArgs) Handles m_PenaltyCalculator.PenaltyPercentWithinLimit
        Dim penaltyRow As clsPenaltyRow = TryCast(sender, clsPenaltyRow)
        If penaltyRow IsNot Nothing Then
            For Each dgRow As DataGridViewRow In DataGridView1.Rows
                If (dgRow.DataBoundItem.Equals(penaltyRow)) Then
                    dgRow.Cells("PeriodName").ErrorText = String.Empty
                End If
            Next
        End If
    End Sub

    Private Sub m_PenaltyCalculator_ReturnPeriodChanged(ByVal sender As Object, ByVal e As EventArgs) Handles m_PenaltyCalculator.ReturnPeriodChanged
        AdjustGridToReturnPeriod()
    End Sub
    ''' <summary>
    ''' Shows or hides each grid row by the lower-cased period name in column 1, which can be a
    ''' quarter or a month. April-to-September names are shown under April_September or
    ''' July_September2012_13, October-to-March names only under October_March, and any other name
    ''' is always hidden. For example, under October_March the row "Jul-Sep" becomes "jul-sep",
    ''' matches the first case, and gets height 0 and read-only. Hidden rows stay in the bound list,
    ''' so totals over PenaltyRows still include them.
    ''' </summary>
    Private Sub AdjustGridToReturnPeriod()
        Try

            For Each dgRow As DataGridViewRow In DataGridView1.Rows
                Dim strPeriod As String = dgRow.Cells(1).Value.ToString().ToLower()
                Select Case strPeriod
                    Case "apr-jun", "jul-sep", "april", "may", "june", "july", "august", "september"
                        If m_PenaltyCalculator.Return_Period = enmST_Return_Period.April_September OrElse _
                            m_PenaltyCalculator.Return_Period = enmST_Return_Period.July_September2012_13 Then

                            dgRow.ReadOnly = False
                            ' Restores the template height that BindIt keeps at its default,
                            ' undoing an earlier height of 0.
                            dgRow.Height = DataGridView1.RowTemplate.Height

                        Else
                            dgRow.Height = 0
                            dgRow.ReadOnly = True
                        End If
                    Case "oct-dec", "jan-mar", "october", "november", "december", "january", "february", "march"
                        If m_PenaltyCalculator.Return_Period = enmST_Return_Period.October_March Then

                            dgRow.ReadOnly = False
                            dgRow.Height = DataGridView1.RowTemplate.Height

                        Else
                            dgRow.Height = 0
                            dgRow.ReadOnly = True
                        End If
                    Case Else
                        dgRow.ReadOnly = True
                        dgRow.Height = 0
                End Select
            Next
        Catch ex As Exception
            MessageBox.Show("Adjust Pen Grid " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads FinancialYear again whenever the control becomes visible, so a year set after BindIt
    ''' takes effect the next time it is shown. The column-name check makes sure BindIt has already
    ''' built the columns before they are changed by index.
    ''' </summary>
    Private Sub PenaltyCalculatorControl_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.VisibleChanged
        Try
            If Me.Visible AndAlso DataGridView1.Columns.Count > 0 Then
                If DataGridView1.Columns(0).Name = "TaxPayable" Then
                    DataGridView1.Columns(0).ReadOnly = m_PenaltyCalculator.FinancialYear < 2015
                    DataGridView1.Columns(2).Visible = m_PenaltyCalculator.FinancialYear < 2015
                    DataGridView1.Columns(3).Visible = m_PenaltyCalculator.FinancialYear < 2015

                    If m_PenaltyCalculator.FinancialYear < 2015 Then
                        lblText.Text = "Penalty calculator"
                        LabelPenaltyPercent.Text = "Penalty% (per month)"
                        LabelPenaltyLimit.Text = "Limit%"
                        LabelPenaltyPerDay.Visible = True
                        nudPerDay.Visible = True
                    Else
                        lblText.Text = "Penalty calculator (Refer Sec 76)"
                        LabelPenaltyPercent.Text = "Penalty %"
                        LabelPenaltyLimit.Text = "Reduced Rate %"
                        LabelPenaltyPerDay.Visible = False
                        nudPerDay.Visible = False
                    End If
                End If
            End If
        Catch ex As Exception
            If (Debugger.IsAttached) Then
                MessageBox.Show("PenaltyCalculatorControl_VisibleChanged  " & ex.Message)
            End If
        End Try
    End Sub

    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        Try
            Dim grd As DataGridView = TryCast(sender, DataGridView)
            If (grd IsNot Nothing) Then
                If (e.ColumnIndex = 0) Then
                    ' Three sections: positives get group separators, negatives keep a minus sign,
                    ' and zero shows blank. For example, 1500 shows as "1,500", -2500 as "-2,500"
                    ' and 0 as an empty cell.
                    e.Value = String.Format("{0:#,#;-#,#;}", e.Value)
                    e.FormattingApplied = True
                End If
            End If
        Catch ex As Exception
            If (Debugger.IsAttached) Then
                MessageBox.Show("DataGridView1_CellFormatting Grid Incorrect number format (D to C) " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    Private Sub DataGridView1_CellParsing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellParsingEventArgs) Handles DataGridView1.CellParsing
        Try
            Dim grd As DataGridView = TryCast(sender, DataGridView)
            If (grd IsNot Nothing) Then
                Dim strValue As String = e.Value
                ' Empty input becomes 0. Non-numeric input keeps its first number, with its decimal
                ' point and minus sign and without group commas, so "Rs. 1,500" becomes 1500 and "-5x"
                ' becomes -5. Fix then truncates toward zero, so 99.9 becomes 99.
                If String.IsNullOrEmpty(strValue) Then
                    strValue = "0"
                ElseIf Not IsNumeric(strValue.Trim) Then
                    strValue = clsGlobals.FirstNumberIn(strValue)
                End If
                ' Only Tax Payable takes the parsed number. Other columns, such as the dates, fall
                ' back to the grid's own parsing.
                If (e.ColumnIndex = 0) Then
                    e.Value = Fix(Double.Parse(strValue))
                    e.ParsingApplied = True
                End If
            End If
        Catch ex As Exception
            ' If the text still cannot be parsed, the cell value becomes 0.
            e.Value = 0
            If (Debugger.IsAttached) Then
                MessageBox.Show("DataGridView1_CellParsing Grid Incorrect number format (C to D) " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Handling DataError stops the grid's default error dialog. A bare notice appears only while a
    ''' debugger is attached.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        If (Debugger.IsAttached) Then
            MessageBox.Show("Grid_DataError ", "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub lblText_MouseUp(sender As Object, e As MouseEventArgs) Handles lblText.MouseUp
        ' A middle click on the title label shows the finder's Debuging text.
        If e.Button = Windows.Forms.MouseButtons.Middle Then MsgBox(Me.PenaltyFinder.Debuging)
    End Sub


End Class

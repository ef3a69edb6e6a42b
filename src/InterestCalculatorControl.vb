''' <summary>
''' A WinForms user control that edits a clsInterestFinder through one BindingSource: BindIt builds
''' the seven grid columns and binds the grid, the period combo, the total box, the check box and
''' the rate label to the finder's properties. AdjustGridToReturnPeriod then collapses and locks the
''' rows whose period label belongs to the other half-year. It runs again whenever the grid's data
''' source changes, binding completes or the finder raises ReturnPeriodChanged. The link labels pass
''' calculate, reset and fill-in straight to the finder, and the explanation link builds an HTML
''' page from the rows for the shared frmInfo window. The finder must be assigned, through BindIt or
''' InterestFinder, before the calculate and reset links are clicked, because those handlers use it
''' without a check.
''' </summary>
Public Class InterestCalculatorControl

#Region " Local Variables "
    ''' <summary>
    ''' WithEvents lets the Handles clauses below receive Calculated and ReturnPeriodChanged from
    ''' whichever finder is assigned, through BindIt or the InterestFinder setter.
    ''' </summary>
    Private WithEvents m_InterestCalculator As clsInterestFinder
    ''' <summary>
    ''' Created in BindIt. Every control binding goes through this one source, so all the controls
    ''' read and write the same finder.
    ''' </summary>
    Private m_InterestBindSource As BindingSource
    ''' <summary>
    ''' Raised only by the close label. The host decides what closing means.
    ''' </summary>
    Public Event CloseButtonClicked(Sender As InterestCalculatorControl, e As EventArgs)
    ''' <summary>
    ''' Created in the constructor with lblText as its mover object. EnableMovingObject later hands
    ''' it the control to be moved.
    ''' </summary>
    Private m_Mover As clsControlMover
    ''' <summary>
    ''' One frmInfo instance is reused for every explanation the link opens.
    ''' </summary>
    Dim tip As New frmInfo
#End Region

    Public Sub New()
        InitializeComponent()

        ' The combo is filled with every enmST_Return_Period value before BindIt runs, so BindIt
        ' can select the finder's current value in it.
        cmbReturnPeriod.DataSource = System.Enum.GetValues(GetType(enmST_Return_Period))

        m_Mover = New clsControlMover
        m_Mover.SetMoverObject(lblText)
        AddHandler lblClose.Click, AddressOf lblClose_Click
        AddHandler llblCalculate.LinkClicked, AddressOf llblCalculate_LinkClicked
        AddHandler lnklblReset.LinkClicked, AddressOf lnklblReset_LinkClicked
        AddHandler llblFillIn.LinkClicked, AddressOf llblFillIn_LinkClicked
        AddHandler Me.DataGridView1.DataSourceChanged, AddressOf DataGridView1_DataSourceChanged
        ' Mono makes the rows after DataSourceChanged, so they are worked out again once bound.
        AddHandler Me.DataGridView1.DataBindingComplete, AddressOf DataGridView1_DataSourceChanged
        AddHandler Me.LinkLabel1.LinkClicked, AddressOf LinkLabel1_LinkClicked
    End Sub

#Region "External Access "
    ''' <summary>
    ''' The setter only swaps the field, which re-hooks the WithEvents handlers. It does not rebuild
    ''' the BindingSource, so the controls stay bound to the object given to BindIt.
    ''' </summary>
    Public Property InterestFinder As clsInterestFinder
        Get
            Return m_InterestCalculator
        End Get

        Set(mInterestFinder As clsInterestFinder)
            m_InterestCalculator = mInterestFinder
        End Set
    End Property

    ''' <summary>
    ''' Returns True once every column and binding is in place, and False on any exception, which is
    ''' shown only under a debugger. Columns and bindings are added, not replaced, on each call. A
    ''' misspelt property name in any Binding below makes the binding throw, so BindIt returns
    ''' False.
    ''' </summary>
    Public Function BindIt(mInterestFinder As clsInterestFinder) As Boolean
        Try
            Me.m_InterestCalculator = mInterestFinder

            m_InterestBindSource = New BindingSource
            m_InterestBindSource.DataSource = Me.m_InterestCalculator

            ' Selects the period directly first. The binding then keeps SelectedItem and
            ' Return_Period in step both ways, writing the finder on each change rather than on
            ' validation.
            cmbReturnPeriod.SelectedItem = m_InterestCalculator.Return_Period

            Dim b1 As New Binding("SelectedItem", m_InterestBindSource, "Return_Period", False, DataSourceUpdateMode.OnPropertyChanged)
            cmbReturnPeriod.DataBindings.Add(b1)

            With Me.DataGridView1
                ' With auto-generation off, only the seven columns below appear, mapped by
                ' DataPropertyName. Their order matters: formatting and parsing act on indexes 0
                ' and 5, and AdjustGridToReturnPeriod reads cell 1.
                .AutoGenerateColumns = False
                .Columns.AddRange(New DataGridViewColumn() {New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, _
                                                            New CalendarColumn, New CalendarColumn, _
                                                            New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn})
                .RowHeadersVisible = False
                .AllowUserToResizeRows = False
                .AllowUserToResizeColumns = False
                .AllowUserToDeleteRows = False
                .AllowUserToAddRows = False
                ' Mono's MinimumHeight also lifts a template height still unset up to it (rows 3 px
                ' tall), so the default height is set first.
                .RowTemplate.Height = .RowTemplate.Height
                ' Two is the lowest MinimumHeight the grid accepts, which lets
                ' AdjustGridToReturnPeriod collapse rows by setting their Height to 0.
                .RowTemplate.MinimumHeight = 2

                With .Columns.Item(0)
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .DataPropertyName = "TaxPayable"
                    .HeaderText = "Tax Payable"
                    .Width = 60
                    ' Columns 0 and 5 are the only columns the user types into; CellFormatting and
                    ' CellParsing convert their text.
                    .ReadOnly = False
                End With

                With .Columns.Item(1)
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .DataPropertyName = "PeriodName"
                    .HeaderText = "Period"
                    .ReadOnly = True
                    .Width = 70
                End With

                With .Columns.Item(2)
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .DataPropertyName = "DueDate"
                    .HeaderText = "Due Date"
                    .Width = 80
                End With

                With .Columns.Item(3)
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .DataPropertyName = "PaidDate"
                    .HeaderText = "Paid Date"
                    .Width = 80
                End With

                With .Columns.Item(4)
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .DataPropertyName = "Interest"
                    .HeaderText = "Interest (Delay ST)"
                    .ReadOnly = True
                    ' Fill gives this column whatever width the fixed-width columns leave over.
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                End With

                With .Columns.Item(5)
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .DataPropertyName = "OtherIntApplAmt"
                    .HeaderText = "Other Int Amt"
                    .ReadOnly = False
                    .Width = 55
                End With

                With .Columns.Item(6)
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .DataPropertyName = "OtherInterest"
                    .HeaderText = "Other Interest"
                    .ReadOnly = True
                    .Width = 55
                End With
            End With


#Region "Bind Grid"
            ' The grid's DataSource follows InterestRows. Each list the binding pushes raises
            ' DataSourceChanged and so re-runs AdjustGridToReturnPeriod.
            Dim b5 As New Binding("DataSource", m_InterestBindSource, "InterestRows", False, DataSourceUpdateMode.OnPropertyChanged)
            DataGridView1.DataBindings.Add(b5)
            Dim b2 As New Binding("Value", m_InterestBindSource, "InterestRate", False, DataSourceUpdateMode.OnPropertyChanged)
            nudPercent.DataBindings.Add(b2)

            ' InterstGrandTotal and InteresrRateInfo are looked up by name when the binding is
            ' made, so these strings must match the finder's property names exactly.
            Dim b4 As New Binding("Text", m_InterestBindSource, "InterstGrandTotal", False, DataSourceUpdateMode.OnPropertyChanged)
            ntxtOutput.DataBindings.Add(b4)

            Dim b6 As New Binding("Checked", m_InterestBindSource, "ProvTPNotExceed6Lac", False, DataSourceUpdateMode.OnPropertyChanged)
            CheckBox1.DataBindings.Add(b6)

            Dim b7 As New Binding("Text", m_InterestBindSource, "InteresrRateInfo", False, DataSourceUpdateMode.OnPropertyChanged)
            Label3.DataBindings.Add(b7)
#End Region

            ''Set grid Input ReadOnly
            AdjustGridToReturnPeriod()

            ' Once a finder is bound, the rate spinner is hidden and disabled, though it stays
            ' bound to InterestRate. The rate rules are shown through Label3 instead.
            If (m_InterestCalculator IsNot Nothing) Then
                nudPercent.Enabled = False
                nudPercent.Visible = False
            End If

            Return True
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("Interest Control Bind " + ex.Message)
            Return False
        End Try
    End Function
#End Region


    ''' <summary>
    ''' Only the amount columns 0 and 5 are formatted here; the others use the grid's default.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        Try
            Dim gView As DataGridView = TryCast(sender, DataGridView)
            If gView IsNot Nothing Then
                Select Case e.ColumnIndex
                    Case 0
                        ' The three format sections cover positive, negative and zero values, and
                        ' the empty third section shows zero and null as blank. With comma
                        ' grouping, 1234567 shows as "1,234,567", -500 as "-500" and 1234.6 as
                        ' "1,235".
                        e.Value = String.Format("{0:#,#;-#,#;}", e.Value)
                        e.FormattingApplied = True
                    Case 5
                        e.Value = String.Format("{0:#,#;-#,#;}", e.Value)
                        e.FormattingApplied = True
                End Select
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then _
                MessageBox.Show("DataGridView1_CellFormatting Grid Incorrect number format (D to C) " + ex.Message, _
                       "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Turns typed text back into whole numbers for columns 0 and 5. Other columns keep the grid's
    ''' own parsing.
    ''' </summary>
    Private Sub DataGridView1_CellParsing(sender As Object, e As System.Windows.Forms.DataGridViewCellParsingEventArgs) Handles DataGridView1.CellParsing
        Try
            Dim gView As DataGridView = TryCast(sender, DataGridView)
            If gView IsNot Nothing Then
                Dim strValue As String = CStr(e.Value)
                ' A cleared cell stores 0 rather than an empty value.
                If String.IsNullOrEmpty(strValue) Then
                    strValue = "0"
                ElseIf Not IsNumeric(strValue.Trim) Then
                    ' Text that is not numeric keeps its first number, with its point and minus
                    ' sign and without group commas. "Rs 1200" becomes 1200 and "-12.5x" -12.5.
                    strValue = CStr(clsGlobals.FirstNumberIn(strValue))
                End If

                Select Case e.ColumnIndex
                    Case 0
                        ' Fix truncates toward zero, so the value is already whole before
                        ' Math.Round. "1,234.9" gives 1234 and "-12.7" gives -12.
                        e.Value = Math.Round(Fix(Double.Parse(strValue)))
                        e.ParsingApplied = True
                    Case 5
                        e.Value = Math.Round(Fix(Double.Parse(strValue)))
                        e.ParsingApplied = True
                End Select
            End If
        Catch ex As Exception
            ' Any text that still fails Double.Parse is stored as 0.
            e.Value = 0
            If Debugger.IsAttached Then MessageBox.Show("DataGridView1_CellParsing Grid Incorrect number format (C to D) " + ex.Message, _
                                          "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Having a handler stops the grid's default error dialog. Outside a debugger, a failed cell
    ''' value passes without any message.
    ''' </summary>
    Private Sub DataGridView1_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        If Debugger.IsAttached Then MessageBox.Show("Grid_DataError ", _
                                      "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Shows a fixed rate table as tooltip text anchored to Label3 for 5000 ms. It does not depend
    ''' on the bound finder.
    ''' </summary>
    Private Sub Label3_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Label3.LinkClicked
        Try
            Dim html As String = ""
            ' Clears any tip still showing before the new one is set.
            ToolTip1.RemoveAll()
            ToolTip1.ToolTipTitle = "Interest rate."
            html = "Due date from 1-Apr-2011 to 30-Sep-2014." + Environment.NewLine + _
                "18/15 per cent." + Environment.NewLine + _
                "----------------------" + Environment.NewLine + _
                "Due date from 1-Oct-2014 onwards." + Environment.NewLine + _
                "Up to six months - 18/15 per cent." + Environment.NewLine + _
                "More than six months and up to one year - 18/15 per cent. for the first six months of delay and 24/21 per cent. for the delay beyond six months." + Environment.NewLine + _
                "More than one year - 18/15 per cent. for the first six months of delay; 24/21 per cent. for the period beyond six months up to one year and 30/27 per cent. for any delay beyond one year." + Environment.NewLine + _
                "----------------------" + Environment.NewLine + _
                "Due date from 1-May-2016 onwards." + Environment.NewLine + _
                "Collection of any amount as service tax but failing to " + Environment.NewLine + _
                "pay the amount so collected to the credit of the " + Environment.NewLine + _
                "Central Government on or before the date on which " + Environment.NewLine + _
                "such payment becomes due - 24/21 per cent." + Environment.NewLine + _
                "Other than in situations covered above - 15/12 per cent." + Environment.NewLine + _
                "----------------------"

            If html.Trim.Length > 0 Then
                ToolTip1.Show(html, Label3, 5000)
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("Label3_LinkClicked: " + Environment.NewLine + ex.Message, _
                           "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#Region "Moving of the Interest Calculator"
    Private Property Mover As clsControlMover
        Get
            Return m_Mover
        End Get
        Set(val As clsControlMover)
            m_Mover = val
        End Set
    End Property

    ''' <summary>
    ''' Passes MovingObj to the mover. Unlike the other handlers, its catch shows the message even
    ''' without a debugger, then returns False.
    ''' </summary>
    Public Function EnableMovingObject(ByRef MovingObj As Control) As Boolean
        Try
            Me.Mover.SetMovingObject(MovingObj)
            Return True
        Catch ex As Exception
            MessageBox.Show("Moving " + ex.Message, _
                            "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function
#End Region
#Region "Close Button Events"
    Private Sub lblClose_Click(sender As Object, e As EventArgs)
        RaiseEvent CloseButtonClicked(Me, New EventArgs)
    End Sub
#End Region

    ''' <summary>
    ''' The results reach the screen only through the bindings to the finder's properties.
    ''' </summary>
    Private Sub llblCalculate_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        m_InterestCalculator.CalculateAllRowTotal()
    End Sub

    Private Sub lnklblReset_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        m_InterestCalculator.ResetToDefaults()
    End Sub

    Private Sub llblFillIn_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Unlike calculate and reset, fill-in does nothing while no finder is assigned.
        If InterestFinder IsNot Nothing Then
            Me.InterestFinder.FillInterestToclsPartG()
        End If
    End Sub

    Private Sub DataGridView1_DataSourceChanged(sender As Object, e As System.EventArgs)
        AdjustGridToReturnPeriod()
    End Sub

    Private Sub m_InterestCalculator_Calculated(sender As Object, e As EventArgs) Handles m_InterestCalculator.Calculated

    End Sub

    ''' <summary>
    ''' Re-applies row visibility whenever the finder reports a new return period, for instance
    ''' after the combo's binding writes Return_Period.
    ''' </summary>
    Private Sub m_InterestCalculator_ReturnPeriodChanged(sender As Object, e As EventArgs) Handles m_InterestCalculator.ReturnPeriodChanged
        AdjustGridToReturnPeriod()
    End Sub

    ''' <summary>
    ''' Matches each row's lowercased period label in column 1. Quarter or month labels from April
    ''' to September stay visible and editable only for April_September or July_September2012_13.
    ''' Labels from October to March stay visible only for October_March, and any other label is
    ''' always collapsed and locked. For example, with October_March, the row "July" goes to height
    ''' 0 and read-only, while "January" returns to the template height and becomes editable.
    ''' </summary>
    Private Sub AdjustGridToReturnPeriod()
        Try
            For Each gRow As DataGridViewRow In DataGridView1.Rows
                ' A row whose period cell is empty throws here. That ends the loop in the catch
                ' and leaves the later rows as they were.
                Dim xMonth As String = gRow.Cells(1).Value.ToString().ToLower
                Select Case xMonth
                    Case "apr-jun", "jul-sep", "april", "may", "june", "july", "august", "september"
                        If m_InterestCalculator.Return_Period = enmST_Return_Period.April_September _
                            OrElse m_InterestCalculator.Return_Period = enmST_Return_Period.July_September2012_13 Then
                            gRow.ReadOnly = False
                            gRow.Height = DataGridView1.RowTemplate.Height
                        Else
                            gRow.Height = 0
                            gRow.ReadOnly = True
                        End If
                    Case "oct-dec", "jan-mar", "october", "november", "december", "january", "february", "march"
                        If m_InterestCalculator.Return_Period = enmST_Return_Period.October_March Then
                            gRow.ReadOnly = False
                            gRow.Height = DataGridView1.RowTemplate.Height
                        Else
                            gRow.Height = 0
                            gRow.ReadOnly = True
                        End If
                    Case Else
                        gRow.ReadOnly = True
                        gRow.Height = 0
                End Select
            Next

        Catch ex As Exception
            If Debugger.IsAttached Then _
                MessageBox.Show("Adjust Int Grid " + ex.Message)
        End Try
    End Sub


    Private Sub LinkLabel1_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Try
            If InterestFinder Is Nothing = False Then
                ' Chr(34) fills each {0}, putting the double quotes around the attribute values.
                Dim infoText As String = String.Format("<html xmlns={0}http://www.w3.org/1999/xhtml{0}><head><meta content={0}text/html; charset=utf-8{0} http-equiv={0}Content-Type{0} /><title>Interest Calculation</title>", Chr(34))
                ' The doubled braces are String.Format escapes for the literal CSS braces.
                infoText &= String.Format("<style type={0}text/css{0}>table {{width: 100%;}}" + _
                                           "td {{width: 50%;padding: 3px;border: 1px solid #808080;" + _
                                           "font-family: Verdana, Geneva, Tahoma, sans-serif; font-size: smaller; font-weight: normal; font-style: normal;}}</style></head>", Chr(34))

                infoText &= "<body>" + _
                            "<h3>Explanation of Interest Calculation.</h3>" + _
                            "<table>"

                ' Each row adds its own explanation markup inside the table, in the order of
                ' InterestRows.
                For Each intRow As clsInterestRow In Me.InterestFinder.InterestRows
                    infoText &= intRow.getExplanation
                Next
                infoText += "</table>"
                ' N0 prints the total with group separators and no decimals, for example 15234.6
                ' becomes "15,235".
                infoText &= String.Format("<h3>Grand Total : {0}</h3>", Me.InterestFinder.InterstGrandTotal.ToString("N0"))
                infoText += "</body></html>"


                With tip
                    .Text = String.Format("Explanation of Interest Calculation.", Me.Text)
                    ' Me.Location is in the parent's coordinates, so Parent.PointToScreen turns it
                    ' into the screen point where the window opens.
                    .ShowHtml(infoText, Me.Parent.PointToScreen(Me.Location))
                    .Show(Me.Parent)
                    .Activate()
                    ' Set after Activate, so the reused window closes itself once it loses focus.
                    .CloseOnDeactivation = True
                End With
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then _
                MessageBox.Show("Src:Info_Button_Click " + Environment.NewLine + ex.Message, _
                               "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


End Class

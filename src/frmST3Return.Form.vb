Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form
    Implements IST3Form

#Region " Fields "
    Private m_ColumnHeadingsBindSrc As BindingSource
    Private m_SheetColumnsBindSrc As BindingSource
    Private m_ReturnTypeListBindSrc As BindingSource
    Private m_ReturnPeriodListBindSrc As BindingSource
    Private m_ConstitutionListBindSrc As BindingSource
    Private m_LargeTaxPayerListBindSrc As BindingSource
    Private m_A10_3ListBindSrc As BindingSource
    Private m_A10_4ListBindSrc As BindingSource
    Private m_A10_5ListBindSrc As BindingSource
    Private m_A10_6ListBindSrc As BindingSource
    Private m_A11_1ListBindSrc As BindingSource
    Private m_A12_1ListBindSrc As BindingSource
    Private m_A13_1ListBindSrc As BindingSource
    Private WithEvents m_ServiceAbatemantBindSrc As BindingSource
    Private WithEvents m_ServiceExcemptionBindSrc As BindingSource
    Private WithEvents m_ServiceProvisionalOrderBindSrc As BindingSource

    ''' <summary>
    ''' Raised while the calculator's own hiding unchecks the two calculator boxes, so their
    ''' CheckedChanged handlers do not show it again.
    ''' </summary>
    Private DoNotShowCalculator As Boolean
    Private IsResizingAllGrids As Boolean
    Private IsResizingAllGridsPending As Boolean

    ''' <summary>HTML windows: the tax payable explanation and the renting of immovable property help.</summary>
    Private tip As frmInfo
    Private RentingOfImmovableTip As frmInfo

    ''' <summary>The program's database (services, exemption and abatement notifications), opened on first use.</summary>
    Private m_Data As clsST3Data

    ''' <summary>The tab pages in the order the designer puts them; a page shown again goes back to its place.</summary>
    Private TabPagesOrder As TabPage()
#End Region

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LoadedTabs = New List(Of String)
        TabPagesOrder = New TabPage() {TabPageA1, TabPageA2, TabPageB1, TabPageB2, TabPageC, TabPageDEF, TabPageG, TabPageH, TabPageI, TabPageJ, TabPageK}

        GridDefaultStyle = New DataGridViewCellStyle
        ' The grids get these styles whole, so the font is set here with the colours.
        GridDefaultStyle.Font = Me.Font
        GridDefaultStyle.BackColor = Color.White
        GridDefaultStyle.ForeColor = SystemColors.ControlText
        GridDefaultStyle.SelectionBackColor = SystemColors.Highlight
        GridDefaultStyle.SelectionForeColor = SystemColors.HighlightText
        GridDefaultStyle.WrapMode = DataGridViewTriState.False
        GridAlternateStyle = New DataGridViewCellStyle(GridDefaultStyle)
        GridAlternateStyle.BackColor = Color.AliceBlue

        frmAbtRevCalculator = New frmAbtCalculator
        frmReturnPropertiesForm = New frmProperties
        frmServiceLookUp = New frmAddServiceDialog
        frmExcemptionDlg = New frmAddNotificDialog
        frmAbatementDlg = New frmAbatementNotificDialog
        tip = New frmInfo
        RentingOfImmovableTip = New frmInfo
    End Sub

    ''' <summary>
    ''' Prepares the grids and the calculator popups once, before the form is shown and before a
    ''' return is assigned to ST3Return.
    ''' </summary>
    Friend Sub Init()
        Try
            InitializeGridViews()
        Catch ex As Exception
            MessageBox.Show("Init " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub frmST3Return_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        _FORM_SHOWN = True
        ResizeTabs()
    End Sub

    ''' <summary>
    ''' Closes the form. With AskToSave the user is asked first whether to save the return; Cancel
    ''' keeps the form open and returns False.
    ''' </summary>
    Friend Function ExitForm(ByVal AskToSave As Boolean) As Boolean
        Try
            If AskToSave AndAlso ST3Return IsNot Nothing Then
                ' Commits the edit in the focused control, so a save takes the value just typed.
                Me.Validate()
                Select Case MessageBox.Show(String.Format("Save the return of {0} before closing ?", ST3Return.AssesseeName), "Close", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                    Case Windows.Forms.DialogResult.Yes
                        Dim errMsg As String = ""
                        SAVE_RETURN(True, errMsg)
                        ' A failed save keeps the form open, so the edits are not lost.
                        If errMsg <> "" Then Return False
                    Case Windows.Forms.DialogResult.Cancel
                        Return False
                End Select
            End If
            frmAbtRevCalculator.Hide()
            Me.Close()
            Return True
        Catch ex As Exception
            MessageBox.Show("Close Return " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Keys forwarded by the main window's shortcut menu. Returns True for a key this form acts on.
    ''' </summary>
    Public Function HandleShortCuts(ByVal Key As Shortcut, ByVal Message As String) As Boolean Implements IST3Form.HandleShortCuts
        Try
            Select Case Key
                Case Shortcut.F4
                    SHOW_PROPERTIES()
                Case CType(Keys.Control Or Keys.Left, Shortcut)
                    MOVE_BACK()
                Case Shortcut.F5
                    VALIDATE_CURRENT()
                Case CType(Keys.Control Or Keys.Right, Shortcut)
                    MOVE_NEXT()
                Case Shortcut.F8
                    GENERATE_XML(False)
                Case Shortcut.CtrlG
                    SHOW_GAR_CHALLAN()
                Case Shortcut.CtrlH
                    H_CHALLAN_AUTOFILL()
                Case Shortcut.CtrlS
                    SAVE_RETURN(True, "")
                Case Shortcut.CtrlW
                    ExitForm(True)
                Case Else
                    Return False
            End Select
            Return True
        Catch ex As Exception
            MessageBox.Show("Key Handle " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return False
    End Function

#Region " Back / Next "
    ''' <summary>Selects the tab before the current one; on the first tab nothing happens.</summary>
    Friend Sub MOVE_BACK()
        Try
            Me.Validate()
            If TabControl1.SelectedIndex > 0 Then
                TabControl1.SelectedIndex -= 1
            End If
        Catch ex As Exception
            MessageBox.Show("Move Back " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>Selects the tab after the current one; on the last tab nothing happens.</summary>
    Friend Sub MOVE_NEXT()
        Try
            Me.Validate()
            If TabControl1.SelectedIndex < TabControl1.TabCount - 1 Then
                TabControl1.SelectedIndex += 1
            End If
        Catch ex As Exception
            MessageBox.Show("Move Next " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Shows or hides a tab page. A page shown again goes back to its designer place among the
    ''' pages now present.
    ''' </summary>
    Private Sub _showTabPage(ByVal Page As TabPage, ByVal Show As Boolean)
        If Show Then
            If TabControl1.TabPages.Contains(Page) Then Exit Sub
            Dim index As Integer = 0
            For Each tpg As TabPage In TabPagesOrder
                If tpg Is Page Then Exit For
                If TabControl1.TabPages.Contains(tpg) Then index += 1
            Next
            TabControl1.TabPages.Insert(index, Page)
        ElseIf TabControl1.TabPages.Contains(Page) Then
            TabControl1.TabPages.Remove(Page)
        End If
    End Sub
#End Region

#Region " Form properties bound to the current service "
    Private m_ServiceID As String
    ''' <summary>Database ID of the current service, bound to ServiceBindSrc.</summary>
    Public Property ServiceID() As String
        Get
            Return m_ServiceID
        End Get
        Set(ByVal value As String)
            m_ServiceID = value
        End Set
    End Property

    Private m_ProviderText As String
    ''' <summary>
    ''' A10_1 of the current service, "Yes" when the assessee provides it: the provider part B1 is
    ''' shown only then.
    ''' </summary>
    Public Property ProviderText() As String
        Get
            Return m_ProviderText
        End Get
        Set(ByVal value As String)
            m_ProviderText = value
            If BindingWorkInProgress Then Exit Property
            chkProvider.Checked = (m_ProviderText = clsServicePart.Yes)
            _showTabPage(TabPageB1, m_ProviderText = clsServicePart.Yes)
        End Set
    End Property

    Private m_ReceiverText As String
    ''' <summary>
    ''' A10_2 of the current service, "Yes" when the assessee receives it and pays under reverse
    ''' charge: the receiver part B2 is shown only then.
    ''' </summary>
    Public Property ReceiverText() As String
        Get
            Return m_ReceiverText
        End Get
        Set(ByVal value As String)
            m_ReceiverText = value
            If BindingWorkInProgress Then Exit Property
            chkReceiver.Checked = (m_ReceiverText = clsServicePart.Yes)
            _showTabPage(TabPageB2, m_ReceiverText = clsServicePart.Yes)
        End Set
    End Property

    ''' <summary>
    ''' Krishi Kalyan cess rows (B1/B2 25-27) apply from the April-September 2016 return on, the
    ''' returns of schema SIX and later.
    ''' </summary>
    Private ReadOnly Property KrishiKalyanRegionVisible() As Boolean
        Get
            If ST3Return Is Nothing Then Return False
            Return clsReturn.GetSchemaVersion(ST3Return.ReturnPeriod, ST3Return.FinancialYear) >= enmSchemaVersions.SIX
        End Get
    End Property

    ''' <summary>
    ''' The CENVAT credit parts I and J are shown only while Part A says the assessee has CENVAT
    ''' credit; Part K, the declaration, always.
    ''' </summary>
    Private Sub SetCenvatCreditState()
        Try
            Dim haveCredit As Boolean = chkCenvatCredit.Checked
            If ST3Return IsNot Nothing AndAlso ST3Return.PartA IsNot Nothing Then haveCredit = ST3Return.PartA.HaveCenvatCredit
            _showTabPage(TabPageI, haveCredit)
            _showTabPage(TabPageJ, haveCredit)
            _showTabPage(TabPageK, True)
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("SetCenvatCreditState " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub chkCenvatCredit_CheckedChanged(sender As Object, e As EventArgs) Handles chkCenvatCredit.CheckedChanged
        If Not BindingWorkInProgress AndAlso ST3Return IsNot Nothing Then SetCenvatCreditState()
    End Sub

    ''' <summary>
    ''' Points the A2 lists (exemptions, abatements, provisional orders, reverse charge percents) at
    ''' the lists of the service now current.
    ''' </summary>
    Private Sub _changeServiceDatasources()
        Try
            If ServiceBindSrc Is Nothing Then Exit Sub
            ServiceExcemptionBindSrc.ResetBindings(False)
            ServiceAbatemantBindSrc.ResetBindings(False)
            ServiceProvisionalOrderBindSrc.ResetBindings(False)
            A10_5ListBindSrc.ResetBindings(False)
            A10_6ListBindSrc.ResetBindings(False)
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("_changeServiceDatasources " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region " Column headings "
    ''' <summary>
    ''' Shows the six period columns for a monthly return, and the first two (the quarters) for any
    ''' other.
    ''' </summary>
    Private Function AdjustSheetColumns() As Boolean
        If ST3Return Is Nothing Then Return False
        If ST3Return.ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
            Return _showHideSheetColumns(True, True, True, True, True, True)
        Else
            Return _showHideSheetColumns(True, True, False, False, False, False)
        End If
    End Function

    ''' <summary>
    ''' After the return's properties change: new headings, grid column titles and the period
    ''' columns for the new period.
    ''' </summary>
    Private Sub _updateGridTitles()
        Try
            If ST3Return Is Nothing Then Exit Sub
            ST3Return.ColumnHeadings.ChangeHeaders()
            Dim names() As String = {"First", "Second", "Third", "Fourth", "Fifth", "Sixth", "Total"}
            Dim advCols = ST3Return.ColumnHeadings.AdvaloremColumns
            Dim spcCols = ST3Return.ColumnHeadings.SpecificColumns
            Dim advTitles() As String = {advCols.ColumnFirst, advCols.ColumnSecond, advCols.ColumnThird, advCols.ColumnFourth, advCols.ColumnFifth, advCols.ColumnSixth, advCols.ColumnTotal}
            Dim spcTitles() As String = {spcCols.ColumnFirst, spcCols.ColumnSecond, spcCols.ColumnThird, spcCols.ColumnFourth, spcCols.ColumnFifth, spcCols.ColumnSixth, spcCols.ColumnTotal}
            For i As Integer = 0 To names.Length - 1
                If dgvAdvaloremRateB1.Columns.Contains("colB1AdvColumn" & names(i)) Then dgvAdvaloremRateB1.Columns("colB1AdvColumn" & names(i)).HeaderText = advTitles(i)
                If dgvAdvaloremRateB2.Columns.Contains("colB2AdvColumn" & names(i)) Then dgvAdvaloremRateB2.Columns("colB2AdvColumn" & names(i)).HeaderText = advTitles(i)
                If dgvSpecificRateB1.Columns.Contains("colB1SpcColumn" & names(i)) Then dgvSpecificRateB1.Columns("colB1SpcColumn" & names(i)).HeaderText = spcTitles(i)
                If dgvSpecificRateB2.Columns.Contains("colB2SpcColumn" & names(i)) Then dgvSpecificRateB2.Columns("colB2SpcColumn" & names(i)).HeaderText = spcTitles(i)
            Next
            AdjustSheetColumns()
            ResizeAllGrids()
        Catch ex As Exception
            MessageBox.Show("Update Grid Titles " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region " Where Mono's binding falls short "
    ''' <summary>
    ''' Commits the box being edited to the return, as Form.Validate does: Mono's
    ''' ContainerControl.Validate is not implemented and commits nothing.
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        Return CommitEdit(Me)
    End Function

    ''' <summary>
    ''' Writes the bindings that write on validation of the focused control and of the controls
    ''' holding it, up to Form.
    ''' </summary>
    Friend Shared Function CommitEdit(ByVal Form As ContainerControl) As Boolean
        Dim c As Control = Form.ActiveControl
        Do While TypeOf c Is ContainerControl AndAlso CType(c, ContainerControl).ActiveControl IsNot Nothing
            c = CType(c, ContainerControl).ActiveControl
        Loop
        Do Until c Is Nothing OrElse c Is Form
            For Each b As Binding In c.DataBindings
                If b.DataSourceUpdateMode = DataSourceUpdateMode.OnValidation Then b.WriteValue()
            Next
            c = c.Parent
        Loop
        Return True
    End Function

    ''' <summary>
    ''' For the bindings of Root and the controls in it, what Windows Forms does and Mono does not:
    ''' a control is read again when its object reports a change (any change through its
    ''' BindingSource, a change of its own property when bound directly), and a pick in a
    ''' drop-down list bound on Text that writes on each change reaches the object at once (Mono
    ''' raises no TextChanged for it). A grid that edits on enter edits only while it has focus, and
    ''' an edit is ended (or dropped) when focus leaves the grid: Mono begins an edit on every cell
    ''' it makes current and commits it without the grid's CellParsing, so a shown blank (0) or
    ''' grouped figure stays in edit, the current cell can't move, and a reset of the grid's list
    ''' (a service picked) throws. Where Mono's commit fails (its cells parse neither through
    ''' CellParsing nor a combo's ValueMember), the grid's own parsing, else the combo's pick, is
    ''' written to the cell; a click on the grid ends the edit first, so the click still moves. An
    ''' edit Mono began before (the screen shown) is dropped and its editing control hidden: kept, a
    ''' reset of the grid's list (a service added to an opened return) throws, and a control dropped
    ''' with its grid's rows would lie over a row filled in later.
    ''' </summary>
    Friend Shared Sub FollowBindings(ByVal Root As Control)
        For Each b As Binding In Root.DataBindings
            Dim bnd = b
            If TypeOf b.DataSource Is BindingSource Then
                AddHandler CType(b.DataSource, BindingSource).ListChanged, Sub(s, e) If e.ListChangedType = ComponentModel.ListChangedType.ItemChanged Then ReadAgain(bnd)
            ElseIf TypeOf b.DataSource Is ComponentModel.INotifyPropertyChanged Then
                AddHandler CType(b.DataSource, ComponentModel.INotifyPropertyChanged).PropertyChanged, Sub(s, e) If e.PropertyName = bnd.BindingMemberInfo.BindingField Then ReadAgain(bnd)
            End If
            If TypeOf Root Is ComboBox AndAlso CType(Root, ComboBox).DropDownStyle = ComboBoxStyle.DropDownList AndAlso b.PropertyName = "Text" AndAlso b.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged Then
                AddHandler CType(Root, ComboBox).SelectedIndexChanged, Sub() If Root.Focused Then bnd.WriteValue()
            End If
        Next
        If TypeOf Root Is DataGridView Then
            Dim g = CType(Root, DataGridView)
            If g.IsCurrentCellInEditMode AndAlso Not g.ContainsFocus Then g.CancelEdit()
            If g.EditingControl IsNot Nothing AndAlso Not g.IsCurrentCellInEditMode Then g.EditingControl.Hide()
            AddHandler g.CellBeginEdit, Sub(s, e) e.Cancel = e.Cancel OrElse (g.EditMode = DataGridViewEditMode.EditOnEnter AndAlso Not g.ContainsFocus)
            AddHandler g.Leave, Sub()
                                    If Not g.IsCurrentCellInEditMode Then Return
                                    If g.CommitEdit(DataGridViewDataErrorContexts.LeaveControl) Then g.EndEdit(DataGridViewDataErrorContexts.LeaveControl) Else g.CancelEdit()
                                End Sub
            AddHandler g.DataError, Sub(s, e)
                                        If e.Context <> DataGridViewDataErrorContexts.Commit OrElse Not g.IsCurrentCellInEditMode Then Return
                                        Dim c = g.CurrentCell, p As New DataGridViewCellParsingEventArgs(c.RowIndex, c.ColumnIndex, c.EditedFormattedValue, c.ValueType, c.InheritedStyle)
                                        GetType(DataGridView).GetMethod("OnCellParsing", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(g, {p})
                                        If Not p.ParsingApplied AndAlso TypeOf g.EditingControl Is ComboBox Then p.Value = CType(g.EditingControl, ComboBox).SelectedValue : p.ParsingApplied = p.Value IsNot Nothing
                                        If Not p.ParsingApplied Then Return
                                        c.Value = p.Value
                                        If g.EditingControl.ContainsFocus Then g.Focus()
                                        g.CancelEdit()
                                    End Sub
            AddHandler g.MouseDown, Sub() g.EndEdit()
        End If
        For Each c As Control In Root.Controls
            FollowBindings(c)
        Next
    End Sub

    ''' <summary>The control the user is in keeps what the user gave it.</summary>
    Private Shared Sub ReadAgain(ByVal b As Binding)
        If b.Control Is Nothing OrElse Not b.Control.Focused Then b.ReadValue()
    End Sub
#End Region

#Region " Binding Parse / Format "
    ''' <summary>
    ''' Binding Format handler that turns the bound number into grouped text without decimals.
    ''' </summary>
    Private Sub DoubleToCurrencyString(ByVal sender As Object, ByVal cevent As ConvertEventArgs)
        frmAbtCalculator.DoubleToCurrencyString(sender, cevent)
    End Sub

    ''' <summary>
    ''' Binding Parse handler that turns text back into a whole Double and falls back to 0.
    ''' </summary>
    Private Sub CurrencyStringToDouble(ByVal sender As Object, ByVal cevent As ConvertEventArgs)
        If cevent.DesiredType IsNot GetType(Double) Then
            Exit Sub
        End If
        Try
            Dim iStrValue As String = CStr(cevent.Value)
            Dim bValid As Boolean = True
            If String.IsNullOrEmpty(iStrValue) = True Then
                iStrValue = "0"
            ElseIf IsNumeric(iStrValue.Trim) = False Then
                iStrValue = CStr(clsGlobals.FirstNumberIn(iStrValue))
                bValid = False
            End If

            ' The result is always a whole number, so "1,234.56" becomes 1235.
            cevent.Value = Math.Round(Double.Parse(iStrValue))

            If bValid = False Then
                Try
                    Dim objBinding As Binding = TryCast(sender, Binding)
                    If objBinding IsNot Nothing Then
                        Dim objControl As Control = objBinding.Control
                        If objControl IsNot Nothing Then ToolTipInvalidInput.Show("Tried to convert to valid input.", objControl, 600)
                    End If
                Catch exTip As Exception
                    MessageBox.Show("InValid Input Reminder")
                End Try
            End If
        Catch ex As Exception
            cevent.Value = 0
            MessageBox.Show("Incorrect number format (C to D)" & ex.Message)
        End Try
    End Sub
#End Region

#Region " Row deletable grids "
    ''' <summary>
    ''' Entering a cell without Shift or Ctrl makes its row the one selection, so the delete buttons
    ''' and the context menu act on the row being edited.
    ''' </summary>
    Private Sub RowDeletableDataGridView_CellEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        Try
            Dim dgv As DataGridView = TryCast(sender, DataGridView)
            If dgv Is Nothing OrElse e.RowIndex < 0 OrElse e.RowIndex >= dgv.Rows.Count Then Exit Sub
            If Control.ModifierKeys = Keys.None AndAlso Not dgv.Rows(e.RowIndex).Selected Then
                dgv.ClearSelection()
                dgv.Rows(e.RowIndex).Selected = True
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("RowDeletableDataGridView_CellEnter " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' A right click moves the current cell to the row under the mouse, so the context menu that
    ''' opens next acts on that row.
    ''' </summary>
    Private Sub RowDeletableDataGridView_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs)
        Try
            Dim dgv As DataGridView = TryCast(sender, DataGridView)
            If dgv Is Nothing OrElse e.Button <> MouseButtons.Right Then Exit Sub
            Dim hit As DataGridView.HitTestInfo = dgv.HitTest(e.X, e.Y)
            If hit.RowIndex >= 0 AndAlso hit.RowIndex < dgv.Rows.Count Then
                If hit.ColumnIndex >= 0 AndAlso dgv.Rows(hit.RowIndex).Cells(hit.ColumnIndex).Visible Then
                    dgv.CurrentCell = dgv.Rows(hit.RowIndex).Cells(hit.ColumnIndex)
                End If
                If Not dgv.Rows(hit.RowIndex).Selected Then
                    dgv.ClearSelection()
                    dgv.Rows(hit.RowIndex).Selected = True
                End If
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("RowDeletableDataGridView_MouseClick " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region " Help "
    ''' <summary>Help shown on row 1 of B1/B2 for the renting of immovable property service.</summary>
    Private ReadOnly Property RentingOfImmovablePropertyHelpHtml() As String
        Get
            Return "<html><body style=""font-family:Tahoma;font-size:9pt"">" & _
                   "<h4>Renting of immovable property service</h4>" & _
                   "<p>Enter in row 1 the gross amount charged for renting of immovable property in each period.</p>" & _
                   "<p>Property tax actually paid to the local authority on the property is not part of the value " & _
                   "taxed (Notification No. 29/2012-ST).</p>" & _
                   "</body></html>"
        End Get
    End Property
#End Region

End Class

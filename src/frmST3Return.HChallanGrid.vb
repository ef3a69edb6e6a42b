' Sets up and drives two data-bound grids of the return's part H: the H1 challan grid
' (dgvHChallan) and the H2 document grid (dgvHDocument). The two _Initialize functions attach
' event handlers, fix grid behaviour and add the bound columns by code. They must run before the
' grids are bound, because AutoGenerateColumns is switched off and these columns carry the
' DataPropertyName links. Edited text then flows through a CellParsing handler into the bound
' objects and back out through CellFormatting for display, while row validation copies each bound
' challan's error text onto its row. Rows are added and removed through the binding sources
' HChallanListBindSrc and HDocumentListBindSrc rather than through the grid rows, and most
' failures show a detailed message with stack trace under the debugger and a short one otherwise.
Option Explicit On
Option Infer Off
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Xml.Linq
Imports System.Data.SqlServerCe
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports EvsaTia.clsCommon
Imports EvsaTia.clsCommon.EntryStatus
Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form
    Implements IST3Form

#Region " H1: Challans Grid Methods "
    ''' <summary>
    ''' Returns True when the H1 grid is configured and False after reporting an exception. The
    ''' columns are added in a fixed order: Period at index 0, challan number at 1 and amount at 2.
    ''' HChallanGrid_CellFormatting and HChallanGrid_CellParsing choose their rules by these
    ''' indexes, so reordering or inserting a column here changes how cells are formatted and
    ''' parsed. A second call would attach every handler twice and append a second set of columns.
    ''' </summary>
    Private Function _InitializeH1ChallansGridView() As Boolean
        'Must add the necossary (missing) columns to DataGridView object before doing the DataBindings
        Try
            With Me.dgvHChallan
                ' The row-count, cell-enter and mouse-click handlers are shared with the H2 grid;
                ' validation, formatting, parsing, deletion and data-error handling are specific
                ' to this grid.
                AddHandler .RowsAdded, AddressOf dgv_RowsAdded
                AddHandler .RowsRemoved, AddressOf dgv_RowsRemoved
                AddHandler .RowValidated, AddressOf H1ChallanGrid_RowValidated
                AddHandler .CellFormatting, AddressOf HChallanGrid_CellFormatting
                AddHandler .CellParsing, AddressOf HChallanGrid_CellParsing
                AddHandler .CellEnter, AddressOf RowDeletableDataGridView_CellEnter
                AddHandler .MouseClick, AddressOf RowDeletableDataGridView_MouseClick
                AddHandler .UserDeletingRow, AddressOf H1ChallanGrid_UserDeletingRow
                AddHandler .DataError, AddressOf H1ChallanGrid_DataError

                'need to set property values as there are no corresponding designer property in wizard
                .AutoGenerateColumns = False
                ' With AllowUserToAddRows on, the grid keeps a trailing new row, which
                ' H1ChallanGrid_RowValidated skips and H1ChallanGrid_UserDeletingRow refuses to
                ' delete.
                .AllowUserToDeleteRows = True
                .AllowUserToAddRows = True
                .AllowUserToResizeRows = False
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
                .ColumnHeadersHeight = 35
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                .RowHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.False

                ' EditOnEnter opens a cell for editing as soon as it is entered, so one click
                ' reaches the period drop-down or the text editor.
                .EditMode = DataGridViewEditMode.EditOnEnter
                .BorderStyle = BorderStyle.None
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect

                .DefaultCellStyle = GridDefaultStyle
                .AlternatingRowsDefaultCellStyle = GridAlternateStyle

                'Must add missing Columns
                Dim colH1period As New DataGridViewComboBoxColumn
                .Columns.Add(colH1period)
                With colH1period
                    .HeaderText = "Period"
                    .Name = "colH1Period"
                    .DataPropertyName = "Period"
                    'Need to set corresponding DisplayMember and ValueMember so as to create relation with underlying DataSource later
                    .DisplayMember = "Label"
                    .ValueMember = "Code"
                    .DataSource = clsHChallans.getPossibleListofPeriods()
                    .DisplayStyle = DataGridViewComboBoxDisplayStyle.DropDownButton
                    .FlatStyle = FlatStyle.Flat
                    .ReadOnly = False
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .MinimumWidth = 50
                End With

                Dim colH1ChallanNo As New DataGridViewTextBoxColumn
                .Columns.Add(colH1ChallanNo)
                With colH1ChallanNo
                    ' Fill lets the challan number column take up the width left over by the other
                    ' columns.
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    .HeaderText = "Challan Number (CIN)"
                    .Name = "colH1ChallanNo"
                    .DataPropertyName = "ChallanNo"
                    .ReadOnly = False
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .MinimumWidth = 50
                    ' The example in the tooltip is 20 digits: BSR code 1234567, date 01012015 and
                    ' serial 12345, that is 7 + 8 + 5. HChallanGrid_CellFormatting sets the same
                    ' text again on each cell.
                    .ToolTipText = String.Format("Challan format: {0}7 digit BSR code followed by {0}date of submission of the challan followed by {0}5 digit running serial no. {0}{0}e.g. 12345670101201512345.", Environment.NewLine)
                End With

                Dim colH1TotalChallanAmount As New DataGridViewTextBoxColumn
                .Columns.Add(colH1TotalChallanAmount)
                With colH1TotalChallanAmount
                    .HeaderText = "Amount"
                    .Name = "colH1Amount"
                    .DataPropertyName = "ChallanAmount"
                    .ReadOnly = False
                    .Resizable = DataGridViewTriState.False
                    .SortMode = DataGridViewColumnSortMode.NotSortable
                    ' The amount column takes the width of the ntbC3_Total box and cannot be
                    ' resized or sorted.
                    .Width = Me.ntbC3_Total.Width
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .MinimumWidth = 50
                End With

            End With
            Return True
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "InitH1ChallansGrid ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Init H1 Challans Grid " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Handlers and columns added before the exception stay in place, so False means the
            ' grid may be only partly set up.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs once a row loses focus with its edits committed, and shows the bound clsHChallans
    ''' object's ErrorMessageString as the row's error text, which the grid marks with an icon in
    ''' the row header. The error text is cleared when the row's bound item is not a clsHChallans.
    ''' Nothing happens until PartH exists.
    ''' </summary>
    Private Sub H1ChallanGrid_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Try
            Dim dgv As DataGridView = TryCast(sender, DataGridView)
            ' The trailing new row and any index at or past HChallanList.Count are skipped. For
            ' example, with three challans in the list, rows 0 to 2 are updated and a row at index
            ' 3 is left as it is.
            If dgv IsNot Nothing AndAlso Not e.RowIndex = dgv.NewRowIndex AndAlso Me.ST3Return.PartH IsNot Nothing AndAlso Not e.RowIndex >= Me.ST3Return.PartH.HChallanList.Count Then
                Dim row As DataGridViewRow = dgv.Rows(e.RowIndex)
                Dim C1 As clsHChallans = TryCast(row.DataBoundItem, clsHChallans)
                If C1 IsNot Nothing Then
                    row.ErrorText = C1.ErrorMessageString
                Else
                    row.ErrorText = String.Empty
                End If
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "H1Challan Row Validate ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("H1Challan Row Validate " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Takes over the grid's own row deletion. e.Cancel is set to True so the grid never removes a
    ''' row itself; the selected challans are instead removed from HChallanListBindSrc after one
    ''' confirmation for all of them. When PartH is Nothing, none of this runs and e.Cancel is left
    ''' untouched.
    ''' </summary>
    Private Sub H1ChallanGrid_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs)
        Try
            Dim grid As DataGridView = TryCast(sender, DataGridView)
            If grid IsNot Nothing AndAlso Me.ST3Return.PartH IsNot Nothing Then
                e.Cancel = True
                ' The trailing new row is dropped from the selection first. Only when it was the
                ' sole selected row is the user told it cannot be deleted, and with nothing left
                ' selected the handler exits without calling Validate.
                If grid.NewRowIndex >= 0 AndAlso grid.SelectedRows.Contains(grid.Rows(grid.NewRowIndex)) Then
                    If grid.SelectedRows.Count = 1 Then MessageBox.Show("Last/Default row can not be deleted !", "Delete", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    grid.Rows(grid.NewRowIndex).Selected = False
                End If
                If grid.SelectedRows.Count = 0 Then
                    e.Cancel = True
                    Exit Sub
                End If

                ' Any answer but Yes, including Cancel or closing the box, only clears the
                ' selection, and no rows are removed.
                If MessageBox.Show(String.Format("Are you sure to remove {0} selected row(s) ?", grid.SelectedRows.Count), "Remove ?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then
                    grid.ClearSelection()
                Else
                    ' The bound items are gathered first and removed in a second loop, because
                    ' removing an item from the binding source removes its grid row and would
                    ' change SelectedRows while it is being enumerated.
                    Dim C1ToRemove As New List(Of clsHChallans)
                    For Each row As DataGridViewRow In grid.SelectedRows
                        ' IsNewRow keeps the trailing new row out of the list in case it is still
                        ' selected.
                        If Not row.IsNewRow Then C1ToRemove.Add(CType(row.DataBoundItem, clsHChallans))
                    Next
                    For Each C1 As clsHChallans In C1ToRemove
                        ' Remove is called only for items the binding source still holds.
                        If Me.HChallanListBindSrc.Contains(C1) Then
                            Me.HChallanListBindSrc.Remove(C1)
                        End If
                    Next
                    C1ToRemove.Clear()
                End If
            End If

            'This will In turn call H1ChallanGrid_RowValidated()
            Me.Validate()
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "User Deleting H1Challan Grid ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("User Deleting H1Challan Grid " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Attaching any handler stops the grid from showing its own error dialog, so outside the
    ''' debugger data errors in this grid, such as a Period with no matching Code, pass silently.
    ''' </summary>
    Private Sub H1ChallanGrid_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)
        If Debugger.IsAttached Then MessageBox.Show("H1Challan_DataError ", "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Turns bound values into display text by column index. Column 0 (Period) gets its string
    ''' form, column 2 (Amount) becomes a grouped whole number, and any other column (the challan
    ''' number) becomes trimmed text. Cells of columns 1 and 2 then get a tooltip as they are
    ''' formatted.
    ''' </summary>
    Private Sub HChallanGrid_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        Try
            Dim dgv As DataGridView = TryCast(sender, DataGridView)
            If dgv IsNot Nothing Then
                Select Case e.ColumnIndex
                    Case 0
                        ' String.IsNullOrEmpty receives e.Value converted implicitly to String,
                        ' which Option Strict Off allows. An empty period leaves FormattingApplied
                        ' False, so the grid formats that cell itself.
                        If Not String.IsNullOrEmpty(e.Value) Then
                            e.Value = e.Value.ToString
                            e.FormattingApplied = True
                        End If
                    Case 2
                        If String.IsNullOrEmpty(e.Value) Then
                            e.Value = ""
                        Else
                            ' For example, 1234567 shows as "1,234,567" and -2500 as "-2,500". No
                            ' fraction digits are shown, and zero displays as a blank cell because
                            ' "#,#" writes no digits for it.
                            e.Value = String.Format("{0:#,#;-#,#;}", e.Value)
                        End If
                        e.FormattingApplied = True
                    Case Else
                        If String.IsNullOrEmpty(e.Value) Then
                            e.Value = ""
                        Else
                            e.Value = e.Value.ToString.Trim
                        End If
                        e.FormattingApplied = True
                End Select
            End If

            'Challan Number (CIN) Column being created with a tooltip string, does not seem to work through the Designer so ... needs to be done compulsorily through the code
            Try
                ' The inner Try keeps a tooltip failure from being reported as the outer
                ' number-format error. Column 1 is the challan number and column 2 the amount, in
                ' the order set by _InitializeH1ChallansGridView.
                If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                    If e.ColumnIndex = 1 Then
                        With dgv.Rows(e.RowIndex).Cells(e.ColumnIndex)
                            .ToolTipText = String.Format("Challan format: {0}7 digit BSR code followed by {0}date of submission of the challan followed by {0}5 digit running serial no. {0}{0}e.g. 12345670101201512345.", Environment.NewLine)
                        End With
                    ElseIf e.ColumnIndex = 2 Then
                        With dgv.Rows(e.RowIndex).Cells(e.ColumnIndex)
                            .ToolTipText = String.Format("Note:{0}If the amount entered for a given challan is {0}higher than the amount actually deposited, {0}the return will be rejected.", Environment.NewLine)
                        End With
                    End If
                End If
            Catch ex As Exception
                If Debugger.IsAttached Then MessageBox.Show(String.Format("Error on {1}{0}Msg{2}{0}{0}{3}", Environment.NewLine, "C_CellFormatting", ex.Message, ex.StackTrace))
            End Try
        Catch ex As Exception
            MessageBox.Show("HChal Grid Incorrect number format (D to C) " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Turns edited text back into the bound value. Column 0 is left to the grid's own parsing
    ''' because ParsingApplied stays False, column 2 becomes a Double, and any other column is
    ''' stored as trimmed text.
    ''' </summary>
    Private Sub HChallanGrid_CellParsing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellParsingEventArgs)
        Try
            Dim dgv As DataGridView = TryCast(sender, DataGridView)
            If dgv IsNot Nothing Then
                Dim value As String = CStr(e.Value)
                Select Case e.ColumnIndex
                    Case 0
                    Case 2
                        ' An empty amount is stored as 0. Text that is already numeric, such as "
                        ' 1500 ", goes to Double.Parse untrimmed, which accepts the surrounding
                        ' spaces.
                        If String.IsNullOrEmpty(value) Then : value = "0"
                        Else
                            ' Text that is not numeric gives its first number, with its minus sign
                            ' and decimals and without group commas. For example, "Rs.2,500.50"
                            ' becomes 2500.5.
                            If Not IsNumeric(value.Trim) Then value = clsGlobals.FirstNumberIn(value)
                        End If
                        ' If the text reaching Double.Parse is not a number, it throws. The catch
                        ' reports the error and leaves ParsingApplied False, so the grid falls
                        ' back to its own parsing of the text.
                        e.Value = Double.Parse(value) 'C2Amount and C4Amount should atleast have value zero
                        e.ParsingApplied = True
                    Case Else
                        If String.IsNullOrEmpty(value) Then : value = ""
                        Else : value = value.Trim
                        End If
                        e.Value = value
                        e.ParsingApplied = True
                End Select
            End If
        Catch ex As Exception
            e.Value = e.Value
            MessageBox.Show("HChal Grid Incorrect number format (C to D)" & ex.Message)
        End Try
    End Sub

#End Region

#Region " H2: Documents Grid Methods "

    ''' <summary>
    ''' Adds a blank clsHDocuments to the H2 document list through HDocumentListBindSrc rather than
    ''' through the grid. Nothing is added unless the return, part H and document binding sources
    ''' all exist.
    ''' </summary>
    Private Sub ADD_ROW_H2DocGrid()
        Try
            If Me.ReturnBindSrc Is Nothing OrElse Me.PartHBindSrc Is Nothing OrElse Me.HDocumentListBindSrc Is Nothing Then Return
            Dim newC4 As New clsHDocuments : Me.HDocumentListBindSrc.Add(newC4)
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "ADD_ROW_H2DocGrid ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("H2 Doc New row addition failed !", "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' With CurrentRowOnly False, which the toolbar buttons pass, the work goes to
    ''' H2DocGrid_UserDeletingRow, the handler attached to the grid's UserDeletingRow event, with
    ''' event arguments that hold no row. Toolbar and keyboard deletion therefore share one path.
    ''' With True, only the binding source's current document is removed, after a Yes on a
    ''' confirmation that shows the item's ToString text.
    ''' </summary>
    Private Sub REMOVE_ROW_H2DocGrid(Optional ByVal CurrentRowOnly As Boolean = False)
        If Not CurrentRowOnly Then
            Call H2DocGrid_UserDeletingRow(Me.dgvHDocument, New System.Windows.Forms.DataGridViewRowCancelEventArgs(Nothing))
        Else
            Try
                ' A missing binding source or the lack of a current item returns without asking
                ' the user.
                If Me.ReturnBindSrc Is Nothing OrElse Me.PartHBindSrc Is Nothing OrElse Me.HDocumentListBindSrc Is Nothing OrElse Me.HDocumentListBindSrc.Current Is Nothing Then Return
                Dim currObj As clsHDocuments = CType(Me.HDocumentListBindSrc.Current, clsHDocuments) : If currObj Is Nothing Then Exit Sub
                If MessageBox.Show(String.Format("{0}{1}Are you sure to delete this row ?", currObj.ToString, Environment.NewLine), "Delete", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then Me.HDocumentListBindSrc.RemoveCurrent()
            Catch ex As Exception
                If Debugger.IsAttached Then
                    MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "REMOVE_ROW_H2DocGrid ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                Else
                    MessageBox.Show("H2 Doc Row deletion failed !", "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                End If
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Both add buttons share this handler.
    ''' </summary>
    Private Sub tsbAddHDocumentRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbH2Add1.Click, tsbH2Add2.Click
        Call ADD_ROW_H2DocGrid()
    End Sub

    ''' <summary>
    ''' Both delete buttons pass CurrentRowOnly False, so the toolbar never takes the
    ''' current-row-only path.
    ''' </summary>
    Private Sub tsbDeleteHDocumentRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbH2Del1.Click, tsbH2Del2.Click
        Call REMOVE_ROW_H2DocGrid(CurrentRowOnly:=False)
    End Sub

    ''' <summary>
    ''' Returns True when the H2 grid is configured. The columns end up in the order payment entry
    ''' (0), period (1), document number (2), date (3) and amount (4). The period combo is created
    ''' together with the payment-entry combo but added after it, and the add order is what sets the
    ''' indexes. As with the H1 grid, a second call would attach every handler and column again.
    ''' </summary>
    Private Function _InitializeH2DocsGridView() As Boolean
        Try
            With Me.dgvHDocument
                AddHandler .RowsAdded, AddressOf dgv_RowsAdded
                AddHandler .RowsRemoved, AddressOf dgv_RowsRemoved
                AddHandler .RowValidated, AddressOf H2DocGrid_RowValidated
                AddHandler .CellFormatting, AddressOf HDocumentGrid_CellFormatting
                AddHandler .CellParsing, AddressOf HDocumentGrid_CellParsing
                AddHandler .CellEnter, AddressOf RowDeletableDataGridView_CellEnter
                AddHandler .MouseClick, AddressOf RowDeletableDataGridView_MouseClick

                AddHandler .UserDeletingRow, AddressOf H2DocGrid_UserDeletingRow
                AddHandler .DataError, AddressOf H2DocGrid_DataError

                .AutoGenerateColumns = False
                .AllowUserToDeleteRows = True
                .AllowUserToAddRows = True
                .AllowUserToResizeRows = False
                .EditMode = DataGridViewEditMode.EditOnEnter
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
                .ColumnHeadersHeight = 35
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                .BorderStyle = BorderStyle.None

                .DefaultCellStyle = GridDefaultStyle
                .AlternatingRowsDefaultCellStyle = GridAlternateStyle

                Dim colH2PaymentEntry As New DataGridViewComboBoxColumn
                Dim colH2Period As New DataGridViewComboBoxColumn
                .Columns.Add(colH2PaymentEntry)
                With colH2PaymentEntry
                    .HeaderText = "Sl. No and description of payment entry in this return"
                    .Name = "colH2PaymentEntry"
                    .DataPropertyName = "PaymentEntry"
                    .DisplayMember = "Label"
                    .ValueMember = "Code"
                    ' As with the period column, the bound PaymentEntry holds the chosen item's
                    ' Code and the cell shows its Label; Fill gives this column the spare width.
                    .DataSource = clsHDocuments.getPossibleListofPayEntry()
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    .DisplayStyle = DataGridViewComboBoxDisplayStyle.DropDownButton
                    .FlatStyle = FlatStyle.Flat
                    .ReadOnly = False
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .MinimumWidth = 50
                End With
                .Columns.Add(colH2Period)
                With colH2Period
                    .HeaderText = "Period"
                    .Name = "colH2Period"
                    .DataPropertyName = "Period"

                    .DisplayMember = "Label"
                    .ValueMember = "Code"
                    ' The period column uses the same list of periods from clsHChallans as the H1
                    ' grid, so both grids offer the same choices.
                    .DataSource = clsHChallans.getPossibleListofPeriods()
                    .DisplayStyle = DataGridViewComboBoxDisplayStyle.DropDownButton
                    .FlatStyle = FlatStyle.Flat
                    .ReadOnly = False
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .MinimumWidth = 50
                End With

                Dim colH2DocNo As New DataGridViewTextBoxColumn
                .Columns.Add(colH2DocNo)
                With colH2DocNo
                    .HeaderText = "Challan/Document No"
                    .Name = "colH2DocNo"
                    ' The document number binds to a property named ChallanNo, the same name the
                    ' H1 challan column uses, and is twice as wide as ntbC3_Total.
                    .DataPropertyName = "ChallanNo"
                    .ReadOnly = False
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .MinimumWidth = 50
                    .Width = Me.ntbC3_Total.Width * 2
                End With

                ' The date column is a CalendarColumn bound to ChallanDate. Both the date and
                ' amount columns match the width of ntbC3_Total.
                Dim colH2ChallanDate As New CalendarColumn
                .Columns.Add(colH2ChallanDate)
                With colH2ChallanDate
                    .HeaderText = "Challan/Document Date"
                    .Name = "colH2DocDate"
                    .DataPropertyName = "ChallanDate"
                    .ReadOnly = False
                    .Width = Me.ntbC3_Total.Width
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .MinimumWidth = 50
                End With

                Dim colH2Amount As New DataGridViewTextBoxColumn
                .Columns.Add(colH2Amount)
                With colH2Amount
                    .HeaderText = "Amount"
                    .Name = "colH2Amount"
                    .DataPropertyName = "ChallanAmount"
                    .ReadOnly = False
                    .Resizable = DataGridViewTriState.False
                    .SortMode = DataGridViewColumnSortMode.NotSortable
                    .Width = Me.ntbC3_Total.Width
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .MinimumWidth = 50
                End With

            End With

            ' As with the H1 grid, a failure returns False after its message, and any handlers and
            ' columns added so far are kept.
            Return True
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "InitH2DocsGrid ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Init H2 Docs Grid " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return False
        End Try
    End Function

#End Region

End Class

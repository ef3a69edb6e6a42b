' Handles row editing, adding and deleting for several grids on the ST3 return form, all of which
' change data through their binding sources rather than through the grid rows. Deleting selected
' rows goes through the UserDeletingRow handlers, which cancel the grid's own delete, ask once for
' confirmation and then remove the bound objects from the list binding source. Toolbar buttons
' call the ADD_ROW and REMOVE_ROW routines. These routines do nothing unless the return, part and
' list binding sources are all set. For the C challan grid, CellParsing turns typed text into
' stored values and CellFormatting turns stored values back into display text, each choosing its
' behaviour by column position.
Option Strict On
Imports System.Text.RegularExpressions

Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form
    Implements IST3Form

#Region "Provider Specific/ Category B"
    ''' <summary>
    ''' Removes the selected provider-specific rows by deleting their clsSpecific items from
    ''' B1SpecificListBindSrc, so the grid refreshes from the binding source. Nothing happens while
    ''' CurrentServicePart is Nothing.
    ''' </summary>
    Private Sub ProviderSpecificGrid_UserDeletingRow(sender As Object, e As System.Windows.Forms.DataGridViewRowCancelEventArgs)
        Try
            Dim dgv As DataGridView = TryCast(sender, DataGridView)

            If dgv IsNot Nothing AndAlso Me.CurrentServicePart IsNot Nothing Then
                ' The grid's own delete is always cancelled, because removal is done on the
                ' binding source below and a second removal by the grid would act on an already
                ' changed row set.
                e.Cancel = True

                ' The placeholder new row cannot be deleted, so it is dropped from the selection.
                ' The warning appears only when it was the sole selected row; with other rows also
                ' selected, those rows go on to be deleted without the warning.
                If dgv.NewRowIndex >= 0 AndAlso dgv.SelectedRows.Contains(dgv.Rows(dgv.NewRowIndex)) Then
                    If dgv.SelectedRows.Count = 1 Then
                        MessageBox.Show("Last/Default row can not be deleted !", "Delete", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                    dgv.Rows(dgv.NewRowIndex).Selected = False
                End If

                If dgv.SelectedRows.Count = 0 Then
                    e.Cancel = True
                    Exit Sub
                End If

                ' The default button is the second one (No), so pressing Enter declines. No and
                ' Cancel both clear the selection and delete nothing.
                If Not (MessageBox.Show(String.Format("Are you sure to remove {0} selected row(s) ?", dgv.SelectedRows.Count), "Remove ?", _
                                        MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes) Then
                    dgv.ClearSelection()
                    Exit Sub
                End If

                ' Bound items are copied out first so that SelectedRows is not being enumerated
                ' while removals from the binding source take rows out of the grid.
                Dim lstRows As List(Of clsSpecific)
                lstRows = New List(Of clsSpecific)
                For Each DataRow As DataGridViewRow In dgv.SelectedRows()
                    If Not DataRow.IsNewRow Then
                        lstRows.Add(CType(DataRow.DataBoundItem, clsSpecific))
                    End If
                Next

                For Each row As clsSpecific In lstRows
                    ' The Contains check means an item that is already gone, or a duplicate entry
                    ' in the list, causes no error on Remove.
                    If Me.B1SpecificListBindSrc.Contains(row) Then
                        Me.B1SpecificListBindSrc.Remove(row)
                    End If
                Next
                lstRows.Clear()

            End If
        Catch ex As Exception
            MessageBox.Show("User Deleting Spec Grid " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Attaching this handler stops the grid's default error dialog, so outside a debugger bad cell
    ''' values are dropped without any message.
    ''' </summary>
    Private Sub ProviderSpecificGrid_DataError(sender As Object, e As DataGridViewDataErrorEventArgs)

        If Debugger.IsAttached Then
            MessageBox.Show("SpecGrid_DataError ", "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
#End Region

#Region "Category C4"

#Region " C GRID"
    ''' <summary>
    ''' Wires the event handlers and builds the two columns of the C challan grid, returning True on
    ''' success and False if any step throws. AddHandler runs on every call, so calling this twice
    ''' would attach every handler twice.
    ''' </summary>
    Private Function _InitializeC4ChallansGridView() As Boolean
        Try
            With Me.dgvC4Challans
                AddHandler .RowsAdded, AddressOf dgv_RowsAdded
                AddHandler .RowsRemoved, AddressOf dgv_RowsRemoved
                AddHandler .RowValidated, AddressOf C4ChallanGrid_RowValidated
                AddHandler .CellFormatting, AddressOf CChallanGrid_CellFormatting
                AddHandler .CellParsing, AddressOf CChallanGrid_CellParsing
                AddHandler .CellEnter, AddressOf RowDeletableDataGridView_CellEnter
                AddHandler .MouseClick, AddressOf RowDeletableDataGridView_MouseClick
                AddHandler .UserDeletingRow, AddressOf C4ChallanGrid_UserDeletingRow
                AddHandler .DataError, AddressOf C4ChallanGrid_DataError

                .AutoGenerateColumns = False
                ' Users cannot add or delete rows directly. Rows are added through
                ' ADD_ROW_CChallanGrid and deleted through REMOVE_ROW_CChallanGrid, and with
                ' adding disabled there is no placeholder new row (NewRowIndex is -1).
                .AllowUserToDeleteRows = False
                .AllowUserToAddRows = False
                .AllowUserToResizeRows = False
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
                .ColumnHeadersHeight = 35
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                .EditMode = DataGridViewEditMode.EditOnEnter
                .BorderStyle = BorderStyle.None
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .DefaultCellStyle = GridDefaultStyle
                .AlternatingRowsDefaultCellStyle = GridAlternateStyle

                'Challan No
                Dim colC4ChallanNo As DataGridViewColumn
                colC4ChallanNo = New DataGridViewTextBoxColumn
                ' Column order matters: the challan number is index 0 and the amount is index 1.
                ' CChallanGrid_CellFormatting and CChallanGrid_CellParsing choose their behaviour
                ' by these indexes, so inserting a column before them would change which cells get
                ' number handling.
                .Columns.Add(colC4ChallanNo)

                With colC4ChallanNo
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    .HeaderText = "Challan Number (CIN)"
                    .Name = "colC4ChallanNo"
                    .DataPropertyName = "ChallanNo"
                    .ReadOnly = False
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

                    .MinimumWidth = 50
                    .ToolTipText = String.Format("Challan format: {0}7 digit BSR code followed by {0}date of submission of the challan followed by {0}5 digit running serial no. {0}{0}e.g. 12345670101201512345.", Environment.NewLine)

                End With

                'Amount 
                Dim colC4Amount As DataGridViewColumn
                colC4Amount = New DataGridViewTextBoxColumn
                .Columns.Add(colC4Amount)

                With colC4Amount
                    .HeaderText = "Amount"
                    .Name = "colC4Amount"
                    .DataPropertyName = "ChallanAmount"
                    .ReadOnly = False
                    .Resizable = DataGridViewTriState.False
                    .SortMode = DataGridViewColumnSortMode.NotSortable
                    ' The amount column width is copied from ntbC3_Total, which ties its size to
                    ' that control's width at the time this runs.
                    .Width = ntbC3_Total.Width
                    .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

                    .MinimumWidth = 50
                End With

            End With
            Return True
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "InitC4ChallansGrid ", ex.Message, ex.StackTrace), _
                                "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("C Challan rows init " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Appends an empty clsCChallans to CChallanListBindSrc, which shows up as a new grid row. If
    ''' any of the three binding sources is missing, nothing happens and no message is shown.
    ''' </summary>
    Private Sub ADD_ROW_CChallanGrid()
        Try
            If Me.ReturnBindSrc IsNot Nothing AndAlso Me.PartCBindSrc IsNot Nothing AndAlso _
                    Me.CChallanListBindSrc IsNot Nothing Then
                Dim newItem As New clsCChallans
                Me.CChallanListBindSrc.Add(newItem)
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "ADD_ROW_CChallanGrid ", ex.Message, ex.StackTrace), _
                                "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("C Challan New row addition failed !", "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' With the default False, this delegates to the multi-row delete handler, which removes every
    ''' selected row after asking once. With True, it deletes only the binding source's Current item
    ''' after a prompt showing its challan number and amount.
    ''' </summary>
    Private Sub REMOVE_ROW_CChallanGrid(Optional ByVal CurrentRowOnly As Boolean = False)
        If Not CurrentRowOnly Then
            ' The event args carry no row, which is fine because the handler reads only the grid's
            ' SelectedRows and sets Cancel.
            C4ChallanGrid_UserDeletingRow(Me.dgvC4Challans, New DataGridViewRowCancelEventArgs(Nothing))
            Exit Sub
        End If
        Try
            If Me.ReturnBindSrc IsNot Nothing AndAlso Me.PartCBindSrc IsNot Nothing AndAlso _
                Me.CChallanListBindSrc IsNot Nothing Then
                ' Current is Nothing when the list is empty, and in that case the If below skips
                ' the prompt.
                Dim curItem As clsCChallans = CType(Me.CChallanListBindSrc.Current, clsCChallans)
                If curItem IsNot Nothing Then
                    If MessageBox.Show(String.Format("{0}{1}Are you sure to delete this row ?", String.Format("{0} - {1}", curItem.ChallanNo, curItem.ChallanAmount), Environment.NewLine), "Delete", _
                                       MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                        Me.CChallanListBindSrc.RemoveCurrent()
                    End If
                End If
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "REMOVE_ROW_CChallanGrid ", ex.Message, ex.StackTrace), _
                               "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("C Challan Row deletion failed !", "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Both C add buttons share this handler, so either one adds a single row.
    ''' </summary>
    Private Sub tsbAddCChallanRow_Click(sender As Object, e As EventArgs) Handles tsbCAdd1.Click, tsbCAdd2.Click
        Me.ADD_ROW_CChallanGrid()
    End Sub

    ''' <summary>
    ''' Both C delete buttons call REMOVE_ROW_CChallanGrid without an argument, so they take the
    ''' multi-row selection path.
    ''' </summary>
    Private Sub tsbDeleteCChallanRow_Click(sender As Object, e As EventArgs) Handles tsbCDel1.Click, tsbCDel2.Click
        Me.REMOVE_ROW_CChallanGrid()
    End Sub

    ''' <summary>
    ''' After a row is validated, copies the bound challan's ErrorMessageString into the row's
    ''' ErrorText, which the grid shows as an error icon in the row header. A row with no bound
    ''' clsCChallans gets its error text cleared.
    ''' </summary>
    Private Sub C4ChallanGrid_RowValidated(sender As Object, e As DataGridViewCellEventArgs)
        Try
            Dim dgv As DataGridView = TryCast(sender, DataGridView)
            If dgv IsNot Nothing Then

                ' Skips the placeholder row and any index at or beyond the count of
                ' ST3Return.PartC.CChallanList. Rows outside that range keep whatever error text
                ' they had.
                If e.RowIndex <> dgv.NewRowIndex AndAlso Me.ST3Return.PartC IsNot Nothing _
                    AndAlso e.RowIndex < Me.ST3Return.PartC.CChallanList.Count Then

                    Dim currentRow As DataGridViewRow = dgv.Rows(e.RowIndex)
                    Dim crntC4Item As clsCChallans = TryCast(currentRow.DataBoundItem, clsCChallans)
                    If crntC4Item IsNot Nothing Then
                        currentRow.ErrorText = crntC4Item.ErrorMessageString
                    Else
                        currentRow.ErrorText = String.Empty
                    End If

                End If
            End If


        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, " C4Challan Row Validate ", ex.Message, ex.StackTrace), _
                                         "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("C Chalan Row Check " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as the provider-specific delete handler, but for clsCChallans items in
    ''' CChallanListBindSrc. It is guarded by PartC instead of CurrentServicePart, and it is also
    ''' called directly by REMOVE_ROW_CChallanGrid.
    ''' </summary>
    Private Sub C4ChallanGrid_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs)
        Try
            Dim dgv As DataGridView = TryCast(sender, DataGridView)

            If dgv IsNot Nothing AndAlso Me.ST3Return.PartC IsNot Nothing Then
                e.Cancel = True

                ' Because AllowUserToAddRows is False on this grid, NewRowIndex is -1 and this
                ' branch is skipped; the >= 0 test keeps Rows(-1) from being read.
                If dgv.NewRowIndex >= 0 AndAlso dgv.SelectedRows.Contains(dgv.Rows(dgv.NewRowIndex)) Then
                    If dgv.SelectedRows.Count = 1 Then
                        MessageBox.Show("Last/Default row can not be deleted !", "Delete", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                    dgv.Rows(dgv.NewRowIndex).Selected = False
                End If

                If dgv.SelectedRows.Count = 0 Then
                    e.Cancel = True
                    Exit Sub
                End If

                If Not (MessageBox.Show(String.Format("Are you sure to remove {0} selected row(s) ?", dgv.SelectedRows.Count), "Remove ?", _
                                        MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes) Then
                    dgv.ClearSelection()
                    Exit Sub
                End If

                Dim lstRows As List(Of clsCChallans)
                lstRows = New List(Of clsCChallans)
                ' SelectedRows includes only fully selected rows, which with FullRowSelect means
                ' every row the user highlighted.
                For Each DataRow As DataGridViewRow In dgv.SelectedRows()
                    If Not DataRow.IsNewRow Then
                        lstRows.Add(CType(DataRow.DataBoundItem, clsCChallans))
                    End If
                Next

                For Each row As clsCChallans In lstRows
                    If Me.CChallanListBindSrc.Contains(row) Then
                        Me.CChallanListBindSrc.Remove(row)
                    End If
                Next
                lstRows.Clear()

            End If


        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "User Deleting C4Challan Grid ", ex.Message, ex.StackTrace), _
                                        "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Deletion C Challan " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' As with the provider grid, having this handler attached stops the default error dialog, so
    ''' outside a debugger a value that cannot be stored is silently discarded.
    ''' </summary>
    Private Sub C4ChallanGrid_DataError(sender As Object, e As DataGridViewDataErrorEventArgs)
        If Debugger.IsAttached Then
            MessageBox.Show("C4Challan_DataError ", "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If
    End Sub

    ''' <summary>
    ''' Produces the display text for each cell and then sets a per-cell tooltip. The amount column
    ''' (index 1) gets group separators; other columns are shown trimmed.
    ''' </summary>
    Private Sub CChallanGrid_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        Try
            Dim dgv As DataGridView = TryCast(sender, DataGridView)
            If dgv IsNot Nothing Then
                Select Case e.ColumnIndex
                    Case 1
                        ' The three format sections cover positive, negative and zero values, and
                        ' the zero section is empty. So 1500 shows as "1,500", -1500 as "-1,500",
                        ' and 0 as a blank cell, using the current culture's group separator. No
                        ' decimal digits are shown.
                        e.Value = String.Format("{0:#,#;-#,#;}", e.Value)

                    Case Else
                        ' Null and empty both display as an empty string. Any other value is
                        ' converted to text and trimmed.
                        If String.IsNullOrEmpty(CType(e.Value, String)) Then
                            e.Value = ""
                        Else
                            e.Value = e.Value.ToString().Trim
                        End If
                End Select
                ' This tells the grid to use e.Value as it stands and not to apply its own
                ' formatting on top.
                e.FormattingApplied = True
            End If

            Try
                ' The index checks exclude header cells, which have a row or column index of -1.
                ' Tooltips are set again on every formatting pass for each visible cell.
                If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                    Dim clldgvCell As System.Windows.Forms.DataGridViewCell = dgv.Rows(e.RowIndex).Cells(e.ColumnIndex)
                    If e.ColumnIndex = 0 Then
                        '' On GRID
                        clldgvCell.ToolTipText = String.Format("Challan format: {0}7 digit BSR code followed by {0}date of submission of the challan followed by {0}5 digit running serial no. {0}{0}e.g. 12345670101201512345.", Environment.NewLine)
                    ElseIf e.ColumnIndex = 1 Then
                        '' On GRID
                        clldgvCell.ToolTipText = String.Format("Sum of Advance amount entered in C1 C2 C3 should be equal to {0}sum of amounts entered in this column. ", Environment.NewLine)
                    End If
                    clldgvCell = Nothing
                End If
            Catch ex As Exception
                If Debugger.IsAttached Then
                    MessageBox.Show(String.Format("Error on {1}{0}Msg{2}{0}{0}{3}", Environment.NewLine, "C_CellFormatting", ex.Message, ex.StackTrace))
                End If
            End Try
        Catch ex As Exception
            MessageBox.Show("CChal Grid Incorrect number format (D to C) " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Turns edited text back into the value stored in the bound object. For the amount column
    ''' (index 1), this is always a Double when parsing succeeds.
    ''' </summary>
    Private Sub CChallanGrid_CellParsing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellParsingEventArgs)
        Try
            Dim colText As String
            Dim dgv As DataGridView = TryCast(sender, DataGridView)
            If dgv IsNot Nothing Then
                colText = CType(e.Value, String)

                Select Case e.ColumnIndex
                    Case 1
                        ' A cleared amount cell is stored as 0, which CellFormatting then displays
                        ' as a blank cell.
                        If String.IsNullOrEmpty(colText) Then
                            colText = "0"
                        Else
                            If Not IsNumeric(colText.Trim()) Then
                                ' Takes the first number in the text, keeping its minus sign and
                                ' decimal part and dropping group commas. So "Rs 1500" becomes 1500
                                ' and "12.50x" becomes 12.5. If no digits remain, Val("") yields 0.
                                colText = CStr(clsGlobals.FirstNumberIn(colText))
                            End If
                        End If
                        ' Text that IsNumeric already accepts is parsed as it stands. For example,
                        ' "1,500" passes IsNumeric, and Double.Parse accepts the group separator,
                        ' giving 1500.
                        e.Value = Double.Parse(colText)
                    Case Else
                        ' For an empty non-amount cell, e.Value is left as the grid supplied it.
                        ' Only non-empty text is trimmed and assigned.
                        If String.IsNullOrEmpty(colText) Then
                            colText = ""
                        Else
                            colText = colText.Trim()
                            e.Value = colText
                        End If

                End Select

                ' With ParsingApplied set, the grid stores e.Value directly and skips its own
                ' conversion.
                e.ParsingApplied = True

            End If
        Catch ex As Exception

            ' When parsing fails, e.Value is left as the grid supplied it and ParsingApplied stays
            ' unset.
            e.Value = e.Value

            MessageBox.Show("CChal Grid Incorrect number format (C to D)" & ex.Message)
        End Try
    End Sub

#End Region
#End Region

#Region "Category H1 h2"


#Region " H1 GRID"


    ''' <summary>
    ''' Appends an empty clsHChallans to HChallanListBindSrc when the return, part H and list
    ''' binding sources all exist; otherwise nothing happens.
    ''' </summary>
    Private Sub ADD_ROW_H1ChallanGrid()
        Try
            If Me.ReturnBindSrc IsNot Nothing AndAlso Me.PartHBindSrc IsNot Nothing AndAlso _
                    Me.HChallanListBindSrc IsNot Nothing Then
                Dim newItem As New clsHChallans
                Me.HChallanListBindSrc.Add(newItem)
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "ADD_ROW_H1ChallanGrid ", ex.Message, ex.StackTrace), _
                                "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("H1 Challan New row addition failed !", "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Mirrors REMOVE_ROW_CChallanGrid for the H1 grid. The default path hands off to
    ''' H1ChallanGrid_UserDeletingRow on dgvHChallan, and the True path deletes only the current
    ''' item, whose ToString text appears in the prompt.
    ''' </summary>
    Private Sub REMOVE_ROW_H1ChallanGrid(Optional ByVal CurrentRowOnly As Boolean = False)
        If Not CurrentRowOnly Then
            H1ChallanGrid_UserDeletingRow(Me.dgvHChallan, New DataGridViewRowCancelEventArgs(Nothing))
            Exit Sub
        End If
        Try
            ' Here Current is tested in the guard itself, so an empty list skips the prompt before
            ' the cast.
            If Me.ReturnBindSrc IsNot Nothing AndAlso Me.PartHBindSrc IsNot Nothing AndAlso _
                Me.HChallanListBindSrc IsNot Nothing AndAlso Me.HChallanListBindSrc.Current IsNot Nothing Then
                Dim curItem As clsHChallans = CType(Me.HChallanListBindSrc.Current, clsHChallans)
                If curItem IsNot Nothing Then
                    If MessageBox.Show(String.Format("{0}{1}Are you sure to delete this row ?", curItem.ToString, Environment.NewLine), "Delete", _
                                       MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                        Me.HChallanListBindSrc.RemoveCurrent()
                    End If
                End If
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "REMOVE_ROW_H1ChallanGrid ", ex.Message, ex.StackTrace), _
                               "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("H1 Challan Row deletion failed !", "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Both H1 add buttons share this handler.
    ''' </summary>
    Private Sub tsbAddHChallanRow_Click(sender As Object, e As EventArgs) Handles tsbH1Add1.Click, tsbH1Add2.Click
        Me.ADD_ROW_H1ChallanGrid()
    End Sub

    ''' <summary>
    ''' Both H1 delete buttons take the default multi-row path of REMOVE_ROW_H1ChallanGrid.
    ''' </summary>
    Private Sub tsbDeleteHChallanRow_Click(sender As Object, e As EventArgs) Handles tsbH1Del1.Click, tsbH1Del2.Click
        Me.REMOVE_ROW_H1ChallanGrid()
    End Sub


#End Region

#End Region
End Class

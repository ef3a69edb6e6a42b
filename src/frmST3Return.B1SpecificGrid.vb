' Builds the B1 specific-rate grid and runs the add and remove actions for the B1 and B2
' specific-rate lists on the return form. Rows are never added or removed through the grid itself.
' Toolbar buttons add a new clsSpecific to the matching binding source. Deletions go through
' handlers that cancel the grid's own delete and, after a Yes answer, remove the bound items from
' the binding source. _InitializB1SpecificGridView must run before the grid is used: it attaches
' the grid's event handlers and builds twelve bound columns whose widths copy the form's ntbB1
' text boxes. The add routines, the current-row removal and the initialiser catch their own
' exceptions and show them in a message box, with the stack trace only when a debugger is
' attached.
Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The six ntbB1_17 boxes are read only for their Width when the grid is built: ntbB1_17_0
    ''' through ntbB1_17_5 size the six taxable-unit columns in that order.
    ''' </summary>
    Protected WithEvents ntbB1_17_1 As TextBox
    Protected WithEvents ntbB1_17_5 As TextBox
    Protected WithEvents ntbB1_17_2 As TextBox
    Protected WithEvents ntbB1_17_4 As TextBox
    Protected WithEvents ntbB1_17_3 As TextBox
    Protected WithEvents ntbB1_17_0 As TextBox
    ''' <summary>
    ''' Grid configured by _InitializB1SpecificGridView; its rows come from the bound properties
    ''' named by each column's DataPropertyName.
    ''' </summary>
    Friend WithEvents dgvSpecificRateB1 As DataGridView
    ''' <summary>
    ''' Its Width sizes the read-only total column, so the total cell has the same width as this
    ''' box.
    ''' </summary>
    Protected WithEvents ntbB1_14_total As TextBox

#Region "#B1 Specific Grid"

    ''' <summary>
    ''' Handles a user delete on an advalorem grid by always cancelling the grid's own removal and
    ''' removing the bound clsAdvalorem items from B1AdvaloremListBindSrc itself. Nothing happens
    ''' unless the sender is a DataGridView and CurrentServicePart is set. Example: three rows are
    ''' selected, one of them the new row. The new row is deselected, the prompt asks about 2 rows,
    ''' and only those two items are removed after Yes.
    ''' </summary>
    Private Sub ProviderAdvaloremGrid_UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs)
        Try
            Dim mGd As DataGridView = TryCast(sender, DataGridView)
            If mGd IsNot Nothing AndAlso CurrentServicePart IsNot Nothing Then
                ' Cancelling first means the grid never deletes a row itself, even when the code
                ' below exits early or throws.
                e.Cancel = True
                ' The new-row placeholder has no bound item and cannot be removed, so it is
                ' dropped from the selection before anything is counted.
                If (mGd.NewRowIndex >= 0 AndAlso mGd.SelectedRows.Contains(mGd.Rows(mGd.NewRowIndex))) Then
                    ' The warning appears only when the placeholder was the whole selection. After
                    ' it is deselected the count is 0 and the handler exits at the next check.
                    If (mGd.SelectedRows.Count = 1) Then MessageBox.Show("Last/Default row can not be deleted !", "Delete", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    mGd.Rows(mGd.NewRowIndex).Selected = False
                End If
                If (mGd.SelectedRows.Count = 0) Then e.Cancel = True : Exit Sub

                ' No, Cancel and closing the box all clear the selection
                ' and remove nothing. The count shown already excludes the new row. Button2 as
                ' default means Enter answers No.
                If (Not ((System.Windows.Forms.MessageBox.Show(String.Format("Are you sure to remove {0} selected row(s) ?", mGd.SelectedRows.Count), "Remove ?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)) = Windows.Forms.DialogResult.Yes)) Then
                    mGd.ClearSelection()
                Else
                    Dim mRemoveAdvalorems As New List(Of clsAdvalorem)
                    ' The items are gathered into a separate list first, because removing them
                    ' from the binding source changes SelectedRows while it is being enumerated.
                    For Each CurrentRow As DataGridViewRow In mGd.SelectedRows
                        If (Not CurrentRow.IsNewRow) Then mRemoveAdvalorems.Add(CType(CurrentRow.DataBoundItem, clsAdvalorem))
                    Next

                    ' An edit Mono can't commit would keep the current cell on a removed row.
                    If Not mGd.EndEdit() Then mGd.CancelEdit()
                    For Each CurrentAdvalorem As clsAdvalorem In mRemoveAdvalorems
                        ' The Contains check skips items already gone from the list, so each
                        ' selected item is removed once.
                        If (B1AdvaloremListBindSrc.Contains(CurrentAdvalorem)) Then B1AdvaloremListBindSrc.Remove(CurrentAdvalorem)
                    Next
                    mRemoveAdvalorems.Clear()

                End If

            End If
        Catch ex As Exception
            ' With a debugger attached the box shows the routine name, the message and the stack
            ' on separate lines, because {0} is the newline. Otherwise the user sees only a short
            ' message. The button the user picks is ignored either way.
            If (System.Diagnostics.Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "ProviderAdvaloremGrid_UserDeletingRow ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("B1 Advalorem List remove item " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Having any DataError handler stops the grid from showing its default error dialog. Bad cell
    ''' values are therefore silent, except for a short box while debugging.
    ''' </summary>
    Private Sub ProviderAdvaloremGrid_DataError(sender As Object, e As DataGridViewDataErrorEventArgs)
        If (System.Diagnostics.Debugger.IsAttached) Then
            MessageBox.Show("Grid_DataError ", "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If
    End Sub


    ''' <summary>
    ''' Adds a fresh clsSpecific to B1SpecificListBindSrc. It does nothing if the return, provider
    ''' or B1 specific binding source is not yet set, so it is a no-op before those sources exist.
    ''' </summary>
    Private Sub ADD_ROW_B1SpcGrid()
        Try
            If (ReturnBindSrc Is Nothing OrElse ProviderBindSrc Is Nothing OrElse B1SpecificListBindSrc Is Nothing) Then Exit Sub
            Dim mNewAdvalorem As New clsSpecific
            B1SpecificListBindSrc.Add(mNewAdvalorem)
        Catch ex As Exception
            If (System.Diagnostics.Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "ADD_ROW_B1SpcGrid ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("B1 Spcalorem New row addition failed !", "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' With the default False, it reuses ProviderSpecificGrid_UserDeletingRow against
    ''' dgvSpecificRateB1 so the selection-based delete path runs. The event args carry a Nothing
    ''' row, so that path cannot take its rows from e.Row. With True, it removes only the binding
    ''' source's current item after confirmation.
    ''' </summary>
    Private Sub REMOVE_ROW_B1SpcGrid(Optional ByVal CurrentRowOnly As Boolean = False)
        If (Not CurrentRowOnly) Then
            ProviderSpecificGrid_UserDeletingRow(dgvSpecificRateB1, New DataGridViewRowCancelEventArgs(Nothing))
        Else
            Try
                ' Current is Nothing when the list is empty or has no position, so an empty grid
                ' exits here without a prompt.
                If (ReturnBindSrc Is Nothing OrElse ProviderBindSrc Is Nothing OrElse B1SpecificListBindSrc Is Nothing OrElse B1SpecificListBindSrc.Current Is Nothing) Then Exit Sub
                ' The prompt shows MCurrent.ToString on its first line, so the user sees which
                ' item would be removed.
                Dim MCurrent As clsSpecific = CType(B1SpecificListBindSrc.Current, clsSpecific)
                If (Not MCurrent Is Nothing) Then
                    ' Only Yes removes the row.
                    If (MessageBox.Show(String.Format("{0}{1}Are you sure to delete this row ?", MCurrent.ToString, Environment.NewLine), "Delete", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes) Then
                        ' RemoveCurrent removes the item at the binding source's position, not the
                        ' grid's selection, so it acts on only one row even when several are
                        ' selected.
                        B1SpecificListBindSrc.RemoveCurrent()
                    End If
                End If
            Catch ex As Exception
                If (System.Diagnostics.Debugger.IsAttached) Then
                    MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "REMOVE_ROW_B1SpcGrid ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                Else
                    MessageBox.Show("B1 Specific Row deletion failed !", "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                End If
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Both B1 add buttons share this handler, so they behave the same.
    ''' </summary>
    Private Sub tsbAddB1SpcRow_Click(sender As Object, e As EventArgs) Handles tsbB1SpcAdd1.Click, tsbB1SpcAdd2.Click
        ADD_ROW_B1SpcGrid()
    End Sub

    ''' <summary>
    ''' Calls without an argument, so both buttons take the selected-rows path, not the current-row
    ''' path.
    ''' </summary>
    Private Sub tsbDeleteB1SpcRow_Click(sender As Object, e As EventArgs) Handles tsbB1SpcDel1.Click, tsbB1SpcDel2.Click
        REMOVE_ROW_B1SpcGrid()
    End Sub

    ''' <summary>
    ''' Returns True once the handlers and columns are in place. Returns False after showing the
    ''' error if any step throws, leaving the grid partly built. Each call attaches every handler
    ''' again and adds twelve more columns, so a second call would double both.
    ''' </summary>
    Private Function _InitializB1SpecificGridView() As Boolean
        Try
            With Me.dgvSpecificRateB1
                ' SpecificGrid_CellParsing and SpecificGrid_CellFormatting convert between the
                ' cell text and the bound values.
                AddHandler .CellParsing, AddressOf SpecificGrid_CellParsing
                AddHandler .CellFormatting, AddressOf SpecificGrid_CellFormatting
                AddHandler .CellEnter, AddressOf RowDeletableDataGridView_CellEnter
                AddHandler .MouseClick, AddressOf RowDeletableDataGridView_MouseClick

                ' The delete, row-validation and data-error events go to the ProviderSpecificGrid
                ' handlers, not the advalorem ones above.
                AddHandler .RowValidated, AddressOf ProviderSpecificGrid_RowValidated
                AddHandler .UserDeletingRow, AddressOf ProviderSpecificGrid_UserDeletingRow
                AddHandler .DataError, AddressOf ProviderSpecificGrid_DataError


                ' With auto-generation off, only the twelve columns added below appear, whatever
                ' other properties clsSpecific has.
                .AutoGenerateColumns = False

                .AllowUserToDeleteRows = True
                ' Adding rows is allowed, so the grid keeps a new-row placeholder at the bottom.
                ' Delete handlers must skip that placeholder.
                .AllowUserToAddRows = True
                .AllowUserToResizeRows = False
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
                .ColumnHeadersHeight = 35
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                ' EditOnEnter puts a cell into edit as soon as it gets focus, so an edit is often
                ' open when a delete starts.
                .EditMode = DataGridViewEditMode.EditOnEnter
                .BorderStyle = BorderStyle.None

                ' Full-row selection makes SelectedRows hold whole rows, which the selection-based
                ' delete relies on.
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect

                .DefaultCellStyle = GridDefaultStyle
                .AlternatingRowsDefaultCellStyle = GridAlternateStyle

                ' Each column is added to the grid first and then configured. DataPropertyName
                ' ties it to a property of the bound clsSpecific by name, so a renamed property
                ' leaves the column empty.
                Dim MTaxRateColumn As DataGridViewColumn = New DataGridViewTextBoxColumn()
                .Columns.Add(MTaxRateColumn)
                With MTaxRateColumn
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    .Resizable = DataGridViewTriState.[True]
                    ' The format has no placeholder, so the NewLine argument is ignored and the
                    ' header is the plain text.
                    .HeaderText = String.Format("Specific Rate", Environment.NewLine)
                    .Name = "colB1SpcTaxRate"
                    .DataPropertyName = "SpcTaxRate"
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .ReadOnly = False
                    .MinimumWidth = 50
                End With

                Dim MKrishiKalyanCessColumn As DataGridViewColumn = New DataGridViewTextBoxColumn()
                .Columns.Add(MKrishiKalyanCessColumn)
                With MKrishiKalyanCessColumn
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Resizable = DataGridViewTriState.[True]
                    .HeaderText = String.Format("Krishi Kalyan Cess", Environment.NewLine)
                    .Name = "colB1SpcKKCessRate"
                    .DataPropertyName = "SpcKrishiKalyanCessRate"
                    .ReadOnly = False
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .MinimumWidth = 50
                    .Width = 70
                End With

                Dim MSwachhBharatCessColumn As DataGridViewColumn = New DataGridViewTextBoxColumn()
                .Columns.Add(MSwachhBharatCessColumn)
                With MSwachhBharatCessColumn
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Resizable = DataGridViewTriState.[True]
                    .HeaderText = String.Format("Swachh Bharat Cess", Environment.NewLine)
                    .Name = "colB1SpcSwachhCessRate"
                    .DataPropertyName = "SpcSBCessRate"
                    .ReadOnly = False
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .MinimumWidth = 50
                    .Width = 70
                End With

                Dim MEduCessColumn As DataGridViewColumn = New DataGridViewTextBoxColumn()
                .Columns.Add(MEduCessColumn)
                With MEduCessColumn
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Resizable = DataGridViewTriState.[True]
                    .HeaderText = String.Format("Edu Cess Rate", Environment.NewLine)
                    .Name = "colB1SpcEducationCessRate"
                    .DataPropertyName = "SpcEduCessRate"
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .ReadOnly = False
                    .MinimumWidth = 50
                    .Width = 70
                End With

                Dim MSHECessColumn As DataGridViewColumn = New DataGridViewTextBoxColumn()
                .Columns.Add(MSHECessColumn)
                With MSHECessColumn
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Resizable = DataGridViewTriState.[True]
                    .HeaderText = String.Format("SHE Cess Rate", Environment.NewLine)
                    .Name = "colB1SpcSHECessRate"
                    ' The column named for SHE cess binds to the property SpcCHECessRate, so the
                    ' two names differ.
                    .DataPropertyName = "SpcCHECessRate"
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .ReadOnly = False
                    .MinimumWidth = 50
                    .Width = 70
                End With

                ' The six taxable-unit columns all share one header text and differ only in their
                ' bound property and width.
                Dim MColumnFirst As DataGridViewColumn = New DataGridViewTextBoxColumn()
                .Columns.Add(MColumnFirst)
                With MColumnFirst
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Resizable = DataGridViewTriState.[True]
                    ' {0} puts a newline after the text, which gives a second, blank header line.
                    ' This matches the two-line total header and fits the 35-pixel header height
                    ' set above.
                    .HeaderText = String.Format("Taxable Units{0}", Environment.NewLine)
                    .Name = "colB1SpcColumnFirst"
                    .DataPropertyName = "ColumnFirst"
                    .ReadOnly = False
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    .MinimumWidth = 2
                    ' The width is copied once, at build time. Later resizing of ntbB1_17_0 does
                    ' not move this column.
                    .Width = Me.ntbB1_17_0.Width
                End With

                Dim MColumnSecond As DataGridViewColumn = New DataGridViewTextBoxColumn()
                .Columns.Add(MColumnSecond)
                With MColumnSecond
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Resizable = DataGridViewTriState.[True]
                    .HeaderText = String.Format("Taxable Units{0}", Environment.NewLine)
                    .Name = "colB1SpcColumnSecond"
                    .DataPropertyName = "ColumnSecond"
                    .ReadOnly = False
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    .MinimumWidth = 2
                    .Width = Me.ntbB1_17_1.Width
                End With

                Dim MColumnThird As DataGridViewColumn = New DataGridViewTextBoxColumn()
                .Columns.Add(MColumnThird)
                With MColumnThird
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Resizable = DataGridViewTriState.[True]
                    .HeaderText = String.Format("Taxable Units{0}", Environment.NewLine)
                    .Name = "colB1SpcColumnThird"
                    .DataPropertyName = "ColumnThird"
                    .ReadOnly = False
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    .MinimumWidth = 2
                    .Width = Me.ntbB1_17_2.Width
                End With

                Dim MColumnFourth As DataGridViewColumn = New DataGridViewTextBoxColumn()
                .Columns.Add(MColumnFourth)
                With MColumnFourth
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Resizable = DataGridViewTriState.[True]
                    .HeaderText = String.Format("Taxable Units{0}", Environment.NewLine)
                    .Name = "colB1SpcColumnFourth"
                    .DataPropertyName = "ColumnFourth"
                    .ReadOnly = False
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    .MinimumWidth = 2
                    .Width = Me.ntbB1_17_3.Width
                End With

                Dim MColumnFifth As DataGridViewColumn = New DataGridViewTextBoxColumn()
                .Columns.Add(MColumnFifth)
                With MColumnFifth
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Resizable = DataGridViewTriState.[True]
                    .HeaderText = String.Format("Taxable Units{0}", Environment.NewLine)
                    .Name = "colB1SpcColumnFifth"
                    .DataPropertyName = "ColumnFifth"
                    .ReadOnly = False
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    .MinimumWidth = 2
                    .Width = Me.ntbB1_17_4.Width
                End With

                Dim MColumnSixth As DataGridViewColumn = New DataGridViewTextBoxColumn()
                .Columns.Add(MColumnSixth)
                With MColumnSixth
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Resizable = DataGridViewTriState.[True]
                    .HeaderText = String.Format("Taxable Units{0}", Environment.NewLine)
                    .Name = "colB1SpcColumnSixth"
                    .DataPropertyName = "ColumnSixth"
                    .ReadOnly = False
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    .MinimumWidth = 2
                    .Width = Me.ntbB1_17_5.Width
                End With

                Dim MColumnTotal As DataGridViewColumn = New DataGridViewTextBoxColumn()
                .Columns.Add(MColumnTotal)
                With MColumnTotal
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Resizable = DataGridViewTriState.[True]
                    .HeaderText = String.Format("Taxable Units{0}Total", Environment.NewLine)
                    .Name = "colB1SpcColumnTotal"
                    .DataPropertyName = "ColumnTotal"
                    ' Read-only because the total is shown from the bound ColumnTotal, not typed
                    ' by the user.
                    .ReadOnly = True
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    .MinimumWidth = 50
                    ' Minimum 50, unlike 2 for the unit columns. The starting width still comes
                    ' from ntbB1_14_total.
                    .Width = Me.ntbB1_14_total.Width
                End With


            End With

            ' Reached only when every handler and column was set up without an exception.
            Return True
        Catch ex As Exception
            If (System.Diagnostics.Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "InitB1 Specific Grid ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("InitB1 Specific Grid " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            Return False
        End Try
    End Function

#End Region


#Region "#B2 Specific Grid"


    ''' <summary>
    ''' Same as the B1 add, but it needs ReceiverBindSrc instead of ProviderBindSrc and adds to
    ''' B2SpecificListBindSrc.
    ''' </summary>
    Private Sub ADD_ROW_B2SpcGrid()
        Try
            If (ReturnBindSrc Is Nothing OrElse ReceiverBindSrc Is Nothing OrElse B2SpecificListBindSrc Is Nothing) Then Exit Sub
            Dim mNewAdvalorem As New clsSpecific
            B2SpecificListBindSrc.Add(mNewAdvalorem)
        Catch ex As Exception
            If (System.Diagnostics.Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "ADD_ROW_B2SpcGrid ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("B2 Spcalorem New row addition failed !", "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors REMOVE_ROW_B1SpcGrid for the B2 list. The default path sends dgvSpecificRateB2 to
    ''' ReceiverSpecificGrid_UserDeletingRow with a Nothing row. The True path removes only
    ''' B2SpecificListBindSrc.Current after a Yes.
    ''' </summary>
    Private Sub REMOVE_ROW_B2SpcGrid(Optional ByVal CurrentRowOnly As Boolean = False)
        If (Not CurrentRowOnly) Then
            ReceiverSpecificGrid_UserDeletingRow(dgvSpecificRateB2, New DataGridViewRowCancelEventArgs(Nothing))
        Else
            Try
                ' Any missing source or an empty B2 list ends the call before a prompt is shown.
                If (ReturnBindSrc Is Nothing OrElse ReceiverBindSrc Is Nothing OrElse B2SpecificListBindSrc Is Nothing OrElse B2SpecificListBindSrc.Current Is Nothing) Then Exit Sub
                Dim MCurrent As clsSpecific = CType(B2SpecificListBindSrc.Current, clsSpecific)
                If (Not MCurrent Is Nothing) Then
                    ' Button2 makes No the default.
                    If (MessageBox.Show(String.Format("{0}{1}Are you sure to delete this row ?", MCurrent.ToString, Environment.NewLine), "Delete", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes) Then
                        ' Only the Yes answer reaches this line. No, Cancel and closing the box
                        ' leave the list unchanged.
                        B2SpecificListBindSrc.RemoveCurrent()
                    End If
                End If
            Catch ex As Exception
                If (System.Diagnostics.Debugger.IsAttached) Then
                    MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "REMOVE_ROW_B2SpcGrid ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                Else
                    MessageBox.Show("B2 Specific Row deletion failed !", "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                End If
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Both B2 add buttons share this handler.
    ''' </summary>
    Private Sub tsbAddB2SpcRow_Click(sender As Object, e As EventArgs) Handles tsbB2SpcAdd1.Click, tsbB2SpcAdd2.Click
        ADD_ROW_B2SpcGrid()
    End Sub

    ''' <summary>
    ''' Like the B1 delete buttons, these take the selected-rows path, because no argument is
    ''' passed.
    ''' </summary>
    Private Sub tsbDeleteB2SpcRow_Click(sender As Object, e As EventArgs) Handles tsbB2SpcDel1.Click, tsbB2SpcDel2.Click
        REMOVE_ROW_B2SpcGrid()
    End Sub

#End Region

End Class

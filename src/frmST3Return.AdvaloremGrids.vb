' Sets up and services the B2 ad valorem data grid on the ST3 return form. The setup method
' attaches the event handlers, turns off automatic columns and builds twelve bound columns: five
' rates, six taxable values and a read-only total. After that the grid runs through its events.
' Parsing turns typed text into rounded numbers before the binding writes them. Formatting turns
' those numbers back into grouped text with as few decimals as needed. Row validation shows each
' bound item's error text, and the deleting handler removes the selected items through
' B2AdvaloremListBindSrc instead of letting the grid delete them.
Imports System.Text.RegularExpressions

Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigned as the grid's DefaultCellStyle during grid setup and not set in this file, so
    ''' whatever it holds when setup runs is what the grid gets.
    ''' </summary>
    Private GridDefaultStyle As DataGridViewCellStyle
    ''' <summary>
    ''' Assigned as AlternatingRowsDefaultCellStyle during grid setup; like GridDefaultStyle it must
    ''' be set before setup runs to have any effect there.
    ''' </summary>
    Private GridAlternateStyle As DataGridViewCellStyle

#Region "Advalorem GridView Initialization"
    ''' <summary>
    ''' Initialize Advalorem data grid to show and record data .. also apply Style and Custom column style
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function _InitializB2AdvaloremGridView() As Boolean
        ' Builds dgvAdvaloremRateB2 and returns True on success, or False after showing a message
        ' if any step throws. Each call attaches every handler again and appends twelve more
        ' columns, so a second call would double both.
        Try
            With dgvAdvaloremRateB2
                ' Parsing and formatting pick their rules by column index, so they depend on the
                ' order in which the columns are added below.
                AddHandler .CellParsing, AddressOf Me.AdvaloremRateGrid_CellParsing
                AddHandler .CellFormatting, AddressOf Me.AdvaloremRateGrid_CellFormatting
                AddHandler .CellEnter, AddressOf RowDeletableDataGridView_CellEnter
                AddHandler .MouseClick, AddressOf RowDeletableDataGridView_MouseClick
                AddHandler .RowValidated, AddressOf ReceiverAdvaloremGrid_RowValidated
                AddHandler .UserDeletingRow, AddressOf ReceiverAdvaloremGrid_UserDeletingRow
                AddHandler .DataError, AddressOf ReceiverAdvaloremGrid_DataError   'Disable datagrid error handle popup winodow

                ' With automatic columns off, only the twelve columns added here appear, and each
                ' takes its value from the bound item's property named in DataPropertyName.
                .AutoGenerateColumns = False
                .AllowUserToDeleteRows = True
                ' No placeholder row is shown, so NewRowIndex is -1 on this grid and rows come
                ' only from the bound list.
                .AllowUserToAddRows = False
                .AllowUserToResizeRows = False
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
                .ColumnHeadersHeight = 35
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                ' A cell goes into edit as soon as it is entered, so typed text reaches
                ' CellParsing without a separate key to start editing.
                .EditMode = DataGridViewEditMode.EditOnEnter
                ' Whole-row selection lets the deleting handler work from SelectedRows as a set of
                ' complete rows.
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                ' The cell styles come from the two form fields set elsewhere; the alternating
                ' style applies to every second row.
                .DefaultCellStyle = GridDefaultStyle
                .AlternatingRowsDefaultCellStyle = GridAlternateStyle

                With dgvAdvaloremRateB2.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    ' Column 0 is the tax rate; it fills whatever width the fixed-width columns
                    ' leave, but never goes below 50.
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB2.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    currentCol.Resizable = DataGridViewTriState.True
                    ' The header string has no {0}, so the newline argument does not appear and
                    ' the header stays on one line.
                    currentCol.HeaderText = String.Format("Tax Rate%", Environment.NewLine)
                    currentCol.Name = "colB2AdvTaxRate"
                    currentCol.DataPropertyName = "TaxRate"
                    currentCol.ReadOnly = False
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.MinimumWidth = 50
                    currentCol = Nothing
                    NewColumn = Nothing
                End With

                With dgvAdvaloremRateB2.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB2.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.Resizable = DataGridViewTriState.True
                    ' Column 1 holds the Krishi Kalyan cess rate; columns 0 to 4 all get
                    ' four-decimal parsing and the trimmed-decimal display.
                    currentCol.HeaderText = String.Format("Krishi Kalyan Cess", Environment.NewLine)
                    currentCol.Name = "colB2KKCessRate"
                    currentCol.DataPropertyName = "KrishiKalyanRate"
                    currentCol.ReadOnly = False
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.MinimumWidth = 50
                    currentCol.Width = 70
                    currentCol = Nothing
                    NewColumn = Nothing
                End With

                With dgvAdvaloremRateB2.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB2.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.Resizable = DataGridViewTriState.True
                    currentCol.HeaderText = String.Format("Swachh Bharat Cess", Environment.NewLine)
                    currentCol.Name = "colB2AdvSwachhCessRate"
                    currentCol.DataPropertyName = "SBCessRate"
                    currentCol.ReadOnly = False
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.MinimumWidth = 50
                    currentCol.Width = 70
                    currentCol = Nothing
                    NewColumn = Nothing
                End With

                With dgvAdvaloremRateB2.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB2.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.Resizable = DataGridViewTriState.True
                    currentCol.HeaderText = String.Format("Edu Cess Rate%", Environment.NewLine)
                    currentCol.Name = "colB2AdvEducationCessRate"
                    currentCol.DataPropertyName = "EducationCessRate"
                    currentCol.ReadOnly = False
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.BottomCenter
                    currentCol.MinimumWidth = 50
                    currentCol.Width = 70
                    currentCol = Nothing
                    NewColumn = Nothing
                End With
                With dgvAdvaloremRateB2.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB2.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.Resizable = DataGridViewTriState.True
                    currentCol.HeaderText = String.Format("SHE Cess Rate%", Environment.NewLine)
                    currentCol.Name = "colB2AdvSHECessRate"
                    currentCol.DataPropertyName = "SHECessRate"
                    currentCol.ReadOnly = False
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.MinimumWidth = 50
                    currentCol.Width = 70
                    currentCol = Nothing
                    NewColumn = Nothing
                End With

                With dgvAdvaloremRateB2.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB2.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.Resizable = DataGridViewTriState.True
                    ' Columns 5 to 10 are the six taxable values; the {0} puts a line break after
                    ' "Taxable Value", giving an empty second header line.
                    currentCol.HeaderText = String.Format("Taxable Value{0}", Environment.NewLine)
                    currentCol.Name = "colB2AdvColumnFirst"
                    currentCol.DataPropertyName = "ColumnFirst"
                    currentCol.ReadOnly = False
                    currentCol.MinimumWidth = 2
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    ' Each taxable-value column copies the width of the matching ntbB2_14_
                    ' control, 0 to 5 in order, at the time setup runs.
                    currentCol.Width = ntbB2_14_0.Width

                    currentCol = Nothing
                    NewColumn = Nothing
                End With

                With dgvAdvaloremRateB2.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB2.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.Resizable = DataGridViewTriState.True
                    currentCol.HeaderText = String.Format("Taxable Value{0}", Environment.NewLine)
                    currentCol.Name = "colB2AdvColumnSecond"
                    currentCol.DataPropertyName = "ColumnSecond"
                    currentCol.ReadOnly = False
                    currentCol.MinimumWidth = 2
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    currentCol.Width = ntbB2_14_1.Width
                    currentCol = Nothing
                    NewColumn = Nothing
                End With

                With dgvAdvaloremRateB2.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB2.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.Resizable = DataGridViewTriState.True
                    currentCol.HeaderText = String.Format("Taxable Value{0}", Environment.NewLine)
                    currentCol.Name = "colB2AdvColumnThird"
                    currentCol.DataPropertyName = "ColumnThird"
                    currentCol.ReadOnly = False
                    currentCol.MinimumWidth = 2
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    currentCol.Width = ntbB2_14_2.Width
                    currentCol = Nothing
                    NewColumn = Nothing
                End With

                With dgvAdvaloremRateB2.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB2.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.Resizable = DataGridViewTriState.True
                    currentCol.HeaderText = String.Format("Taxable Value{0}", Environment.NewLine)
                    currentCol.Name = "colB2AdvColumnFourth"
                    currentCol.DataPropertyName = "ColumnFourth"
                    currentCol.ReadOnly = False
                    currentCol.MinimumWidth = 2
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    currentCol.Width = ntbB2_14_3.Width
                    currentCol = Nothing
                    NewColumn = Nothing
                End With

                With dgvAdvaloremRateB2.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB2.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.Resizable = DataGridViewTriState.True
                    currentCol.HeaderText = String.Format("Taxable Value{0}", Environment.NewLine)
                    currentCol.Name = "colB2AdvColumnFifth"
                    currentCol.DataPropertyName = "ColumnFifth"
                    currentCol.ReadOnly = False
                    currentCol.MinimumWidth = 2
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    currentCol.Width = ntbB2_14_4.Width
                    currentCol = Nothing
                    NewColumn = Nothing
                End With

                With dgvAdvaloremRateB2.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB2.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.Resizable = DataGridViewTriState.True
                    currentCol.HeaderText = String.Format("Taxable Value{0}", Environment.NewLine)
                    currentCol.Name = "colB2AdvColumnSixth"
                    currentCol.DataPropertyName = "ColumnSixth"
                    currentCol.ReadOnly = False
                    currentCol.MinimumWidth = 2
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    currentCol.Width = ntbB2_14_5.Width
                    currentCol = Nothing
                    NewColumn = Nothing
                End With
                With dgvAdvaloremRateB2.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB2.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.Resizable = DataGridViewTriState.True
                    ' Column 11, the total, has a two-line header, "Taxable Value" over "Total".
                    currentCol.HeaderText = String.Format("Taxable Value{0}Total", Environment.NewLine)
                    currentCol.Name = "colB2AdvColumnTotal"
                    currentCol.DataPropertyName = "ColumnTotal"
                    ' The total cannot be typed into; its cell shows only what the bound item's
                    ' ColumnTotal property holds.
                    currentCol.ReadOnly = True
                    currentCol.MinimumWidth = 50
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    currentCol.Width = ntbB2_14_total.Width
                    currentCol = Nothing
                    NewColumn = Nothing
                End With

            End With
            ' Called only after all twelve columns exist.
            ResizeDgvAsync(dgvAdvaloremRateB2)


            ' Only a run that reaches here without an exception reports success.
            Return True
        Catch ex As Exception
            ' Under a debugger the message includes the stack trace; otherwise only the exception
            ' text is shown. Either way the method then returns False.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "InitB2AdvaloremGrid ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("InitB2AdvaloremGrid " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return False
        End Try
    End Function


#End Region

#Region "provider Advalorem"

    ''' <summary>
    ''' Fires after a row of the B2 grid passes validation and copies the bound item's
    ''' ErrorMessageString into the row's ErrorText, which the grid shows as an error mark on the
    ''' row header. The row is only touched when CurrentServicePart is set and the row index is
    ''' below the receiver calculator's AdvaloremList count; otherwise any earlier ErrorText stays
    ''' as it was.
    ''' </summary>
    Private Sub ReceiverAdvaloremGrid_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        ' Validating Data Grid row cells Receiver Advalorem  
        Dim dgvThis As DataGridView
        Dim dgvR As DataGridViewRow
        Dim dgvRField As clsAdvalorem
        Try
            dgvThis = TryCast(sender, DataGridView)
            If dgvThis IsNot Nothing Then
                ' The index is checked against ReceiverCalculator.AdvaloremList, so a row whose
                ' index is at or beyond that list's length is left alone.
                If e.RowIndex <> dgvThis.NewRowIndex AndAlso CurrentServicePart IsNot Nothing AndAlso e.RowIndex < CurrentServicePart.ReceiverCalculator.AdvaloremList.Count Then
                    dgvR = dgvThis.Rows(e.RowIndex)
                    dgvRField = TryCast(dgvR.DataBoundItem, clsAdvalorem)
                    If dgvRField IsNot Nothing Then
                        ' An empty ErrorMessageString clears the mark, so fixing the item and
                        ' leaving the row removes the error shown.
                        dgvR.ErrorText = dgvRField.ErrorMessageString
                    Else
                        ' A row bound to anything other than a clsAdvalorem has its error text
                        ' cleared.
                        dgvR.ErrorText = String.Empty
                    End If
                End If
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Adv2 Row Validate ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Adv2 Row Validate " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the grid's own row deletion. It asks once for confirmation, then removes the bound
    ''' clsAdvalorem items of all selected rows from B2AdvaloremListBindSrc, which takes the rows
    ''' off the grid.
    ''' </summary>
    Private Sub ReceiverAdvaloremGrid_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs)
        Try
            Dim dgvThis As DataGridView = TryCast(sender, DataGridView)
            ' When CurrentServicePart is Nothing, nothing below runs and e.Cancel stays False, so
            ' the grid deletes the row itself.
            If dgvThis IsNot Nothing AndAlso CurrentServicePart IsNot Nothing Then
                ' Cancelled before anything else, so every return path below leaves the grid's own
                ' removal undone; rows disappear only through the binding source.
                e.Cancel = True
                ' This applies only to a grid that shows a placeholder row; it deselects that row
                ' so it is never removed, and warns only when it was the sole selection.
                If dgvThis.NewRowIndex >= 0 AndAlso dgvThis.SelectedRows.Contains(dgvThis.Rows(dgvThis.NewRowIndex)) Then
                    If dgvThis.SelectedRows.Count = 1 Then
                        MessageBox.Show("Last/Default row can not be deleted !", "Delete", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                    dgvThis.Rows(dgvThis.NewRowIndex).Selected = False
                End If

                ' Nothing left to remove, for example when only the placeholder row was selected.
                If dgvThis.SelectedRows.Count = 0 Then
                    e.Cancel = True
                    Exit Sub
                End If

                ' Any answer but Yes, including Cancel or closing the box, clears the selection
                ' and removes nothing, because the deletion is already cancelled.
                If MessageBox.Show(String.Format("Are you sure to remove {0} selected row(s) ?", dgvThis.SelectedRows.Count), "Remove ?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then
                    dgvThis.ClearSelection()
                    Exit Sub
                End If

                ' The bound items are gathered first, so the loop below does not walk SelectedRows
                ' while removals from the binding source change the grid's rows.
                Dim clist As New List(Of clsAdvalorem)
                For Each r As DataGridViewRow In dgvThis.SelectedRows
                    If Not r.IsNewRow Then clist.Add(DirectCast(r.DataBoundItem, clsAdvalorem))
                Next
                ' An edit Mono can't commit would keep the current cell on a removed row.
                If Not dgvThis.EndEdit() Then dgvThis.CancelEdit()
                For Each c As clsAdvalorem In clist
                    ' Removing through the binding source changes the underlying list and the grid
                    ' drops the row. An item that is not in the source, such as one already
                    ' removed, is skipped.
                    If B2AdvaloremListBindSrc.Contains(c) Then
                        B2AdvaloremListBindSrc.Remove(c)
                    End If
                Next
                clist.Clear()

            End If



        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "User Deleting Adv2 Grid ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Deleting Adv2 Row " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Because this handler exists, the grid does not show its own error dialog for a failed value
    ''' conversion; a short notice appears only under a debugger, and otherwise the error passes
    ''' silently.
    ''' </summary>
    Private Sub ReceiverAdvaloremGrid_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)
        If Debugger.IsAttached Then
            MessageBox.Show("Grid_DataError2 ", "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Turns the bound value into display text by column index. For the rates in columns 0 to 4, a
    ''' value that is whole to four decimals shows with group separators and no decimals, and blank
    ''' when zero. Other rates show with the fewest decimals from one to three that still give the
    ''' value, or else four. Column 11 shows zero as "0", and columns 5 to 10 show zero as blank.
    ''' </summary>
    Private Sub AdvaloremRateGrid_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        ' Event  controls Format of value with rquired decimal digits to display, Formating applying.
        Try
            Dim tmpStr As String = ""
            Dim dgvThis As DataGridView = TryCast(sender, DataGridView)
            If dgvThis IsNot Nothing Then
                Select Case e.ColumnIndex
                    Case 0 To 4
                        ' Compares the whole part with the value rounded to four places, so
                        ' 5.00001 rounds to 5, equals Fix(5.00001) = 5 and is shown as "5".
                        If Fix(Val(e.Value)) = Math.Round(Val(e.Value), 4) Then
                            ' The empty third section makes a zero rate show as a blank cell, and
                            ' 1234 shows as "1,234".
                            e.Value = String.Format("{0:#,#;-#,#;}", e.Value)
                        Else
                            Try
                                'If Pattern is  0.00120 So on .. removing last extra zero
                                tmpStr = Regex.Replace(e.Value, "(\.\d*?[1-9])0+$", "$1")
                                ' The checks go from one decimal to three and take the first that
                                ' reproduces the value. With 0.125, rounding to 1 gives 0.1 and to
                                ' 2 gives 0.12, neither equal, but rounding to 3 gives 0.125, so
                                ' the cell shows "0.125" with N3.
                                If Val(tmpStr) = Math.Round(Val(e.Value), 1) Then
                                    e.Value = Val(e.Value).ToString("N1")
                                ElseIf Val(tmpStr) = Math.Round(Val(e.Value), 2) Then
                                    e.Value = Val(e.Value).ToString("N2")
                                ElseIf Val(tmpStr) = Math.Round(Val(e.Value), 3) Then
                                    e.Value = Val(e.Value).ToString("N3")
                                Else
                                    ' A value that needs four or more decimals, such as 0.12345,
                                    ' is shown rounded to four places, here "0.1235".
                                    e.Value = Val(e.Value).ToString("N4")
                                End If
                            Catch ex As Exception
                                ' If the trailing-zero step throws, the rate is still shown with
                                ' four decimals.
                                e.Value = Val(e.Value).ToString("N4")
                            End Try
                        End If
                    ' Column 11 is the read-only total added last in the setup.
                    Case 11
                        ' The third section "0" makes zero show as "0" in the total column instead
                        ' of an empty cell.
                        e.Value = String.Format("{0:#,#;-#,#;0}", e.Value)
                    ' Columns 5 to 10, the taxable values, show as whole numbers with group
                    ' separators; 1234567 shows as "1,234,567".
                    Case Else
                        e.Value = String.Format("{0:#,#;-#,#;}", e.Value)
                End Select
                ' Marks the text as final so the grid applies no formatting of its own on top.
                e.FormattingApplied = True
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "AdvaloremRateGrid_CellFormatting ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Grid Incorrect number format (D to C) " & " " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Turns the text a user typed into the number stored in the bound field. Blank becomes 0, text
    ''' that is not numeric keeps only its first number, rates keep four decimals and every other
    ''' column is rounded to a whole number. If parsing still throws, the cell value falls back to 0
    ''' and a message is shown.
    ''' </summary>
    Private Sub AdvaloremRateGrid_CellParsing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellParsingEventArgs)
        'Grid Vaues restrict to numeric to avoid Userinut on convertion before update underling DataSource fields 
        '(C to D)
        ' Event occurs before value commited to Datagrid cell , triggers bind datasource to update bound field value, 
        Try
            Dim dgvThis As DataGridView = TryCast(sender, DataGridView)
            If dgvThis IsNot Nothing Then
                Dim tmpStr As String = e.Value
                ' A cleared cell stores 0 rather than an empty value.
                If String.IsNullOrEmpty(tmpStr) Then
                    tmpStr = "0"
                Else
                    ' IsNumeric accepts group separators, so shown text such as "1,234" passes
                    ' unchanged and the Parse calls below read it with thousands allowed. Text
                    ' that IsNumeric rejects keeps its first number, sign and decimals included.
                    If Not IsNumeric(tmpStr.Trim) Then
                        tmpStr = clsGlobals.FirstNumberIn(tmpStr) 'first number in the likes of 12.3asdf12: 12.3
                    End If
                End If
                ' Column indices follow the order the columns are added in the grid setup, and 0
                ' to 4 are the five rates added first. Adding or reordering a column there changes which
                ' cells keep four decimals here and in the formatting handler.
                Select Case e.ColumnIndex
                    Case 0 To 4
                        ' Decimal rounding to four places: "18.123456" becomes 18.1235.
                        e.Value = Math.Round(Decimal.Parse(tmpStr), 4)
                    Case Else
                        ' Math.Round with no digits rounds to the nearest whole number with ties
                        ' going to the even one, so "1,234.5" becomes 1234 and "1,235.5" becomes
                        ' 1236.
                        e.Value = Math.Round(Double.Parse(tmpStr))
                End Select
                ' Tells the grid to take e.Value as it is instead of converting the text itself.
                e.ParsingApplied = True
            End If
        Catch ex As Exception
            ' Text that still fails to parse, such as input with no number at all, is stored as 0
            ' before the message is shown.
            e.Value = 0
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "AdvaloremRateGrid_CellParsing ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Grid Incorrect number format (C to D) " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as the receiver row-validation handler, copying the bound item's
    ''' ErrorMessageString into the row's ErrorText. The difference is that the row index is checked
    ''' against the provider calculator's AdvaloremList count instead.
    ''' </summary>
    Private Sub ProviderAdvaloremGrid_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Dim dgvThis As DataGridView
        ' Validating Data Grid row cells Provider Advalorem grid 
        Dim dgvR As DataGridViewRow
        Dim dgvRField As clsAdvalorem
        Try

            dgvThis = TryCast(sender, DataGridView)
            If dgvThis IsNot Nothing Then
                ' Rows at or beyond ProviderCalculator.AdvaloremList's count, or any row while
                ' CurrentServicePart is Nothing, keep their existing error text.
                If e.RowIndex <> dgvThis.NewRowIndex AndAlso CurrentServicePart IsNot Nothing AndAlso e.RowIndex < CurrentServicePart.ProviderCalculator.AdvaloremList.Count Then
                    dgvR = dgvThis.Rows(e.RowIndex)
                    dgvRField = TryCast(dgvR.DataBoundItem, clsAdvalorem)
                    If dgvRField IsNot Nothing Then
                        dgvR.ErrorText = dgvRField.ErrorMessageString
                    Else
                        dgvR.ErrorText = String.Empty
                    End If
                End If
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Adv Row Validate ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Adv Row Validate " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

#End Region
End Class

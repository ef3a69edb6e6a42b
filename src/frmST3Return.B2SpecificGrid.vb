' Sets up and runs an editable grid of specific-rate rows whose bound items are expected to be
' clsSpecific objects. The init function attaches the parsing, formatting, row-validation,
' deletion and data-error handlers below to dgvSpecificRateB2, plus two shared row-deletable
' handlers, and builds its twelve columns. When an edited cell is committed,
' SpecificGrid_CellParsing turns the typed text into a number, and SpecificGrid_CellFormatting
' turns the stored number back into display text. Both handlers choose their rule by column index,
' so they depend on the order in which the init function adds the columns. After a row is left,
' its error text is copied from the bound item, and a user delete is replaced by a confirmed
' removal from B2SpecificListBindSrc.
Imports System.Text.RegularExpressions

Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form

#Region "Specific Rate Service Receiver Grid Initialization"
    ''' <summary>
    ''' Returns True once every handler is attached and all twelve columns exist. On an exception it
    ''' shows the error and returns False, possibly with only some columns added. Calling it twice
    ''' would attach each handler a second time and add a second set of columns, so it should run
    ''' once per grid.
    ''' </summary>
    Private Function _InitializB2SpecificGridView() As Boolean
        Try
            With dgvSpecificRateB2
                AddHandler .CellParsing,
                           New DataGridViewCellParsingEventHandler(AddressOf SpecificGrid_CellParsing)
                AddHandler .CellFormatting,
                           New DataGridViewCellFormattingEventHandler(AddressOf SpecificGrid_CellFormatting)
                AddHandler .RowValidated,
                          New DataGridViewCellEventHandler(AddressOf ReceiverSpecificGrid_RowValidated)
                AddHandler .CellEnter,
                           New DataGridViewCellEventHandler(AddressOf RowDeletableDataGridView_CellEnter)
                AddHandler .MouseClick,
                           New MouseEventHandler(AddressOf RowDeletableDataGridView_MouseClick)
                AddHandler .UserDeletingRow,
                           New DataGridViewRowCancelEventHandler(AddressOf ReceiverSpecificGrid_UserDeletingRow)
                AddHandler .DataError,
                           New DataGridViewDataErrorEventHandler(AddressOf ReceiverSpecificGrid_DataError)
                ' Only the columns built below appear; with auto-generation on, the grid would
                ' also add a column for each public property of the bound items.
                .AutoGenerateColumns = False
                .AllowUserToDeleteRows = True
                .AllowUserToAddRows = True
                .AllowUserToResizeRows = False
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
                .ColumnHeadersHeight = 35
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                ' Cells open for editing as soon as they get focus, without a key press or double
                ' click.
                .EditMode = DataGridViewEditMode.EditOnEnter
                .BorderStyle = BorderStyle.None
                ' Full-row selection is what fills SelectedRows, which the deletion handler reads
                ' to decide which items to remove.
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .DefaultCellStyle = GridDefaultStyle
                .AlternatingRowsDefaultCellStyle = GridAlternateStyle

                ' The order of Columns.Add fixes each column's index: the five rate columns become
                ' 0 to 4, the six unit columns 5 to 10 and the total 11. These are the indices the
                ' formatting and parsing handlers switch on, so inserting or moving a column here
                ' shifts them.
                Dim clmn As DataGridViewColumn
                clmn = New DataGridViewTextBoxColumn
                .Columns.Add(clmn)
                With clmn
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    ' Only this first column takes up leftover width; the others keep the widths
                    ' set for them.
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    .Resizable = DataGridViewTriState.True
                    .HeaderText = String.Format("Specific Rate", Environment.NewLine)
                    .Name = "colB2SpcTaxRate"
                    ' The five rate columns are parsed as Decimal kept to four places, unlike
                    ' every later column.
                    .DataPropertyName = "SpcTaxRate"
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .ReadOnly = False
                    .MinimumWidth = 50
                End With

                clmn = New DataGridViewTextBoxColumn
                .Columns.Add(clmn)
                With clmn
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Resizable = DataGridViewTriState.True
                    .HeaderText = String.Format("Krishi Kalyan Cess", Environment.NewLine)
                    .Name = "colB2SpcKKCessRate"
                    .DataPropertyName = "SpcKrishiKalyanCessRate"
                    .ReadOnly = False
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .MinimumWidth = 50
                    .Width = 70
                End With

                clmn = New DataGridViewTextBoxColumn
                .Columns.Add(clmn)
                With clmn
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Resizable = DataGridViewTriState.True
                    .HeaderText = String.Format("Swachh Bharat Cess", Environment.NewLine)
                    .Name = "colB2SpcSwachhCessRate"
                    .DataPropertyName = "SpcSBCessRate"
                    .ReadOnly = False
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .MinimumWidth = 50
                    .Width = 70
                End With

                clmn = New DataGridViewTextBoxColumn
                .Columns.Add(clmn)
                With clmn
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Resizable = DataGridViewTriState.True
                    .HeaderText = String.Format("Edu Cess Rate", Environment.NewLine)
                    .Name = "colB2SpcEducationCessRate"
                    .DataPropertyName = "SpcEduCessRate"
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .ReadOnly = False
                    .MinimumWidth = 50
                    .Width = 70
                End With

                clmn = New DataGridViewTextBoxColumn
                .Columns.Add(clmn)
                With clmn
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Resizable = DataGridViewTriState.True
                    .HeaderText = String.Format("SHE Cess Rate", Environment.NewLine)
                    .Name = "colB2SpcSHECessRate"
                    .DataPropertyName = "SpcCHECessRate"
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .ReadOnly = False
                    .MinimumWidth = 50
                    .Width = 70
                End With

#Region "Quantities"
                ' Each of the six unit columns copies its width from the matching ntbB2_17_0 to
                ' ntbB2_17_5 control at the moment this runs, so later resizing of those controls
                ' isn't followed.
                clmn = New DataGridViewTextBoxColumn
                .Columns.Add(clmn)
                With clmn
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Resizable = DataGridViewTriState.True
                    .HeaderText = String.Format("Taxable Units{0}", Environment.NewLine)
                    .Name = "colB2SpcColumnFirst"
                    .DataPropertyName = "ColumnFirst"
                    .ReadOnly = False
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    .MinimumWidth = 2
                    .Width = ntbB2_17_0.Width
                End With

                clmn = New DataGridViewTextBoxColumn
                .Columns.Add(clmn)
                With clmn
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Resizable = DataGridViewTriState.True
                    .HeaderText = String.Format("Taxable Units{0}", Environment.NewLine)
                    .Name = "colB2SpcColumnSecond"
                    .DataPropertyName = "ColumnSecond"
                    .ReadOnly = False
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    .MinimumWidth = 2
                    .Width = ntbB2_17_1.Width
                End With

                clmn = New DataGridViewTextBoxColumn
                .Columns.Add(clmn)
                With clmn
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Resizable = DataGridViewTriState.True
                    .HeaderText = String.Format("Taxable Units{0}", Environment.NewLine)
                    .Name = "colB2SpcColumnThird"
                    .DataPropertyName = "ColumnThird"
                    .ReadOnly = False
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    .MinimumWidth = 2
                    .Width = ntbB2_17_2.Width
                End With

                clmn = New DataGridViewTextBoxColumn
                .Columns.Add(clmn)
                With clmn
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Resizable = DataGridViewTriState.True
                    .HeaderText = String.Format("Taxable Units{0}", Environment.NewLine)
                    .Name = "colB2SpcColumnFourth"
                    .DataPropertyName = "ColumnFourth"
                    .ReadOnly = False
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    .MinimumWidth = 2
                    .Width = ntbB2_17_3.Width
                End With

                clmn = New DataGridViewTextBoxColumn
                .Columns.Add(clmn)
                With clmn
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Resizable = DataGridViewTriState.True
                    .HeaderText = String.Format("Taxable Units{0}", Environment.NewLine)
                    .Name = "colB2SpcColumnFifth"
                    .DataPropertyName = "ColumnFifth"
                    .ReadOnly = False
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    .MinimumWidth = 2
                    .Width = ntbB2_17_4.Width
                End With

                clmn = New DataGridViewTextBoxColumn
                .Columns.Add(clmn)
                With clmn
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Resizable = DataGridViewTriState.True
                    .HeaderText = String.Format("Taxable Units{0}", Environment.NewLine)
                    .Name = "colB2SpcColumnSixth"
                    .DataPropertyName = "ColumnSixth"
                    .ReadOnly = False
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    .MinimumWidth = 2
                    .Width = ntbB2_17_5.Width
                End With

#End Region

                clmn = New DataGridViewTextBoxColumn
                .Columns.Add(clmn)
                With clmn
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Resizable = DataGridViewTriState.True
                    .HeaderText = String.Format("Taxable Units{0}Total", Environment.NewLine)
                    .Name = "colB2SpcColumnTotal"
                    .DataPropertyName = "ColumnTotal"
                    ' The total is read-only, so no typed text is ever parsed into it; it only
                    ' shows the bound ColumnTotal value.
                    .ReadOnly = True
                    .CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    .MinimumWidth = 50
                    .Width = ntbB2_14_total.Width
                End With

            End With
            _InitializB2SpecificGridView = True
        Catch ex As Exception
            ' With a debugger attached the message carries the stack trace; otherwise only the
            ' exception message is shown. The same pattern repeats in the handlers below.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                                             Environment.NewLine,
                                             "InitB2SpecificGrid ",
                                             ex.Message,
                                             ex.StackTrace),
                                          "Dortaza easy to e-file ST3",
                                          MessageBoxButtons.OKCancel,
                                          MessageBoxIcon.Error)
            Else
                MessageBox.Show("InitB2SpecificGrid " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            _InitializB2SpecificGridView = False
        End Try
    End Function
    ''' <summary>
    ''' Runs after the user leaves a row. It copies the bound item's ErrorMessageString into the
    ''' row's ErrorText, which the grid shows as an error icon in the row header, with the text as
    ''' its tooltip.
    ''' </summary>
    Private Sub ReceiverSpecificGrid_RowValidated(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        Try
            Dim dgv As DataGridView = TryCast(sender, DataGridView)
            ' The new placeholder row has no bound item. A row index at or past the count of
            ' ReceiverCalculator.SpecificList is also skipped, so nothing is read for a row beyond
            ' the list, for example just after a removal.
            If dgv IsNot Nothing AndAlso
              e.RowIndex <> dgv.NewRowIndex AndAlso Not (CurrentServicePart Is Nothing) AndAlso
              (e.RowIndex < CurrentServicePart.ReceiverCalculator.SpecificList.Count) Then
                Dim dgr As DataGridViewRow = dgv.Rows.Item(e.RowIndex)
                Dim objSpecific As clsSpecific = TryCast(dgr.DataBoundItem, clsSpecific)
                ' A row whose bound item isn't a clsSpecific gets its error text cleared rather
                ' than keeping an old one.
                If objSpecific IsNot Nothing Then
                    dgr.ErrorText = objSpecific.ErrorMessageString
                Else : dgr.ErrorText = String.Empty
                End If
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                                             Environment.NewLine,
                                             "Spec2 Row Validate ",
                                             ex.Message,
                                             ex.StackTrace),
                                          "Dortaza easy to e-file ST3",
                                          MessageBoxButtons.OKCancel,
                                          MessageBoxIcon.Error)
            Else
                MessageBox.Show("Spec2 Row Validate " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Whenever the grid and CurrentServicePart are present, the grid's own delete is cancelled.
    ''' The selected items are instead removed from B2SpecificListBindSrc after a confirmation, so
    ''' the binding source drives the row removal. When CurrentServicePart is Nothing, the event is
    ''' left uncancelled and the grid deletes as usual.
    ''' </summary>
    Private Sub ReceiverSpecificGrid_UserDeletingRow(ByVal sender As Object, ByVal e As DataGridViewRowCancelEventArgs)
        Try
            Dim dgv As DataGridView = TryCast(sender, DataGridView)
            If dgv IsNot Nothing AndAlso Not (CurrentServicePart Is Nothing) Then
                e.Cancel = True

                ' The placeholder row can't be removed, so it is taken out of the selection. The
                ' message appears only when it was the sole selected row; selected together with
                ' real rows, it is dropped silently. NewRowIndex is -1 when adding rows is off,
                ' which the first test covers.
                If dgv.NewRowIndex >= 0 AndAlso dgv.SelectedRows.Contains(dgv.Rows.Item(dgv.NewRowIndex)) Then
                    If dgv.SelectedRows.Count = 1 Then
                        MessageBox.Show("Last/Default row can not be deleted !", "Delete", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                    dgv.Rows.Item(dgv.NewRowIndex).Selected = False
                End If

                ' If dropping the placeholder row emptied the selection, there is nothing to
                ' remove.
                If dgv.SelectedRows.Count = 0 Then
                    e.Cancel = True
                    Exit Sub
                End If

                ' Selecting three data rows plus the placeholder asks about 3 rows. Only an
                ' explicit Yes proceeds; No, Cancel or closing the dialog clears the selection and
                ' leaves the list as it is. Button2 makes No the default, so pressing Enter
                ' doesn't delete.
                If MessageBox.Show(String.Format("Are you sure to remove {0} selected row(s) ?", dgv.SelectedRows.Count),
                                       "Remove ?",
                                       MessageBoxButtons.YesNoCancel,
                                       MessageBoxIcon.Question,
                                       MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then
                    dgv.ClearSelection()
                    Exit Sub
                End If

                ' The bound items are gathered first and removed afterwards, so the removal
                ' doesn't change SelectedRows while it is being walked.
                Dim liSpecifics As New List(Of clsSpecific)
                For Each dgr As DataGridViewRow In dgv.SelectedRows
                    If Not dgr.IsNewRow Then liSpecifics.Add(CType(dgr.DataBoundItem, clsSpecific))
                Next

                For Each objSpecific As clsSpecific In liSpecifics
                    ' The Contains check means only items still held by the binding source are
                    ' removed.
                    If B2SpecificListBindSrc.Contains(objSpecific) Then B2SpecificListBindSrc.Remove(objSpecific)
                Next

                liSpecifics.Clear()
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                                             Environment.NewLine,
                                             "User Deleting Spec2 Grid ",
                                             ex.Message,
                                             ex.StackTrace),
                                          "Dortaza easy to e-file ST3",
                                          MessageBoxButtons.OKCancel,
                                          MessageBoxIcon.Error)
            Else
                MessageBox.Show("User Deleting Spec2 Grid " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Because a handler is attached, the grid doesn't show its own error dialog. Outside a
    ''' debugger a data error therefore passes silently; with one attached, only a short notice
    ''' appears.
    ''' </summary>
    Private Sub ReceiverSpecificGrid_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs)
        If Debugger.IsAttached Then
            MessageBox.Show("SpecGrid2_DataError ", "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub SpecificGrid_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
        Try
            Dim strFirstXdigits As String = "", dgv As DataGridView

            dgv = TryCast(sender, DataGridView)
            If dgv IsNot Nothing Then

                ' The rate columns 0 to 4 show up to four decimals. The total, column 11, shows
                ' zero as "0". Every period column shows whole numbers with group separators and
                ' shows zero as blank, because the third format section is empty.
                Select Case e.ColumnIndex
                    Case 0, 1, 2, 3, 4
                        ' A rate that is whole to four decimals is shown without decimals. For
                        ' example, 12.00004 rounds to 12 and equals Fix's 12, so it shows "12". A
                        ' rate of 0 also takes this branch and shows as blank, because the third
                        ' format section is empty.
                        If Fix(Val(e.Value)) = Math.Round(Val(e.Value), 4) Then
                            e.Value = String.Format("{0:#,#;-#,#;}", e.Value)
                        Else
                            Try
                                ' The regex strips zeros after the last nonzero decimal digit, so
                                ' "2.2500" becomes "2.25". The shortest of one to three decimals
                                ' that matches the trimmed value is then chosen, and anything
                                ' needing more gets four. Tracing 2.25: Round(2.25,1) is 2.2, not
                                ' equal; Round(2.25,2) is 2.25, equal, so N2 gives "2.25".
                                strFirstXdigits = Regex.Replace(e.Value, "(\.\d*?[1-9])0+$", "$1")
                                If Val(strFirstXdigits) = Math.Round(Val(e.Value), 1) Then
                                    e.Value = Val(e.Value).ToString("N1")
                                ElseIf Val(strFirstXdigits) = Math.Round(Val(e.Value), 2) Then
                                    e.Value = Val(e.Value).ToString("N2")
                                ElseIf Val(strFirstXdigits) = Math.Round(Val(e.Value), 3) Then
                                    e.Value = Val(e.Value).ToString("N3")
                                Else
                                    e.Value = Val(e.Value).ToString("N4")
                                End If
                            Catch ex As Exception
                                ' Any failure while trimming or comparing falls back to four
                                ' decimals.
                                e.Value = Val(e.Value).ToString("N4")
                            End Try
                        End If

                    Case 11
                        e.Value = String.Format("{0:#,#;-#,#;0}", e.Value)

                    Case Else
                        e.Value = String.Format("{0:#,#;-#,#;}", e.Value)
                End Select

                ' This tells the grid the string is final, so it applies no formatting of its own
                ' on top.
                e.FormattingApplied = True
            End If

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                                             Environment.NewLine,
                                             "SpecificGrid_CellFormatting ",
                                             ex.Message,
                                             ex.StackTrace),
                                          "Dortaza easy to e-file ST3",
                                          MessageBoxButtons.OKCancel,
                                          MessageBoxIcon.Error)
            Else
                MessageBox.Show("Grid Incorrect number format (D to C) " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Converts the text the user typed back into the number stored in the bound property. It runs
    ''' when an edited cell's value is committed, the reverse of SpecificGrid_CellFormatting.
    ''' </summary>
    Private Sub SpecificGrid_CellParsing(ByVal sender As Object, ByVal e As DataGridViewCellParsingEventArgs)
        Try
            Dim dgv As DataGridView, strValue As String
            dgv = TryCast(sender, DataGridView)
            If dgv IsNot Nothing Then
                strValue = e.Value
                ' An emptied cell is stored as 0 rather than as nothing.
                If String.IsNullOrEmpty(strValue) Then
                    strValue = "0"
                ElseIf Not IsNumeric(strValue.Trim) Then
                    ' Text that isn't numeric keeps its first number, with its decimal point and
                    ' minus sign and without group commas. For example, "1.5 kg" becomes 1.5, "-3x"
                    ' becomes -3, and "abc" becomes 0.
                    strValue = clsGlobals.FirstNumberIn(strValue)
                End If

                Select Case e.ColumnIndex
                    Case 0, 1, 2, 3, 4
                        ' Rate columns keep up to four decimals as Decimal, so "7.123456" is
                        ' stored as 7.1235.
                        e.Value = Math.Round(Decimal.Parse(strValue), 4)
                    Case Else
                        ' Every other column is rounded to a whole number with Math.Round's
                        ' default rounding to even: "2.5" becomes 2 and "3.5" becomes 4.
                        e.Value = Math.Round(Double.Parse(strValue))
                End Select
                ' This makes the grid take e.Value as the parsed result instead of parsing the
                ' text itself.
                e.ParsingApplied = True
            End If
        Catch ex As Exception
            ' A parse failure, such as a number too large for Decimal, sets e.Value to 0 before
            ' reporting; ParsingApplied stays False on this path.
            e.Value = 0
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                                             Environment.NewLine,
                                             "SpecificGrid_CellParsing ",
                                             ex.Message,
                                             ex.StackTrace),
                                          "Dortaza easy to e-file ST3",
                                          MessageBoxButtons.OKCancel,
                                          MessageBoxIcon.Error)
            Else
                MessageBox.Show("Grid Incorrect number format (C to D) " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Copies the row error the same way as the handler above, but checks the row index against
    ''' ProviderCalculator.SpecificList. It reports exceptions with the short message only, whether
    ''' or not a debugger is attached.
    ''' </summary>
    Private Sub ProviderSpecificGrid_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Try
            Dim dgv As DataGridView = TryCast(sender, DataGridView)
            If dgv IsNot Nothing AndAlso
                e.RowIndex <> dgv.NewRowIndex AndAlso Not (CurrentServicePart Is Nothing) AndAlso
                (e.RowIndex < CurrentServicePart.ProviderCalculator.SpecificList.Count) Then
                Dim dgr As DataGridViewRow = dgv.Rows.Item(e.RowIndex)
                Dim objSpecific As clsSpecific = TryCast(dgr.DataBoundItem, clsSpecific)
                If objSpecific IsNot Nothing Then
                    dgr.ErrorText = objSpecific.ErrorMessageString
                Else : dgr.ErrorText = String.Empty
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("Spec Row Validate " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

End Class

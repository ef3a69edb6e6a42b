Option Strict On    'BL
Imports System.ComponentModel

Public Class frmAddNewNotification

    Private _SourceRow As dortazaNotifications

    Public Property SourceRow() As dortazaNotifications
        Get
            Return _SourceRow
        End Get
        Set(ByVal Value As dortazaNotifications)
            _SourceRow = Value
            ' Each call to AddBinding adds columns and bindings again, so set this once per form
            ' instance.
            If _SourceRow IsNot Nothing Then AddBinding()
        End Set
    End Property

    Public BindSrc As BindingSource

    Public Function AddBinding() As Boolean
        Try
            BindSrc = New BindingSource
            BindSrc.DataSource = SourceRow

            With dgvNot
                .EditMode = DataGridViewEditMode.EditOnEnter
                .AutoGenerateColumns = False
                .Columns.Add(New DataGridViewTextBoxColumn)
                .Columns(0).HeaderText = "Notification"
                .Columns(0).DataPropertyName = "Notification"
                .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

                ' The grid is bound through BindSrc, so a table replaced on SourceRow raises
                ' PropertyChanged and the grid picks it up.
                Dim newBinding As Binding = New Binding("DataSource", BindSrc, "NotTable")
                .DataBindings.Add(newBinding)
            End With

            With dgvSerlalNos
                .EditMode = DataGridViewEditMode.EditOnEnter
                .AutoGenerateColumns = False
                .Columns.AddRange(New DataGridViewColumn() {New DataGridViewTextBoxColumn(), New DataGridViewTextBoxColumn()})
                .Columns(0).HeaderText = "Serial No"
                .Columns(0).DataPropertyName = "SerialNo"
                .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                .Columns(1).HeaderText = "Percent"
                ' The percent column's field depends on the exact, case-sensitive table name.
                If SourceRow.SlNoTable.TableName.Equals("Tbl_Exc_Notification_SlNo") Then
                    .Columns(1).DataPropertyName = "ExcemptPercent"
                ElseIf SourceRow.SlNoTable.TableName.Equals("Tbl_Abt_Notification_SlNo") Then
                    .Columns(1).DataPropertyName = "AbatePercent"
                Else
                    MessageBox.Show("TableName is incorrect, Please correct AddBinding code")
                End If
                .Columns(1).MinimumWidth = 30

                Dim newBinding As Binding = New Binding("DataSource", BindSrc, "SlNoTable")
                .DataBindings.Add(newBinding)
            End With
            ' The table's CurrencyManager (the grid's) is made first, so the grid has its rows before this handler runs.
            AddHandler DirectCast(DirectCast(BindingContext(SourceRow.SlNoTable), CurrencyManager).List, DataView).ListChanged, AddressOf SlNoView_ListChanged

            Return True

        Catch ex As Exception
            MessageBox.Show("AddBinding " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try

    End Function

    Private Sub dgvSerlalNos_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvSerlalNos.CellFormatting
        Try
            Dim dgv As DataGridView = TryCast(sender, DataGridView)
            If dgv Is Nothing Then
                Exit Sub
            End If

            ' Both handlers find the percent column by its header text, so the header set in
            ' AddBinding must stay "Percent".
            If dgv.Columns(e.ColumnIndex).HeaderText = "Percent" Then
                If Not IsDBNull(e.Value) AndAlso Not e.Value Is Nothing Then
                    ' A value that rounds to a whole number at four decimals is shown without
                    ' decimals. For example, 12.00004 shows as "12" but 12.5 shows as "12.5000".
                    If Fix(Val(e.Value)) = Math.Round(Val(e.Value), 4) Then
                        e.Value = String.Format("{0:#,#;-#,#;0}", e.Value)
                    Else
                        e.Value = Val(e.Value).ToString("N4")
                    End If
                Else
                    e.Value = "0"
                End If

                e.FormattingApplied = True
            End If

        Catch ex As Exception
            MessageBox.Show("Grid Incorrect number format (D to C) " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub dgvSerlalNos_CellParsing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellParsingEventArgs) Handles dgvSerlalNos.CellParsing
        Try
            Dim dgv As DataGridView = TryCast(sender, DataGridView)
            If dgv Is Nothing Then
                Exit Sub
            End If
            Dim sValue As String = CStr(e.Value)

            If dgv.Columns(e.ColumnIndex).HeaderText = "Percent" Then
                If IsDBNull(e.Value) OrElse String.IsNullOrEmpty(sValue) Then
                    sValue = "0"
                ElseIf Not IsNumeric(sValue.Trim) Then
                    ' Reached only when the text is not numeric. Every character except digits and
                    ' the decimal point is removed, so "a1.5" becomes 1.5 and "abc" becomes 0.
                    sValue = CStr(Val(System.Text.RegularExpressions.Regex.Replace(sValue, String.Format("[^0-9.]"), "")))
                End If
                ' Rounded to four decimals, the same precision the cell displays.
                e.Value = Math.Round(Decimal.Parse(sValue), 4)
                e.ParsingApplied = True
            End If

        Catch ex As Exception
            e.Value = 0
            MessageBox.Show("Grid Incorrect number format (C to D)" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Ends the edit of the row the grid leaves, as Windows Forms does: Mono's grid leaves it open (and raises this on
    ''' each cell it leaves). A new row not yet committed is left alone, so a blank one is not saved.
    ''' </summary>
    Private Sub dgvSerlalNos_RowLeave(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvSerlalNos.RowLeave
        Dim view = SourceRow.SlNoTable.DefaultView
        If e.RowIndex < view.Count AndAlso Not view(e.RowIndex).IsNew Then view(e.RowIndex).EndEdit()
    End Sub

    ''' <summary>
    ''' Commits a new serial row once its serial number is typed, so the row is saved once whatever the grid does next.
    ''' </summary>
    Private Sub dgvSerlalNos_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvSerlalNos.CellValueChanged
        Dim view = SourceRow.SlNoTable.DefaultView
        If e.RowIndex < view.Count AndAlso view(e.RowIndex).IsNew AndAlso view(e.RowIndex)("SerialNo").ToString.Trim <> "" Then view(e.RowIndex).EndEdit()
    End Sub

    ''' <summary>
    ''' Keeps Mono's serial grid at one row per serial plus the empty row to type the next one in:
    ''' - a row deleted by its header and Delete: Mono's grid moves to the next row while the deleted one is still shown
    '''   but already gone from the table, and begins an edit there holding another row's value (a blank, or 0 for the
    '''   percent) that it would write over the row's own when the grid is left; that edit is dropped.
    ''' - a new row begun (AddNew): Mono's grid shows it as its last row, and its own handling of that row cancels or
    '''   doubles it when it is left; an empty row is added after it until the grid stops adding rows (UserAddedRow).
    ''' - a new row committed: Mono's grid adds a second row for it (the ItemAdded of the commit), which is removed, and
    '''   the grid adds rows again. A row committed with nothing typed in it (the grid was left by a click or key into
    '''   another row) is deleted once that row is entered, as Windows Forms drops it.
    ''' </summary>
    Private Sub SlNoView_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        Dim view = DirectCast(sender, DataView)
        If e.ListChangedType = ListChangedType.ItemDeleted AndAlso dgvSerlalNos.IsCurrentCellInEditMode Then
            dgvSerlalNos.CancelEdit()
        ElseIf e.ListChangedType = ListChangedType.ItemAdded AndAlso view(e.NewIndex).IsNew Then
            GetType(DataGridView).GetMethod("PrepareEditingRow", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dgvSerlalNos, New Object() {False, False})
        ElseIf e.ListChangedType = ListChangedType.ItemAdded AndAlso Not dgvSerlalNos.AllowUserToAddRows Then
            dgvSerlalNos.Rows.RemoveAt(dgvSerlalNos.RowCount - 1)
            dgvSerlalNos.AllowUserToAddRows = True
            If view(e.NewIndex)("SerialNo").ToString.Trim = "" AndAlso Val(view(e.NewIndex)(dgvSerlalNos.Columns(1).DataPropertyName).ToString) = 0 Then BlankRow = view(e.NewIndex).Row
        End If
    End Sub

    ''' <summary>A new serial row committed blank as the grid left it; deleted when the list has moved on (RowEnter).</summary>
    Private BlankRow As DataRow

    Private Sub dgvSerlalNos_RowEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvSerlalNos.RowEnter
        If BlankRow IsNot Nothing Then BlankRow.Delete() : BlankRow = Nothing
    End Sub

    ''' <summary>
    ''' Under Mono, the grid adds no row while the new serial row it has begun is not committed: that row stays its last,
    ''' so Tab from its last cell leaves the grid (Mono's grid threw entering a row after it), and Mono's new-row handling
    ''' does not touch it. That handling's flag is cleared first: set (the row was begun by a click), it would end the
    ''' edit begun in the row, and keep the grid from adding its empty row once the row is committed.
    ''' </summary>
    Private Sub dgvSerlalNos_UserAddedRow(ByVal sender As Object, ByVal e As DataGridViewRowEventArgs) Handles dgvSerlalNos.UserAddedRow
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        GetType(DataGridView).GetField("new_row_editing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(dgvSerlalNos, False)
        dgvSerlalNos.AllowUserToAddRows = False
    End Sub

    Public Function ValidateEntries() As Boolean
        Dim sbMsg As New Text.StringBuilder("")
        Try
            Dim cnt As Integer = 0

            For Each cRow As DataRow In SourceRow.NotTable.Rows
                If cRow.RowState = DataRowState.Deleted Then Continue For
                cnt += 1
                ' A DBNull value gives an empty string, so it is reported as empty. Row numbers
                ' start at 1.
                If cRow("Notification").ToString.Trim.Equals(String.Empty) Then
                    sbMsg.AppendLine(String.Format("Notification Table Row:{0} - Notification No can not be empty.", cnt))
                End If
            Next

            cnt = 0
            For Each cRow As DataRow In SourceRow.SlNoTable.Rows
                If cRow.RowState = DataRowState.Deleted Then Continue For
                cnt += 1
                If cRow("SerialNo").ToString.Trim.Equals(String.Empty) Then
                    sbMsg.AppendLine(String.Format("Serial No Table Row:{0} - Serial No can not be empty.", cnt))
                End If
            Next

            If sbMsg.ToString.Length > 0 Then
                MessageBox.Show(sbMsg.ToString, "Errors", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

            ' True only when no row produced a message.
            Return sbMsg.ToString.Length = 0

        Catch ex As Exception
            MessageBox.Show("ValidateEntries " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try

    End Function

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If ValidateEntries() Then
            DialogResult = Windows.Forms.DialogResult.OK
            ' Hide keeps the form and its bound tables alive, so the caller can read DialogResult
            ' and SourceRow.
            Me.Hide()
            Dim table As DataTable = SourceRow.SlNoTable
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub

End Class

''' <summary>
''' Holds the notification and serial number tables. Raising PropertyChanged in each setter lets
''' bound grids follow a replaced table.
''' </summary>
Public Class dortazaNotifications
    Implements INotifyPropertyChanged

    Private m_NotTable, m_SlNoTable As DataTable

    Public Property NotTable() As DataTable
        Get
            Return m_NotTable
        End Get
        Set(ByVal value As DataTable)
            m_NotTable = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("NotTable"))
        End Set
    End Property

    Public Property SlNoTable() As DataTable
        Get
            Return m_SlNoTable
        End Get
        Set(ByVal value As DataTable)
            m_SlNoTable = value
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("SlNoTable"))
        End Set
    End Property

    Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

End Class

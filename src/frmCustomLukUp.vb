''' <summary>
''' A lookup dialog that shows the rows of a clsCustomLukUpSource's data view in a grid, lets the
''' user narrow them by typing, and hands back the chosen grid row. The constructor stores the
''' source and then calls FillForm, which binds the grid to the source's SourceDataView and resolves
''' the search column name. Each edit of the filter box runs FilterRows, which rewrites the
''' RowFilter of that same shared view, so the grid shrinks or grows in place. OK, double-click and
''' Enter go through ReturnRow, which sets ReturnValue and DialogResult and then hides the form. A
''' user close is also turned into a hide, so the instance and its filter stay alive for the caller
''' to read and show again.
''' </summary>
Public Class frmCustomLukUp

#Region "FIELDS"
    ''' <summary>
    ''' Set only by FillForm, and only when SearchColumnIndex is within the grid's columns;
    ''' otherwise it stays Nothing.
    ''' </summary>
    Private m_SearchColumnName As String
#End Region

#Region "PROPERTIES"

    Public Sub New( _
        ByVal vLukUpSource As clsCustomLukUpSource)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' This must come before FillForm, which reads m_LukUpSource throughout.
        LukUpSource = vLukUpSource

        ' Add any initialization after the InitializeComponent() call.
        FillForm()

    End Sub

    Public Property Caption() As String
        Get
            Return Me.chkCaption.Text
        End Get
        Set(ByVal value As String)
            Me.chkCaption.Text = value
        End Set
    End Property


    ''' <summary>
    ''' Builds one column per public property of T, in the order GetProperties returns them. With
    ''' AddSearchColumn, an extra "Search" text column joins the values of every property whose
    ''' position is not in NonSearchableIndices, each followed by a space. Example: properties Id,
    ''' Name, City, index 0 excluded, and item (7, "Ann", "Rome") give "Ann Rome ".
    ''' </summary>
    Public Shared Function ConvertToDataTable(Of T)( _
        ByVal list As IList(Of T), ByVal AddSearchColumn As Boolean, _
        ByVal ParamArray NonSearchableIndices As Integer()) As DataTable
        Dim table As New DataTable()
        Dim SearchFieldName As String = "Search"
        Dim fields() As System.Reflection.PropertyInfo = _
            GetType(T).GetProperties()
        For Each field In fields
            ' GetUnderlyingType returns Nothing for a non-nullable type, so the If falls back to
            ' the declared type; a DataTable column cannot hold Nullable(Of T).
            table.Columns.Add(field.Name, If(Nullable.GetUnderlyingType(field.PropertyType), field.PropertyType))
        Next
        If AddSearchColumn Then
            table.Columns.Add(SearchFieldName, GetType(String))
        End If

        Dim SearchText As String = ""
        For Each item As T In list
            Dim row As DataRow = table.NewRow()
            If AddSearchColumn Then
                SearchText = ""
                For I As Integer = 0 To fields.Count - 1
                    Dim Field As System.Reflection.PropertyInfo = fields(I)
                    row(Field.Name) = If(Field.GetValue(item, Nothing), DBNull.Value)
                    ' The indices are positions in the fields array, so they depend on the
                    ' property order above.
                    If Not NonSearchableIndices.Contains(I) Then
                        ' A Nothing value concatenates as empty, so it adds only the trailing
                        ' space.
                        SearchText &= Field.GetValue(item, Nothing) & " "
                    End If
                Next
                row.Item(SearchFieldName) = SearchText
            Else
                For Each Field As System.Reflection.PropertyInfo In fields
                    row(Field.Name) = If(Field.GetValue(item, Nothing), DBNull.Value)
                Next
            End If

            table.Rows.Add(row)
        Next
        Return table
    End Function

    Private Function FillForm() As Boolean
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        ' Clearing the source first makes the grid rebuild its columns from the view.
        Me.DataGridView1.DataSource = Nothing
        Me.DataGridView1.Refresh()

        Me.DataGridView1.DataSource = m_LukUpSource.SourceDataView
        
        ' Indices outside the column range are skipped without error.
        For Each I As Integer In m_LukUpSource.HiddenIndices
            If I >= 0 AndAlso I < Me.DataGridView1.Columns.Count Then
                Me.DataGridView1.Columns(I).Visible = False
            End If
        Next

        If m_LukUpSource.FillColumnIndex >= 0 AndAlso m_LukUpSource.FillColumnIndex < Me.DataGridView1.Columns.Count Then
            Me.DataGridView1.Columns(m_LukUpSource.FillColumnIndex).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        End If

        If m_LukUpSource.SearchColumnIndex >= 0 AndAlso m_LukUpSource.SearchColumnIndex < Me.DataGridView1.Columns.Count Then
            m_SearchColumnName = Me.DataGridView1.Columns(m_LukUpSource.SearchColumnIndex).Name
        End If

        ' Preselecting the first row lets Enter or OK return a row without a click.
        If Me.DataGridView1.Rows.Count > 0 Then
            Me.DataGridView1.Rows(0).Selected = True
        End If

        ' If the box held text, clearing it raises TextChanged, and FilterRows resets the view's
        ' filter.
        Me.txtFilter.Text = String.Empty

        ' When this changes Enabled, btnClear_EnabledChanged resets the box colour and the Reload
        ' menu item.
        Me.btnClear.Enabled = False

        Return True

    End Function

    Public Property LukUpSource() As clsCustomLukUpSource
        Get
            Return m_LukUpSource
        End Get
        Set(ByVal Value As clsCustomLukUpSource)
            m_LukUpSource = Value
        End Set
    End Property
    Private m_LukUpSource As clsCustomLukUpSource
    Public Property ReturnValue() As DataGridViewRow
        Get
            Return m_ReturnValue
        End Get
        Set(ByVal Value As DataGridViewRow)
            m_ReturnValue = Value
        End Set
    End Property
    Private m_ReturnValue As DataGridViewRow

#End Region

#Region "EVENTS"

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ReturnRow()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        If Me.Owner IsNot Nothing Then Me.Owner.Select()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Arrow keys typed in the filter box move the grid's current row, so the user can pick without
    ''' leaving the box. Ctrl+arrow is ignored, and the row stays put at either end.
    ''' </summary>
    Private Sub txtFilter_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFilter.KeyDown
        Try
            Select Case e.KeyCode
                Case Keys.Down
                    If Not e.Control Then
                        If Not (Me.DataGridView1.CurrentRow Is Nothing) Then
                            If Me.DataGridView1.CurrentRow.Index < Me.DataGridView1.Rows.Count - 1 Then
                                ' Keeps the same column so that only the row changes.
                                Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(Me.DataGridView1.CurrentRow.Index + 1).Cells(Me.DataGridView1.CurrentCell.ColumnIndex)
                            End If
                        Else
                            If Me.DataGridView1.Rows.Count > 0 Then
                                Me.DataGridView1.Rows(0).Selected = True
                            End If
                        End If
                    End If
                Case Keys.Up
                    If Not e.Control Then
                        If Not (Me.DataGridView1.CurrentRow Is Nothing) Then
                            If Me.DataGridView1.CurrentRow.Index > 0 Then
                                Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(Me.DataGridView1.CurrentRow.Index - 1).Cells(Me.DataGridView1.CurrentCell.ColumnIndex)
                            End If
                        Else
                            If Me.DataGridView1.Rows.Count > 0 Then
                                Me.DataGridView1.Rows(0).Selected = True
                            End If
                        End If
                    End If
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtFilter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFilter.TextChanged
        FilterRows()
    End Sub

    ''' <summary>
    ''' A light cyan box marks an active filter, and the Reload item is enabled only while one
    ''' exists.
    ''' </summary>
    Private Sub btnClear_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear.EnabledChanged
        If Me.btnClear.Enabled Then
            Me.txtFilter.BackColor = Color.LightCyan
        Else
            Me.txtFilter.BackColor = Color.White
        End If
        Me.ReloadToolStripMenuItem.Enabled = Me.btnClear.Enabled


    End Sub

    ''' <summary>
    ''' Example: text "ab" with search column Name gives "Name LIKE '%ab%'"; empty text gives LIKE
    ''' '%%', which matches any text. An error in the expression is shown in a message box and
    ''' returns False. Finally still enables btnClear whenever the box is not empty.
    ''' </summary>
    Friend Function FilterRows() As Boolean
        Try
            Dim Filter As String = String.Empty
            ' Brackets, % and * are wrapped in brackets in a single pass, so the "[" added for "]"
            ' is not escaped again. Example: "a[b]" becomes "a[[]b[]]". Bracketing % and * makes
            ' them literal characters rather than wildcards, and doubling ' keeps the text inside
            ' the quoted literal.
            Filter = String.Format(" LIKE '%{0}%'", System.Text.RegularExpressions.Regex.Replace(Me.txtFilter.Text, "[\[\]%*]", "[$0]").Replace("'", "''"))
            Filter = m_SearchColumnName & Filter
            ' The grid is bound to this same view, so its rows change at once, and the filter
            ' stays on the view after the dialog hides.
            m_LukUpSource.SourceDataView.RowFilter = Filter
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            Me.btnClear.Enabled = Not Me.txtFilter.Text.Equals(String.Empty)
        End Try
    End Function

    ''' <summary>
    ''' Returns the first selected row only when IDColumnIndex is a valid column; otherwise
    ''' ReturnValue is cleared and the result is Cancel. With no selection the result is Cancel and
    ''' ReturnValue is left as it was. It always returns True.
    ''' </summary>
    Friend Function ReturnRow() As Boolean

        If Me.DataGridView1.SelectedRows.Count > 0 Then
            If m_LukUpSource.IDColumnIndex >= 0 AndAlso m_LukUpSource.IDColumnIndex < Me.DataGridView1.Columns.Count Then
                If m_LukUpSource.FillColumnIndex >= 0 AndAlso m_LukUpSource.FillColumnIndex < Me.DataGridView1.Columns.Count Then
                    Me.DataGridView1.Columns(m_LukUpSource.FillColumnIndex).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                End If

                Me.m_ReturnValue = Me.DataGridView1.SelectedRows(0)
                ' On a form shown modally, setting DialogResult also ends ShowDialog.
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Else
                Me.m_ReturnValue = Nothing
                Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            End If
        Else
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel

        End If
        ' Focus goes back to the owner before the form hides.
        If Me.Owner IsNot Nothing Then Me.Owner.Select()
        Me.Hide()
        Return True

    End Function

    ''' <summary>
    ''' Clearing the text raises TextChanged, which removes the filter and disables btnClear.
    ''' </summary>
    Private Sub ReloadSearch()
        Me.txtFilter.Text = String.Empty
        Me.txtFilter.Focus()
    End Sub

    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ReloadSearch()
    End Sub


    ''' <summary>
    ''' It has no Handles clause, so it runs only if wired up elsewhere.
    ''' </summary>
    Private Sub cmbColumns_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.txtFilter.Focus()
    End Sub


    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ReturnRow()
    End Sub

    Private Sub DataGridView1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp
        If e.KeyCode = Keys.Enter Then
            ReturnRow()
        End If
    End Sub

    Private Sub ReloadToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReloadToolStripMenuItem.Click
        ReloadSearch()
    End Sub

    Private Sub WordSearchToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WordSearchToolStripMenuItem.Click
        Me.txtFilter.Focus()
        Me.ToolTip1.ToolTipIcon = ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Word Search"
        ' The tip shows for 1000 ms at the top-left corner of the filter box.
        Me.ToolTip1.Show("Type the find text in search box.", Me.txtFilter, New Point(0, 0), 1000)

    End Sub

    Private Sub frmCustomLukUp_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.txtFilter.Focus()
    End Sub

    Private Sub frmCustomLukUp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only user closes, such as the title-bar X or Alt+F4, are cancelled and turned into a
        ' hide with a Cancel result; any other close reason closes the form normally.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.DialogResult = Windows.Forms.DialogResult.Cancel

            Me.Hide()
        End If
    End Sub


    Private Const WM_NCLBUTTONDOWN As Long = 161

    Private Const WM_NCLBUTTONUP As Long = 160
    Private Const WM_MOVING As Long = 534
    Private Const WM_EXITSIZEMOVE As Long = 562

    Private Const WM_SIZE As Long = 5

    Private sizing As Boolean
    ''' <summary>
    ''' The flag is set on a mouse press in the non-client area and cleared on release or when the
    ''' move or size loop ends. While it is set, moving or sizing lowers the opacity. Otherwise the
    ''' opacity goes back to full.
    ''' </summary>
    Protected Overrides Sub DefWndProc(ByRef m As System.Windows.Forms.Message)
        ' Any other message leaves the flag as it is.
        If m.Msg = WM_NCLBUTTONDOWN Then sizing = True Else _
            If m.Msg = WM_NCLBUTTONUP OrElse m.Msg = WM_EXITSIZEMOVE Then sizing = False

        If sizing Then
            If m.Msg = WM_MOVING Then
                If Me.Opacity <> 0.9 Then Me.Opacity = 0.5
            ElseIf m.Msg = WM_SIZE Then
                If Me.Opacity <> 0.6 Then Me.Opacity = 0.6
            End If
        ElseIf Not sizing Then
            ' Every message handled while not sizing puts the opacity back to 1.0 if it has
            ' changed.
            If Me.Opacity <> 1.0 Then Me.Opacity = 1.0
        End If

        ' Each message still reaches the base handler, so default window behaviour is kept.
        MyBase.DefWndProc(m)

    End Sub

#End Region


End Class

''' <summary>
''' Picks one taxable service from the database's service list (Tbl_Service with its account
''' codes). Typing in the box above the list narrows it to services containing the text.
''' </summary>
Public Class frmAddServiceDialog

    Private ServiceBindingSource As New BindingSource

    Private m_ServiceTable As DataTable
    Public Property ServiceTable() As DataTable
        Get
            Return m_ServiceTable
        End Get
        Set(ByVal value As DataTable)
            m_ServiceTable = value
            ServiceBindingSource.DataSource = m_ServiceTable
            ServiceBindingSource.RemoveFilter()
            txtFind.Text = ""
        End Set
    End Property

    ''' <summary>The chosen service row; Nothing until OK is pressed on a row.</summary>
    Private m_ReturnRow As DataRowView
    Public Property ReturnRow() As DataRowView
        Get
            Return m_ReturnRow
        End Get
        Set(ByVal value As DataRowView)
            m_ReturnRow = value
        End Set
    End Property

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim colService As New DataGridViewTextBoxColumn
        colService.Name = "Service"
        colService.HeaderText = "Taxable Service"
        colService.DataPropertyName = "Service"
        colService.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        Dim colSubClause As New DataGridViewTextBoxColumn
        colSubClause.Name = "SubClause"
        colSubClause.HeaderText = "Sub Clause"
        colSubClause.DataPropertyName = "SubClause"
        colSubClause.Width = 90
        dgvServices.Columns.AddRange(New DataGridViewColumn() {colService, colSubClause})
        dgvServices.DataSource = ServiceBindingSource
    End Sub

    Private Sub txtFind_TextChanged(sender As Object, e As EventArgs) Handles txtFind.TextChanged
        Try
            If m_ServiceTable Is Nothing Then Exit Sub
            If txtFind.Text.Trim = "" Then
                ServiceBindingSource.RemoveFilter()
            Else
                ' Quotes are doubled so a typed apostrophe stays text in the filter.
                ServiceBindingSource.Filter = String.Format("Service LIKE '%{0}%'", txtFind.Text.Trim.Replace("'", "''").Replace("[", "[[]").Replace("%", "[%]").Replace("*", "[*]"))
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("frmAddServiceDialog.Find : " & ex.Message, "eMsg", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ReturnRow = TryCast(ServiceBindingSource.Current, DataRowView)
        If ReturnRow Is Nothing Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Else
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
        Me.Close()
    End Sub

    Private Sub dgvServices_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvServices.CellDoubleClick
        If e.RowIndex >= 0 Then OK_Button.PerformClick()
    End Sub

    Private Sub frmAddServiceDialog_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ReturnRow = Nothing
        txtFind.Focus()
    End Sub

End Class

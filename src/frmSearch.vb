''' <summary>
''' Picks one assessee from the register. frmClients sets BindSource.DataSource to the register's
''' rows (ID, Code, AssesseeName, ...) and reads SelectedID after ShowDialog returns OK.
''' </summary>
Public Class frmSearch

    Private m_BindSource As New BindingSource
    Private m_SelectedID As Long

    Public Sub New()
        InitializeComponent()
        DataGridView1.DataSource = m_BindSource
    End Sub

    ''' <summary>
    ''' The rows listed in the grid.
    ''' </summary>
    Public ReadOnly Property BindSource() As BindingSource
        Get
            Return m_BindSource
        End Get
    End Property

    ''' <summary>
    ''' The ID column of the row chosen with OK (or a double-click).
    ''' </summary>
    Public ReadOnly Property SelectedID() As Long
        Get
            Return m_SelectedID
        End Get
    End Property

    Private Sub SelectCurrent()
        ' With no row listed, OK does nothing and the dialog stays open.
        Dim drv As DataRowView = TryCast(m_BindSource.Current, DataRowView)
        If drv Is Nothing Then Exit Sub
        m_SelectedID = CLng(drv("ID"))
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        SelectCurrent()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex >= 0 Then SelectCurrent()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

End Class

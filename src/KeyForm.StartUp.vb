''' <summary>
''' The start form's side of KeyForm: an accepted key goes to frmStartUp.SaveKeyAndShowMainForm.
''' Closed without one, the form closes the hidden start form, which ends the program.
''' </summary>
Partial Public Class KeyForm

    Private m_StartForm As frmStartUp
    Private m_KeyAccepted As Boolean = False

    Public Sub New(ByVal StartForm As frmStartUp)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        m_StartForm = StartForm
    End Sub

    Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click
        Dim Key As String = txtKey.Text.Trim
        If fn_CheckKey(ProductID, Key) Then
            m_KeyAccepted = True
            m_StartForm.SaveKeyAndShowMainForm(Key)
            Close()
        Else
            MessageBox.Show("The product key is not valid for this machine code.", "Product activation", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtKey.SelectAll()
            txtKey.Focus()
        End If
    End Sub

    Private Sub KeyForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not m_KeyAccepted Then
            m_StartForm.Close()
        End If
    End Sub

End Class

' Attaches the form's two H grids to their binding sources and returns True; if that throws, it
' shows an error message box and returns False, so callers must check the result.
Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form

    Private Function AddHBinding() As Boolean
        Try
            dgvHChallan.DataSource = HChallanListBindSrc

            dgvHDocument.DataSource = HDocumentListBindSrc

            Return True
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                ' Placeholder {0} is the newline, so the text reads "Add H Binding : ", then
                ' "Err:" and "Stack:" each on its own line; the button the user picks is not read.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Add H Binding ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Hand)
            Else
                MessageBox.Show("H SetValues " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            Return False
        End Try
    End Function

End Class

''' <summary>
''' The return's properties (period, financial year, filing date, options) in a property grid.
''' Apply closes with OK only when the period, year, filing date, name and payment mode are valid.
''' </summary>
Public Class frmProperties

    Private m_ReturnProperty As clsReturnProperty
    Public Property ReturnProperty() As clsReturnProperty
        Get
            Return m_ReturnProperty
        End Get
        Set(ByVal value As clsReturnProperty)
            m_ReturnProperty = value
            PropertyGrid1.SelectedObject = m_ReturnProperty
        End Set
    End Property

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If m_ReturnProperty Is Nothing Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Exit Sub
        End If
        ' Each check gives "" when valid or a heading with its reasons, so they join into one list.
        Dim errors As String = m_ReturnProperty.ValidateReturnPeriod() & m_ReturnProperty.ValidateFinancialYear() & _
                               m_ReturnProperty.ValidateFilingDate() & m_ReturnProperty.ValidateAssesseeName() & _
                               m_ReturnProperty.ValidatePaymentMode()
        If errors <> "" Then
            MessageBox.Show(errors, "Return Properties", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class

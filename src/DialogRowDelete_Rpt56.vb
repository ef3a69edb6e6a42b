''' <summary>
''' Lets the user pick one of two groups of detail tables and returns their names in Items for the
''' caller to act on after the dialog closes. Clicking btnOffset rebuilds the list from scratch for
''' the checked radio button and closes with OK. If neither button is checked, the list is empty yet
''' OK is still returned. Checking either radio button enables btnOffset and clears and hides
''' lblError.
''' </summary>
Public Class DialogRowDelete_Rpt56

    Private _Items As New List(Of String)
    Public ReadOnly Property Items() As List(Of String)
        Get
            Return _Items
        End Get
    End Property

    Private Sub btnOffset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOffset.Click

        _Items.Clear()

        If rbDeleteMemo1.Checked Then
            _Items.Add("RET_SALE_DTLS")
            _Items.Add("RET_PURCHASE_DTLS")
            _Items.Add("RET_EXPTNS_DTLS")
        ElseIf rbDeleteMemo2.Checked Then
            _Items.Add("RET_BANK_INT_DTLS")
            _Items.Add("RET_COMM_BROKR_FEE_DTLS")
            _Items.Add("RET_DVDND_FRM_ABROAD_DTLS")
            _Items.Add("RET_CAPTL_GAIN_DTLS")
            _Items.Add("RET_RENT_LAND_BLDING_FRNITUR_DTLS")
            _Items.Add("RET_IMPORT_DTLS")
            _Items.Add("RET_EXPORT_DTLS")
            _Items.Add("RET_SHRE_LOSS_FRM_ASSOTN_IN_PRTNRSHP_FRM_DTLS")
            _Items.Add("RET_OTHR_DTLS")
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub RadioButtonCheckChanged_Memo1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDeleteMemo1.CheckedChanged
        btnOffset.Enabled = True
        lblError.Text = ""
        lblError.Visible = False
    End Sub

    Private Sub RadioButtonCheckChanged_Memo2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDeleteMemo2.CheckedChanged
        btnOffset.Enabled = True
        lblError.Text = ""
        lblError.Visible = False
    End Sub

End Class

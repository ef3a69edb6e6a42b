Imports System.ComponentModel

''' <summary>
''' Finds the tax paid in cash in each period column of a return, D1+DA1+DB1+E1+F1 and the cash rows
''' of Part G (G1, G3, G5, G8, G9, G10, G13, G14, G15, G17, G19, G20), and puts it into Part H's
''' TotalCashPaymentsRow, against which the H1 challans are checked. It finds it again whenever a
''' cash payment row of Parts D, E or F or a value of Part G changes.
''' </summary>
Public Class clsTotalCashPaymentFinder

    ''' <summary>
    ''' Raised after Part H's TotalCashPaymentsRow has been given new values.
    ''' </summary>
    Public Event TotalCashPaymentsChanged(ByVal sender As Object, ByVal e As EventArgs)

    Private WithEvents PartD As clsPartD
    Private WithEvents PartE As clsPartE
    Private WithEvents PartF As clsPartF
    Private PartG As clsPartG
    Private PartH As clsPartH
    Private IsBusyInFinding As Boolean

    Public Sub New(ByVal _PartD As clsPartD, ByVal _PartE As clsPartE, ByVal _PartF As clsPartF, ByVal _PartG As clsPartG, ByVal _PartH As clsPartH)
        PartD = _PartD
        PartE = _PartE
        PartF = _PartF
        PartG = _PartG
        PartH = _PartH
        If PartG IsNot Nothing Then AddHandler PartG.PropertyChanged, AddressOf PartG_PropertyChanged
    End Sub

    ''' <summary>
    ''' Adds up the cash payments column by column, puts them into PartH.TotalCashPaymentsRow and
    ''' returns a copy of that row. A part that is Nothing adds nothing.
    ''' </summary>
    Public Function FindTotalCashPayments() As clsReturnRow
        Dim Row As New clsReturnRow With {.Info = "Total cash payments"}
        If IsBusyInFinding Then Return Row
        IsBusyInFinding = True
        Try
            Dim first, second, third, fourth, fifth, sixth As Double
            If PartD IsNot Nothing Then
                first += PartD.D1_First + PartD.DA1_First + PartD.DB1_First
                second += PartD.D1_Second + PartD.DA1_Second + PartD.DB1_Second
                third += PartD.D1_Third + PartD.DA1_Third + PartD.DB1_Third
                fourth += PartD.D1_Fourth + PartD.DA1_Fourth + PartD.DB1_Fourth
                fifth += PartD.D1_Fifth + PartD.DA1_Fifth + PartD.DB1_Fifth
                sixth += PartD.D1_Sixth + PartD.DA1_Sixth + PartD.DB1_Sixth
            End If
            If PartE IsNot Nothing Then
                first += PartE.E1_First : second += PartE.E1_Second : third += PartE.E1_Third
                fourth += PartE.E1_Fourth : fifth += PartE.E1_Fifth : sixth += PartE.E1_Sixth
            End If
            If PartF IsNot Nothing Then
                first += PartF.F1_First : second += PartF.F1_Second : third += PartF.F1_Third
                fourth += PartF.F1_Fourth : fifth += PartF.F1_Fifth : sixth += PartF.F1_Sixth
            End If
            If PartG IsNot Nothing Then
                first += PartG.G1_First + PartG.G3_First + PartG.G5_First + PartG.G8_First + PartG.G9_First + PartG.G10_First + PartG.G13_First + PartG.G14_First + PartG.G15_First + PartG.G17_First + PartG.G19_First + PartG.G20_First
                second += PartG.G1_Second + PartG.G3_Second + PartG.G5_Second + PartG.G8_Second + PartG.G9_Second + PartG.G10_Second + PartG.G13_Second + PartG.G14_Second + PartG.G15_Second + PartG.G17_Second + PartG.G19_Second + PartG.G20_Second
                third += PartG.G1_Third + PartG.G3_Third + PartG.G5_Third + PartG.G8_Third + PartG.G9_Third + PartG.G10_Third + PartG.G13_Third + PartG.G14_Third + PartG.G15_Third + PartG.G17_Third + PartG.G19_Third + PartG.G20_Third
                fourth += PartG.G1_Fourth + PartG.G3_Fourth + PartG.G5_Fourth + PartG.G8_Fourth + PartG.G9_Fourth + PartG.G10_Fourth + PartG.G13_Fourth + PartG.G14_Fourth + PartG.G15_Fourth + PartG.G17_Fourth + PartG.G19_Fourth + PartG.G20_Fourth
                fifth += PartG.G1_Fifth + PartG.G3_Fifth + PartG.G5_Fifth + PartG.G8_Fifth + PartG.G9_Fifth + PartG.G10_Fifth + PartG.G13_Fifth + PartG.G14_Fifth + PartG.G15_Fifth + PartG.G17_Fifth + PartG.G19_Fifth + PartG.G20_Fifth
                sixth += PartG.G1_Sixth + PartG.G3_Sixth + PartG.G5_Sixth + PartG.G8_Sixth + PartG.G9_Sixth + PartG.G10_Sixth + PartG.G13_Sixth + PartG.G14_Sixth + PartG.G15_Sixth + PartG.G17_Sixth + PartG.G19_Sixth + PartG.G20_Sixth
            End If
            Row.Reset(first, second, third, fourth, fifth, sixth)
            If PartH IsNot Nothing Then
                Dim Before As clsReturnRow = PartH.TotalCashPaymentsRow.Copy
                PartH.TotalCashPaymentsRow = Row
                If Not Before.ValueEquals(Row) Then RaiseEvent TotalCashPaymentsChanged(Me, EventArgs.Empty)
            End If
        Catch ex As Exception
            MessageBox.Show("FindTotalCashPayments " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            IsBusyInFinding = False
        End Try
        Return Row.Copy
    End Function

    Private Sub CashPaymentRowChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PartD.CashPaymentRowChanged, PartE.CashPaymentRowChanged, PartF.CashPaymentRowChanged
        FindTotalCashPayments()
    End Sub

    Private Sub PartG_PropertyChanged(ByVal sender As Object, ByVal e As PropertyChangedEventArgs)
        FindTotalCashPayments()
    End Sub
End Class

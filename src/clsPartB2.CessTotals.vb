' Three functions each total one cess by summing period amounts held in this class's B2_21_*,
' B2_24_* or B2_27_* fields, and pass those same amounts to the supplied clsReturnRow through
' Reset. ReturnUnitPeriod decides how many amounts count: two when it is HalfYearly, six
' otherwise. Each function catches any exception, may report it in a message box, and then returns
' 0.
Partial Public Class clsPartB2
    Implements ComponentModel.INotifyPropertyChanged

    Function TotalSHECessTaxPayable(ByVal Row As clsReturnRow) As Double
        Try
            ' A Nothing row is replaced by a local clsReturnRow, so the total is still returned
            ' but the caller receives no filled row.
            If Row Is Nothing Then Row = New clsReturnRow
            ' Half-yearly returns use only the first two fields; for example 100 and 50 give 150
            ' even if Third to Sixth hold values.
            If ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                Row.Reset(B2_21_First, B2_21_Second, 0)
                Return B2_21_First + B2_21_Second
            Else
                Row.Reset(B2_21_First, B2_21_Second, B2_21_Third, B2_21_Fourth, B2_21_Fifth, B2_21_Sixth)
                Return B2_21_First + B2_21_Second + B2_21_Third + B2_21_Fourth + B2_21_Fifth + B2_21_Sixth
            End If
        Catch ex As Exception
            ' Unlike the two functions below, this one shows a message even without a debugger
            ' attached.
            If Debugger.IsAttached Then MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "B2.TotalSHECessTaxPayable ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error) Else MessageBox.Show("B2.TotalSHECessTaxPayable " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' Reached only after an exception, so a failure also reads as a total of 0.
        Return 0
    End Function
    Function TotalSBCessPayable(ByVal Row As clsReturnRow) As Double
        Try
            If Row Is Nothing Then Row = New clsReturnRow
            If ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                Row.Reset(B2_24_First, B2_24_Second, 0)
                Return B2_24_First + B2_24_Second
            Else
                Row.Reset(B2_24_First, B2_24_Second, B2_24_Third, B2_24_Forth, B2_24_Fifth, B2_24_Sixth)
                Return B2_24_First + B2_24_Second + B2_24_Third + B2_24_Forth + B2_24_Fifth + B2_24_Sixth
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("TotalSBCessPayable " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return 0
    End Function
    Function TotalKrishiKalyanCessPayable(ByVal Row As clsReturnRow) As Double
        Try
            If Row Is Nothing Then Row = New clsReturnRow
            If ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                Row.Reset(B2_27_First, B2_27_Second, 0)
                Return B2_27_First + B2_27_Second
            Else
                Row.Reset(B2_27_First, B2_27_Second, B2_27_Third, B2_27_Forth, B2_27_Fifth, B2_27_Sixth)
                Return B2_27_First + B2_27_Second + B2_27_Third + B2_27_Forth + B2_27_Fifth + B2_27_Sixth
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("TotalKrishiKalyanCessPayable " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return 0
    End Function

End Class

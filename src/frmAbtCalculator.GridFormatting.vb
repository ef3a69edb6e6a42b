' Converts numbers between stored values and grouped display text for two kinds of grid, Notif and
' Advlrm, and for bound text boxes. It also keeps grids sized to their visible rows, keeps an
' error count in the header of four error grids, and copies the B1 and B2 label texts into the
' matching column headers of the Abt and Exc grids. Formatting handlers run from value to text and
' parsing handlers from text back to value, and both pick their rules by fixed column indexes, so
' they depend on the columns keeping their order. Parsing turns empty text into 0 and non-numeric
' text into the first number found by clsGlobals.FirstNumberIn, and stores 0 on any failure. Only
' the label handlers carry Handles clauses; the other handlers act only once attached with
' AddHandler.
Partial Public Class frmAbtCalculator
    Inherits System.Windows.Forms.Form

#Region "Validation"


    ''' <summary>
    ''' Runs when a Notif cell is about to be shown and turns its stored number into text. The
    ''' pattern #,# groups thousands and drops decimals, so 1234567 shows as 1,234,567, 1234.6 as
    ''' 1,235 and -1500 as -1,500. Zero shows as blank unless the pattern ends in ;0.
    ''' </summary>
    Private Sub NotifGrid_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        Try
            Dim dgv As DataGridView = TryCast(sender, DataGridView)
            If dgv IsNot Nothing Then
                Select Case e.ColumnIndex
                    ' Columns 0 and 1 are not converted, yet FormattingApplied is still set for
                    ' them below.
                    Case 0, 1 'Code name rate amount dpa disallowed
                    Case 2 'exempt or ReducedRate
                        ' Whole-number test: the value counts as whole when its integer part
                        ' equals it rounded to 4 places. So 12 and 12.00004 both show as 12, while
                        ' 12.5 fails (12 against 12.5) and shows as 12.50 in the current culture's
                        ' N2 form.
                        If Fix(Val(e.Value)) = Math.Round(Val(e.Value), 4) Then
                            e.Value = String.Format("{0:#,#;-#,#;}", e.Value)
                        Else
                            e.Value = Val(e.Value).ToString("N2")
                        End If
                    ' The row total keeps the ;0 zero section, so a zero total shows as 0 rather
                    ' than blank.
                    Case 9 'rowtotal
                        e.Value = String.Format("{0:#,#;-#,#;0}", e.Value)
                    Case Else 'rest of the numbers
                        e.Value = String.Format("{0:#,#;-#,#;}", e.Value)
                End Select
                ' This flag tells the grid to show e.Value as it now stands. If the sender is not
                ' a DataGridView, the flag stays unset and the grid formats the cell itself.
                e.FormattingApplied = True
            End If
        Catch ex As Exception
            ' A formatting error only shows a message. FormattingApplied is left unset, and
            ' e.Value keeps whatever it held when the exception was raised.
            MessageBox.Show("Notif Grid Incorrect value format (D to C) " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when an edited Notif cell is committed and turns the typed text back into a number.
    ''' Empty text becomes "0" and non-numeric text is cut down to its first number before the
    ''' column decides the type and rounding.
    ''' </summary>
    Private Sub NotifGrid_CellParsing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellParsingEventArgs)
        Try
            Dim dgv As DataGridView = TryCast(sender, DataGridView)
            If dgv IsNot Nothing Then
                Dim iStrValue As String = CStr(e.Value)
                If String.IsNullOrEmpty(iStrValue) = True Then
                    iStrValue = "0"
                ElseIf IsNumeric(iStrValue.Trim) = False Then
                    ' The first number in the text is kept, with its minus sign and decimal point
                    ' and without group commas, so "-12.5x" becomes -12.5, "Rs. 1,500/-" becomes
                    ' 1500 and "abc" becomes 0.
                    iStrValue = CStr(clsGlobals.FirstNumberIn(iStrValue))
                End If

                Select Case e.ColumnIndex
                    ' Columns 0 and 1 keep the typed text unchanged, and even the cleaned copy in
                    ' iStrValue is not stored for them. ParsingApplied is still set, so the grid
                    ' does not parse them itself.
                    Case 0, 1 'Code name rate amount dpa disallowed
                    Case 2 'exempt or reducedrate
                        ' Column 2 becomes a Decimal rounded to 2 places. Math.Round rounds halves
                        ' to the even digit, so 10.125 becomes 10.12 and 10.135 becomes 10.14.
                        e.Value = Math.Round(Decimal.Parse(iStrValue), 2)
                    Case Else 'row total
                        ' All other columns, the row total included, become a whole Double, again
                        ' with halves to even. Under a culture with comma grouping, "1,234.5"
                        ' passes IsNumeric, parses to 1234.5 and is stored as 1234, while 1235.5
                        ' is stored as 1236.
                        e.Value = Math.Round(Double.Parse(iStrValue))
                End Select
                e.ParsingApplied = True
            End If
        Catch ex As Exception

            ' On any failure the value is set to 0 and a message is shown. ParsingApplied is not
            ' set on this path, so the grid still applies its own parsing to that value.
            e.Value = 0
            MessageBox.Show("Notif Grid Incorrect value format (C to D)" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Formats Advlrm cells like the Notif handler, but its first three columns allow 4 decimals
    ''' and show zero as 0. For example, 0.125 fails the whole-number test and shows as 0.1250,
    ''' while 3 shows as 3.
    ''' </summary>
    Private Sub AdvlrmGrid_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        Try
            Dim dgv As DataGridView = TryCast(sender, DataGridView)
            If dgv IsNot Nothing Then
                Select Case e.ColumnIndex
                    Case 0, 1, 2 'cbclass txtcode txtname
                        If Fix(Val(e.Value)) = Math.Round(Val(e.Value), 4) Then
                            e.Value = String.Format("{0:#,#;-#,#;0}", e.Value)
                        Else
                            e.Value = Val(e.Value).ToString("N4")
                        End If
                    Case 9 'totalA each row
                        e.Value = String.Format("{0:#,#;-#,#;0}", e.Value) 'acts as totalrow
                    Case Else 'rest of the numbers
                        e.Value = String.Format("{0:#,#;-#,#;}", e.Value)
                End Select
                e.FormattingApplied = True
            End If
        Catch ex As Exception
            MessageBox.Show("Advlrm Grid Incorrect value format (D to C) " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Parses Advlrm cells with the same empty and non-numeric clean-up as the Notif handler. The
    ''' first three columns become a Decimal kept to 4 places, so "2.71828" is stored as 2.7183; all
    ''' other columns become a whole Double.
    ''' </summary>
    Private Sub AdvlrmGrid_CellParsing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellParsingEventArgs)
        Try
            Dim dgv As DataGridView = TryCast(sender, DataGridView)
            If dgv IsNot Nothing Then
                Dim iStrValue As String = CStr(e.Value)
                If String.IsNullOrEmpty(iStrValue) = True Then
                    iStrValue = "0"
                ElseIf IsNumeric(iStrValue.Trim) = False Then
                    iStrValue = CStr(clsGlobals.FirstNumberIn(iStrValue))
                End If

                Select Case e.ColumnIndex
                    Case 0, 1, 2 'cbclass txtcode txtname
                        e.Value = Math.Round(Decimal.Parse(iStrValue), 4)
                    Case Else
                        e.Value = Math.Round(Double.Parse(iStrValue))
                End Select
                e.ParsingApplied = True
            End If
        Catch ex As Exception

            ' As in the Notif handler, a failure stores 0 and leaves ParsingApplied unset.
            e.Value = 0
            MessageBox.Show("Advlrm Grid Incorrect value format (C to D)" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resizes whichever grid raised the event, taken from sender, so one handler can serve any
    ''' number of grids.
    ''' </summary>
    Private Sub dgv_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs)

        Try
            Dim dgv As DataGridView = TryCast(sender, DataGridView)
            If dgv IsNot Nothing Then
                ResizeDgv(dgv) 'To auto resize datagridview when rows are added

            End If
        Catch ex As Exception
            MessageBox.Show("Grid RowsAdded " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Shrinks the grid again after rows are removed, through the same ResizeDgv call as
    ''' dgv_RowsAdded.
    ''' </summary>
    Private Sub dgv_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs)


        Try
            Dim dgv As DataGridView = TryCast(sender, DataGridView)
            If dgv IsNot Nothing Then
                ResizeDgv(dgv) 'To auto resize datagridview when rows are removed
            End If
        Catch ex As Exception
            MessageBox.Show("Grid RowsRemoved " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    ''' <summary>
    ''' The new height is the column header height plus the summed height of all visible rows plus
    ''' 15 pixels, and the width is kept. For a 23-pixel header and four 22-pixel rows this gives 23
    ''' + 88 + 15 = 126. Hidden rows add nothing, while the new-row placeholder of an editable grid
    ''' is a visible row and does count.
    ''' </summary>
    Private Sub ResizeDgv(ByRef ObjDataGridView As DataGridView)
        Dim gridheight As Integer
        Dim gridheightbefore As Integer
        Try
            gridheightbefore = ObjDataGridView.Height 'This is to get grid height in certain situations the screen resolution can lower than the datagridview height so instead of error
            'We set datagridview height to old before datagridview height value.
            gridheight = ObjDataGridView.ColumnHeadersHeight

            gridheight = ObjDataGridView.ColumnHeadersHeight + ObjDataGridView.Rows.GetRowsHeight(DataGridViewElementStates.Visible)
            gridheight = gridheight + 15
            ObjDataGridView.Size = New Size(ObjDataGridView.Width, gridheight)
        Catch ex As Exception
            MessageBox.Show("SERVICE.ResizeDgv " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' If resizing fails, the grid is put back to the height it had before any change.
            ObjDataGridView.Height = gridheightbefore

        End Try
    End Sub

    ''' <summary>
    ''' Binding Format handler for text boxes bound to numbers, and it acts only when the binding
    ''' wants a String. Zero shows as 0 in read-only boxes but blank in editable ones, while 250000
    ''' shows as 250,000 in both. Being Shared, it can be attached to any binding, but the sender
    ''' must be a Binding whose control is a TextBoxBase. Otherwise the cast throws, a message is
    ''' shown and the value stays as it was.
    ''' </summary>
    Friend Shared Sub DoubleToCurrencyString(ByVal sender As Object, ByVal cevent As ConvertEventArgs)

        Try
            If cevent.DesiredType IsNot GetType(String) Then
                Exit Sub
            End If
            If (CType(CType(sender, Binding).Control, TextBoxBase)).ReadOnly = True Then
                cevent.Value = String.Format("{0:#,#;-#,#;0}", cevent.Value)

            Else
                cevent.Value = String.Format("{0:#,#;-#,#;}", cevent.Value)
            End If

        Catch ex As Exception
            MessageBox.Show("Incorrect number format (D to C) " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    ''' <summary>
    ''' Binding Parse handler, the reverse of DoubleToCurrencyString, and it acts only when the
    ''' binding wants a Double. It turns empty text into 0, cuts non-numeric text down to its first
    ''' number, and stores the result as a whole number with halves rounded to even.
    ''' </summary>
    Private Sub CurrencyStringToDouble(ByVal sender As Object, ByVal cevent As ConvertEventArgs)
        If cevent.DesiredType IsNot GetType(Double) Then
            Exit Sub
        End If
        Try

            Dim iStrValue As String = CStr(cevent.Value)
            Dim bValid As Boolean = True
            If String.IsNullOrEmpty(iStrValue) = True Then
                iStrValue = "0"

            ElseIf IsNumeric(iStrValue.Trim) = False Then
                iStrValue = CStr(clsGlobals.FirstNumberIn(iStrValue))
                ' Marks that the text had to be cleaned, so the user is told after the value is
                ' stored. For example, "-12.5x" is cut to -12.5, stored as -12 and flagged.
                bValid = False
            End If

            cevent.Value = Math.Round(Double.Parse(iStrValue))

            If bValid = False Then
                Try
                    Dim objBinding As Binding = TryCast(sender, Binding)
                    If objBinding IsNot Nothing Then
                        Dim objControl As Control = objBinding.Control
                        ' The hint appears on the bound control for 600 milliseconds, and only
                        ' when the sender is a Binding with a control. A failure here shows a
                        ' separate reminder and keeps the converted value.
                        If objControl IsNot Nothing Then ToolTipInvalidInput.Show("Tried to convert to valid input.", objControl, 600)
                    End If
                Catch exTip As Exception
                    MessageBox.Show("InValid Input Reminder")
                End Try

            End If

        Catch ex As Exception
            ' If conversion still fails, the bound value becomes 0.
            cevent.Value = 0
            MessageBox.Show("Incorrect number format (C to D)" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Handling DataError stops the grid from raising its own error dialog. Outside a debugger bad
    ''' values pass silently; with one attached, only a fixed message is shown without the error
    ''' details.
    ''' </summary>
    Private Sub NotifGrid_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)
        If Debugger.IsAttached Then
            MessageBox.Show("NotifGrid_DataError ", "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Writes the current row count into the header of column 1 of the four error grids, so three
    ''' rows give "3 Error(s). Click Validate to refresh.". The ColumnCount check keeps Columns(1)
    ''' in range. Grids are matched by Name, and RowCount includes the new-row placeholder when the
    ''' grid lets users add rows.
    ''' </summary>
    Private Sub DGVErrors_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs)
        Try
            Dim dgv As DataGridView = TryCast(sender, DataGridView)
            Dim bIsAdvlrmDgv As Boolean = False
            If dgv IsNot Nothing AndAlso dgv.ColumnCount > 1 Then bIsAdvlrmDgv = True
            If bIsAdvlrmDgv Then
                Select Case dgv.Name
                    Case DGVAbateErrorsB1.Name, DGVAbateErrorsB2.Name, _
                     DGVExcemptionErrorsB1.Name, DGVExcemptionErrorsB2.Name
                        dgv.Columns(1).HeaderText = CStr(dgv.RowCount) & " Error(s). Click Validate to refresh."
                End Select
            End If

        Catch ex As Exception
            MessageBox.Show("DGVErrors_RowsAdded " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Makes the same header update after rows are removed, so the count also falls when errors are
    ''' cleared.
    ''' </summary>
    Private Sub DGVErrors_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs)
        Try
            Dim dgv As DataGridView = TryCast(sender, DataGridView)
            Dim bIsAdvlrmDgv As Boolean = False
            If dgv IsNot Nothing AndAlso dgv.ColumnCount > 1 Then bIsAdvlrmDgv = True
            If bIsAdvlrmDgv Then
                Select Case dgv.Name
                    Case DGVAbateErrorsB1.Name, DGVAbateErrorsB2.Name, _
                     DGVExcemptionErrorsB1.Name, DGVExcemptionErrorsB2.Name
                        dgv.Columns(1).HeaderText = CStr(dgv.RowCount) & " Error(s). Click Validate to refresh."

                End Select
            End If
        Catch ex As Exception
            MessageBox.Show("DGVErrors_RowsRemoved " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region


    ''' <summary>
    ''' Each label handler copies its label text into the header of one column index in both the Abt
    ''' and Exc grid of its set. First to Sixth map to columns 3 to 8 and Total to 9. The Count
    ''' checks skip grids that do not yet have that column, and errors are reported only under a
    ''' debugger.
    ''' </summary>
    Private Sub lblFirstB1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblFirstB1.TextChanged
        Try
            If DataGridViewB1Abt.Columns.Count > 3 Then DataGridViewB1Abt.Columns(3).HeaderText = lblFirstB1.Text
            If DataGridViewB1Exc.Columns.Count > 3 Then DataGridViewB1Exc.Columns(3).HeaderText = lblFirstB1.Text
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show("lblFirstB1_TextChanged " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try

    End Sub

    Private Sub lblSecondB1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSecondB1.TextChanged
        Try
            If DataGridViewB1Abt.Columns.Count > 4 Then DataGridViewB1Abt.Columns(4).HeaderText = lblSecondB1.Text
            If DataGridViewB1Exc.Columns.Count > 4 Then DataGridViewB1Exc.Columns(4).HeaderText = lblSecondB1.Text
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show("lblSecondB1_TextChanged " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    Private Sub lblThirdB1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblThirdB1.TextChanged
        Try
            If DataGridViewB1Abt.Columns.Count > 5 Then DataGridViewB1Abt.Columns(5).HeaderText = lblThirdB1.Text
            If DataGridViewB1Exc.Columns.Count > 5 Then DataGridViewB1Exc.Columns(5).HeaderText = lblThirdB1.Text
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show("lblThirdB1_TextChanged " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub


    Private Sub lblFourthB1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblFourthB1.TextChanged
        Try
            If DataGridViewB1Abt.Columns.Count > 6 Then DataGridViewB1Abt.Columns(6).HeaderText = lblFourthB1.Text
            If DataGridViewB1Exc.Columns.Count > 6 Then DataGridViewB1Exc.Columns(6).HeaderText = lblFourthB1.Text
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show("lblFourthB1_TextChanged " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    Private Sub lblFifthB1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblFifthB1.TextChanged
        Try
            If DataGridViewB1Abt.Columns.Count > 7 Then DataGridViewB1Abt.Columns(7).HeaderText = lblFifthB1.Text
            If DataGridViewB1Exc.Columns.Count > 7 Then DataGridViewB1Exc.Columns(7).HeaderText = lblFifthB1.Text
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show("lblFifthB1_TextChanged " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    Private Sub lblSixthB1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSixthB1.TextChanged
        Try
            If DataGridViewB1Abt.Columns.Count > 8 Then DataGridViewB1Abt.Columns(8).HeaderText = lblSixthB1.Text
            If DataGridViewB1Exc.Columns.Count > 8 Then DataGridViewB1Exc.Columns(8).HeaderText = lblSixthB1.Text
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show("lblSixthB1_TextChanged " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' The Total label feeds column 9, the last index this mapping reaches.
    ''' </summary>
    Private Sub lblTotalB1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTotalB1.TextChanged
        Try
            If DataGridViewB1Abt.Columns.Count > 9 Then DataGridViewB1Abt.Columns(9).HeaderText = lblTotalB1.Text
            If DataGridViewB1Exc.Columns.Count > 9 Then DataGridViewB1Exc.Columns(9).HeaderText = lblTotalB1.Text
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show("lblTotalB1_TextChanged " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The B2 handlers repeat the B1 mapping for the B2 Abt and Exc grids, columns 3 to 9.
    ''' </summary>
    Private Sub lblFirstB2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblFirstB2.TextChanged
        Try
            If DataGridViewB2Abt.Columns.Count > 3 Then DataGridViewB2Abt.Columns(3).HeaderText = lblFirstB2.Text
            If DataGridViewB2Exc.Columns.Count > 3 Then DataGridViewB2Exc.Columns(3).HeaderText = lblFirstB2.Text
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show("lblFirstB2_TextChanged " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    Private Sub lblSecondB2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSecondB2.TextChanged
        Try
            If DataGridViewB2Abt.Columns.Count > 4 Then DataGridViewB2Abt.Columns(4).HeaderText = lblSecondB2.Text
            If DataGridViewB2Exc.Columns.Count > 4 Then DataGridViewB2Exc.Columns(4).HeaderText = lblSecondB2.Text
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show("lblSecondB2_TextChanged " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    Private Sub lblThirdB2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblThirdB2.TextChanged
        Try
            If DataGridViewB2Abt.Columns.Count > 5 Then DataGridViewB2Abt.Columns(5).HeaderText = lblThirdB2.Text
            If DataGridViewB2Exc.Columns.Count > 5 Then DataGridViewB2Exc.Columns(5).HeaderText = lblThirdB2.Text
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show("lblThirdB2_TextChanged " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    Private Sub lblFourthB2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblFourthB2.TextChanged
        Try
            If DataGridViewB2Abt.Columns.Count > 6 Then DataGridViewB2Abt.Columns(6).HeaderText = lblFourthB2.Text
            If DataGridViewB2Exc.Columns.Count > 6 Then DataGridViewB2Exc.Columns(6).HeaderText = lblFourthB2.Text
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show("lblFourthB2_TextChanged " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    Private Sub lblFifthB2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblFifthB2.TextChanged
        Try
            If DataGridViewB2Abt.Columns.Count > 7 Then DataGridViewB2Abt.Columns(7).HeaderText = lblFifthB2.Text
            If DataGridViewB2Exc.Columns.Count > 7 Then DataGridViewB2Exc.Columns(7).HeaderText = lblFifthB2.Text
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show("lblFifthB2_TextChanged " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    Private Sub lblSixthB2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSixthB2.TextChanged
        Try
            If DataGridViewB2Abt.Columns.Count > 8 Then DataGridViewB2Abt.Columns(8).HeaderText = lblSixthB2.Text
            If DataGridViewB2Exc.Columns.Count > 8 Then DataGridViewB2Exc.Columns(8).HeaderText = lblSixthB2.Text
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show("lblSixthB2_TextChanged " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Column 9 of both B2 grids takes the Total label, matching lblTotalB1_TextChanged for B1.
    ''' </summary>
    Private Sub lblTotalB2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTotalB2.TextChanged
        Try
            If DataGridViewB2Abt.Columns.Count > 9 Then DataGridViewB2Abt.Columns(9).HeaderText = lblTotalB2.Text
            If DataGridViewB2Exc.Columns.Count > 9 Then DataGridViewB2Exc.Columns(9).HeaderText = lblTotalB2.Text
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show("lblTotalB2_TextChanged " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

End Class

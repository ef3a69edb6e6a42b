' Runs the Part H document grid and three drop-down popups that hold the late fee, interest and
' penalty calculator controls. The grid handlers copy each bound clsHDocuments error message onto
' its row, delete selected rows by removing their objects from HDocumentListBindSrc rather than
' from the grid, and convert cell values between stored values and display text. Each Load method
' wraps a calculator control already on the form in a ToolStripControlHost inside a
' ToolStripDropDown and attaches three handlers that form a loop: checking the box opens the
' popup, the control's close button closes it, and closing it unchecks the box.
' InitializeGridViews sets up every grid first and only then builds the popups, so the checkbox
' handlers do not exist until that call succeeds. Each Dispose method releases the host before its
' dropdown.
Imports System.Data.SqlServerCe
Imports System.Diagnostics
Imports EvsaTia.NumerictextboxControlLibrary

Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form

#Region " Common subs & processes "

#Region " User Controls "
    ''' <summary>
    ''' Stays Nothing until LoadLateFeePopup runs; chkLateFee shows and hides it, and
    ''' DisposeLateFeePopup releases it together with its host below.
    ''' </summary>
    Private LateFeePopup As ToolStripDropDown
    Private LateFeePopuphost As ToolStripControlHost

    ''' <summary>
    ''' Same pattern as the late fee pair, built by LoadInterestPopup around
    ''' InterestCalculatorControl1 and driven by chkInterest.
    ''' </summary>
    Private InterestPopup As ToolStripDropDown
    Private InterestPopuphost As ToolStripControlHost

    ''' <summary>
    ''' Same pattern again, built by LoadPenaltyPopup around PenaltyCalculatorControl1 and driven by
    ''' chkPenalty.
    ''' </summary>
    Private PenaltyPopup As ToolStripDropDown
    Private PenaltyPopuphost As ToolStripControlHost
#End Region

#End Region

#Region " Part H "
#Region " H2Doc "

    ''' <summary>
    ''' Shows each row's state by copying the bound object's ErrorMessageString into the row's
    ''' ErrorText, which makes the grid draw its error icon. It skips the new row and any row whose
    ''' index is at or past HDocumentList.Count, so only rows backed by a list item are touched; a
    ''' row bound to something that is not a clsHDocuments has its error cleared.
    ''' </summary>
    Private Sub H2DocGrid_RowValidated(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs)
        ' Ignore this event if it is for New Row, else validate the row
        Try
            Dim dgView = (TryCast(sender, DataGridView))
            If dgView IsNot Nothing AndAlso Not e.RowIndex = dgView.NewRowIndex AndAlso ST3Return.PartH IsNot Nothing AndAlso e.RowIndex < ST3Return.PartH.HDocumentList.Count Then
                Dim R = dgView.Rows(e.RowIndex)
                Dim ST3ReturnHDoc = TryCast(R.DataBoundItem, clsHDocuments)
                If ST3ReturnHDoc IsNot Nothing Then
                    R.ErrorText = ST3ReturnHDoc.ErrorMessageString
                Else
                    R.ErrorText = String.Empty
                End If

            End If

        Catch ex As Exception
            ' With a debugger attached the message also carries the stack trace; otherwise only
            ' the exception text is shown.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "H2Doc Row Validate ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("H2Doc Row Validate " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    Private Sub H2DocGrid_UserDeletingRow(sender As Object, e As System.Windows.Forms.DataGridViewRowCancelEventArgs)
        Try
            Dim dgView = TryCast(sender, DataGridView)
            If dgView IsNot Nothing AndAlso ST3Return.PartH IsNot Nothing Then
                ' The grid's own deletion is always cancelled. Removal goes through
                ' HDocumentListBindSrc below instead, so the whole selection is handled in one
                ' pass and each row disappears together with its list item.
                e.Cancel = True
                ' Prevent deletion of last row. If Last Row is selected and is not the only one selected, then dont delete the last row.
                If dgView.NewRowIndex >= 0 AndAlso dgView.SelectedRows.Contains(dgView.Rows(dgView.NewRowIndex)) Then
                    ' The notice appears only when the new row is the only one selected. If other
                    ' rows are selected too, the new row is quietly deselected and the rest go on;
                    ' selecting two data rows plus the new row asks to remove 2 rows.
                    If dgView.SelectedRows.Count = 1 Then
                        MessageBox.Show("Last/Default row can not be deleted !", "Delete", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                    ' The Last/Default row can not be deleted/removed through UI.
                    dgView.Rows(dgView.NewRowIndex).Selected = False
                End If

                ' If no row is selected, then, without asking question, just ignore this event.
                If dgView.SelectedRows.Count = 0 Then
                    e.Cancel = True
                    Return
                End If

                ' Confirm deletion of selected records ( other than last one )
                If MessageBox.Show(String.Format("Are you sure to remove {0} selected row(s) ?", dgView.SelectedRows.Count), "Remove ?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then

                    ' First of all copy the selected clsHDocuments Objects to separate list.
                    ' Iterate though selected rows and remove their clsHDocuments objects from BinddingSource. Note that we are not using dgView.Rows.Remove() method here.
                    Dim lstRemove As New List(Of clsHDocuments)
                    ' The new row is skipped here as well. A data row bound to a type other than
                    ' clsHDocuments makes DirectCast throw, which lands in the Catch below and
                    ' removes nothing.
                    For Each selRow As DataGridViewRow In dgView.SelectedRows
                        If Not selRow.IsNewRow Then
                            lstRemove.Add(DirectCast(selRow.DataBoundItem, clsHDocuments))
                        End If
                    Next

                    ' Each time a clsHDocuments is removed from BindingSource, the position in of current record becomes other then selected row index.
                    ' Thats why I am removing objects from list. BindingSource.Remove() method actually removes/deletes the first occuring 
                    ' object which matches clsHDocuments.Equal() criterea. If there are two objects which matches the criterea, then incorrect object
                    ' will be removed.  This scinario may occure when user enters duplicate values in rows OR I make some changes in Equals()
                    ' method or delete that method from clsHDocuments
                    For Each delOBJ In lstRemove
                        ' Contains and Remove both match through clsHDocuments.Equals, so the
                        ' check skips an object that no longer matches anything in the source.
                        If HDocumentListBindSrc.Contains(delOBJ) Then
                            HDocumentListBindSrc.Remove(delOBJ)

                        End If
                    Next

                    lstRemove.Clear()

                Else ' Selection deletion is cancled.
                    ' Deselect rows
                    dgView.ClearSelection()
                End If
            End If
            ' revalidate the data to determine the Valid/Invalid.
            Me.Validate()
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "User Deleting H2Doc Grid ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("User Deleting H2Doc Grid " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' When attached to the grid, this handler takes the place of the grid's default data error
    ''' dialog; outside a debugger the error passes with no message.
    ''' </summary>
    Private Sub H2DocGrid_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs)
        If Debugger.IsAttached Then
            MessageBox.Show("H2Doc_DataError ",
                            "eMsg",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Converts stored values to display text by column index: 0 and 1 are shown as plain text, 3
    ''' as a date, 4 as an amount, and every other column, column 2 included, as trimmed text.
    ''' Columns 0, 1 and 3 leave an empty value alone, so the grid formats it itself.
    ''' </summary>
    Private Sub HDocumentGrid_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        Try
            ' Text - Date - Number
            Dim dgv = TryCast(sender, DataGridView)
            If dgv IsNot Nothing Then
                Select Case e.ColumnIndex
                    Case 0 ' Text
                        If Not String.IsNullOrEmpty(e.Value) Then
                            e.Value = e.Value.ToString
                            e.FormattingApplied = True
                        End If
                    Case 1 ' Number
                        If Not String.IsNullOrEmpty(e.Value) Then
                            e.Value = e.Value.ToString
                            e.FormattingApplied = True
                        End If
                    Case 3 ' Date
                        If Not String.IsNullOrEmpty(e.Value) Then
                            ' Day and month are padded to two digits and the year to four, so a
                            ' day of 5 in month 3 shows as 05/03 followed by the year. Text that
                            ' CDate cannot read throws and ends up in the Catch below.
                            Dim dt As Date = CDate(e.Value)
                            e.Value = String.Format("{0}/{1}/{2}",
                                                    dt.Day.ToString.PadLeft(2, "0"c),
                                                    dt.Month.ToString.PadLeft(2, "0"c),
                                                    dt.Year.ToString.PadLeft(4, "0"c))
                            e.FormattingApplied = True
                        End If
                    Case 4 ' Amount
                        If String.IsNullOrEmpty(e.Value) Then
                            e.Value = ""
                        Else
                            ' The three sections handle positive, negative and zero. 1234567 shows
                            ' as 1,234,567, -1500 as -1,500, and zero as an empty cell because the
                            ' third section is empty. The digit placeholders drop the decimals
                            ' with rounding, so 1234.6 shows as 1,235. Group separators come from
                            ' the current culture.
                            e.Value = String.Format("{0:#,#;-#,#;}", e.Value)
                        End If
                        ' Applied even for an empty value, so a blank amount cell stays blank
                        ' instead of getting the grid's default text.
                        e.FormattingApplied = True
                    Case Else
                        If (String.IsNullOrEmpty(e.Value)) Then
                            e.Value = ""
                        Else
                            e.Value = e.Value.ToString.Trim
                        End If
                        e.FormattingApplied = True
                End Select
            End If
        Catch ex As Exception
            ' A failed conversion shows this message, and the cell keeps its unformatted value
            ' because FormattingApplied stays false.
            MessageBox.Show("HDoc Grid Incorrect format (D to C) " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Reverses HDocumentGrid_CellFormatting, turning typed text back into stored values. Columns
    ''' 0, 1 and 3 have empty cases, so ParsingApplied stays false and the grid converts their text
    ''' to the column's value type itself. Column 4 always yields a Double, and every other column
    ''' yields trimmed text.
    ''' </summary>
    Private Sub HDocumentGrid_CellParsing(sender As Object, e As System.Windows.Forms.DataGridViewCellParsingEventArgs)
        Try
            Dim dgv = TryCast(sender, DataGridView)
            If dgv IsNot Nothing Then
                Dim Value As String = CStr(e.Value)
                Select Case e.ColumnIndex

                    Case 0
                    Case 1
                    Case 3
                    Case 4 ' Convert String to Double value and add to the object
                        ' replace all but numeric by zero length string
                        If String.IsNullOrEmpty(Value) Then
                            ' A cleared amount cell is stored as 0 rather than left empty.
                            Value = "0"
                        ElseIf Not IsNumeric(Value.Trim) Then
                            ' The first number in the text is taken, with its minus sign and
                            ' decimals and without group commas. For example, "Rs. 1,500" becomes
                            ' "1500", "-45x" becomes "-45", and "1.5kg" becomes "1.5". If no digits
                            ' remain, Val("") gives 0, so "abc" is stored as 0.
                            Value = CStr(clsGlobals.FirstNumberIn(Value))
                        End If
                        ' Double.Parse uses the current culture and accepts surrounding spaces, so
                        ' " 1,500 " passes IsNumeric and is stored as 1500.
                        e.Value = Double.Parse(Value)
                        e.ParsingApplied = True
                    Case Else
                        ' Other columns are stored trimmed, so "  abc " becomes "abc" and an empty
                        ' value stays an empty string.
                        If String.IsNullOrEmpty(Value) Then
                            Value = ""
                        Else
                            Value = Value.Trim
                        End If
                        e.Value = Value
                        e.ParsingApplied = True
                End Select
            End If
        Catch ex As Exception
            ' On failure ParsingApplied has not been set yet, so the grid falls back to its own
            ' conversion of the entered text after the message.
            e.Value = e.Value
            MessageBox.Show("HDoc Grid Incorrect format (C to D)" & ex.Message)
        End Try
    End Sub

#End Region

#Region " User Controls "

    ''' <summary>
    ''' Zero margins and padding on both the dropdown and the host make the popup fit tightly around
    ''' LateFeeControl1.
    ''' </summary>
    Public Sub LoadLateFeePopup()
        Try
            LateFeePopup = New ToolStripDropDown()
            LateFeePopup.Margin = Padding.Empty
            LateFeePopup.Padding = Padding.Empty
            LateFeePopuphost = New ToolStripControlHost(LateFeeControl1)
            LateFeePopuphost.Margin = Padding.Empty
            LateFeePopuphost.Padding = Padding.Empty
            LateFeePopup.Items.Add(LateFeePopuphost)
            LateFeeControl1.EnableMovingObject(LateFeePopup)
            LateFeeControl1.Visible = True

            ' These three handlers form the open/close loop. They are attached on every call, so
            ' running this method a second time would attach each one twice and replace the
            ' dropdown fields.
            AddHandler LateFeeControl1.CloseButtonClicked, AddressOf LateFeeControl_CloseButtonClicked
            AddHandler chkLateFee.CheckedChanged, AddressOf chkLateFee_CheckedChanged
            AddHandler LateFeePopup.Closed, AddressOf LateFeePopup_Closed
        Catch ex As Exception
            MessageBox.Show("LoadLateFeePopup " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The Nothing checks let this run when LoadLateFeePopup never ran or failed before building
    ''' both objects.
    ''' </summary>
    Public Sub DisposeLateFeePopup()
        Try
            If LateFeePopuphost IsNot Nothing Then
                LateFeePopuphost.Dispose()
            End If
            If LateFeePopup IsNot Nothing Then
                LateFeePopup.Dispose()
            End If
        Catch ex As Exception
            MsgBox("LateFeePopup " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' DisplayRectangle starts at 0,0 in the checkbox's own coordinates, so the offset puts the
    ''' popup at the checkbox's bottom-right corner. For an 80 by 17 checkbox, the popup opens at
    ''' 80,17 relative to it.
    ''' </summary>
    Private Sub chkLateFee_CheckedChanged(sender As Object, e As System.EventArgs)
        Try
            If chkLateFee.Checked Then
                Dim aRect = chkLateFee.DisplayRectangle
                aRect.Offset(chkLateFee.Width, chkLateFee.Height)
                LateFeePopup.Show(chkLateFee, aRect.Location)
            Else
                If LateFeePopup.Visible Then LateFeePopup.Hide()
            End If
        Catch ex As Exception
            MessageBox.Show("LateFee popup show " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub LateFeeControl_CloseButtonClicked(Sender As LateFeeControl, e As System.EventArgs)
        Try
            ' Closing raises Closed, which unchecks chkLateFee; CheckedChanged then finds the
            ' popup already hidden and does nothing more.
            If LateFeePopup.Visible Then LateFeePopup.Close()
        Catch ex As Exception
            MessageBox.Show("LateFee popup close " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Runs however the popup closes, including a click outside it when the dropdown closes itself,
    ''' so the checkbox always follows the popup.
    ''' </summary>
    Private Sub LateFeePopup_Closed(sender As System.Object, e As System.Windows.Forms.ToolStripDropDownClosedEventArgs)
        chkLateFee.Checked = False
    End Sub

    ''' <summary>
    ''' Same construction as LoadLateFeePopup, around InterestCalculatorControl1. Its checkbox
    ''' handler differs in that it recalculates before showing the popup.
    ''' </summary>
    Public Sub LoadInterestPopup()
        Try
            InterestPopup = New ToolStripDropDown()
            InterestPopup.Margin = Padding.Empty
            InterestPopup.Padding = Padding.Empty
            InterestPopuphost = New ToolStripControlHost(InterestCalculatorControl1)
            InterestPopuphost.Margin = Padding.Empty
            InterestPopuphost.Padding = Padding.Empty
            InterestPopup.Items.Add(InterestPopuphost)
            InterestCalculatorControl1.EnableMovingObject(InterestPopup)
            InterestCalculatorControl1.Visible = True

            AddHandler chkInterest.CheckedChanged, AddressOf chkInterest_CheckedChanged
            AddHandler InterestCalculatorControl1.CloseButtonClicked, AddressOf InterestCalculatorControl_CloseButtonClicked
            AddHandler InterestPopup.Closed, AddressOf InterestPopup_Closed
        Catch ex As Exception
            MessageBox.Show("LoadInterestPopup " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Releases the host before the dropdown and tolerates either one being Nothing.
    ''' </summary>
    Public Sub DisposeInterestPopup()
        Try
            If InterestPopuphost IsNot Nothing Then
                InterestPopuphost.Dispose()
            End If
            If InterestPopup IsNot Nothing Then
                InterestPopup.Dispose()
            End If
        Catch ex As Exception
            MsgBox("InterestPopup " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reaches the same bottom-right corner as the late fee popup, here by offsetting
    ''' ClientRectangle by its own size.
    ''' </summary>
    Private Sub chkInterest_CheckedChanged(sender As Object, e As System.EventArgs)
        Try
            If chkInterest.Checked Then
                Dim aRect = chkInterest.ClientRectangle
                aRect.Offset(aRect.Width, aRect.Height)
                ' Totals are recalculated before the popup opens. The inner Try reports a
                ' calculation failure without reaching the outer Catch, so the popup still opens.
                Try
                    If ST3Return IsNot Nothing Then
                        ST3Return.CalculateTotalServicePayable()
                    End If
                Catch ex As Exception
                    If Debugger.IsAttached Then
                        MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "chkInterest_CheckedChanged " & "CalculateTotalServicePayable", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                    Else
                        MessageBox.Show("chkInterest_CheckedChanged " & "CalculateTotalServicePayable" & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End Try
                InterestPopup.Show(chkInterest, aRect.Location)
                ' Mono's host takes the control's preferred size but leaves the control at its
                ' designer's height inside, cutting off the links below; Windows Forms gives the
                ' control the host's bounds.
                InterestCalculatorControl1.Bounds = InterestPopuphost.Bounds
            Else
                ' Unchecking by hand hides the popup; the close button and outside clicks go
                ' through InterestPopup_Closed instead.
                If InterestPopup.Visible Then InterestPopup.Hide()
            End If
        Catch ex As Exception
            MessageBox.Show("Interest popup show " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub InterestCalculatorControl_CloseButtonClicked(Sender As InterestCalculatorControl, e As System.EventArgs)
        Try
            ' As with the late fee popup, Close leads to InterestPopup_Closed, which unchecks
            ' chkInterest.
            If InterestPopup.Visible Then InterestPopup.Close()
        Catch ex As Exception
            MessageBox.Show("Interest popup close " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub InterestPopup_Closed(sender As System.Object, e As System.Windows.Forms.ToolStripDropDownClosedEventArgs)
        chkInterest.Checked = False
    End Sub

    ''' <summary>
    ''' Same construction as the other two popups, around PenaltyCalculatorControl1, with
    ''' EnableMoving called in place of EnableMovingObject.
    ''' </summary>
    Public Sub LoadPenaltyPopup()
        Try
            PenaltyPopup = New ToolStripDropDown()
            PenaltyPopup.Margin = Padding.Empty
            PenaltyPopup.Padding = Padding.Empty
            PenaltyPopuphost = New ToolStripControlHost(PenaltyCalculatorControl1)
            PenaltyPopuphost.Margin = Padding.Empty
            PenaltyPopuphost.Padding = Padding.Empty
            PenaltyPopup.Items.Add(PenaltyPopuphost)
            PenaltyCalculatorControl1.EnableMoving(PenaltyPopup)
            PenaltyCalculatorControl1.Visible = True

            AddHandler chkPenalty.CheckedChanged, AddressOf chkPenalty_CheckedChanged
            AddHandler PenaltyCalculatorControl1.CloseButtonClicked, AddressOf PenaltyCalculatorControl_CloseButtonClicked
            AddHandler PenaltyPopup.Closed, AddressOf PenaltyPopup_Closed
        Catch ex As Exception
            MessageBox.Show("LoadPenaltyPopup " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Same release order and Nothing checks as the other two Dispose methods.
    ''' </summary>
    Public Sub DisposePenaltyPopup()
        Try
            If PenaltyPopuphost IsNot Nothing Then
                PenaltyPopuphost.Dispose()
            End If
            If PenaltyPopup IsNot Nothing Then
                PenaltyPopup.Dispose()
            End If
        Catch ex As Exception
            MsgBox("Penalty " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Positions the popup like chkLateFee and recalculates first like chkInterest. The inner Try
    ''' keeps a calculation failure from stopping the popup.
    ''' </summary>
    Private Sub chkPenalty_CheckedChanged(sender As Object, e As System.EventArgs)
        Try
            If chkPenalty.Checked Then
                Dim aRect = chkPenalty.DisplayRectangle
                aRect.Offset(chkPenalty.Width, chkPenalty.Height)
                Try
                    If ST3Return IsNot Nothing Then
                        ST3Return.CalculateTotalServicePayable()
                    End If
                Catch ex As Exception
                    If Debugger.IsAttached Then
                        MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "chkInterest_CheckedChanged " & "chkPenalty_CheckedChanged", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                    Else
                        MessageBox.Show("chkInterest_CheckedChanged " & "chkPenalty_CheckedChanged" & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End Try
                ' Opens only after the recalculation attempt, whether it succeeded or not.
                PenaltyPopup.Show(chkPenalty, aRect.Location)
            Else
                If PenaltyPopup.Visible Then PenaltyPopup.Hide()
            End If
        Catch ex As Exception
            MessageBox.Show("Penalty popup show " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Close raises Closed, whose handler unchecks chkPenalty and keeps the checkbox and popup in
    ''' step.
    ''' </summary>
    Private Sub PenaltyCalculatorControl_CloseButtonClicked(Sender As PenaltyCalculatorControl, e As System.EventArgs)
        Try
            If PenaltyPopup.Visible Then PenaltyPopup.Close()
        Catch ex As Exception
            MessageBox.Show("Penalty popup close " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub PenaltyPopup_Closed(sender As System.Object, e As System.Windows.Forms.ToolStripDropDownClosedEventArgs)
        chkPenalty.Checked = False
    End Sub

#End Region

#End Region

    ''' <summary>
    ''' Returns a boxed Boolean: True after every grid and popup is set up, False after the first
    ''' exception. Any failure skips every later step, so a failing grid setup leaves the popups
    ''' unbuilt and their checkboxes without handlers.
    ''' </summary>
    Private Function InitializeGridViews() As Object
        Try
            _InitializeServiceGridView()
            _InitializeExcemptionNotificationGridView()
            _InitializeAbatementNotificationGridView()
            _InitializProvisionalAssGridView()
            _InitializB1AdvaloremGridView()
            _InitializB1SpecificGridView()
            _InitializB2AdvaloremGridView()
            _InitializB2SpecificGridView()
            _InitializeC4ChallansGridView()
            _InitializeH1ChallansGridView()
            _InitializeH2DocsGridView()

            ' The calculator controls go behind the other controls and TableLayoutPanelG comes to
            ' the front before the Load methods move the controls into their popup hosts.
            LateFeeControl1.SendToBack()
            InterestCalculatorControl1.SendToBack()
            PenaltyCalculatorControl1.SendToBack()
            TableLayoutPanelG.BringToFront()

            LoadLateFeePopup()
            LoadInterestPopup()
            LoadPenaltyPopup()

            Return True
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "InitializeGridViews " & " ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("InitializeGrids " & " " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Shared by any grid it is attached to through sender; every added row triggers ResizeDgvAsync
    ''' for that grid.
    ''' </summary>
    Private Sub dgv_RowsAdded(sender As Object, e As System.Windows.Forms.DataGridViewRowsAddedEventArgs)
        Try
            Dim dgv = TryCast(sender, DataGridView)
            If dgv IsNot Nothing Then
                ResizeDgvAsync(dgv)
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "Grid Rows Added ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Grid Rows Added " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of dgv_RowsAdded, so removing rows, including those removed through the binding
    ''' source, also resizes the grid.
    ''' </summary>
    Private Sub dgv_RowsRemoved(sender As Object, e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs)
        Try
            Dim dgv = TryCast(sender, DataGridView)
            If dgv IsNot Nothing Then
                ResizeDgvAsync(dgv)
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "Grid RowsRemoved " & " ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Grid Rows Removed " & " " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

End Class

' Handles the return form's context-menu, sheet-menu, calculator-checkbox, help-label and
' binding-source events, and passes each one to form commands or to the ST3Return model. The two H
' grids share one context menu, and its handlers find out which grid opened it by comparing
' SourceControl.Name. The two calculator checkboxes and the calculator window's VisibleChanged
' handler share the DoNotShowCalculator flag, so the boxes stay in step with whether the window is
' shown. ListChanged handlers refit each grid when its bound list changes, and CurrentChanged
' handlers validate the newly current item and, for service, provider, receiver and A10 lists,
' recalculate ST3Return's total payable. Most handlers report exceptions only when a debugger is
' attached and otherwise drop them; the H-grid menu handlers and ResizeAllGrids always show a
' message box.
Option Strict On
Option Infer Off



Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form
    Implements IST3Form


#Region " 2.3 H1 & H2 Grid"

    ''' <summary>
    ''' The menu item must sit in a ContextMenuStrip, and that strip's SourceControl names the grid
    ''' it was opened over. Matching is done on the Name string, so the two H grids must keep
    ''' distinct names. The deletion is routed through the same handler the grid uses when a user
    ''' deletes a row, with fresh cancel args whose Cancel value is not read back here.
    ''' </summary>
    Private Sub RemoveRowToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RemoveRowToolStripMenuItem.Click
        Try
            If TypeOf sender Is ToolStripMenuItem AndAlso CType(sender, ToolStripMenuItem).GetCurrentParent IsNot Nothing _
                AndAlso TypeOf CType(sender, ToolStripMenuItem).GetCurrentParent Is ContextMenuStrip Then
                Select Case CType(CType(sender, ToolStripMenuItem).GetCurrentParent, ContextMenuStrip).SourceControl.Name
                    Case dgvHChallan.Name
                        If dgvHChallan.CurrentRow IsNot Nothing Then
                            ' With no selection, the current row is selected first, so
                            ' SelectedRows holds at least that row when the deleting handler runs.
                            If dgvHChallan.SelectedRows.Count = 0 Then
                                dgvHChallan.CurrentRow.Selected = True
                            End If
                            H1ChallanGrid_UserDeletingRow(dgvHChallan, New DataGridViewRowCancelEventArgs(dgvHChallan.CurrentRow))
                        End If
                    Case dgvHDocument.Name
                        If dgvHDocument.CurrentRow IsNot Nothing Then
                            If dgvHDocument.SelectedRows.Count = 0 Then
                                dgvHDocument.CurrentRow.Selected = True
                            End If
                            H2DocGrid_UserDeletingRow(dgvHDocument, New DataGridViewRowCancelEventArgs(dgvHDocument.CurrentRow))
                        End If
                End Select
            End If
        Catch ex As Exception
            ' Any failure from the lookup or the deleting handlers ends here and is shown to the
            ' user with only its message text.
            MessageBox.Show(" " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same SourceControl.Name routing as RemoveRow, but asks the return model to fill the
    ''' grid's rows itself instead of touching the grid.
    ''' </summary>
    Private Sub PopulateToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PopulateToolStripMenuItem.Click
        Try
            If TypeOf sender Is ToolStripMenuItem AndAlso CType(sender, ToolStripMenuItem).GetCurrentParent IsNot Nothing AndAlso TypeOf CType(sender, ToolStripMenuItem).GetCurrentParent Is ContextMenuStrip Then
                Select Case CType(CType(sender, ToolStripMenuItem).GetCurrentParent, ContextMenuStrip).SourceControl.Name
                    Case dgvHChallan.Name
                        ' Only an explicit Yes goes ahead; No, Cancel and a missing ST3Return all
                        ' leave the rows as they are.
                        If ST3Return IsNot Nothing AndAlso MessageBox.Show("Are you sure to fill H challans automatically ?", "GO ?", MessageBoxButtons.YesNoCancel) = Windows.Forms.DialogResult.Yes Then
                            ' Validate commits any edit still pending in the focused control to
                            ' its binding before auto-fill runs, so the model fills from the
                            ' values the user last typed.
                            Validate()
                            ST3Return.AutoFillHChallans()
                        End If
                    Case dgvHDocument.Name
                        If ST3Return IsNot Nothing AndAlso MessageBox.Show("Are you sure to fill H Documents automatically ?", "GO ?", MessageBoxButtons.YesNoCancel) = Windows.Forms.DialogResult.Yes Then
                            Validate()
                            ST3Return.AutoFillHDocuments()
                        End If
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(" " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

#End Region

#Region " Sheet Menu On Clicks "

    ''' <summary>
    ''' Each sheet-menu item forwards straight to the form's matching command method with no checks
    ''' of its own, so the menu behaves exactly as any other caller of these commands.
    ''' </summary>
    Private Sub shtPrevToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtPrevToolStripMenuItem.Click
        MOVE_BACK()
    End Sub

    Private Sub shtValiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtValiToolStripMenuItem.Click
        VALIDATE_CURRENT()
    End Sub

    Private Sub shtNextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtNextToolStripMenuItem.Click
        MOVE_NEXT()
    End Sub

    Private Sub shtPropToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtPropToolStripMenuItem.Click
        SHOW_PROPERTIES()
    End Sub

    Private Sub shtToolStripMenuItemXml_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtToolStripMenuItemXml.Click
        GENERATE_XML(False)
    End Sub

    Private Sub shtSavToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtSavToolStripMenuItem.Click
        SAVE_RETURN(True, "")
    End Sub

    Private Sub shtToolStripMenuItemClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtToolStripMenuItemClose.Click
        ExitForm(True)
    End Sub

#End Region

#Region " All Methods on Dccms "

    ''' <summary>
    ''' Checking the box shows the shared calculator window on its receiver tab, seeded with the B2
    ''' service combo's selected item and titled with the assessee name; unchecking hides it.
    ''' </summary>
    Private Sub CheckBoxCalcReveiver_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCalcReveiver.CheckedChanged
        Try
            If CheckBoxCalcReveiver.Checked Then
                ' The show branch is skipped while DoNotShowCalculator is True or no return is
                ' loaded; in those cases the box stays checked with no window shown.
                If Not DoNotShowCalculator AndAlso ST3Return IsNot Nothing Then
                    frmAbtRevCalculator.Text = "Abatement and Reverse Charge Calculator " & ST3Return.AssesseeName
                    frmAbtRevCalculator.setInitialTabToShow(ShowTab.Receiver, B2ServiceMouseWheelLessCombo.SelectedItem)
                    frmAbtRevCalculator.Show()
                End If
            Else
                frmAbtRevCalculator.Hide()
            End If
        Catch ex As Exception
            ' Outside a debugger errors are dropped silently and the checkbox keeps the state the
            ' user clicked.
            If Debugger.IsAttached Then MessageBox.Show("Src: CheckBoxCalcReveiver_CheckedChanged" & Environment.NewLine & ex.Message, _
                                                        "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the receiver handler with the provider tab and the B1 combo. Both boxes drive the
    ''' one frmAbtRevCalculator instance, so checking one after the other reopens the same window on
    ''' a different tab.
    ''' </summary>
    Private Sub CheckBoxCalcProvider_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCalcProvider.CheckedChanged
        Try
            If CheckBoxCalcProvider.Checked Then
                If Not DoNotShowCalculator AndAlso ST3Return IsNot Nothing Then
                    frmAbtRevCalculator.Text = "Abatement and Reverse Charge Calculator " & ST3Return.AssesseeName
                    frmAbtRevCalculator.setInitialTabToShow(ShowTab.Provider, B1ServiceMouseWheelLessCombo.SelectedItem)
                    frmAbtRevCalculator.Show()
                End If
            Else
                frmAbtRevCalculator.Hide()
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("Src: CheckBoxCalcProvider_CheckedChanged" & Environment.NewLine & ex.Message, _
                                                        "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Whenever the calculator becomes hidden, whether through a checkbox, a tab change or the user
    ''' closing it, both checkboxes are cleared so neither claims a window that is not shown.
    ''' Clearing them raises their CheckedChanged handlers, which take the Hide branch on an already
    ''' hidden window, so Visible does not change again.
    ''' </summary>
    Private Sub frmAbtRevCalculator_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles frmAbtRevCalculator.VisibleChanged
        Try
            If Not frmAbtRevCalculator.Visible Then
                DoNotShowCalculator = True
                CheckBoxCalcProvider.Checked = False
                CheckBoxCalcReveiver.Checked = False
                DoNotShowCalculator = False
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("Src: frmAbtRevCalculator_VisibleChanged" & Environment.NewLine & ex.Message, _
                                                        "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Finally
            ' Resetting in Finally means a throw while clearing a box cannot leave the flag set,
            ' which would otherwise stop either checkbox from ever showing the calculator again.
            DoNotShowCalculator = False
        End Try
    End Sub

    ''' <summary>
    ''' This only ever hides the calculator; it never shows it again when the form's tab comes back.
    ''' The hide runs through VisibleChanged, which also clears both checkboxes. A form with no
    ''' parent hides the calculator on every call, whatever handle is passed.
    ''' </summary>
    Friend Sub HANDLE_RETURN_FORM_ACTIVATIONCHANGE(ByVal ActiveHandle As IntPtr)
        Try
            ' The main window sends the handle of the selected tab page. Any page other than the
            ' one holding this form hides the calculator.
            If Me.Parent Is Nothing OrElse ActiveHandle <> Me.Parent.Handle Then
                frmAbtRevCalculator.Hide()
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("Src: HANDLE RETURN FORM DEACTIVATED" & Environment.NewLine & ex.Message, _
                                                        "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' The explanation popup is shown only when a debugger is attached; in a normal run clicking
    ''' the label does nothing. It takes the provider calculator's HTML explanation and swaps the
    ''' placeholders Column1 to Column6 for the return's sheet column headings.
    ''' </summary>
    Private Sub lblPeriod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPeriod.Click
        Try
            If Debugger.IsAttached AndAlso ST3Return IsNot Nothing AndAlso CurrentServicePart IsNot Nothing Then
                Dim str As String = ""
                With tip
                    .Text = String.Format("Explanation of Tax Payable Calculation. {0}", ST3Return.AssesseeName)
                    str = CurrentServicePart.ProviderCalculator.getHtmlExplanation()
                    str = str.Replace("Column1", ST3Return.ColumnHeadings.SheetColumns.ColumnFirst)
                    str = str.Replace("Column2", ST3Return.ColumnHeadings.SheetColumns.ColumnSecond)
                    str = str.Replace("Column3", ST3Return.ColumnHeadings.SheetColumns.ColumnThird)
                    str = str.Replace("Column4", ST3Return.ColumnHeadings.SheetColumns.ColumnFourth)
                    str = str.Replace("Column5", ST3Return.ColumnHeadings.SheetColumns.ColumnFifth)
                    str = str.Replace("Column6", ST3Return.ColumnHeadings.SheetColumns.ColumnSixth)
                    ' Text is set before ShowHtml and Show, so the popup opens already titled with
                    ' the assessee name.
                    .ShowHtml(str, Me.PointToScreen(Me.Location))
                    .Show(Me)
                    .Activate()
                    ' CloseOnDeactivation is False, so the popup stays open when focus goes back
                    ' to the form, unlike the renting help below.
                    .CloseOnDeactivation = False
                End With
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("Src:lblPeriod_Click " & Environment.NewLine & ex.Message, _
                                                        "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' Same as lblPeriod_Click except that the explanation comes from the current service's
    ''' receiver calculator.
    ''' </summary>
    Private Sub lblPeriodB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPeriodB2.Click
        Try
            If Debugger.IsAttached AndAlso ST3Return IsNot Nothing AndAlso CurrentServicePart IsNot Nothing Then
                Dim str As String = ""
                With tip
                    .Text = String.Format("Explanation of Tax Payable Calculation. {0}", ST3Return.AssesseeName)
                    str = CurrentServicePart.ReceiverCalculator.getHtmlExplanation()
                    str = str.Replace("Column1", ST3Return.ColumnHeadings.SheetColumns.ColumnFirst)
                    str = str.Replace("Column2", ST3Return.ColumnHeadings.SheetColumns.ColumnSecond)
                    str = str.Replace("Column3", ST3Return.ColumnHeadings.SheetColumns.ColumnThird)
                    str = str.Replace("Column4", ST3Return.ColumnHeadings.SheetColumns.ColumnFourth)
                    str = str.Replace("Column5", ST3Return.ColumnHeadings.SheetColumns.ColumnFifth)
                    str = str.Replace("Column6", ST3Return.ColumnHeadings.SheetColumns.ColumnSixth)
                    .ShowHtml(str, Me.PointToScreen(Me.Location))
                    .Show(Me)
                    .Activate()
                    .CloseOnDeactivation = False
                End With
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("Src:lblPeriod_Click " & Environment.NewLine & ex.Message, _
                                                        "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub


    ''' <summary>
    ''' Pressing a mouse button on any of the seven B1 or seven B2 number boxes wired here shows the
    ''' renting help, but only when a return is loaded and the current service part has a non-empty
    ''' name and a SubClause of exactly "(zzzz)"; any other sub-clause does nothing.
    ''' </summary>
    Private Sub ShowRentingOfImmovablePropertyHelp(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles ntbB1_1_0.MouseDown, ntbB1_1_1.MouseDown, ntbB1_1_2.MouseDown, ntbB1_1_3.MouseDown, ntbB1_1_4.MouseDown, ntbB1_1_5.MouseDown, ntbB1_1_total.MouseDown, _
    ntbB2_1_0.MouseDown, ntbB2_1_1.MouseDown, ntbB2_1_2.MouseDown, ntbB2_1_3.MouseDown, ntbB2_1_4.MouseDown, ntbB2_1_5.MouseDown, ntbB2_1_total.MouseDown

        Try
            If ST3Return IsNot Nothing AndAlso CurrentServicePart IsNot Nothing _
                AndAlso Not String.IsNullOrEmpty(CurrentServicePart.ServiceName) _
                        AndAlso CurrentServicePart.SubClause = "(zzzz)" Then
                With RentingOfImmovableTip
                    .Text = String.Format("Renting of immovable property Service, (zzzz) {0}", ST3Return.AssesseeName)
                    .ShowHtml(RentingOfImmovablePropertyHelpHtml, Me.PointToScreen(Me.Location))
                    ' Shown without an owner, unlike tip, and set to close on deactivation, so the
                    ' help goes away as soon as the user clicks elsewhere.
                    .Show()
                    .Activate()
                    .CloseOnDeactivation = True
                End With
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("Src:ShowRentingOfImmovablePropertyHelp " & Environment.NewLine & ex.Message, _
                                                        "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

#End Region

#Region " DataGridView Resize Event Handlers "

    ''' <summary>
    ''' Each binding source's ListChanged passes only its own grid to ResizeDgvAsync, so adding,
    ''' removing or resetting items in one list refits just that grid.
    ''' </summary>
    Private Sub m_B1AdvaloremListBindSrc_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles m_B1AdvaloremListBindSrc.ListChanged
        ResizeDgvAsync(dgvAdvaloremRateB1)
    End Sub

    Private Sub m_B1SpecificListBindSrc_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles m_B1SpecificListBindSrc.ListChanged
        ResizeDgvAsync(dgvSpecificRateB1)
    End Sub

    Private Sub m_B2AdvaloremListBindSrc_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles m_B2AdvaloremListBindSrc.ListChanged
        ResizeDgvAsync(dgvAdvaloremRateB2)
    End Sub

    Private Sub m_B2SpecificListBindSrc_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles m_B2SpecificListBindSrc.ListChanged
        ResizeDgvAsync(dgvSpecificRateB2)
    End Sub

    ' Mono's DataGridView adds and removes the rows of its bound list without RowsAdded and
    ' RowsRemoved, which fit A1's and A2's grids on Windows; A1's list, shown first, also when bound.
    Private Sub m_ServiceBindSrc_ListChanged(ByVal sender As Object, ByVal e As EventArgs) Handles m_ServiceBindSrc.ListChanged, dgvService.DataBindingComplete
        ' The parameter is EventArgs rather than ListChangedEventArgs so that one method can
        ' handle both ListChanged and the grid's DataBindingComplete.
        ResizeDgvAsync(dgvService)
    End Sub

    Private Sub m_ServiceExcemptionBindSrc_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles m_ServiceExcemptionBindSrc.ListChanged
        ResizeDgvAsync(dgvExcemptionNotifications)
    End Sub

    Private Sub m_ServiceAbatemantBindSrc_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles m_ServiceAbatemantBindSrc.ListChanged
        ResizeDgvAsync(dgvAbatementNotifications)
    End Sub

    Private Sub m_ServiceProvisionalOrderBindSrc_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles m_ServiceProvisionalOrderBindSrc.ListChanged
        ResizeDgvAsync(dgvProvisionalAssessment)
    End Sub

    Private Sub m_CChallanListBindSrc_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles m_CChallanListBindSrc.ListChanged
        ResizeDgvAsync(dgvC4Challans)
    End Sub

    Private Sub m_HChallanListBindSrc_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles m_HChallanListBindSrc.ListChanged
        ResizeDgvAsync(dgvHChallan)
    End Sub

    Private Sub m_HDocumentListBindSrc_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles m_HDocumentListBindSrc.ListChanged
        ResizeDgvAsync(dgvHDocument)
    End Sub

    ''' <summary>
    ''' Guards against re-entry: a call made while a pass is already running only sets
    ''' IsResizingAllGridsPending, and the running pass replays itself once at the end. For example,
    ''' three nested calls during one pass lead to exactly one extra pass, not three. Only these
    ''' seven grids are covered; the service, exemption, abatement and provisional-order grids are
    ''' refitted only through their own list events.
    ''' </summary>
    Private Sub ResizeAllGrids()
        If IsResizingAllGrids Then
            IsResizingAllGridsPending = True
            Return
        End If

        Try
            IsResizingAllGrids = True
            ResizeDgvAsync(dgvAdvaloremRateB1)
            ResizeDgvAsync(dgvSpecificRateB1)
            ResizeDgvAsync(dgvAdvaloremRateB2)
            ResizeDgvAsync(dgvSpecificRateB2)
            ResizeDgvAsync(dgvC4Challans)
            ResizeDgvAsync(dgvHDocument)
            ResizeDgvAsync(dgvHChallan)
        Catch ex As Exception
            Dim msg As String = "{1}: {0}Err: {2}{0}Stack: {3}"
            ' With a debugger the caption carries the stack trace and the OK/Cancel result is
            ' ignored; without one the user still sees a plain message, unlike most handlers in
            ' this form.
            If Debugger.IsAttached Then MessageBox.Show(String.Format(msg, Environment.NewLine, "ResizeAllGrids ", ex.Message, ex.StackTrace), _
                                                        "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop _
                                                        ) _
            Else MessageBox.Show("ResizeAllGrids " & ex.Message, _
                                                        "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Finally
            ' The running flag is cleared before the pending flag is checked, so the replayed call
            ' is not itself taken for a nested call and swallowed. The pending flag is cleared
            ' before the replay, so a request made during the replay starts one more pass.
            IsResizingAllGrids = False
            If IsResizingAllGridsPending Then
                IsResizingAllGridsPending = False
                ResizeAllGrids()
            End If
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Only a right-button release opens the calculation popup, and only while a return is loaded;
    ''' left clicks are left to the button's normal click handling.
    ''' </summary>
    Private Sub btnGenrateXml_MouseUp(sender As Object, e As MouseEventArgs) Handles btnGenrateXml.MouseUp
        If e.Button <> Windows.Forms.MouseButtons.Right Then Return
        If ST3Return Is Nothing Then Return
        ' Totals and the current service's payables are recalculated first, so the popup shows figures for the current data.
        ST3Return.CalculateTotalServicePayable()
        If CurrentServicePart IsNot Nothing Then CurrentServicePart.UpdatePayablesValues()
        ' The popup is anchored to btnGenrateXml at Point.Empty, after the recalculation above, so
        ' it reflects the totals just computed.
        CalculationInfoPopup1.Show(btnGenrateXml, Point.Empty)
    End Sub

    Private Sub m_ServiceBindSrc_CurrentChanged(sender As Object, e As EventArgs) Handles m_ServiceBindSrc.CurrentChanged
        ' Mono's grids move to the position their source had in the service left, past the end of
        ' a shorter list of the service picked; so each goes to its first row before the lists change.
        For Each b As BindingSource In {ServiceAbatemantBindSrc, ServiceExcemptionBindSrc, ServiceProvisionalOrderBindSrc, B1AdvaloremListBindSrc, B1SpecificListBindSrc, B2AdvaloremListBindSrc, B2SpecificListBindSrc}
            ' Sources that are still Nothing are skipped, so the reset cannot throw before every
            ' list is bound.
            If b IsNot Nothing Then b.Position = 0
        Next
        If ST3Return IsNot Nothing Then
            ' This local shadows the form member of the same name, so the handler neither reads
            ' nor updates the form's CurrentServicePart; it validates whatever service the binding
            ' source now points at.
            Dim CurrentServicePart As clsServicePart = TryCast(m_ServiceBindSrc.Current, clsServicePart)
            If CurrentServicePart IsNot Nothing Then
                ' Both calculators of the newly current service are validated before the totals
                ' are recalculated, so the total uses that service's refreshed figures.
                CurrentServicePart.ProviderCalculator.Validate()
                CurrentServicePart.ReceiverCalculator.Validate()
            End If
            ST3Return.CalculateTotalServicePayable()
        End If
    End Sub

    ''' <summary>
    ''' Validates the newly current B1 part, then recalculates totals. ST3Return is not checked
    ''' here, so with no return loaded the call fails into the catch and is silent outside a
    ''' debugger.
    ''' </summary>
    Private Sub m_ProviderBindSrc_CurrentChanged(sender As Object, e As EventArgs) Handles m_ProviderBindSrc.CurrentChanged
        Try
            Dim CurrentServicePart As clsPartB1 = TryCast(m_ProviderBindSrc.Current, clsPartB1)
            If CurrentServicePart IsNot Nothing Then
                CurrentServicePart.Validate()
            End If
            ST3Return.CalculateTotalServicePayable()
        Catch ex As Exception
            Dim msg As String = "{1}: {0}Err: {2}{0}Stack: {3}"
            If Debugger.IsAttached Then MessageBox.Show(String.Format(msg, Environment.NewLine, "m_ProviderBindSrc_CurrentChanged ", ex.Message, ex.StackTrace), _
                                                        "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop _
                                                        )
        End Try
    End Sub

    ''' <summary>
    ''' Same as the provider handler, for the receiver list and clsPartB2 items.
    ''' </summary>
    Private Sub m_ReceiverBindSrc_CurrentChanged(sender As Object, e As EventArgs) Handles m_ReceiverBindSrc.CurrentChanged
        Try
            Dim CurrentServicePart As clsPartB2 = TryCast(m_ReceiverBindSrc.Current, clsPartB2)
            If CurrentServicePart IsNot Nothing Then
                CurrentServicePart.Validate()
            End If
            ST3Return.CalculateTotalServicePayable()
        Catch ex As Exception
            Dim msg As String = "{1}: {0}Err: {2}{0}Stack: {3}"
            If Debugger.IsAttached Then MessageBox.Show(String.Format(msg, Environment.NewLine, "m_ReceiverBindSrc_CurrentChanged ", ex.Message, ex.StackTrace), _
                                                        "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop _
                                                        )
        End Try
    End Sub

    ''' <summary>
    ''' Recalculates only when the list has a current item, so emptying the A10_1 list triggers no
    ''' recalculation from here.
    ''' </summary>
    Private Sub m_A10_1ListBindSrc_CurrentChanged(sender As Object, e As EventArgs) Handles m_A10_1ListBindSrc.CurrentChanged
        Try
            If m_A10_1ListBindSrc.Current IsNot Nothing Then
                ST3Return.CalculateTotalServicePayable()
            End If
        Catch ex As Exception
            Dim msg As String = "{1}: {0}Err: {2}{0}Stack: {3}"
            If Debugger.IsAttached Then MessageBox.Show(String.Format(msg, Environment.NewLine, "m_A10_1ListBindSrc_CurrentChanged ", ex.Message, ex.StackTrace), _
                                                        "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop _
                                                        )
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as the A10_1 handler: no current item, no recalculation.
    ''' </summary>
    Private Sub m_A10_2ListBindSrc_CurrentChanged(sender As Object, e As EventArgs) Handles m_A10_2ListBindSrc.CurrentChanged
        Try
            If m_A10_2ListBindSrc.Current IsNot Nothing Then
                ST3Return.CalculateTotalServicePayable()
            End If
        Catch ex As Exception
            Dim msg As String = "{1}: {0}Err: {2}{0}Stack: {3}"
            If Debugger.IsAttached Then MessageBox.Show(String.Format(msg, Environment.NewLine, "m_A10_2ListBindSrc_CurrentChanged ", ex.Message, ex.StackTrace), _
                                                        "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop _
                                                        )
        End Try
    End Sub

    ''' <summary>
    ''' The part C to F handlers only validate the newly current item; unlike the service, provider,
    ''' receiver and A10 handlers they never call CalculateTotalServicePayable. A current item of
    ''' another type fails TryCast and is skipped.
    ''' </summary>
    Private Sub m_PartCBindSrc_CurrentChanged(sender As Object, e As EventArgs) Handles m_PartCBindSrc.CurrentChanged
        Try
            Dim CurrentServicePart As clsPartC = TryCast(m_PartCBindSrc.Current, clsPartC)
            If CurrentServicePart IsNot Nothing Then
                CurrentServicePart.Validate()
            End If
        Catch ex As Exception
            Dim msg As String = "{1}: {0}Err: {2}{0}Stack: {3}"
            If Debugger.IsAttached Then MessageBox.Show(String.Format(msg, Environment.NewLine, "m_PartCBindSrc_CurrentChanged ", ex.Message, ex.StackTrace), _
                                                        "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop _
                                                        )
        End Try
    End Sub

    ''' <summary>
    ''' Same validate-only pattern as part C, for clsPartD items.
    ''' </summary>
    Private Sub m_PartDBindSrc_CurrentChanged(sender As Object, e As EventArgs) Handles m_PartDBindSrc.CurrentChanged
        Try
            Dim CurrentServicePart As clsPartD = TryCast(m_PartDBindSrc.Current, clsPartD)
            If CurrentServicePart IsNot Nothing Then
                CurrentServicePart.Validate()
            End If
        Catch ex As Exception
            Dim msg As String = "{1}: {0}Err: {2}{0}Stack: {3}"
            If Debugger.IsAttached Then MessageBox.Show(String.Format(msg, Environment.NewLine, "m_PartDBindSrc_CurrentChanged ", ex.Message, ex.StackTrace), _
                                                        "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop _
                                                        )
        End Try
    End Sub

    ''' <summary>
    ''' Same validate-only pattern, for clsPartE items; errors appear only under a debugger.
    ''' </summary>
    Private Sub m_PartEBindSrc_CurrentChanged(sender As Object, e As EventArgs) Handles m_PartEBindSrc.CurrentChanged
        Try
            Dim CurrentServicePart As clsPartE = TryCast(m_PartEBindSrc.Current, clsPartE)
            If CurrentServicePart IsNot Nothing Then
                CurrentServicePart.Validate()
            End If
        Catch ex As Exception
            Dim msg As String = "{1}: {0}Err: {2}{0}Stack: {3}"
            If Debugger.IsAttached Then MessageBox.Show(String.Format(msg, Environment.NewLine, "m_PartEBindSrc_CurrentChanged ", ex.Message, ex.StackTrace), _
                                                        "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop _
                                                        )
        End Try
    End Sub

    ''' <summary>
    ''' Last of the part handlers: it validates the current clsPartF item, leaves totals alone, and
    ''' reports errors only when a debugger is attached.
    ''' </summary>
    Private Sub m_PartFBindSrc_CurrentChanged(sender As Object, e As EventArgs) Handles m_PartFBindSrc.CurrentChanged
        Try
            Dim CurrentServicePart As clsPartF = TryCast(m_PartFBindSrc.Current, clsPartF)
            If CurrentServicePart IsNot Nothing Then
                CurrentServicePart.Validate()
            End If
        Catch ex As Exception
            Dim msg As String = "{1}: {0}Err: {2}{0}Stack: {3}"
            If Debugger.IsAttached Then MessageBox.Show(String.Format(msg, Environment.NewLine, "m_PartFBindSrc_CurrentChanged ", ex.Message, ex.StackTrace), _
                                                        "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop _
                                                        )
        End Try
    End Sub

End Class

' Wires the event handlers for the ST3 return form's check boxes, hover panel and grid context
' menus. Middle clicks on the part B check boxes show a message box that lists the current service
' part's provider and receiver calculator settings. A middle press on the part D boxes totals
' every service part into a tooltip report. The two context menus pick the grid that an add,
' remove or reset acts on from the Name of the control that opened them, and their Opening
' handlers set which items are enabled before any Click handler runs. CurrentServicePart and
' ST3Return are read here but never assigned.
Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its BackColor is the colour SecretPanel returns to when the pointer leaves, so the panel
    ''' matches the button strip.
    ''' </summary>
    Friend WithEvents TableLayoutPanelButtons As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' Nothing shows it apart from the strip until it is hovered; the enter and leave handlers
    ''' below switch its background between orange and the button strip's colour.
    ''' </summary>
    Friend WithEvents SecretPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' One tooltip shared by chkPartD and chkPartDA; the part D handlers set its text for each
    ''' control and clear it with an empty string.
    ''' </summary>
    Friend WithEvents ToolTipMisc As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' GridContextMenuStrip1_Opening enables Remove every time the menu opens, then may disable it
    ''' for a grid with no current cell.
    ''' </summary>
    Friend WithEvents RemoveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Left enabled on every opening of GridContextMenuStrip1; for the H grids its click only shows
    ''' a hint.
    ''' </summary>
    Friend WithEvents AddNewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' AddRow and RemoveRow belong to HGridContextMenuStrip. Its Opening handler always enables
    ''' AddRow, and enables RemoveRow only when the source grid has a current cell.
    ''' </summary>
    Friend WithEvents AddRowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveRowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

#Region "Part B1 All events"
    ''' <summary>
    ''' A middle click shows the provider and receiver settings of the current service part; other
    ''' buttons do nothing.
    ''' </summary>
    Private Sub chkPartB1_MouseUp(sender As Object, e As MouseEventArgs) Handles chkPartB1.MouseUp
        ' Any exception, such as a calculator on the current part being Nothing, is caught and
        ' shown with the prefix B1 Deb.
        Try
            ' Only a middle release builds the report; left and right releases pass through
            ' without any popup.
            If e.Button = MouseButtons.Middle Then
                ' The report is built line by line in a StringBuilder and shown once, so a single
                ' message box carries both the provider block and the receiver block.
                Dim sB As New System.Text.StringBuilder
                If CurrentServicePart IsNot Nothing Then
                    sB.AppendLine(String.Format("------Service Provider B1------"))
                    sB.AppendLine(String.Format("Service SubClause : {0}", CurrentServicePart.SubClause))
                    sB.AppendLine(String.Format("------Percents------"))
                    sB.AppendLine(String.Format("Is Provider : {0}", CurrentServicePart.ProviderCalculator.IsProvider))
                    sB.AppendLine(String.Format("Is Provider ReverseCharge : {0}", CurrentServicePart.ProviderCalculator.IsProviderPartialReverseCharge))
                    sB.AppendLine(String.Format("------Percents------"))
                    sB.AppendLine(String.Format("Reverse % : {0}", CurrentServicePart.ProviderCalculator.ProviderReverseChargePercentage))
                    sB.AppendLine(String.Format("Abate % : {0}", CurrentServicePart.ProviderCalculator.AbatementPercentage))
                    sB.AppendLine(String.Format("------Settings------"))
                    sB.AppendLine(String.Format("Calc Reverse : {0}", CurrentServicePart.ProviderCalculator.AutoCalcReverseCharge))
                    sB.AppendLine(String.Format("Calc Abate   : {0}", CurrentServicePart.ProviderCalculator.AutoCalcAbatement))
                    sB.AppendLine(String.Format("Calc ServPay : {0}", CurrentServicePart.ProviderCalculator.AutoCalcSTPayable))
                    sB.AppendLine(String.Format("Calc EduCess : {0}", CurrentServicePart.ProviderCalculator.AutoCalcEduCessPayable))
                    sB.AppendLine(String.Format("Calc SHECess : {0}", CurrentServicePart.ProviderCalculator.AutoCalcSHECPayable))
                    sB.AppendLine(String.Format("------End------"))

                    ' The receiver block follows the provider block field for field but reads
                    ' ReceiverCalculator, so the two sets of settings can be compared line against
                    ' line.
                    sB.AppendLine(String.Format("------Service Receiver B2------"))
                    sB.AppendLine(String.Format("Service SubClause : {0}", CurrentServicePart.SubClause))
                    sB.AppendLine(String.Format("------Percents------"))
                    sB.AppendLine(String.Format("Is Receiver : {0}", CurrentServicePart.ReceiverCalculator.IsReceiver))
                    sB.AppendLine(String.Format("Is Receiver ReverseCharge : {0}", CurrentServicePart.ReceiverCalculator.IsProviderPartialReverseCharge))
                    sB.AppendLine(String.Format("------Percents------"))
                    sB.AppendLine(String.Format("Reverse % : {0}", CurrentServicePart.ReceiverCalculator.ProviderReverseChargePercentage))
                    sB.AppendLine(String.Format("Abate % : {0}", CurrentServicePart.ReceiverCalculator.AbatementPercentage))
                    sB.AppendLine(String.Format("------Settings------"))
                    sB.AppendLine(String.Format("Calc Reverse : {0}", CurrentServicePart.ReceiverCalculator.AutoCalcReverseCharge))
                    sB.AppendLine(String.Format("Calc Abate   : {0}", CurrentServicePart.ReceiverCalculator.AutoCalcAbatement))
                    sB.AppendLine(String.Format("Calc ServPay : {0}", CurrentServicePart.ReceiverCalculator.AutoCalcSTPayable))
                    sB.AppendLine(String.Format("Calc EduCess : {0}", CurrentServicePart.ReceiverCalculator.AutoCalcEduCessPayable))
                    sB.AppendLine(String.Format("Calc SHECess : {0}", CurrentServicePart.ReceiverCalculator.AutoCalcSHECPayable))
                    sB.AppendLine(String.Format("------End------"))

                    ' The message box is modal, so the form waits until it is dismissed; the Error
                    ' icon and the DEBUG MODE: caption only affect how it looks.
                    MessageBox.Show(sB.ToString, "DEBUG MODE:", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    ' Shown in place of the report when CurrentServicePart is Nothing, so a middle
                    ' click always gives some feedback.
                    MessageBox.Show("Nothing !!!!!!", "DEBUG MODE:", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("B1 Deb" & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region
#Region "Part B2 All events"
    ''' <summary>
    ''' A middle release on the part B2 box gives the same two-block report as chkPartB1. The only
    ''' difference is the B2 Deb prefix used when an exception is caught.
    ''' </summary>
    Private Sub chkPartB2_MouseUp(sender As Object, e As MouseEventArgs) Handles chkPartB2.MouseUp
        Try
            If e.Button = MouseButtons.Middle Then
                Dim sB As New System.Text.StringBuilder
                If CurrentServicePart IsNot Nothing Then
                    ' The provider block comes first, then the receiver block, in the same order
                    ' as the B1 handler, so both boxes give identical text.
                    sB.AppendLine(String.Format("------Service Provider B1------"))
                    sB.AppendLine(String.Format("Service SubClause : {0}", CurrentServicePart.SubClause))
                    sB.AppendLine(String.Format("------Percents------"))
                    sB.AppendLine(String.Format("Is Provider : {0}", CurrentServicePart.ProviderCalculator.IsProvider))
                    sB.AppendLine(String.Format("Is Provider ReverseCharge : {0}", CurrentServicePart.ProviderCalculator.IsProviderPartialReverseCharge))
                    sB.AppendLine(String.Format("------Percents------"))
                    sB.AppendLine(String.Format("Reverse % : {0}", CurrentServicePart.ProviderCalculator.ProviderReverseChargePercentage))
                    sB.AppendLine(String.Format("Abate % : {0}", CurrentServicePart.ProviderCalculator.AbatementPercentage))
                    sB.AppendLine(String.Format("------Settings------"))
                    sB.AppendLine(String.Format("Calc Reverse : {0}", CurrentServicePart.ProviderCalculator.AutoCalcReverseCharge))
                    sB.AppendLine(String.Format("Calc Abate   : {0}", CurrentServicePart.ProviderCalculator.AutoCalcAbatement))
                    sB.AppendLine(String.Format("Calc ServPay : {0}", CurrentServicePart.ProviderCalculator.AutoCalcSTPayable))
                    sB.AppendLine(String.Format("Calc EduCess : {0}", CurrentServicePart.ProviderCalculator.AutoCalcEduCessPayable))
                    sB.AppendLine(String.Format("Calc SHECess : {0}", CurrentServicePart.ProviderCalculator.AutoCalcSHECPayable))
                    sB.AppendLine(String.Format("------End------"))

                    sB.AppendLine(String.Format("------Service Receiver B2------"))
                    sB.AppendLine(String.Format("Service SubClause : {0}", CurrentServicePart.SubClause))
                    sB.AppendLine(String.Format("------Percents------"))
                    sB.AppendLine(String.Format("Is Receiver : {0}", CurrentServicePart.ReceiverCalculator.IsReceiver))
                    sB.AppendLine(String.Format("Is Receiver ReverseCharge : {0}", CurrentServicePart.ReceiverCalculator.IsProviderPartialReverseCharge))
                    sB.AppendLine(String.Format("------Percents------"))
                    sB.AppendLine(String.Format("Reverse % : {0}", CurrentServicePart.ReceiverCalculator.ProviderReverseChargePercentage))
                    sB.AppendLine(String.Format("Abate % : {0}", CurrentServicePart.ReceiverCalculator.AbatementPercentage))
                    sB.AppendLine(String.Format("------Settings------"))
                    sB.AppendLine(String.Format("Calc Reverse : {0}", CurrentServicePart.ReceiverCalculator.AutoCalcReverseCharge))
                    sB.AppendLine(String.Format("Calc Abate   : {0}", CurrentServicePart.ReceiverCalculator.AutoCalcAbatement))
                    sB.AppendLine(String.Format("Calc ServPay : {0}", CurrentServicePart.ReceiverCalculator.AutoCalcSTPayable))
                    sB.AppendLine(String.Format("Calc EduCess : {0}", CurrentServicePart.ReceiverCalculator.AutoCalcEduCessPayable))
                    sB.AppendLine(String.Format("Calc SHECess : {0}", CurrentServicePart.ReceiverCalculator.AutoCalcSHECPayable))
                    sB.AppendLine(String.Format("------End------"))


                    MessageBox.Show(sB.ToString, "DEBUG MODE:", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    MessageBox.Show("Nothing !!!!!!", "DEBUG MODE:", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        Catch ex As Exception
            ' The caught message is prefixed with B2 Deb and a space so it can be told apart from
            ' the B1 handler's message.
            MessageBox.Show("B2 Deb " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Handles middle clicks on both chkPartD and chkPartDA, and sets the tooltip on the
    ''' checkbox that was clicked.
    ''' </summary>
    Private Sub chkPartD_MouseDown(sender As Object, e As MouseEventArgs) Handles chkPartD.MouseDown, chkPartDA.MouseDown
        Try
            ' The report needs a middle press, a loaded return and at least one service part.
            ' AndAlso stops ServicePart from being read when ST3Return is Nothing. In every other
            ' case the else branch clears the tooltip, so an old report does not linger.
            If e.Button = MouseButtons.Middle AndAlso ST3Return IsNot Nothing AndAlso ST3Return.ServicePart.Count > 0 Then
                ' Collects one row per calculator total into three lists (service tax, education
                ' cess and SHE cess), which Report then lays out.
                Dim IstaxDtls As New clsServiceDetails
                ' MaxCol tracks the widest formatted total across all rows, so every number can be
                ' printed in one aligned column.
                Dim MaxCol As Integer = 0
                Dim currentTaxCol As Integer = 0
                Dim taxPart As clsReturnRow

                ' Each service part adds six rows: provider service tax, education cess and SHE
                ' cess, then the same three for the receiver. With two parts, each of the three
                ' lists ends with four rows, in the order provider, receiver, provider, receiver.
                For Each servicePart As clsServicePart In ST3Return.ServicePart
                    taxPart = New clsReturnRow
                    ' Only the service-tax rows get an Info label; the cess rows that follow are
                    ' added with Info left as constructed.
                    taxPart.Info = "Provider " & servicePart.SubClause
                    ' The new row is passed to the total call and then stored. The returned total
                    ' is formatted with N0 only to measure its width: under a culture that groups
                    ' with commas, 1234567 becomes 1,234,567, which is nine characters.
                    currentTaxCol = servicePart.ProviderCalculator.TotalServiceTaxPayable(taxPart).ToString("N0").Length
                    IstaxDtls.STPayables.Add(taxPart)
                    If currentTaxCol > MaxCol Then
                        MaxCol = currentTaxCol
                    End If

                    ' A new row object is created before each call, so no two list entries share
                    ' an instance.
                    taxPart = New clsReturnRow
                    currentTaxCol = servicePart.ProviderCalculator.TotalEduCessTaxPayable(taxPart).ToString("N0").Length
                    IstaxDtls.EduCessPayables.Add(taxPart)
                    If currentTaxCol > MaxCol Then
                        MaxCol = currentTaxCol
                    End If

                    taxPart = New clsReturnRow
                    currentTaxCol = servicePart.ProviderCalculator.TotalSHECessTaxPayable(taxPart).ToString("N0").Length
                    IstaxDtls.SHECessPayables.Add(taxPart)
                    If currentTaxCol > MaxCol Then
                        MaxCol = currentTaxCol
                    End If

                    taxPart = New clsReturnRow
                    ' The receiver rows repeat the provider pattern against ReceiverCalculator.
                    taxPart.Info = "Receiver " & servicePart.SubClause
                    currentTaxCol = servicePart.ReceiverCalculator.TotalServiceTaxPayable(taxPart).ToString("N0").Length
                    IstaxDtls.STPayables.Add(taxPart)
                    If currentTaxCol > MaxCol Then
                        MaxCol = currentTaxCol
                    End If

                    taxPart = New clsReturnRow
                    currentTaxCol = servicePart.ReceiverCalculator.TotalEduCessTaxPayable(taxPart).ToString("N0").Length
                    IstaxDtls.EduCessPayables.Add(taxPart)
                    If currentTaxCol > MaxCol Then
                        MaxCol = currentTaxCol
                    End If

                    taxPart = New clsReturnRow
                    currentTaxCol = servicePart.ReceiverCalculator.TotalSHECessTaxPayable(taxPart).ToString("N0").Length
                    IstaxDtls.SHECessPayables.Add(taxPart)
                    If currentTaxCol > MaxCol Then
                        MaxCol = currentTaxCol
                    End If


                Next

                ' Adds one character of padding: if the widest total was 1,234,567, MaxCol is 9
                ' and ColumnWidth is 10.
                IstaxDtls.ColumnWidth = MaxCol + 1
                ' Report is called only after every row has been added and ColumnWidth has been
                ' set, and ReportString is read only after Report has run.
                IstaxDtls.Report()

                ' sender is whichever of chkPartD or chkPartDA was pressed, so the tooltip
                ' attaches to that box alone.
                ToolTipMisc.SetToolTip(DirectCast(sender, Control), IstaxDtls.ReportString)
            Else
                ' An empty text removes the tooltip from this control.
                ToolTipMisc.SetToolTip(DirectCast(sender, Control), "")
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Clearing on leave means the report shows only on a box that was just middle-pressed; the
    ''' next hover needs a new middle press.
    ''' </summary>
    Private Sub chkPartD_MouseLeave(sender As Object, e As System.EventArgs) Handles chkPartD.MouseLeave, chkPartDA.MouseLeave
        ToolTipMisc.SetToolTip(DirectCast(sender, Control), "")
    End Sub

    Private Sub SecretPanel_MouseEnter(sender As Object, e As System.EventArgs) Handles SecretPanel.MouseEnter
        ' Orange marks the panel while the pointer is over it.
        SecretPanel.BackColor = Color.FromKnownColor(KnownColor.Orange)
    End Sub

    Private Sub SecretPanel_MouseLeave(sender As Object, e As System.EventArgs) Handles SecretPanel.MouseLeave
        ' Restores the button strip's background instead of a fixed colour, so the panel blends
        ' back in even if that strip's colour changes.
        SecretPanel.BackColor = TableLayoutPanelButtons.BackColor
    End Sub

    ''' <summary>
    ''' Passes True to GENERATE_XML; this is the only call to it in this file.
    ''' </summary>
    Private Sub GenerateXmlWithoutValidationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GenerateXmlWithoutValidationToolStripMenuItem.Click
        GENERATE_XML(True)
    End Sub

    Private Sub GridContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles GridContextMenuStrip1.Opening
        Try
            ' Both items are re-enabled first because many grids share this menu and an earlier
            ' opening may have disabled Remove.
            AddNewToolStripMenuItem.Enabled = True
            RemoveToolStripMenuItem.Enabled = True
            ' SourceControl is the control the menu was opened on; when it is Nothing, both items
            ' stay enabled.
            If (TryCast(sender, ContextMenuStrip).SourceControl IsNot Nothing) Then
                ' Grids are matched by Name, so each grid needs a distinct Name. A source control
                ' that is not listed keeps both items enabled.
                Select Case TryCast(sender, ContextMenuStrip).SourceControl.Name
                    Case dgvService.Name
                        ' With no current cell, Remove has nothing to act on and is disabled. Each
                        ' case below repeats this test for its own grid.
                        If dgvService.CurrentCell Is Nothing Then
                            RemoveToolStripMenuItem.Enabled = False
                        Else
                            RemoveToolStripMenuItem.Enabled = True
                        End If
                    Case dgvExcemptionNotifications.Name
                        If dgvExcemptionNotifications.CurrentCell Is Nothing Then
                            RemoveToolStripMenuItem.Enabled = False
                        Else
                            RemoveToolStripMenuItem.Enabled = True
                        End If
                    Case dgvAbatementNotifications.Name
                        If dgvAbatementNotifications.CurrentCell Is Nothing Then
                            RemoveToolStripMenuItem.Enabled = False
                        Else
                            RemoveToolStripMenuItem.Enabled = True
                        End If
                    Case dgvAdvaloremRateB1.Name
                        If dgvAdvaloremRateB1.CurrentCell Is Nothing Then
                            RemoveToolStripMenuItem.Enabled = False
                        Else
                            RemoveToolStripMenuItem.Enabled = True
                        End If
                    Case dgvAdvaloremRateB2.Name
                        If dgvAdvaloremRateB2.CurrentCell Is Nothing Then
                            RemoveToolStripMenuItem.Enabled = False
                        Else
                            RemoveToolStripMenuItem.Enabled = True
                        End If
                    Case dgvSpecificRateB1.Name
                        If dgvSpecificRateB1.CurrentCell Is Nothing Then
                            RemoveToolStripMenuItem.Enabled = False
                        Else
                            RemoveToolStripMenuItem.Enabled = True
                        End If
                    Case dgvSpecificRateB2.Name
                        If dgvSpecificRateB2.CurrentCell Is Nothing Then
                            RemoveToolStripMenuItem.Enabled = False
                        Else
                            RemoveToolStripMenuItem.Enabled = True
                        End If

                    Case dgvC4Challans.Name
                        If dgvC4Challans.CurrentCell Is Nothing Then
                            RemoveToolStripMenuItem.Enabled = False
                        Else
                            RemoveToolStripMenuItem.Enabled = True
                        End If
                    Case dgvHChallan.Name
                        If dgvHChallan.CurrentCell Is Nothing Then
                            RemoveToolStripMenuItem.Enabled = False
                        Else
                            RemoveToolStripMenuItem.Enabled = True
                        End If
                    Case dgvHDocument.Name
                        If dgvHDocument.CurrentCell Is Nothing Then
                            RemoveToolStripMenuItem.Enabled = False
                        Else
                            RemoveToolStripMenuItem.Enabled = True
                        End If
                End Select
            End If

        Catch ex As Exception
            ' Errors are shown with an Information icon and the caption eMsg, the same format the
            ' other menu handlers use.
            MessageBox.Show(" " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub AddNewToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AddNewToolStripMenuItem.Click
        Try
            ' Checks that the item sits in a ContextMenuStrip before casting, so a click from any
            ' other parent falls through and does nothing.
            If (TypeOf (sender) Is ToolStripMenuItem) AndAlso (TryCast(sender, ToolStripMenuItem).GetCurrentParent IsNot Nothing AndAlso TypeOf (TryCast(sender, ToolStripMenuItem).GetCurrentParent) Is ContextMenuStrip) Then
                ' SourceControl names the grid that was right-clicked, and the Select sends the
                ' add to that grid's own row routine.
                Dim ctrlName As String = CType(TryCast(sender, ToolStripMenuItem).GetCurrentParent, ContextMenuStrip).SourceControl.Name
                Select Case ctrlName

                    Case dgvService.Name
                        ADD_ROW_ServiveGrid()

                    Case dgvExcemptionNotifications.Name
                        ADD_ROW_ExcempGrid()
                    Case dgvAbatementNotifications.Name
                        ADD_ROW_AbateGrid()
                    Case dgvC4Challans.Name
                        ADD_ROW_CChallanGrid()
                    Case dgvAdvaloremRateB1.Name, dgvAdvaloremRateB2.Name

                    Case dgvSpecificRateB1.Name, dgvSpecificRateB2.Name

                    ' No row is added for these grids. The user is told to type into the list
                    ' cells, and only when a service part is current.
                    Case dgvHChallan.Name, dgvHDocument.Name
                        If CurrentServicePart IsNot Nothing Then
                            MessageBox.Show("Please type the values in the list cells.", "Add Row", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(" " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub RemoveToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RemoveToolStripMenuItem.Click
        Try
            ' Uses the same parent check as the add handler, so only a click from within a
            ' ContextMenuStrip reaches the routing below.
            If (TypeOf (sender) Is ToolStripMenuItem) AndAlso (TryCast(sender, ToolStripMenuItem).GetCurrentParent IsNot Nothing AndAlso TypeOf (TryCast(sender, ToolStripMenuItem).GetCurrentParent) Is ContextMenuStrip) Then
                Dim ctrlName As String = CType(TryCast(sender, ToolStripMenuItem).GetCurrentParent, ContextMenuStrip).SourceControl.Name
                Select Case ctrlName
                    ' The service, exemption, abatement and C4 challan grids hand off to their own
                    ' REMOVE_ROW routines; the C4 call passes False.
                    Case dgvService.Name
                        REMOVE_ROW_ServiveGrid()

                    Case dgvExcemptionNotifications.Name
                        REMOVE_ROW_ExcempGrid()
                    Case dgvAbatementNotifications.Name
                        REMOVE_ROW_AbateGrid()
                    Case dgvAdvaloremRateB1.Name
                        ' Nothing is removed unless the grid has a current row.
                        If dgvAdvaloremRateB1.CurrentRow IsNot Nothing Then
                            ' If no row is selected, the current row is selected first, so
                            ' SelectedRows holds at least that row when the deleting handler runs.
                            If dgvAdvaloremRateB1.SelectedRows.Count = 0 Then
                                dgvAdvaloremRateB1.CurrentRow.Selected = True
                            End If
                            ' The grid's UserDeletingRow handler is called directly as a plain
                            ' method, with a new cancel-args object built for the current row.
                            ProviderAdvaloremGrid_UserDeletingRow(dgvAdvaloremRateB1, New DataGridViewRowCancelEventArgs(dgvAdvaloremRateB1.CurrentRow))
                        End If
                    Case dgvAdvaloremRateB2.Name
                        If dgvAdvaloremRateB2.CurrentRow IsNot Nothing Then
                            If dgvAdvaloremRateB2.SelectedRows.Count = 0 Then
                                dgvAdvaloremRateB2.CurrentRow.Selected = True
                            End If
                            ' The B2 grids go to the Receiver handlers and the B1 grids to the
                            ' Provider handlers.
                            ReceiverAdvaloremGrid_UserDeletingRow(dgvAdvaloremRateB2, New DataGridViewRowCancelEventArgs(dgvAdvaloremRateB2.CurrentRow))
                        End If
                    Case dgvSpecificRateB1.Name
                        If dgvSpecificRateB1.CurrentRow IsNot Nothing Then
                            If dgvSpecificRateB1.SelectedRows.Count = 0 Then
                                dgvSpecificRateB1.CurrentRow.Selected = True
                            End If
                            ProviderSpecificGrid_UserDeletingRow(dgvSpecificRateB1, New DataGridViewRowCancelEventArgs(dgvSpecificRateB1.CurrentRow))
                        End If
                    Case dgvSpecificRateB2.Name
                        If dgvSpecificRateB2.CurrentRow IsNot Nothing Then
                            If dgvSpecificRateB2.SelectedRows.Count = 0 Then
                                dgvSpecificRateB2.CurrentRow.Selected = True
                            End If
                            ReceiverSpecificGrid_UserDeletingRow(dgvSpecificRateB2, New DataGridViewRowCancelEventArgs(dgvSpecificRateB2.CurrentRow))
                        End If

                    Case dgvC4Challans.Name
                        REMOVE_ROW_CChallanGrid(False)
                    Case dgvHChallan.Name
                        If dgvHChallan.CurrentRow IsNot Nothing Then
                            If dgvHChallan.SelectedRows.Count = 0 Then
                                dgvHChallan.CurrentRow.Selected = True
                            End If
                            ' The H grids follow the same select-then-call pattern, each with its
                            ' own handler.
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
            ' Validate runs after every remove, even when no case matched, so pending edits in the
            ' focused control go through validation.
            Me.Validate()
        Catch ex As Exception
            MessageBox.Show(" " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Acts only on dgvProvisionalAssessment; for any other source grid the click does nothing.
    ''' </summary>
    Private Sub ClearAllRowsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ClearAllRowsToolStripMenuItem.Click
        Try
            If (TypeOf (sender) Is ToolStripMenuItem) AndAlso (TryCast(sender, ToolStripMenuItem).GetCurrentParent IsNot Nothing AndAlso TypeOf (TryCast(sender, ToolStripMenuItem).GetCurrentParent) Is ContextMenuStrip) Then
                Dim ctrlName As String = CType(TryCast(sender, ToolStripMenuItem).GetCurrentParent, ContextMenuStrip).SourceControl.Name
                Select Case ctrlName
                    Case dgvProvisionalAssessment.Name
                        ' A CurrentCell that is set guarantees a CurrentRow, which the reset below
                        ' writes into.
                        If dgvProvisionalAssessment.CurrentCell IsNot Nothing Then
                            ' Only Yes resets; No and Cancel both leave the row unchanged.
                            If MessageBox.Show("Are you sure to set all rows to default values?", "Reset", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                                ' The current row's first cell becomes an empty string and its
                                ' second becomes 1 January 1900 at midnight; other rows and cells
                                ' are left as they are.
                                dgvProvisionalAssessment.CurrentRow.Cells(0).Value = String.Empty
                                dgvProvisionalAssessment.CurrentRow.Cells(1).Value = New Date(1900, 1, 1, 0, 0, 0)
                            End If
                        End If
                End Select

            End If
        Catch ex As Exception
            MessageBox.Show(" " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same enable-then-disable pattern as GridContextMenuStrip1_Opening, but for the two
    ''' H grids and their own pair of items.
    ''' </summary>
    Private Sub HGridContextMenuStrip_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles HGridContextMenuStrip.Opening
        Try
            AddRowToolStripMenuItem.Enabled = True
            RemoveRowToolStripMenuItem.Enabled = True

            If (TryCast(sender, ContextMenuStrip).SourceControl IsNot Nothing) Then
                Select Case TryCast(sender, ContextMenuStrip).SourceControl.Name
                    Case dgvHChallan.Name
                        ' RemoveRow is disabled when the grid has no current cell, because there
                        ' is then no row to remove.
                        If dgvHChallan.CurrentCell Is Nothing Then
                            RemoveRowToolStripMenuItem.Enabled = False
                        Else
                            RemoveRowToolStripMenuItem.Enabled = True
                        End If
                    Case dgvHDocument.Name
                        If dgvHDocument.CurrentCell Is Nothing Then
                            RemoveRowToolStripMenuItem.Enabled = False
                        Else
                            RemoveRowToolStripMenuItem.Enabled = True
                        End If
                End Select
            End If

        Catch ex As Exception
            MessageBox.Show(" " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' AddRow never inserts a row. For the H grids it only shows the typing hint, and only when a
    ''' service part is current.
    ''' </summary>
    Private Sub AddRowToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AddRowToolStripMenuItem.Click
        Try
            If (TypeOf (sender) Is ToolStripMenuItem) AndAlso (TryCast(sender, ToolStripMenuItem).GetCurrentParent IsNot Nothing AndAlso TypeOf (TryCast(sender, ToolStripMenuItem).GetCurrentParent) Is ContextMenuStrip) Then
                Dim ctrlName As String = CType(TryCast(sender, ToolStripMenuItem).GetCurrentParent, ContextMenuStrip).SourceControl.Name
                Select Case ctrlName
                    Case dgvHChallan.Name, dgvHDocument.Name
                        If CurrentServicePart IsNot Nothing Then
                            MessageBox.Show("Please type the values in the list cells.", "Add Row", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(" " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class

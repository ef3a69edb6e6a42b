' Masks the provider and receiver calculation tables depending on the service part that is current
' in the binding source, and shows that part's calculation explanation in a popup. Both the
' binding source's CurrentChanged event and the form becoming visible lead into
' AdjustMaskVisibility. That method labels both masks, collapses or expands row groups by the
' part's abatement and exemption lists, and then hides or raises each mask. Resize events keep
' each mask laid exactly over its table. The backing field m_ServiceBindSrc and the popup tip are
' shared across handlers.
Imports System.Data.SqlServerCe
Partial Public Class frmAbtCalculator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Setting this assigns the field that CurrentChanged is handled on, so the Handles clause
    ''' moves the event wiring to the new source.
    ''' </summary>
    Public Property ServiceBindSrc() As BindingSource
        Get
            Return Me.m_ServiceBindSrc
        End Get
        Set(ByVal value As BindingSource)
            Me.m_ServiceBindSrc = value
        End Set
    End Property


    Private Sub InfoButton_Click(sender As Object, e As EventArgs) Handles InfoButton.Click
        Try
            ' A missing source or an empty position means there is nothing to explain, so no popup
            ' opens.
            If ServiceBindSrc Is Nothing OrElse ServiceBindSrc.Current Is Nothing Then Return
            ' TryCast yields Nothing when the current item is not a clsServicePart, which skips
            ' the popup instead of throwing.
            Dim pSvc As clsServicePart = TryCast(ServiceBindSrc.Current, clsServicePart)

            If pSvc IsNot Nothing Then
                ' The same tip instance is reused on every click, so a second click updates the
                ' open popup instead of stacking new ones.
                Dim infoTost As frmInfo = tip
                infoTost.Text = String.Format("Explanation of Calculation [{0}]", Me.Text)
                infoTost.Owner = Me
                ' The anchor point is lblGrossB1's location converted to screen coordinates
                ' through the form, so the popup opens near the provider gross figures.
                infoTost.ShowHtml(pSvc.getNotHtmlInfo(), Me.PointToScreen(lblGrossB1.Location))
                infoTost.Show()
            End If
        Catch ex As Exception
            ' Errors are swallowed silently unless a debugger is attached; the same pattern is
            ' used in every handler here.
            If Debugger.IsAttached Then MessageBox.Show("Src:Info_Button_Click " + Environment.NewLine + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    Private Sub frmAbtCalculator_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            ' Masks are recomputed on show because the current service part may have changed while
            ' the form was hidden.
            AdjustMaskVisibility()
        End If
        ' Hiding the owned popup with the form keeps an explanation from lingering on screen.
        If Not Me.Visible AndAlso tip.Visible Then
            tip.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Resize and ClientSizeChanged are both handled so the mask follows the table however the tab
    ''' page's size changes.
    ''' </summary>
    Private Sub TabPageProvider_Resize(sender As Object, e As EventArgs) Handles TabPageProvider.Resize
        ResizeB1Mask()
    End Sub

    Private Sub TabPageProvider_ClientSizeChanged(sender As Object, e As EventArgs) Handles TabPageProvider.ClientSizeChanged
        ResizeB1Mask()
    End Sub


    Private Sub TabPageReceiver_ClientSizeChanged(sender As Object, e As EventArgs) Handles TabPageReceiver.ClientSizeChanged
        ResizeB2Mask()
    End Sub

    Private Sub TabPageReceiver_Resize(sender As Object, e As EventArgs) Handles TabPageReceiver.Resize
        ResizeB2Mask()
    End Sub

    Private Function ResizeB1Mask() As Boolean
        Try
            ' Copying Location only lines the mask up with the table when both share the same
            ' parent container.
            With Me.PanelB1Mask
                .Location = Me.TableLayoutPanelB1Calc.Location
                .Size = Me.TableLayoutPanelB1Calc.Size
            End With

        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("ResizeB1Mask: " + Environment.NewLine + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        ' Always returns True; a failure is reported only through the debugger message.
        Return True
    End Function

    Private Function ResizeB2Mask() As Boolean
        Try
            With Me.PanelB2Mask
                .Location = Me.TableLayoutPanelB2Calc.Location
                .Size = Me.TableLayoutPanelB2Calc.Size
            End With

        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("ResizeB2Mask: " + Environment.NewLine + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Return True
    End Function

    Private Sub m_ServiceBindSrc_CurrentChanged(sender As Object, e As EventArgs) Handles m_ServiceBindSrc.CurrentChanged
        AdjustMaskVisibility()
    End Sub

    Private Function AdjustMaskVisibility() As Boolean

        Try
            ' If the binding source itself is Nothing, reading Current throws; the Catch then
            ' returns False and leaves the masks unchanged.
            Dim pSvc As clsServicePart = TryCast(m_ServiceBindSrc.Current, clsServicePart)

            ' When no service part is current, labels, rows and masks keep their previous state
            ' and the method still returns True.
            If pSvc IsNot Nothing Then
                LabelB1Mask.Text = pSvc.ServiceName
                LabelB2Mask.Text = pSvc.ServiceName
                ' The mask is resized before deciding visibility so it already covers the table if
                ' it ends up shown.
                ResizeB1Mask()
                ' A provider part gets the full table and a hidden mask; any other part keeps the
                ' table covered by the labelled mask.
                If pSvc.ProviderCalculator.IsProvider Then
                    'maximize rows
                    With Me.TableLayoutPanelB1Calc
                        ' Rows 5 to 8 hold abatement content and row 9 holds the no-rows message.
                        ' With Count 0, rows 5 to 8 get Absolute height 0 and row 9 gets 23, so
                        ' only the message shows. With Count 1 or more, rows 5 to 8 AutoSize and
                        ' row 9 collapses to 0.
                        If pSvc.AbatementGridBindingList.Count >= 1 Then
                            LabelB1NoAbateRowsError.Visible = False
                            For i As Integer = 5 To 8
                                .RowStyles(i).SizeType = SizeType.AutoSize
                                .PerformLayout()
                            Next
                            .RowStyles(9).SizeType = SizeType.Absolute
                            .RowStyles(9).Height = 0.0!
                            .PerformLayout()
                        Else
                            LabelB1NoAbateRowsError.Visible = True
                            For i As Integer = 5 To 8
                                .RowStyles(i).SizeType = SizeType.Absolute
                                .RowStyles(i).Height = 0.0!
                                .PerformLayout()
                            Next
                            .RowStyles(9).SizeType = SizeType.Absolute
                            .RowStyles(9).Height = 23.0!
                            .PerformLayout()
                        End If
                        ' The exemption group works the same way with rows 10 to 16 for content
                        ' and row 17 for its message.
                        If pSvc.ExcemptionGridBindingList.Count >= 1 Then
                            LabelB1NoExcRowsError.Visible = False
                            For i As Integer = 10 To 16
                                .RowStyles(i).SizeType = SizeType.AutoSize
                                .PerformLayout()
                            Next
                            .RowStyles(17).SizeType = SizeType.Absolute
                            .RowStyles(17).Height = 0.0!
                            .PerformLayout()
                        Else
                            LabelB1NoExcRowsError.Visible = True
                            For i As Integer = 10 To 16
                                .RowStyles(i).SizeType = SizeType.Absolute
                                .RowStyles(i).Height = 0.0!
                                .PerformLayout()
                            Next
                            .RowStyles(17).SizeType = SizeType.Absolute
                            .RowStyles(17).Height = 23.0!
                            .PerformLayout()
                        End If
                    End With

                    ' Sending the mask back before hiding it keeps it beneath the table if
                    ' something else makes it visible again.
                    Me.PanelB1Mask.SendToBack()
                    Me.PanelB1Mask.Visible = False
                Else
                    ' BringToFront is needed after making the mask visible so it sits above the
                    ' table's controls in z-order.
                    Me.PanelB1Mask.Visible = True
                    Me.PanelB1Mask.BringToFront()
                End If
                ResizeB2Mask()
                ' The receiver table repeats the provider logic with the B2 controls, keyed on
                ' ReceiverCalculator.IsReceiver.
                If pSvc.ReceiverCalculator.IsReceiver Then
                    With Me.TableLayoutPanelB2Calc
                        'maximize rows
                        If pSvc.AbatementGridBindingList.Count >= 1 Then
                            LabelB2NoAbateRowsError.Visible = False
                            For i As Integer = 5 To 8
                                .RowStyles(i).SizeType = SizeType.AutoSize
                                .PerformLayout()
                            Next
                            .RowStyles(9).SizeType = SizeType.Absolute
                            .RowStyles(9).Height = 0.0!
                            .PerformLayout()
                        Else
                            LabelB2NoAbateRowsError.Visible = True
                            For i As Integer = 5 To 8
                                .RowStyles(i).SizeType = SizeType.Absolute
                                .RowStyles(i).Height = 0.0!
                                .PerformLayout()
                            Next
                            .RowStyles(9).SizeType = SizeType.Absolute
                            .RowStyles(9).Height = 23.0!
                            .PerformLayout()
                        End If
                        If pSvc.ExcemptionGridBindingList.Count >= 1 Then
                            LabelB2NoExcRowsError.Visible = False
                            For i As Integer = 10 To 16
                                .RowStyles(i).SizeType = SizeType.AutoSize
                                .PerformLayout()
                            Next
                            .RowStyles(17).SizeType = SizeType.Absolute
                            .RowStyles(17).Height = 0.0!
                            .PerformLayout()
                        Else
                            LabelB2NoExcRowsError.Visible = True
                            For i As Integer = 10 To 16
                                .RowStyles(i).SizeType = SizeType.Absolute
                                .RowStyles(i).Height = 0.0!
                                .PerformLayout()
                            Next
                            .RowStyles(17).SizeType = SizeType.Absolute
                            .RowStyles(17).Height = 23.0!
                            .PerformLayout()
                        End If
                    End With
                    Me.PanelB2Mask.SendToBack()
                    Me.PanelB2Mask.Visible = False
                Else
                    Me.PanelB2Mask.Visible = True
                    Me.PanelB2Mask.BringToFront()
                End If
            End If
            Return True
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("Src: AdjustMaskVisibility" + Environment.NewLine + ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' False tells the caller that the adjustment failed; both event handlers ignore the
            ' result.
            Return False
        End Try

    End Function

End Class

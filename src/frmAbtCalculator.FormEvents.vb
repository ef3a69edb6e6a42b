' A dialog that works on whichever clsServicePart ServiceBindSrc currently points to,
' recalculating and checking its abatement and exemption columns for Box 1 (tab 0, the provider
' side) and Box 2 (tab 1, the receiver side). Each recalculation path first calls the shadowed
' Validate so the cell still being edited is committed, then runs Recalculate before Validate for
' abatements and then for exemptions. The link labels pull provider or receiver values into the
' part. OK and the user's close button hide the form instead of disposing it, so one instance and
' its bindings are reused. The four grids are resized once at construction and again after each
' move or resize.
Partial Public Class frmAbtCalculator
    Inherits System.Windows.Forms.Form

#Region "Events"


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Setting DialogResult lets a ShowDialog caller read OK. Hide keeps the instance alive so
        ' it can be shown again.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Runs each time the form appears. Unlike the Validate button, it recalculates only the box on
    ''' the selected tab.
    ''' </summary>
    Private Sub frmAbtCalculator_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' With no current item, or an item that is not a clsServicePart, nothing is
            ' recalculated. AdjustMaskVisibility still runs.
            If ServiceBindSrc IsNot Nothing AndAlso ServiceBindSrc.Current IsNot Nothing Then
                Dim part As clsServicePart = TryCast(ServiceBindSrc.Current, clsServicePart)
                If part IsNot Nothing Then
                    ' Must come before the recalculations. Otherwise a value still being typed in
                    ' a grid cell would be left out of the totals.
                    Me.Validate()
                    If TabControl1.SelectedIndex = 0 Then
                        part.RecalculateAbateColsB1()
                        part.ValidateAbateCalculationsB1()
                        part.RecalculateExcemptionColsB1()
                        part.ValidateExcemptionCalculationsB1()
                    Else
                        part.RecalculateAbateColsB2()
                        part.ValidateAbateCalculationsB2()
                        part.RecalculateExcemptionColsB2()
                        part.ValidateExcemptionCalculationsB2()
                    End If
                End If
            End If

            AdjustMaskVisibility()
        Catch ex As Exception
            ' Only a debugging session sees the exception text. Users get a generic notice.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("Src:Validate_Button_Click " & System.Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("Error occurred while Validating " & System.Environment.NewLine, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub
    Private Sub frmAbtCalculator_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        ' Only a close started by the user is turned into a hide. Closes for other reasons, such
        ' as application exit, go ahead and dispose the form.
        If e.CloseReason = CloseReason.UserClosing Then
            ' To prevent form from closing when user click x
            e.Cancel = True
            Me.Hide()
        End If
    End Sub
    ''' <summary>
    ''' ResizeEnd fires once, when the user finishes a move or resize drag, so the grids are
    ''' refitted once rather than on every size change.
    ''' </summary>
    Private Sub frmAbtCalculator_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs)
        ResizeDgv(DataGridViewB1Abt)
        ResizeDgv(DataGridViewB1Exc)
        ResizeDgv(DataGridViewB2Abt)
        ResizeDgv(DataGridViewB2Exc)
    End Sub

#End Region

#Region "SubsAndFns"
    ''' <summary>
    ''' Any ShowTab value other than Receiver opens Box 1. The service is selected in every branch.
    ''' </summary>
    Friend Sub setInitialTabToShow(ByVal Tb As ShowTab, ByVal SelectedService As Object)
        ' Both the tab index and the combo selection are set, whichever tab is chosen.
        Try
            Select Case Tb
                Case ShowTab.Provider
                    Me.TabControl1.SelectedIndex = 0
                    Me.MouseWheelLessComboService.SelectedItem = SelectedService
                Case ShowTab.Receiver
                    Me.TabControl1.SelectedIndex = 1
                    Me.MouseWheelLessComboService.SelectedItem = SelectedService
                Case Else
                    Me.TabControl1.SelectedIndex = 0
                    Me.MouseWheelLessComboService.SelectedItem = SelectedService
            End Select
        Catch ex As Exception
            ' Outside a debugger, an exception here is swallowed without any message.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("Src: Calculator.setInitialTabToShow" & System.Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
        End Try
    End Sub

    ''' <summary>Commits the box being edited, which Mono's ContainerControl.Validate does not.</summary>
    Public Shadows Function Validate() As Boolean
        Return frmST3Return.CommitEdit(Me)
    End Function

#End Region

#Region "Events"
    ''' <summary>
    ''' Recalculates both boxes regardless of the selected tab. Box 1 is fully recalculated and
    ''' checked before Box 2 is started.
    ''' </summary>
    Private Sub Validate_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Validate_Button.Click
        Try
            If ServiceBindSrc IsNot Nothing AndAlso ServiceBindSrc.Current IsNot Nothing Then
                Dim part As clsServicePart = TryCast(ServiceBindSrc.Current, clsServicePart)
                If part IsNot Nothing Then
                    Me.Validate()
                    part.RecalculateAbateColsB1()
                    part.ValidateAbateCalculationsB1()
                    part.RecalculateExcemptionColsB1()
                    part.ValidateExcemptionCalculationsB1()

                    part.RecalculateAbateColsB2()
                    part.ValidateAbateCalculationsB2()
                    part.RecalculateExcemptionColsB2()
                    part.ValidateExcemptionCalculationsB2()

                    ' The 600 ms "Validated." tooltip and the mask refresh come only after all
                    ' eight calls finish without an exception.
                    ToolTipInfo.ToolTipTitle = "Validated"
                    ToolTipInfo.Show("Validated.", Validate_Button, 600)
                    AdjustMaskVisibility()
                End If
            End If
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("Src:Validate_Button_Click " & System.Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                ' Without a debugger, failure is reported in a 1900 ms tooltip on the button
                ' instead of a message box.
                ToolTipInfo.ToolTipTitle = "Validation failed"
                ToolTipInfo.Show("Error occurred while Validating " & Environment.NewLine, Me.Validate_Button, 1900)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Fetches provider abatements into the current part. Like the other fill links, it does
    ''' nothing without a current clsServicePart, and it reports errors only while a debugger is
    ''' attached.
    ''' </summary>
    Private Sub LinkLabelFillB1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelFillAbtB1.LinkClicked
        Try
            If ServiceBindSrc IsNot Nothing AndAlso ServiceBindSrc.Current IsNot Nothing Then
                Dim part As clsServicePart = TryCast(ServiceBindSrc.Current, clsServicePart)
                If part IsNot Nothing Then
                    part.FetchProviderAbatementsFromCalculator()
                End If
            End If
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("Src:LinkLabelFillB1_LinkClicked " & System.Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try

    End Sub

    Private Sub LinkLabelFillExcB1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelFillExcB1.LinkClicked
        Try
            If ServiceBindSrc IsNot Nothing AndAlso ServiceBindSrc.Current IsNot Nothing Then
                Dim part As clsServicePart = TryCast(ServiceBindSrc.Current, clsServicePart)
                If part IsNot Nothing Then
                    part.FetchProviderExcemptionsFromCalculator()
                End If
            End If
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("Src:LinkLabelFillExcB1_LinkClicked " & System.Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' The receiver-side (Box 2) counterpart of the Box 1 abatement fill link.
    ''' </summary>
    Private Sub LinkLabelFillAbtB2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelFillAbtB2.LinkClicked
        Try
            If ServiceBindSrc IsNot Nothing AndAlso ServiceBindSrc.Current IsNot Nothing Then
                Dim part As clsServicePart = TryCast(ServiceBindSrc.Current, clsServicePart)
                If part IsNot Nothing Then
                    part.FetchReceiverAbatementsFromCalculator()
                End If
            End If
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("Src:LinkLabelFillAbtB2_LinkClicked " & System.Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub
    Private Sub LinkLabelFillExcB2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelFillExcB2.LinkClicked
        Try
            If ServiceBindSrc IsNot Nothing AndAlso ServiceBindSrc.Current IsNot Nothing Then
                Dim part As clsServicePart = TryCast(ServiceBindSrc.Current, clsServicePart)
                If part IsNot Nothing Then
                    part.FetchReceiverExcemptionsFromCalculator()
                End If
            End If
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("Src:LinkLabelFillExcB2_LinkClicked " & System.Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub
#End Region

#Region "Designer"
#End Region

#Region "New"
    Sub New()
        InitializeComponent()
        AddHandler OK_Button.Click, AddressOf OK_Button_Click
        AddHandler Me.FormClosing, AddressOf frmAbtCalculator_FormClosing

        AddHandler Me.ResizeEnd, AddressOf frmAbtCalculator_ResizeEnd
        ' Sizes the grids once at startup, since ResizeEnd only fires after a user move or resize.
        ResizeDgv(DataGridViewB1Abt)
        ResizeDgv(DataGridViewB1Exc)
        ResizeDgv(DataGridViewB2Abt)
        ResizeDgv(DataGridViewB2Exc)

        ' The field initializer has already created this style before the constructor body runs,
        ' so it is not Nothing here. Red text on LavenderBlush stays the same when a cell is
        ' selected.
        ErrorDGViewAlternatingCellStyle.BackColor = Color.LavenderBlush
        ErrorDGViewAlternatingCellStyle.ForeColor = Color.Red
        ErrorDGViewAlternatingCellStyle.SelectionBackColor = Color.LavenderBlush
        ErrorDGViewAlternatingCellStyle.SelectionForeColor = Color.Red

    End Sub
#End Region

#Region "Property"
    Private ErrorDGViewAlternatingCellStyle As New DataGridViewCellStyle
    ''' <summary>
    ''' Defaults to False. The property only stores the value. Nothing in this class reads it.
    ''' </summary>
    Private _SemiTranspOnMove As Boolean = False
    Property SemiTranspOnMove As Boolean
        Get
            Return _SemiTranspOnMove
        End Get
        Set(ByVal value As Boolean)
            _SemiTranspOnMove = value
        End Set
    End Property
    ''' <summary>
    ''' A frmInfo instance is created together with each calculator form.
    ''' </summary>
    Private tip As New frmInfo
#End Region

End Class

' Connects the service section of the ST-3 return form to its data: one grid of services, three
' notification grids, the service pickers, and a set of list combos whose chosen text is stored in
' columns of the current service row. Every value binding points at ServiceBindSrc. The row
' selected in the grid or in any service combo is therefore the row that every bound combo, grid
' visibility and enabled state reflects. The choice lists come from separate per-column list
' sources. AddServiceBinding must run once after those sources exist, and it reports failure
' through a message box and a False result rather than by throwing.
Imports System.IO
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Resources
Imports EvsaTia.clsUtility
Imports System.Math

Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form
    Implements IST3Form

    ''' <summary>
    ''' Lists the rows of ServiceBindSrc, so selecting a row here moves the current service for
    ''' every control bound in AddServiceBinding.
    ''' </summary>
    Friend WithEvents dgvService As System.Windows.Forms.DataGridView
    Protected WithEvents dgvProvisionalAssessment As System.Windows.Forms.DataGridView
    Protected WithEvents cmbProvisionallyAssessed As EvsaTia.MouseWheelLessCombo
    Protected WithEvents dgvAbatementNotifications As System.Windows.Forms.DataGridView
    Protected WithEvents cmbAbatement As EvsaTia.MouseWheelLessCombo
    Protected WithEvents dgvExcemptionNotifications As System.Windows.Forms.DataGridView
    Protected WithEvents cmbPercRecipientReverseCharge As EvsaTia.MouseWheelLessCombo
    Protected WithEvents cmbReceiverPartialReverse As EvsaTia.MouseWheelLessCombo
    Protected WithEvents cmbProviderPartialReverse As EvsaTia.MouseWheelLessCombo
    Protected WithEvents cmbReceiverUnder68 As EvsaTia.MouseWheelLessCombo
    Protected WithEvents cmbProviderUnder68 As EvsaTia.MouseWheelLessCombo
    Protected WithEvents cmbPercProviderReverseCharge As EvsaTia.MouseWheelLessCombo
    Protected WithEvents cmbExcemption As EvsaTia.MouseWheelLessCombo
    Friend WithEvents AServiceMouseWheelLessCombo As EvsaTia.MouseWheelLessCombo
    ''' <summary>
    ''' These toolstrips are paired with the exemption, provisional-assessment and abatement grids,
    ''' and AddServiceBinding ties each one's Visible property to the same flag column as the grid
    ''' it belongs to.
    ''' </summary>
    Friend WithEvents ToolStripExcemp1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripExcemp2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripProAss2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripProAss1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripAbate2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripAbate1 As System.Windows.Forms.ToolStrip

#Region "ST-3/F Form Implementation"
    ''' <summary>
    ''' Returns True once all bindings are in place and False if any step throws; bindings added
    ''' before the failure stay attached, since nothing here removes them.
    ''' </summary>
    Private Function AddServiceBinding() As Boolean
        Try
            ' The four grids take their rows directly from their binding sources, so edits made in
            ' a grid go to that source.
            dgvService.DataSource = ServiceBindSrc
            dgvExcemptionNotifications.DataSource = ServiceExcemptionBindSrc
            dgvAbatementNotifications.DataSource = ServiceAbatemantBindSrc
            dgvProvisionalAssessment.DataSource = ServiceProvisionalOrderBindSrc

            ' Binds the form's own ServiceID property to the current service row, so the form sees
            ' the ID change whenever the position in ServiceBindSrc moves.
            Dim binding As New Binding("ServiceID", ServiceBindSrc, "ServiceID")
            Me.DataBindings.Add(binding)

            ' All three service combos share ServiceBindSrc and therefore its position, so picking
            ' a service in one selects it in the other two and in dgvService. DisplayMember is set
            ' before DataSource so the list shows ServiceName from the start.
            AServiceMouseWheelLessCombo.DisplayMember = "ServiceName"
            AServiceMouseWheelLessCombo.DataSource = ServiceBindSrc
            B1ServiceMouseWheelLessCombo.DisplayMember = "ServiceName"
            B1ServiceMouseWheelLessCombo.DataSource = ServiceBindSrc
            B2ServiceMouseWheelLessCombo.DisplayMember = "ServiceName"
            B2ServiceMouseWheelLessCombo.DataSource = ServiceBindSrc

            ' Each list combo follows the same pattern: DataSource supplies the choices, while
            ' Text is bound to a column of the current service row, so the chosen text is saved in
            ' that row. OnPropertyChanged writes the value back on every change instead of waiting
            ' for validation.
            cmbProviderUnder68.DataSource = A10_1ListBindSrc
            binding = New Binding("Text", ServiceBindSrc, "A10_1", False, DataSourceUpdateMode.OnPropertyChanged)
            cmbProviderUnder68.DataBindings.Add(binding)
            ' The A10_1 column also feeds the form's ProviderText property. That needs a second
            ' Binding object, because a Binding belongs to only one control's collection.
            binding = New Binding("ProviderText", ServiceBindSrc, "A10_1", False, DataSourceUpdateMode.OnPropertyChanged)
            Me.DataBindings.Add(binding)
            cmbReceiverUnder68.DataSource = A10_2ListBindSrc
            binding = New Binding("Text", ServiceBindSrc, "A10_2", False, DataSourceUpdateMode.OnPropertyChanged)
            cmbReceiverUnder68.DataBindings.Add(binding)
            binding = New Binding("ReceiverText", ServiceBindSrc, "A10_2", False, DataSourceUpdateMode.OnPropertyChanged)
            Me.DataBindings.Add(binding)
            cmbProviderPartialReverse.DataSource = A10_3ListBindSrc
            binding = New Binding("Text", ServiceBindSrc, "A10_3", False, DataSourceUpdateMode.OnPropertyChanged)
            cmbProviderPartialReverse.DataBindings.Add(binding)
            ' Enabled on the percentage combo follows a flag column of the current row, so a
            ' percentage can be picked only while that flag is true. This binding is attached
            ' before the combo receives its list source below.
            binding = New Binding("Enabled", ServiceBindSrc, "A10_5ListEnabled", False, DataSourceUpdateMode.OnPropertyChanged)
            cmbPercProviderReverseCharge.DataBindings.Add(binding)
            cmbReceiverPartialReverse.DataSource = A10_4ListBindSrc
            binding = New Binding("Text", ServiceBindSrc, "A10_4", False, DataSourceUpdateMode.OnPropertyChanged)
            cmbReceiverPartialReverse.DataBindings.Add(binding)
            binding = New Binding("Enabled", ServiceBindSrc, "A10_6ListEnabled", False, DataSourceUpdateMode.OnPropertyChanged)
            cmbPercRecipientReverseCharge.DataBindings.Add(binding)

            cmbPercProviderReverseCharge.DataSource = A10_5ListBindSrc
            ' This uses the short constructor, so formatting is off and the update mode is
            ' OnValidation. As a result, A10_5 and A10_6 reach the row only when the combo
            ' validates, for example when focus leaves it, unlike the columns above.
            binding = New Binding("Text", ServiceBindSrc, "A10_5")
            cmbPercProviderReverseCharge.DataBindings.Add(binding)

            cmbPercRecipientReverseCharge.DataSource = A10_6ListBindSrc
            binding = New Binding("Text", ServiceBindSrc, "A10_6")
            cmbPercRecipientReverseCharge.DataBindings.Add(binding)

            cmbExcemption.DataSource = A11_1ListBindSrc
            binding = New Binding("Text", ServiceBindSrc, "A11_1", False, DataSourceUpdateMode.OnPropertyChanged)
            cmbExcemption.DataBindings.Add(binding)
            ' The grid and both of its toolstrips each get their own Visible binding to
            ' A11_1ListEnabled, so all three appear or disappear together as the current row's
            ' flag changes. The abatement and provisional blocks below repeat this pattern with
            ' their own flag columns.
            binding = New Binding("Visible", ServiceBindSrc, "A11_1ListEnabled", False, DataSourceUpdateMode.OnPropertyChanged)
            dgvExcemptionNotifications.DataBindings.Add(binding)
            binding = New Binding("Visible", ServiceBindSrc, "A11_1ListEnabled", False, DataSourceUpdateMode.OnPropertyChanged)
            ToolStripExcemp1.DataBindings.Add(binding)
            binding = New Binding("Visible", ServiceBindSrc, "A11_1ListEnabled", False, DataSourceUpdateMode.OnPropertyChanged)
            ToolStripExcemp2.DataBindings.Add(binding)

            cmbAbatement.DataSource = A12_1ListBindSrc
            binding = New Binding("Text", ServiceBindSrc, "A12_1", False, DataSourceUpdateMode.OnPropertyChanged)
            cmbAbatement.DataBindings.Add(binding)
            binding = New Binding("Visible", ServiceBindSrc, "A12_1ListEnabled", False, DataSourceUpdateMode.OnPropertyChanged)
            dgvAbatementNotifications.DataBindings.Add(binding)
            binding = New Binding("Visible", ServiceBindSrc, "A12_1ListEnabled", False, DataSourceUpdateMode.OnPropertyChanged)
            ToolStripAbate1.DataBindings.Add(binding)
            binding = New Binding("Visible", ServiceBindSrc, "A12_1ListEnabled", False, DataSourceUpdateMode.OnPropertyChanged)
            ToolStripAbate2.DataBindings.Add(binding)

            cmbProvisionallyAssessed.DataSource = A13_1ListBindSrc
            binding = New Binding("Text", ServiceBindSrc, "A13_1", False, DataSourceUpdateMode.OnPropertyChanged)
            cmbProvisionallyAssessed.DataBindings.Add(binding)
            binding = New Binding("Visible", ServiceBindSrc, "A13_1ListEnabled", False, DataSourceUpdateMode.OnPropertyChanged)
            dgvProvisionalAssessment.DataBindings.Add(binding)
            binding = New Binding("Visible", ServiceBindSrc, "A13_1ListEnabled", False, DataSourceUpdateMode.OnPropertyChanged)
            ToolStripProAss1.DataBindings.Add(binding)
            binding = New Binding("Visible", ServiceBindSrc, "A13_1ListEnabled", False, DataSourceUpdateMode.OnPropertyChanged)
            ToolStripProAss2.DataBindings.Add(binding)
            Return True
        Catch ex As Exception
            ' With a debugger attached, the message also carries the stack trace and OK/Cancel
            ' buttons; otherwise only the exception message is shown. In both cases the button
            ' clicked is not read.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Add Service Binding ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Service SetValues " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' False tells the caller that binding setup is incomplete.
            Return False
        End Try
    End Function

#End Region

End Class

''' <summary>
''' Lets the user pick a service, from a combo box or a lookup dialog, and lists the exemption
''' notifications and serial numbers held for it. The constructor calls ReInitializeLukUp, which
''' loads fresh data, binds the services combo, builds the lookup form and keeps two copies of the
''' exemption data set. One copy stays complete and the other, bound to the two list boxes, is
''' emptied and refilled with the rows for the selected service ID. SOURCES_FILLED stays False
''' during setup so the combo's change event filters nothing before the data sets exist.
''' </summary>
Public Class frmNotifications

    Dim SOURCES_FILLED As Boolean = False

    Private _Data As clsST3Data
    Public Property Data() As clsST3Data
        Get
            Return _Data
        End Get
        Set(ByVal value As clsST3Data)
            _Data = value
        End Set
    End Property

    Private Sub ReInitializeLukUp()
        Try
            SOURCES_FILLED = False
            Data = New clsST3Data

            Dim TmpServiceTable As DataTable = Data.ServiceTable.Copy()

            ' A second copy takes the "Please Select" row, so TmpServiceTable, which feeds the
            ' lookup view, never contains it.
            Dim ServiceTable As DataTable = TmpServiceTable.Copy()

            With cmbServices
                ' Unbinding first means the combo is rebound only once, with DisplayMember and
                ' ValueMember already set.
                .DataSource = Nothing
                .DisplayMember = "Service"
                .ValueMember = "ID"

                ' add default select row
                Dim newRow As DataRow = ServiceTable.NewRow
                newRow("ID") = -1
                newRow("Service") = "Please Select"
                ServiceTable.Rows.InsertAt(newRow, 0)

                .DataSource = ServiceTable
            End With

            ' ToTable with distinct True drops rows that repeat across all four columns. In this
            ' view's column order, ID is index 0 and ServiceSubClause is index 3, the two indices
            ' added to HiddenIndices below.
            Dim ServiceView As DataView = TmpServiceTable.DefaultView.ToTable("Table", True, "ID", "Service", "SubClause", "ServiceSubClause").DefaultView

            Me.frmLukUpSource = New clsCustomLukUpSource(ServiceView, 0, 3, 1, True)
            Me.frmLukUpSource.HiddenIndices.AddRange(New Integer() {0, 3})

            Me.frmLukUp = New frmCustomLukUp(Me.frmLukUpSource)
            Me.frmLukUp.Text = "Service Look up"
            Me.frmLukUp.Caption = "Services List"

            'Filter Excemptions
            ExcemptionDataSet = Data.ExcemptionDataset.Copy()
            ExcDataSetSource = Data.ExcemptionDataset.Copy

            ' Binding must come before the first filter so the filtered rows appear; only
            ' afterwards is SOURCES_FILLED set, enabling the change handler.
            fillData()
            FilterExcemptionNotifications(cmbServices.SelectedValue)

            SOURCES_FILLED = True
        Catch ex As Exception
            MessageBox.Show("ReInitializeLukUp " & ex.Message)
        End Try
    End Sub

    'Filter Exemption

    Private Sub FilterExcemptionNotifications(ByVal ID As Object)
        Try
            ' Clearing in place, not assigning a new DataSet, keeps the binding sources and the
            ' L1L2 relation attached to the same object.
            ExcDataSetSource.Clear()

            Dim View1 As DataView = ExcemptionDataSet.Tables("List1").DefaultView
            Dim View2 As DataView = ExcemptionDataSet.Tables("List2").DefaultView

            ' For ID 5 the filter is "Service_ID=5". The "Please Select" row gives
            ' "Service_ID=-1".
            View1.RowFilter = String.Format("Service_ID={0}", ID)
            View2.RowFilter = String.Format("Service_ID={0}", ID)

            ExcDataSetSource.Tables("List1").Merge(View1.ToTable)
            ExcDataSetSource.Tables("List2").Merge(View2.ToTable)

        Catch ex As Exception
            MessageBox.Show(" FilterExcemption " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub ShowServiceLukUp()
        Try
            ' The dialog opens only when the combo is bound and the lookup form exists.
            If Not cmbServices.DataSource Is Nothing AndAlso Not Me.frmLukUp Is Nothing AndAlso Me.frmLukUp.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                ' Setting SelectedValue raises SelectedValueChanged, which reruns the filter for
                ' the chosen service.
                If Me.frmLukUp.ReturnValue.Cells(0).Value IsNot Nothing Then Me.cmbServices.SelectedValue = Me.frmLukUp.ReturnValue.Cells(0).Value
            End If
        Catch ex As Exception
            MessageBox.Show("Sorry Lookup failed.", "Unexpected", MessageBoxButtons.OK, MessageBoxIcon.Information)
            MessageBox.Show("ShowServiceLukUp " & ex.Message)
        End Try
    End Sub

    Private Sub btnLukUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShowServiceLukUp()
    End Sub

    Dim ExcNotifyBindingSource As New System.Windows.Forms.BindingSource
    Dim ExcSerialBindingSource As New System.Windows.Forms.BindingSource
    Dim frmLukUpSource As clsCustomLukUpSource
    Dim frmLukUp As frmCustomLukUp

    Sub New()
        InitializeComponent()
        AddHandler btnLukUp.Click, AddressOf btnLukUp_Click
        ReInitializeLukUp()
    End Sub
    Private m_ExcDataSetSource As DataSet
    Public Property ExcDataSetSource() As DataSet
        Get
            Return m_ExcDataSetSource
        End Get
        Set(ByVal value As DataSet)
            m_ExcDataSetSource = value
        End Set
    End Property
    Private m_ExcemptionDataSet As DataSet

    Public Property ExcemptionDataSet() As DataSet
        Get
            Return m_ExcemptionDataSet
        End Get
        Set(ByVal value As DataSet)
            m_ExcemptionDataSet = value
        End Set
    End Property
    Private Sub fillData()
        Try

            Dim tmpExcDS As DataSet = ExcDataSetSource

            'Exc
            ExcNotifyBindingSource.DataSource = tmpExcDS
            ExcNotifyBindingSource.DataMember = "List1"

            ExcSerialBindingSource.DataSource = ExcNotifyBindingSource ' This binds the second list through the L1L2 relation
            ExcSerialBindingSource.DataMember = "L1L2"

            lstExcNot.DisplayMember = "Notification"
            lstExcNot.ValueMember = "Notification"
            lstExcNot.DataSource = ExcNotifyBindingSource

            lstExcSlNo.DisplayMember = "SerialNo"
            ' Each serial entry keeps its Notification as its value, not the serial number it
            ' displays.
            lstExcSlNo.ValueMember = "Notification"
            lstExcSlNo.DataSource = ExcSerialBindingSource
        Catch ex As Exception
            MessageBox.Show("fillData " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub cmbServices_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbServices.SelectedValueChanged
        ' Guards against change events raised while ReInitializeLukUp is still binding the combo.
        If SOURCES_FILLED Then
            FilterExcemptionNotifications(cmbServices.SelectedValue)
        End If
    End Sub


End Class

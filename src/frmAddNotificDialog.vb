''' <summary>
''' Lets the user pick a notification and then one of its serial-number rows from a DataSet. Setting
''' DataSetSource binds everything: NotifyBindingSource reads table "List1", and SerialBindingSource
''' is chained to it through relation "L1L2", so the serial grid and second combo show only child
''' rows of the current notification. Callers set DataSetSource first, then may restore an earlier
''' choice through NotificPosition/SerialPosition or SelNotification/SelSerialNo. After OK, the
''' chosen child DataRowView and both positions are read back through the properties.
''' </summary>
Public Class frmAddNotificDialog

    Private NotifyBindingSource As New BindingSource

    Private WithEvents SerialBindingSource As New BindingSource

    Private m_DataSetSource As DataSet = New DataSet

    Private _ReturnRow As DataRowView

    Private m_NotifcPosition As Integer

    Private m_SerialPosition As Integer

    Private _ExixtingList As New List(Of clsNotificationSerialNoRow)

    Private _SelNotification As String

    Private _SelSerialNo As String

    Public Property DataSetSource() As DataSet
        Set(ByVal value As DataSet)
            m_DataSetSource = value
            ' Each assignment rebinds from scratch: the grid columns are cleared and rebuilt, so
            ' setting the DataSet twice does not duplicate columns.
            Call fillData()
        End Set
        Get
            Return m_DataSetSource
        End Get
    End Property

    Public Property ReturnRow() As DataRowView
        Set(ByVal value As DataRowView)
            _ReturnRow = value
        End Set
        Get
            Return _ReturnRow
        End Get
    End Property

    Public Property NotificPosition() As Integer
        Set(ByVal value As Integer)
            m_NotifcPosition = value
            ' Any exception from the binding source is swallowed, so the stored field keeps the
            ' requested value even if the binding source did not move to it.
            Try
                NotifyBindingSource.Position = m_NotifcPosition
            Catch ex As Exception
                'eat this
            End Try

        End Set
        Get
            Return m_NotifcPosition
        End Get
    End Property

    Public Property SerialPosition() As Integer
        Set(ByVal value As Integer)
            ' The serial list holds only children of the current notification, so set
            ' NotificPosition before this or the index applies to another notification's rows.
            m_SerialPosition = value
            Try
                SerialBindingSource.Position = m_SerialPosition
            Catch ex As Exception
                'eat this
            End Try

        End Set
        Get
            Return m_SerialPosition
        End Get
    End Property

    Public Property ExistingList() As List(Of clsNotificationSerialNoRow)
        Set(ByVal value As List(Of clsNotificationSerialNoRow))
            _ExixtingList = value
        End Set
        Get
            Return _ExixtingList
        End Get
    End Property

    Public Property SelNotification() As String
        Set(ByVal value As String)
            _SelNotification = value
            Try
                ' Find returns the index of the first row whose Notification column equals the
                ' value; DataView-backed lists such as a DataSet table report SupportsSearching.
                If NotifyBindingSource.SupportsSearching Then
                    NotifyBindingSource.Position = NotifyBindingSource.Find("Notification", _SelNotification)
                End If
            Catch ex As Exception
                If Debugger.IsAttached Then
                    MessageBox.Show("SelNotification Find: " & ex.Message, "eMsg", MessageBoxButtons.OK)
                End If
            End Try
        End Set
        Get
            Return _SelNotification
        End Get
    End Property

    Public Property SelSerialNo() As String
        Set(ByVal value As String)
            _SelSerialNo = value
            Try
                ' The search covers only the serial rows of the current notification, so
                ' SelNotification must be set first for a serial from a different notification to
                ' be found.
                If SerialBindingSource.SupportsSearching Then
                    SerialBindingSource.Position = SerialBindingSource.Find("SerialNo", _SelSerialNo)
                End If
            Catch ex As Exception
                If Debugger.IsAttached Then
                    MessageBox.Show("SelSerialNo Find: " & ex.Message, "eMsg", MessageBoxButtons.OK)
                End If
            End Try
        End Set
        Get
            Return _SelSerialNo
        End Get
    End Property

    Private Sub fillData()
        Try
            NotifyBindingSource.DataSource = m_DataSetSource
            NotifyBindingSource.DataMember = "List1"
            ' Using the parent BindingSource as DataSource with the relation name as DataMember
            ' makes this list follow the parent's current row.
            SerialBindingSource.DataSource = NotifyBindingSource
            SerialBindingSource.DataMember = "L1L2"
            ComboBox1.DisplayMember = "Notification"
            ComboBox1.ValueMember = "Notification"
            ' The combo, dgvNot and the serial list all share NotifyBindingSource, so choosing in
            ' either control moves the other and refreshes the serial rows.
            ComboBox1.DataSource = NotifyBindingSource
            With dgvNot
                ' With auto-generation off, only the single Notification column configured below
                ' is shown, whatever other columns List1 has.
                .AutoGenerateColumns = False
                .Columns.Clear()
                .Columns.AddRange(New DataGridViewColumn() _
                                  {New System.Windows.Forms.DataGridViewTextBoxColumn()})
                .RowHeadersVisible = False
                .ColumnHeadersVisible = True
                .AllowUserToResizeRows = False
                .AllowUserToResizeColumns = False
                .AllowUserToDeleteRows = False
                .AllowUserToAddRows = False
                With .Columns.Item(0)
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
                    .Name = "Notification"
                    .DataPropertyName = "Notification"
                    .HeaderText = "Notification"
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                End With
                .DataSource = NotifyBindingSource
            End With

            ComboBox2.DisplayMember = "SerialNo"
            ComboBox2.ValueMember = "Notification"
            ' ComboBox2 and dgvSlNo share SerialBindingSource, so both stay on the same serial
            ' row.
            ComboBox2.DataSource = SerialBindingSource
            With dgvSlNo
                .AutoGenerateColumns = False
                .Columns.Clear()
                .Columns.AddRange(New DataGridViewColumn() _
                                  {New System.Windows.Forms.DataGridViewTextBoxColumn() _
                                  , New System.Windows.Forms.DataGridViewTextBoxColumn()})

                .RowHeadersVisible = False
                .ColumnHeadersVisible = True
                .AllowUserToResizeRows = False
                .AllowUserToResizeColumns = False
                .AllowUserToDeleteRows = False
                .AllowUserToAddRows = False
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                With .Columns.Item(0)
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
                    .Name = "SerialNo"
                    .DataPropertyName = "SerialNo"
                    .HeaderText = "SerialNo"
                    .MinimumWidth = 20
                    .Width = 75
                End With
                ' Column index 1 is the one dgvSlNo_CurrentCellChanged reads to fill lblComments.
                With .Columns.Item(1)
                    .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
                    .Name = "EffectiveDate"
                    .DataPropertyName = "EffectiveDate"
                    .HeaderText = "EffectiveDate"
                    .MinimumWidth = 20
                    .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                End With
                .DataSource = SerialBindingSource
            End With
        Catch ex As Exception
            ' Binding errors, such as a missing List1 table or L1L2 relation, are always shown
            ' here, unlike the other handlers, which show messages only under a debugger.
            MessageBox.Show("fillData " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Refreshes the bound controls after the caller changes rows in the current DataSet without
    ''' replacing it; ResetBindings(False) signals a data change, not a schema change.
    ''' </summary>
    Public Sub BindingsReset()
        NotifyBindingSource.ResetBindings(False)
        SerialBindingSource.ResetBindings(False)
    End Sub

    Private Sub dgvSlNo_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvSlNo.CurrentCellChanged
        Try
            If dgvSlNo.CurrentCell IsNot Nothing Then
                ' Cells(1) is the EffectiveDate column; an empty or DBNull value blanks the label
                ' instead of failing when it is assigned to Text.
                If IsNothing(dgvSlNo.CurrentRow.Cells(1).Value) OrElse IsDBNull(dgvSlNo.CurrentRow.Cells(1).Value) Then
                    lblComments.Text = ""
                Else
                    lblComments.Text = dgvSlNo.CurrentRow.Cells(1).Value
                End If
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show("Src dgvSlNo_CurrentCellChanged: " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Current is a child row from L1L2; when the chosen notification has no serial rows,
        ' TryCast yields Nothing and OK acts like Cancel.
        ReturnRow = TryCast(SerialBindingSource.Current, DataRowView)
        If ReturnRow IsNot Nothing Then
            ' Both positions are stored so a caller can pass them back through NotificPosition and
            ' SerialPosition to reopen the dialog on the same choice.
            NotificPosition = NotifyBindingSource.Position
            SerialPosition = SerialBindingSource.Position
            DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            DialogResult = System.Windows.Forms.DialogResult.Cancel
        End If
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class

' Lets the user pick a notification and then one of its serial rows from a supplied DataSet, and
' hands the chosen serial row back to the caller. Setting DataSetSource calls fillData. That binds
' two chained BindingSources: notifications come from table List1, and serial rows come from
' relation L1L2 of the current notification. The two combo boxes and the two grids share those
' sources, so moving in any one of them moves the others. Callers should set DataSetSource first
' and then preselect with SelNotification, SelSerialNo or the position properties, because those
' only act on sources that are already bound.
Imports System.ComponentModel

Public Class frmAbatementNotificDialog

    Private NotifyBindingSource As BindingSource = New BindingSource
    Private SerialBindingSource As BindingSource = New BindingSource

    '// DataSetSource - property - set
    Private m_DataSetSource As DataSet
    Public Property DataSetSource() As DataSet
        Get
            ' Assigning a new DataSet rebinds everything through fillData, including clearing and
            ' rebuilding the grid columns.
            Return m_DataSetSource
        End Get
        Set(ByVal value As DataSet)
            m_DataSetSource = value
            fillData()
        End Set
    End Property

    ''' <summary>
    ''' Filled only by OK_Button_Click with the serial row that was current when OK was pressed, and
    ''' left unchanged on Cancel.
    ''' </summary>
    Private _ReturnRow As DataRowView
    Public Property ReturnRow() As DataRowView
        Get
            Return _ReturnRow
        End Get
        Set(ByVal value As DataRowView)
            _ReturnRow = value
        End Set
    End Property

    Private m_NotifcPosition As Integer
    Public Property NotificPosition() As Integer
        Get
            NotificPosition = m_NotifcPosition
        End Get
        Set(ByVal value As Integer)
            ' The value is kept even when applying it to the binding source throws, because the
            ' exception is swallowed.
            m_NotifcPosition = value
            Try
                NotifyBindingSource.Position = m_NotifcPosition
            Catch ex As Exception
            End Try
        End Set
    End Property

    Private m_SerialPosition As Integer
    Public Property SerialPosition() As Integer
        Get
            SerialPosition = m_SerialPosition
        End Get
        Set(ByVal value As Integer)
            ' Set this after NotificPosition, because the serial list only holds the children of
            ' the current notification, and moving the notification replaces that list.
            m_SerialPosition = value
            Try
                SerialBindingSource.Position = m_SerialPosition
            Catch ex As Exception
            End Try
        End Set
    End Property


    Private _SelNotification As String
    Public Property SelNotification() As String
        Get
            Return _SelNotification
        End Get
        Set(ByVal value As String)
            _SelNotification = value
            Try
                If NotifyBindingSource.SupportsSearching Then
                    ' Find returns -1 when no row's Notification equals the value, and that -1 is
                    ' passed straight to Position.
                    NotifyBindingSource.Position = NotifyBindingSource.Find("Notification", _SelNotification)
                End If
            Catch ex As Exception
                If Debugger.IsAttached Then MessageBox.Show("frmAbatementNotificDialog.SelNotification : " & ex.Message, "eMsg", MessageBoxButtons.OK)
            End Try
        End Set
    End Property

    Private _SelSerialNo As String
    Public Property SelSerialNo() As String
        Get
            Return _SelSerialNo
        End Get
        Set(ByVal value As String)
            _SelSerialNo = value
            Try
                If SerialBindingSource.SupportsSearching Then
                    ' This searches only the serial rows of the current notification, so select
                    ' the notification first.
                    SerialBindingSource.Position = SerialBindingSource.Find("SerialNo", _SelSerialNo)
                End If
            Catch ex As Exception
                If Debugger.IsAttached Then MessageBox.Show("frmAbatementNotificDialog.SelSerialNo : " & ex.Message, "eMsg", MessageBoxButtons.OK)
            End Try
        End Set
    End Property

    Private Sub fillData()
        '// ComboBox1 / ComboBox2 derived from m_DataSetSource
        Try
            With m_DataSetSource
                NotifyBindingSource.DataSource = m_DataSetSource
                NotifyBindingSource.DataMember = "List1"

                ' Chaining to the parent BindingSource through the relation name makes this list
                ' follow the parent. For example, moving NotifyBindingSource from row 0 to row 2
                ' swaps this list to the L1L2 children of row 2.
                SerialBindingSource.DataSource = NotifyBindingSource
                SerialBindingSource.DataMember = "L1L2"

                '// ComboBox1
                ComboBox1.DisplayMember = "Notification"
                ComboBox1.ValueMember = "Notification"
                ComboBox1.DataSource = NotifyBindingSource


                '// dgvNot derived from m_DataSetSource - List1
                '// Prepare the grid
                With Me.dgvNot
                    .AutoGenerateColumns = False
                    ' Clearing first keeps a second DataSetSource assignment from stacking
                    ' duplicate columns.
                    .Columns.Clear()

                    .Columns.AddRange(New DataGridViewColumn() {New DataGridViewTextBoxColumn})

                    .RowHeadersVisible = False
                    .ColumnHeadersVisible = True

                    .AllowUserToResizeRows = False
                    .AllowUserToResizeColumns = False
                    .AllowUserToDeleteRows = False
                    .AllowUserToAddRows = False


                    '// Fill
                    With .Columns(0)
                        .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
                        .Name = "Notification"
                        .DataPropertyName = "Notification"
                        .HeaderText = "Notification"
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    End With

                    .DataSource = NotifyBindingSource
                End With


                '// ComboBox2
                ComboBox2.DisplayMember = "SerialNo"
                ' The value member is read from the child rows, so the L1L2 child table must also
                ' have a Notification column, or binding fails into the catch below.
                ComboBox2.ValueMember = "Notification"
                ComboBox2.DataSource = SerialBindingSource


                '// dgvSlNo derived from the rows of relation L1L2 for the current notification
                '// Prepare the grid
                With Me.dgvSlNo
                    .AutoGenerateColumns = False
                    .Columns.Clear()

                    .Columns.AddRange(New DataGridViewColumn() {New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn})

                    .RowHeadersVisible = False
                    .ColumnHeadersVisible = True

                    .AllowUserToResizeRows = False
                    .AllowUserToResizeColumns = False
                    .AllowUserToDeleteRows = False
                    .AllowUserToAddRows = False
                    .SelectionMode = DataGridViewSelectionMode.FullRowSelect

                    With .Columns(0)
                        .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
                        .Name = "SerialNo"
                        .DataPropertyName = "SerialNo"
                        .HeaderText = "SerialNo"
                        .MinimumWidth = 20
                        .Width = 75
                    End With

                    With .Columns(1)
                        .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
                        .Name = "EffectiveDate"
                        .DataPropertyName = "EffectiveDate"
                        .HeaderText = "EffectiveDate"
                        .MinimumWidth = 20
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    End With

                    .DataSource = SerialBindingSource
                End With

            End With
        Catch ex As Exception
            ' A missing List1 table or L1L2 relation lands here, and any bindings made before the
            ' failing step stay in place.
            MessageBox.Show("fillData " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub dgvSlNo_CurrentCellChanged(sender As System.Object, e As System.EventArgs) Handles dgvSlNo.CurrentCellChanged

        Try


            If dgvSlNo.CurrentCell IsNot Nothing Then

                ' Cell index 1 is the EffectiveDate column built in fillData. The Nothing and
                ' DBNull checks clear the label instead of letting CStr fail.
                If Not IsNothing(dgvSlNo.CurrentRow.Cells.Item(1).Value) AndAlso Not IsDBNull(dgvSlNo.CurrentRow.Cells.Item(1).Value) Then
                    lblComments.Text = CStr(dgvSlNo.CurrentRow.Cells.Item(1).Value)
                Else
                    lblComments.Text = ""
                End If

            End If

        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("Src dgvSlNo_CurrentCellChanged: " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Current is Nothing when the selected notification has no serial rows, which makes the
        ' dialog return Cancel.
        ReturnRow = TryCast(SerialBindingSource.Current, DataRowView)
        If ReturnRow Is Nothing Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Else
            ' Saving both positions lets a caller restore the same selection on the next use
            ' through NotificPosition and then SerialPosition.
            NotificPosition = NotifyBindingSource.Position
            SerialPosition = SerialBindingSource.Position
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler OK_Button.Click, AddressOf OK_Button_Click
        ' The button handlers are attached here because the handler methods carry no Handles
        ' clause.
        AddHandler Cancel_Button.Click, AddressOf Cancel_Button_Click

        ' These make Enter run OK_Button_Click and Esc run Cancel_Button_Click.
        Me.AcceptButton = OK_Button
        Me.CancelButton = Cancel_Button
    End Sub

End Class

Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form

    ''' <summary>The program's database, opened on first use by the service and notification pickers.</summary>
    Private ReadOnly Property Data() As clsST3Data
        Get
            ' Creates the clsST3Data object on the first read and hands back that same instance on
            ' every later read, so the service picker and both notification pickers share one
            ' object held in m_Data.
            If m_Data Is Nothing Then m_Data = New clsST3Data
            Return m_Data
        End Get
    End Property

#Region " A1 / A2 grid views "
    ''' <summary>
    ''' The services of the return: name, sub clause and code, filled from the service picker and
    ''' not typed in.
    ''' </summary>
    Private Function _InitializeServiceGridView() As Boolean
        Try
            ' Call this only once: each call wires the four grid handlers again and adds the three
            ' columns again. The cell-enter and mouse-click handlers are the same ones the
            ' notification and provisional assessment grids use.
            With dgvService
                AddHandler .CellEnter, AddressOf RowDeletableDataGridView_CellEnter
                AddHandler .MouseClick, AddressOf RowDeletableDataGridView_MouseClick
                AddHandler .RowsAdded, AddressOf dgv_RowsAdded
                AddHandler .RowsRemoved, AddressOf dgv_RowsRemoved
                ' Only the three columns below are shown. Each binds by DataPropertyName to the
                ' ServiceName, SubClause and Code of a clsServicePart. Rows come only through
                ' ADD_ROW_ServiveGrid and REMOVE_ROW_ServiveGrid, because users cannot add, delete
                ' or edit rows here.
                .AutoGenerateColumns = False
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .AllowUserToResizeRows = False
                .ReadOnly = True
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                ' Whole-row selection with MultiSelect off means at most one service row is
                ' selected at a time.
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .MultiSelect = False
                .DefaultCellStyle = GridDefaultStyle
                .AlternatingRowsDefaultCellStyle = GridAlternateStyle
                ' The column's Name must match the text used on the next line, because
                ' Columns("colServiceName") finds the column by that name. Fill gives the name
                ' column whatever width the two 90-pixel columns leave.
                .Columns.Add(_newTextColumn("colServiceName", "Taxable Service", "ServiceName", True, 200))
                .Columns("colServiceName").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                .Columns.Add(_newTextColumn("colServiceSubClause", "Sub Clause", "SubClause", True, 90))
                .Columns.Add(_newTextColumn("colServiceCode", "Code", "Code", True, 90))
            End With
            ' Callers learn from the result whether the grid was built. On any exception the
            ' message is shown and False is returned instead.
            Return True
        Catch ex As Exception
            MessageBox.Show("InitServiceGrid " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

    ''' <summary>A11.1: the exemption notifications and serial numbers claimed for the current service.</summary>
    Private Function _InitializeExcemptionNotificationGridView() As Boolean
        ' The prefix keeps the column names of the two notification grids apart, for example
        ' "colExcNotification" and "colExcSerialNo" here against "colAbtNotification" and
        ' "colAbtSerialNo" for the abatement grid.
        Return _InitializeNotificationGridView(dgvExcemptionNotifications, "colExc")
    End Function

    ''' <summary>A12.1: the abatement notifications and serial numbers claimed for the current service.</summary>
    Private Function _InitializeAbatementNotificationGridView() As Boolean
        Return _InitializeNotificationGridView(dgvAbatementNotifications, "colAbt")
    End Function

    ''' <summary>
    ''' Builds the read-only grid shared by the exemption and abatement lists: two columns bound to
    ''' the Notification and SerialNo of each item that _addNotificationRow adds. MultiSelect is
    ''' left at the grid's default here, unlike the service grid. Call it once per grid, because the
    ''' handlers and columns would be added again.
    ''' </summary>
    Private Function _InitializeNotificationGridView(ByVal dgv As DataGridView, ByVal ColPrefix As String) As Boolean
        Try
            With dgv
                AddHandler .CellEnter, AddressOf RowDeletableDataGridView_CellEnter
                AddHandler .MouseClick, AddressOf RowDeletableDataGridView_MouseClick
                AddHandler .RowsAdded, AddressOf dgv_RowsAdded
                AddHandler .RowsRemoved, AddressOf dgv_RowsRemoved
                .AutoGenerateColumns = False
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .AllowUserToResizeRows = False
                .ReadOnly = True
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .DefaultCellStyle = GridDefaultStyle
                .AlternatingRowsDefaultCellStyle = GridAlternateStyle
                ' The name is composed from the prefix, and the lookup on the next line composes
                ' it the same way; both must change together.
                .Columns.Add(_newTextColumn(ColPrefix & "Notification", "Notification No.", "Notification", True, 150))
                .Columns(ColPrefix & "Notification").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                .Columns.Add(_newTextColumn(ColPrefix & "SerialNo", "Sl. No.", "SerialNo", True, 90))
            End With
            Return True
        Catch ex As Exception
            MessageBox.Show("InitNotificationGrid " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

    ''' <summary>A13.1: the provisional assessment orders of the current service, number and date.</summary>
    Private Function _InitializProvisionalAssGridView() As Boolean
        Try
            ' Unlike the other A-section grids, this one is not read-only. Users type the order
            ' number, and EditOnEnter opens a cell for editing as soon as it is entered.
            With dgvProvisionalAssessment
                AddHandler .CellEnter, AddressOf RowDeletableDataGridView_CellEnter
                AddHandler .MouseClick, AddressOf RowDeletableDataGridView_MouseClick
                AddHandler .RowsAdded, AddressOf dgv_RowsAdded
                AddHandler .RowsRemoved, AddressOf dgv_RowsRemoved
                .AutoGenerateColumns = False
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .AllowUserToResizeRows = False
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                .EditMode = DataGridViewEditMode.EditOnEnter
                .DefaultCellStyle = GridDefaultStyle
                .AlternatingRowsDefaultCellStyle = GridAlternateStyle
                ' The False argument leaves the order number column editable, while the rows
                ' themselves are still added only through ADD_ROW_ProAssGrid.
                .Columns.Add(_newTextColumn("colProAssOrderNo", "Order No.", "OrderNo", False, 150))
                .Columns("colProAssOrderNo").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                ' The date column is built by hand as a CalendarColumn bound to OrderDate, because
                ' _newTextColumn only makes text box columns.
                Dim colDate As New CalendarColumn
                colDate.Name = "colProAssOrderDate"
                colDate.HeaderText = "Order Date"
                colDate.DataPropertyName = "OrderDate"
                colDate.Width = 120
                .Columns.Add(colDate)
            End With
            Return True
        Catch ex As Exception
            MessageBox.Show("InitProvisionalAssGrid " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Makes a text box column with the given name, header, bound property, read-only flag and
    ''' width, and centres its header text. [ReadOnly] is bracketed because ReadOnly is a keyword.
    ''' The column is returned as the base type so it can go straight into Columns.Add.
    ''' </summary>
    Private Function _newTextColumn(ByVal Name As String, ByVal HeaderText As String, ByVal DataPropertyName As String, ByVal [ReadOnly] As Boolean, ByVal Width As Integer) As DataGridViewColumn
        Dim col As New DataGridViewTextBoxColumn
        col.Name = Name
        col.HeaderText = HeaderText
        col.DataPropertyName = DataPropertyName
        col.ReadOnly = [ReadOnly]
        col.Width = Width
        col.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Return col
    End Function
#End Region

#Region " Service grid rows "
    ''' <summary>
    ''' Picks a service from the database list and adds it to the return. The return's list sets up
    ''' the new service's periods and calculators as it is added.
    ''' </summary>
    Private Sub ADD_ROW_ServiveGrid()
        Try
            ' Without a loaded return or its service binding source there is nothing to add to, so
            ' the method leaves without a message.
            If ST3Return Is Nothing OrElse ServiceBindSrc Is Nothing Then Exit Sub
            ' The picker gets the whole service table on every call. Reading Data here opens the
            ' database object on the first call.
            frmServiceLookUp.ServiceTable = Data.ServiceTable
            ' Cancel, or OK with no row picked, ends the method and changes nothing.
            If frmServiceLookUp.ShowDialog(Me) <> Windows.Forms.DialogResult.OK OrElse frmServiceLookUp.ReturnRow Is Nothing Then Exit Sub
            Dim r As DataRowView = frmServiceLookUp.ReturnRow
            ' Duplicate check by ID text: if the return already holds a part whose ServiceID is
            ' "12", picking the row with ID 12 shows the message and adds nothing.
            For Each s As clsServicePart In ST3Return.ServicePart
                If s.ServiceID = r("ID").ToString Then
                    MessageBox.Show(String.Format("{0} is already in the list.", r("Service")), "Add Service", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
            Next
            ' Each field is copied with ToString, so a DBNull cell in the picked row becomes an
            ' empty string rather than an error.
            Dim svc As New clsServicePart
            svc.ServiceID = r("ID").ToString
            svc.ServiceName = r("Service").ToString
            svc.SubClause = r("SubClause").ToString
            svc.Code = r("Code").ToString
            ' The part takes the return's financial year before it is added, since the return's
            ' list sets up its periods on Add.
            svc.FinancialYear = ST3Return.FinancialYear
            ' The eleven values are passed by position, so their order must follow the
            ' clsServiceInfo constructor's parameters.
            svc.ServiceDataBaseRow = New clsServiceInfo(r("ID").ToString, r("Service").ToString, r("Code").ToString, _
                                                        r("Tax").ToString, r("EduCess").ToString, r("SHECess").ToString, _
                                                        r("Interest").ToString, r("Penalty").ToString, r("Deduction").ToString, _
                                                        r("AcCodeModified").ToString, r("Modified").ToString)
            ' Adding through ServiceBindSrc puts the part into the return's list, so the service
            ' grid shows it as a new row.
            ServiceBindSrc.Add(svc)
            ' Mono's CurrencyManager reports no change of current item for the first item added,
            ' so the sources chained to ServiceBindSrc keep the empty lists (of a wrong item type)
            ' they got with no service, and the grids keep the columns mapped against those. With
            ' the first service the chain is reset (the sources chained to the provider and the
            ' receiver held back until theirs hold the service), the calculator's too, and A2's
            ' grids are bound again.
            If ServiceBindSrc.Count = 1 Then
                Dim held() As ComponentModel.ISupportInitialize = {B1AdvaloremListBindSrc, B1SpecificListBindSrc, B2AdvaloremListBindSrc, B2SpecificListBindSrc}
                ' Every BeginInit is matched by an EndInit after the reset, so the four list
                ' sources resume only once ServiceBindSrc has refreshed.
                Array.ForEach(held, Sub(b) b.BeginInit())
                ServiceBindSrc.ResetBindings(False)
                Array.ForEach(held, Sub(b) b.EndInit())
                ' The calculator form keeps its own binding source over the services, and it is
                ' reset too, without being held back.
                frmAbtRevCalculator.ServiceBindSrc.ResetBindings(False)
                For Each g As DataGridView In {dgvExcemptionNotifications, dgvAbatementNotifications, dgvProvisionalAssessment}
                    ' Setting DataSource to Nothing and then back to the same object makes each
                    ' grid drop its column mapping and bind again.
                    Dim src As Object = g.DataSource : g.DataSource = Nothing : g.DataSource = src
                Next
            End If
            ' Moving Position to the new part makes it the current service, which the sources
            ' chained to ServiceBindSrc then follow.
            ServiceBindSrc.Position = ServiceBindSrc.IndexOf(svc)
        Catch ex As Exception
            ' Under the debugger the message includes the stack trace. The OK/Cancel answer is not
            ' read.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "ADD_ROW_ServiveGrid ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Service addition failed ! " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>Removes the current service, with all its B1/B2 figures, after a confirmation.</summary>
    Private Sub REMOVE_ROW_ServiveGrid()
        Try
            ' With no current service there is nothing to remove, so the method returns silently.
            If ServiceBindSrc Is Nothing OrElse CurrentServicePart Is Nothing Then Exit Sub
            ' Enter picks No, the default button, and Cancel counts as No. Only Yes removes the
            ' service.
            If MessageBox.Show(String.Format("{0}{1}All its figures in B1 and B2 will be removed too.{1}Are you sure to remove this service ?", CurrentServicePart.ServiceName, Environment.NewLine), "Remove ?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' RemoveCurrent drops the part at the current position, and its B1 and B2 figures
                ' go with it.
                ServiceBindSrc.RemoveCurrent()
                ' The return's total is worked out again after the removal, so the removed service
                ' no longer counts in it.
                If ST3Return IsNot Nothing Then ST3Return.CalculateTotalServicePayable()
            End If
        Catch ex As Exception
            MessageBox.Show("Service removal failed ! " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ButtonAddService_Click(sender As Object, e As EventArgs) Handles ButtonAddService1.Click, ButtonAddService2.Click
        ' Both add buttons run the same code, so they always behave alike.
        ADD_ROW_ServiveGrid()
    End Sub

    Private Sub ButtonRemoveService_Click(sender As Object, e As EventArgs) Handles ButtonRemoveService1.Click, ButtonRemoveService2.Click
        REMOVE_ROW_ServiveGrid()
    End Sub
#End Region

#Region " Exemption / abatement / provisional assessment rows "
    ''' <summary>
    ''' The notifications (List1) and serial numbers (List2) of one service, with the L1L2 relation
    ''' the pickers follow.
    ''' </summary>
    Private Function _notificationsOfService(ByVal Source As DataSet, ByVal ServiceID As String) As DataSet
        ' Clone copies the tables, relations and constraints but no rows. The source data set is
        ' left unchanged, and a new data set is built on every call.
        Dim ds As DataSet = Source.Clone()
        ' Val reads the leading number of the ID text: "12" gives "Service_ID=12", "12abc" also
        ' gives 12, and non-numeric text gives 0, so the filter matches Service_ID=0.
        Dim filter As String = String.Format("Service_ID={0}", Val(ServiceID))
        ' The List1 rows are imported before the List2 rows, so each serial-number row's parent is
        ' already in place if the cloned L1L2 relation carries a constraint.
        For Each r As DataRow In Source.Tables("List1").Select(filter)
            ds.Tables("List1").ImportRow(r)
        Next
        For Each r As DataRow In Source.Tables("List2").Select(filter)
            ds.Tables("List2").ImportRow(r)
        Next
        Return ds
    End Function

    ''' <summary>Adds the picked notification serial number to the list, unless it is there already.</summary>
    Private Function _addNotificationRow(ByVal List As BindingSource, ByVal r As DataRowView, ByVal PercentColumn As String) As Boolean
        ' A row counts as a duplicate only when both its Notification and its SerialNo text match
        ' an item already in the list. Notification A with Sl. No. 1 blocks a second A/1, but A/2
        ' is still added.
        For Each item As clsNotificationSerialNoRow In List.List
            If item.Notification = r("Notification").ToString AndAlso item.SerialNo = r("SerialNo").ToString Then
                MessageBox.Show(String.Format("Notification {0} Sl.No. {1} is already in the list.", item.Notification, item.SerialNo), "Add Row", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
        Next
        ' A DBNull percentage becomes 0. Any other value goes through CDec, which throws on text
        ' that is not a number, and the caller's Try shows that error.
        Dim percent As Decimal = 0
        If Not IsDBNull(r(PercentColumn)) Then percent = CDec(r(PercentColumn))
        ' The new row goes through the BindingSource, so the bound grid shows it at once. The
        ' callers in this class ignore the Boolean result.
        List.Add(New clsNotificationSerialNoRow(r("Notification").ToString, r("SerialNo").ToString, percent))
        Return True
    End Function

    Private Sub ADD_ROW_ExcempGrid()
        Try
            If ServiceExcemptionBindSrc Is Nothing OrElse CurrentServicePart Is Nothing Then Exit Sub
            ' The picker sees only the notifications of the current service, in a fresh filtered
            ' copy made for this call.
            frmExcemptionDlg.DataSetSource = _notificationsOfService(Data.ExcemptionDataset, CurrentServicePart.ServiceID)
            ' Unlike the abatement picker, this one also gets the current exemption rows, as a
            ' separate list built by ToList.
            frmExcemptionDlg.ExistingList = CurrentServicePart.ExcemptionGridBindingList.ToList
            If frmExcemptionDlg.ShowDialog(Me) = Windows.Forms.DialogResult.OK AndAlso frmExcemptionDlg.ReturnRow IsNot Nothing Then
                ' Exemption rows take their percentage from the ExcemptPercent column, and
                ' abatement rows take theirs from AbatePercent.
                _addNotificationRow(ServiceExcemptionBindSrc, frmExcemptionDlg.ReturnRow, "ExcemptPercent")
            End If
        Catch ex As Exception
            MessageBox.Show("Exemption row addition failed ! " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub REMOVE_ROW_ExcempGrid()
        ' The word passed in fills both the confirmation text and the failure message.
        _removeCurrentRow(ServiceExcemptionBindSrc, "exemption")
    End Sub

    Private Sub ADD_ROW_AbateGrid()
        Try
            If ServiceAbatemantBindSrc Is Nothing OrElse CurrentServicePart Is Nothing Then Exit Sub
            ' The abatement picker gets the current service's rows in the same way, but no list of
            ' rows already claimed. The duplicate check in _addNotificationRow is the only guard
            ' here.
            frmAbatementDlg.DataSetSource = _notificationsOfService(Data.AbatementDataset, CurrentServicePart.ServiceID)
            If frmAbatementDlg.ShowDialog(Me) = Windows.Forms.DialogResult.OK AndAlso frmAbatementDlg.ReturnRow IsNot Nothing Then
                _addNotificationRow(ServiceAbatemantBindSrc, frmAbatementDlg.ReturnRow, "AbatePercent")
            End If
        Catch ex As Exception
            MessageBox.Show("Abatement row addition failed ! " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub REMOVE_ROW_AbateGrid()
        _removeCurrentRow(ServiceAbatemantBindSrc, "abatement")
    End Sub

    Private Sub ADD_ROW_ProAssGrid()
        Try
            ' Without a current service or its order list, no row is added and no message is
            ' shown.
            If ServiceProvisionalOrderBindSrc Is Nothing OrElse CurrentServicePart Is Nothing Then Exit Sub
            ' A new order starts as the Clear menu leaves a row: no number, 1 January 1900.
            ServiceProvisionalOrderBindSrc.Add(New clsProvisionalAssessmentRow(String.Empty, New Date(1900, 1, 1, 0, 0, 0)))
        Catch ex As Exception
            MessageBox.Show("Provisional assessment row addition failed ! " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub REMOVE_ROW_ProAssGrid()
        _removeCurrentRow(ServiceProvisionalOrderBindSrc, "provisional assessment")
    End Sub

    ''' <summary>Removes the current item of a list after a confirmation; No is the default answer.</summary>
    Private Sub _removeCurrentRow(ByVal List As BindingSource, ByVal What As String)
        Try
            ' With nothing current, nothing is asked and nothing is removed.
            If List Is Nothing OrElse List.Current Is Nothing Then Exit Sub
            ' As with services, Enter and Cancel both keep the row, and only Yes removes it.
            If MessageBox.Show(String.Format("Are you sure to remove this {0} row ?", What), "Remove ?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' RemoveCurrent removes the item at the source's Position, which is the row
                ' selected in the bound grid.
                List.RemoveCurrent()
            End If
        Catch ex As Exception
            MessageBox.Show(String.Format("Removing the {0} row failed ! {1}", What, ex.Message), "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub tsbAddExcemp_Click(sender As Object, e As EventArgs) Handles tsbAddExcemp1.Click, tsbAddExcemp2.Click
        ' Each pair of toolbar buttons routes to one method, so both copies of a button act the
        ' same.
        ADD_ROW_ExcempGrid()
    End Sub

    Private Sub tsbDelExcemp_Click(sender As Object, e As EventArgs) Handles tsbDelEcxemp1.Click, tsbDelExcemp2.Click
        REMOVE_ROW_ExcempGrid()
    End Sub

    Private Sub tsbAddAbate_Click(sender As Object, e As EventArgs) Handles tsbAddAbate1.Click, tsbAddAbate2.Click
        ADD_ROW_AbateGrid()
    End Sub

    Private Sub tsbDelAbate_Click(sender As Object, e As EventArgs) Handles tsbDelAbate1.Click, tsbDelAbate2.Click
        REMOVE_ROW_AbateGrid()
    End Sub

    Private Sub tsbAddProAss_Click(sender As Object, e As EventArgs) Handles tsbAddProAss1.Click, tsbAddProAss2.Click
        ADD_ROW_ProAssGrid()
    End Sub

    Private Sub tsbDelProAss_Click(sender As Object, e As EventArgs) Handles tsbDelProAss1.Click, tsbDelProAss2.Click
        REMOVE_ROW_ProAssGrid()
    End Sub
#End Region

#Region " B1 / B2 ad valorem rows "
    ''' <summary>
    ''' Same checks as ADD_ROW_B1SpcGrid; the new clsAdvalorem goes into the provider's ad valorem
    ''' list and shows as a row through the binding.
    ''' </summary>
    Private Sub ADD_ROW_B1AdvGrid()
        Try
            ' All three sources must exist. Without them the click does nothing, with no message.
            If (ReturnBindSrc Is Nothing OrElse ProviderBindSrc Is Nothing OrElse B1AdvaloremListBindSrc Is Nothing) Then Exit Sub
            Dim mNewAdvalorem As New clsAdvalorem
            ' The new clsAdvalorem is made with its parameterless constructor. Adding it through
            ' the list source makes the bound grid show it as a new row.
            B1AdvaloremListBindSrc.Add(mNewAdvalorem)
        Catch ex As Exception
            If (System.Diagnostics.Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "ADD_ROW_B1AdvGrid ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Outside the debugger the message leaves out the exception text, and the
                ' OK/Cancel answer is not read.
                MessageBox.Show("B1 Advalorem New row addition failed !", "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>Mirrors ADD_ROW_B1AdvGrid with ReceiverBindSrc and the receiver's list.</summary>
    Private Sub ADD_ROW_B2AdvGrid()
        Try
            ' The receiver's list needs ReceiverBindSrc rather than ProviderBindSrc, and the
            ' return source is still required.
            If (ReturnBindSrc Is Nothing OrElse ReceiverBindSrc Is Nothing OrElse B2AdvaloremListBindSrc Is Nothing) Then Exit Sub
            Dim mNewAdvalorem As New clsAdvalorem
            B2AdvaloremListBindSrc.Add(mNewAdvalorem)
        Catch ex As Exception
            If (System.Diagnostics.Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "ADD_ROW_B2AdvGrid ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("B2 Advalorem New row addition failed !", "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>Deletes the selected rows (at least the current one) as the grid's context menu does.</summary>
    Private Sub REMOVE_ROW_B1AdvGrid()
        ' With no current row there is nothing to delete, so the handler is not called.
        If dgvAdvaloremRateB1.CurrentRow IsNot Nothing Then
            If dgvAdvaloremRateB1.SelectedRows.Count = 0 Then
                ' The deleting handler is said to work on the selected rows, so the current row is
                ' selected first. That way a click with nothing selected still deletes the row the
                ' user is on.
                dgvAdvaloremRateB1.CurrentRow.Selected = True
            End If
            ' The grid's own UserDeletingRow handler is called directly with event arguments built
            ' here, so the toolbar and the Delete key share one path. Any Cancel it sets is not
            ' read afterwards.
            ProviderAdvaloremGrid_UserDeletingRow(dgvAdvaloremRateB1, New DataGridViewRowCancelEventArgs(dgvAdvaloremRateB1.CurrentRow))
        End If
    End Sub

    Private Sub REMOVE_ROW_B2AdvGrid()
        If dgvAdvaloremRateB2.CurrentRow IsNot Nothing Then
            If dgvAdvaloremRateB2.SelectedRows.Count = 0 Then
                dgvAdvaloremRateB2.CurrentRow.Selected = True
            End If
            ' Same as the B1 path, with the receiver's grid and its deleting handler.
            ReceiverAdvaloremGrid_UserDeletingRow(dgvAdvaloremRateB2, New DataGridViewRowCancelEventArgs(dgvAdvaloremRateB2.CurrentRow))
        End If
    End Sub

    Private Sub tsbB1AdvAdd_Click(sender As Object, e As EventArgs) Handles tsbB1AdvAdd1.Click, tsbB1AdvAdd2.Click
        ' The B1 add buttons share this path, and the B2 buttons below do the same for B2.
        ADD_ROW_B1AdvGrid()
    End Sub

    Private Sub tsbB1AdvDel_Click(sender As Object, e As EventArgs) Handles tsbB1AdvDel1.Click, tsbB1AdvDel2.Click
        REMOVE_ROW_B1AdvGrid()
    End Sub

    Private Sub tsbB2AdvAdd_Click(sender As Object, e As EventArgs) Handles tsbB2AdvAdd1.Click, tsbB2AdvAdd2.Click
        ADD_ROW_B2AdvGrid()
    End Sub

    Private Sub tsbB2AdvDel_Click(sender As Object, e As EventArgs) Handles tsbB2AdvDel1.Click, tsbB2AdvDel2.Click
        REMOVE_ROW_B2AdvGrid()
    End Sub
#End Region

    ''' <summary>
    ''' Initialize Advalorem data grid to show and record data .. also apply Style and Custom column style
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function _InitializB1AdvaloremGridView() As Boolean
        ' Call this only once per grid, because every call adds the handlers and all twelve
        ' columns again. Returns False, after showing the error, if any step fails.
        Try
            With dgvAdvaloremRateB1
                ' Text typed into a cell is converted through the parsing handler, and values are
                ' shown through the formatting handler. Both are attached once, together with the
                ' row and delete handlers below.
                AddHandler .CellParsing, AddressOf Me.AdvaloremRateGrid_CellParsing
                AddHandler .CellFormatting, AddressOf Me.AdvaloremRateGrid_CellFormatting
                AddHandler .CellEnter, AddressOf RowDeletableDataGridView_CellEnter
                AddHandler .MouseClick, AddressOf RowDeletableDataGridView_MouseClick
                ' The row-validated handler runs after the user leaves a row that has been
                ' validated.
                AddHandler .RowValidated, AddressOf ProviderAdvaloremGrid_RowValidated
                AddHandler .UserDeletingRow, AddressOf ProviderAdvaloremGrid_UserDeletingRow
                AddHandler .DataError, AddressOf ProviderAdvaloremGrid_DataError   'Disable datagrid error handle popup winodow

                ' Only the columns added below are shown, and each one binds to the bound item's
                ' property named by its DataPropertyName.
                .AutoGenerateColumns = False
                ' Unlike the A-section grids, the Delete key is allowed here. It raises
                ' UserDeletingRow, the same handler that REMOVE_ROW_B1AdvGrid calls.
                .AllowUserToDeleteRows = True
                ' No placeholder row is offered, so rows come only from the bound list.
                .AllowUserToAddRows = False
                .AllowUserToResizeRows = False
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
                ' The fixed 35-pixel header height, with resizing disabled, leaves room for
                ' two-line headers such as "Taxable Value" above "Total".
                .ColumnHeadersHeight = 35
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                ' EditOnEnter opens a cell for typing as soon as it gets focus, so figures can be
                ' entered without a double click.
                .EditMode = DataGridViewEditMode.EditOnEnter
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .DefaultCellStyle = GridDefaultStyle
                .AlternatingRowsDefaultCellStyle = GridAlternateStyle

                ' Each With block builds one column: it creates the column, adds it to the grid,
                ' then sets its properties. The blocks' order is the display order: tax rate, four
                ' cess rates, six taxable values and the total, twelve columns in all.
                With dgvAdvaloremRateB1.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB1.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    ' Only the tax rate column fills the spare width. Every other column keeps a
                    ' fixed width.
                    currentCol.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    currentCol.Resizable = DataGridViewTriState.True
                    ' The format text has no placeholder, so the new-line argument is unused and
                    ' the header stays on one line.
                    currentCol.HeaderText = String.Format("Tax Rate%", Environment.NewLine)
                    currentCol.Name = "colB1AdvTaxRate"
                    currentCol.DataPropertyName = "TaxRate"
                    currentCol.ReadOnly = False
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.MinimumWidth = 50
                    currentCol = Nothing
                    NewColumn = Nothing
                End With

                With dgvAdvaloremRateB1.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB1.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.Resizable = DataGridViewTriState.True
                    currentCol.HeaderText = String.Format("Krishi Kalyan Cess", Environment.NewLine)
                    ' Each Name is used by the column lookups, and each DataPropertyName must
                    ' match a property of clsAdvalorem for the cell to bind.
                    currentCol.Name = "colB1KKCessRate"
                    currentCol.DataPropertyName = "KrishiKalyanRate"
                    currentCol.ReadOnly = False
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.MinimumWidth = 50
                    currentCol.Width = 70
                    currentCol = Nothing
                    NewColumn = Nothing
                End With

                With dgvAdvaloremRateB1.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB1.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.Resizable = DataGridViewTriState.True
                    currentCol.HeaderText = String.Format("Swachh Bharat Cess", Environment.NewLine)
                    currentCol.Name = "colB1AdvSwachhCessRate"
                    currentCol.DataPropertyName = "SBCessRate"
                    currentCol.ReadOnly = False
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.MinimumWidth = 50
                    currentCol.Width = 70
                    currentCol = Nothing
                    NewColumn = Nothing
                End With

                With dgvAdvaloremRateB1.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB1.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.Resizable = DataGridViewTriState.True
                    currentCol.HeaderText = String.Format("Edu Cess Rate%", Environment.NewLine)
                    currentCol.Name = "colB1AdvEducationCessRate"
                    currentCol.DataPropertyName = "EducationCessRate"
                    currentCol.ReadOnly = False
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.BottomCenter
                    currentCol.MinimumWidth = 50
                    currentCol.Width = 70
                    currentCol = Nothing
                    NewColumn = Nothing
                End With
                With dgvAdvaloremRateB1.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB1.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.Resizable = DataGridViewTriState.True
                    currentCol.HeaderText = String.Format("SHE Cess Rate%", Environment.NewLine)
                    currentCol.Name = "colB1AdvSHECessRate"
                    currentCol.DataPropertyName = "SHECessRate"
                    currentCol.ReadOnly = False
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.MinimumWidth = 50
                    currentCol.Width = 70
                    currentCol = Nothing
                    NewColumn = Nothing
                End With

                With dgvAdvaloremRateB1.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB1.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.Resizable = DataGridViewTriState.True
                    ' All six value columns share this header text. They are told apart only by
                    ' position, Name and DataPropertyName.
                    currentCol.HeaderText = String.Format("Taxable Value{0}", Environment.NewLine)
                    currentCol.Name = "colB1AdvColumnFirst"
                    currentCol.DataPropertyName = "ColumnFirst"
                    currentCol.ReadOnly = False
                    ' A minimum width of 2 lets a value column shrink to match a very narrow text
                    ' box.
                    currentCol.MinimumWidth = 2
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    ' Taxable value column widths are copied from the ntbB1_14 text boxes so each
                    ' column lines up with its box. Those boxes must exist when this runs, or the
                    ' setup fails and returns False.
                    currentCol.Width = ntbB1_14_0.Width

                    currentCol = Nothing
                    NewColumn = Nothing
                End With

                With dgvAdvaloremRateB1.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB1.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.Resizable = DataGridViewTriState.True
                    currentCol.HeaderText = String.Format("Taxable Value{0}", Environment.NewLine)
                    currentCol.Name = "colB1AdvColumnSecond"
                    currentCol.DataPropertyName = "ColumnSecond"
                    currentCol.ReadOnly = False
                    currentCol.MinimumWidth = 2
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    ' Each value column copies the width of its matching ntbB1_14 box: the second
                    ' column uses box 1, the third box 2, and so on.
                    currentCol.Width = ntbB1_14_1.Width
                    currentCol = Nothing
                    NewColumn = Nothing
                End With

                With dgvAdvaloremRateB1.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB1.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.Resizable = DataGridViewTriState.True
                    currentCol.HeaderText = String.Format("Taxable Value{0}", Environment.NewLine)
                    currentCol.Name = "colB1AdvColumnThird"
                    currentCol.DataPropertyName = "ColumnThird"
                    currentCol.ReadOnly = False
                    currentCol.MinimumWidth = 2
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    currentCol.Width = ntbB1_14_2.Width
                    currentCol = Nothing
                    NewColumn = Nothing
                End With

                With dgvAdvaloremRateB1.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB1.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.Resizable = DataGridViewTriState.True
                    currentCol.HeaderText = String.Format("Taxable Value{0}", Environment.NewLine)
                    currentCol.Name = "colB1AdvColumnFourth"
                    currentCol.DataPropertyName = "ColumnFourth"
                    currentCol.ReadOnly = False
                    currentCol.MinimumWidth = 2
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    currentCol.Width = ntbB1_14_3.Width
                    currentCol = Nothing
                    NewColumn = Nothing
                End With

                With dgvAdvaloremRateB1.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB1.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.Resizable = DataGridViewTriState.True
                    currentCol.HeaderText = String.Format("Taxable Value{0}", Environment.NewLine)
                    currentCol.Name = "colB1AdvColumnFifth"
                    currentCol.DataPropertyName = "ColumnFifth"
                    currentCol.ReadOnly = False
                    currentCol.MinimumWidth = 2
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    currentCol.Width = ntbB1_14_4.Width
                    currentCol = Nothing
                    NewColumn = Nothing
                End With

                With dgvAdvaloremRateB1.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB1.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.Resizable = DataGridViewTriState.True
                    currentCol.HeaderText = String.Format("Taxable Value{0}", Environment.NewLine)
                    currentCol.Name = "colB1AdvColumnSixth"
                    currentCol.DataPropertyName = "ColumnSixth"
                    currentCol.ReadOnly = False
                    currentCol.MinimumWidth = 2
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    currentCol.Width = ntbB1_14_5.Width
                    currentCol = Nothing
                    NewColumn = Nothing
                End With
                With dgvAdvaloremRateB1.Columns
                    Dim NewColumn As DataGridViewTextBoxColumn
                    NewColumn = New DataGridViewTextBoxColumn()
                    dgvAdvaloremRateB1.Columns.Add(NewColumn)
                    Dim currentCol As DataGridViewColumn = NewColumn
                    currentCol.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    currentCol.Resizable = DataGridViewTriState.True
                    ' The placeholder puts "Total" on a second header line under "Taxable Value".
                    currentCol.HeaderText = String.Format("Taxable Value{0}Total", Environment.NewLine)
                    currentCol.Name = "colB1AdvColumnTotal"
                    currentCol.DataPropertyName = "ColumnTotal"
                    ' The total column cannot be edited; its value comes only from the bound item.
                    currentCol.ReadOnly = True
                    currentCol.MinimumWidth = 50
                    currentCol.CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    ' The total column also copies the width of its text box, but it cannot shrink
                    ' below 50 pixels.
                    currentCol.Width = ntbB1_14_total.Width
                    currentCol = Nothing
                    NewColumn = Nothing
                End With

            End With
            ' Called only after all twelve columns exist and the grid's settings are done.
            ResizeDgvAsync(dgvAdvaloremRateB1)


            ' True tells the caller that the handlers and columns are in place.
            Return True
        Catch ex As Exception
            ' Under the debugger the message carries the stack trace, while users see only the
            ' short message.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "InitB1AdvaloremGrid ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Outside the debugger, users see the step name and the message under an
                ' information icon.
                MessageBox.Show("InitB1AdvaloremGrid " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return False
        End Try
    End Function

End Class

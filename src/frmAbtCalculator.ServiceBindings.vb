' Binds every calculator control on the form to a list of services. A BindingSource over the list
' marks the current service, and each grid, amount box and error list is bound to a member of
' whichever service is current. The service combo box uses that same BindingSource, so picking a
' service moves its position and every other binding re-reads from the new item. Gross boxes read
' through two child sources chained by DataMember to the current service's provider and receiver
' calculators. Result boxes and grid lists bind to the service itself, while the period labels
' bind to a separate headings object. Every amount box converts through the CurrencyStringToDouble
' and DoubleToCurrencyString pair, and because columns and bindings are added to the controls
' rather than replaced, the set-up is meant to run once per form instance.
Option Strict Off
Option Explicit On
Partial Public Class frmAbtCalculator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Meant to run once per form. A second call would add ten more columns to each grid. It would
    ''' also add a second Binding on each control's same property, which DataBindings.Add rejects
    ''' with an exception that lands in the Catch below. ServicePart becomes the data source of
    ''' ServiceBindSrc and so drives every control that follows the selected service. Headings is
    ''' bound directly, so the labels it feeds do not change with the service.
    ''' </summary>
    Public Sub addServiceBindings(ByVal ServicePart As System.ComponentModel.BindingList(Of clsServicePart), Headings As clsColumnHeadings)
        ' Reused for each of the 42 text box bindings (six rows of seven boxes). Each New Binding
        ' is a separate object, so reassigning the variable leaves every earlier binding attached
        ' to its box.
        Dim currencyBinding As Binding
        Try
            ' A fresh BindingSource replaces whatever ServiceBindSrc held before. Every binding
            ' below takes this instance, so the assignment must come first. Its Current item is
            ' the service that all the controls show.
            ServiceBindSrc = New BindingSource
            ' With a non-empty list the position starts on item 0, so the first service is shown
            ' on opening. With an empty list Position is -1 and Current is Nothing.
            ServiceBindSrc.DataSource = ServicePart
            ' Mono makes the source behind a Binding's path ("ProviderCalculator.B1_1_First") once
            ' and never moves it with ServiceBindSrc, so the gross boxes bind through sources
            ' chained by DataMember, which follow the current service.
            Dim ProviderSrc As New BindingSource With {.DataSource = ServiceBindSrc, .DataMember = "ProviderCalculator"}
            ' ReceiverSrc lists the current service's ReceiverCalculator the same way ProviderSrc
            ' lists its ProviderCalculator. ReceiverSrc feeds only the seven B2 gross boxes and
            ' ProviderSrc only the seven B1 ones. Each holds ServiceBindSrc as its DataSource, so
            ' each re-reads its member when ServiceBindSrc's position changes.
            Dim ReceiverSrc As New BindingSource With {.DataSource = ServiceBindSrc, .DataMember = "ReceiverCalculator"}
            ' Combo items show each service's ServiceName property. DisplayMember is set before
            ' the DataSource arrives through the binding on the next line, so the first fill of
            ' the list already uses it.
            MouseWheelLessComboService.DisplayMember = "ServiceName"
            ' The combo's DataSource is bound to the form's ServiceBindSrc member by name. A
            ' ComboBox whose DataSource is a BindingSource uses that source's own currency
            ' manager, so picking a service moves ServiceBindSrc.Position and every binding below
            ' follows it. For example, choosing the third entry sets Position to 2, and all grids
            ' and boxes re-read from item 2 of ServicePart.
            MouseWheelLessComboService.DataBindings.Add(New Binding("DataSource", Me, "ServiceBindSrc"))
            ' Provider-side abatement grid: one row per item of the current service's
            ' AbatementGridBindingList, showing each row's Percent and its B1 amount properties.
            With DataGridViewB1Abt
                ' This must be off before the data source is bound at the end of this block.
                ' Otherwise the grid would add its own column for every public property of the row
                ' type next to the ten defined here.
                .AutoGenerateColumns = False
                ' Ten text-box columns, addressed below by index 0 to 9: notification, serial
                ' number, percent, six period amounts and a total. Their order in this array fixes
                ' their order on screen.
                .Columns.AddRange(New DataGridViewColumn() {New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn})
                ' Users cannot add, delete or resize rows, or resize columns. The row set comes
                ' only from the bound list, and the column widths stay matched to the gross boxes
                ' above the grid.
                .RowHeadersVisible = False
                .AllowUserToResizeRows = False
                .AllowUserToResizeColumns = False
                .AllowUserToDeleteRows = False
                ' Without this the grid shows an extra blank new row after the bound rows, and
                ' typing into it would try to add an item to the bound list.
                .AllowUserToAddRows = False
                ' Mono's MinimumHeight also lifts a template height still unset up to it (rows 3 px
                ' tall), so the default height is set first.
                .RowTemplate.Height = .RowTemplate.Height
                .RowTemplate.MinimumHeight = 2
                ' EditOnEnter opens the editor as soon as a cell gets focus, so typing in an
                ' amount cell goes straight into it without F2 or a double-click. Read-only
                ' columns still refuse the edit.
                .EditMode = DataGridViewEditMode.EditOnEnter
                .BorderStyle = BorderStyle.None
                ' These five handlers are also attached to DataGridViewB2Abt and to both
                ' Excemption grids, so each handler receives events from four grids. Its sender
                ' argument identifies which grid raised the event.
                AddHandler .RowsAdded, AddressOf Me.dgv_RowsAdded
                AddHandler .RowsRemoved, AddressOf Me.dgv_RowsRemoved
                ' CellParsing runs when an edited value is committed, before it is written to the
                ' row object. CellFormatting runs whenever a cell's value is turned into display
                ' text. Because a DataError handler is attached, the grid raises that event
                ' instead of showing its default error dialog when a value cannot be converted or
                ' pushed to the row.
                AddHandler .CellParsing, AddressOf Me.NotifGrid_CellParsing
                AddHandler .CellFormatting, AddressOf Me.NotifGrid_CellFormatting
                AddHandler .DataError, AddressOf Me.NotifGrid_DataError
                .Columns(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                ' Column names only need to be unique within one grid. DataGridViewB2Abt reuses
                ' these first three names for its own columns, so a lookup by name returns a
                ' column of whichever grid it is made on.
                .Columns(0).Name = "NotificationAbt"
                ' DataPropertyName ties each column to a property of the items in
                ' AbatementGridBindingList. The same names are reused in the receiver grid
                ' wherever both show the same value.
                .Columns(0).DataPropertyName = "Notification"
                .Columns(0).HeaderText = "Abatement Notification"
                ' The notification, serial number and total columns are read-only and painted in
                ' the grid's background colour, which sets the editable amount cells apart. Column
                ' 2 takes the same colour but is not marked read-only.
                .Columns(0).ReadOnly = True
                ' Fill makes this the only column that stretches: it takes whatever width remains
                ' after the fixed ones. For example, with 65 px each for serial number and
                ' percent, six 80 px amount columns and a 90 px total (700 px in all), a 900 px
                ' wide grid leaves 200 px for the notification text.
                .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                ' The colour is copied at this moment. A later change to the grid's
                ' BackgroundColor does not reach these cells.
                .Columns(0).DefaultCellStyle.BackColor = .BackgroundColor
                .Columns(1).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(1).Name = "SerialNoAbt"
                .Columns(1).DataPropertyName = "SerialNo"
                .Columns(1).HeaderText = "SerialNo"
                .Columns(1).ReadOnly = True
                ' Serial number and percent have fixed 65 px widths that are not tied to any box.
                ' Only the amount and total columns take their widths from the gross row.
                .Columns(1).Width = 65
                .Columns(1).DefaultCellStyle.BackColor = .BackgroundColor
                .Columns(2).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(2).Name = "PercentAbt"
                .Columns(2).DataPropertyName = "Percent"
                .Columns(2).HeaderText = "Abt%"
                .Columns(2).Width = 65
                ' The alignment is set on the cell template before any row exists, since rows are
                ' created only once the binding at the end of the block supplies data. Cells made
                ' from the template take the centred alignment.
                .Columns(2).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(2).DefaultCellStyle.BackColor = .BackgroundColor
                .Columns(3).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(3).Name = "AmountApplicableFirstAbt"
                .Columns(3).DataPropertyName = "AbtAmountApplicableFirst"
                ' Grid headers stay fixed as Col.1 to Col.6. The period captions come from the
                ' labels bound to Headings at the end of the method.
                .Columns(3).HeaderText = "Col.1"
                ' Each amount column takes its width from the gross box for the same period, so
                ' Col.1 matches txtGrossB1_0, Col.2 matches txtGrossB1_1, and so on. The amounts
                ' then line up under those boxes. Widths are read once here and do not track later
                ' resizing of the boxes.
                .Columns(3).Width = txtGrossB1_0.Width
                .Columns(3).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(4).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(4).Name = "AmountApplicableSecondAbt"
                .Columns(4).DataPropertyName = "AbtAmountApplicableSecond"
                .Columns(4).HeaderText = "Col.2"
                .Columns(4).Width = txtGrossB1_1.Width
                .Columns(4).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(5).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(5).Name = "AmountApplicableThirdAbt"
                .Columns(5).DataPropertyName = "AbtAmountApplicableThird"
                .Columns(5).HeaderText = "Col.3"
                .Columns(5).Width = txtGrossB1_2.Width
                .Columns(5).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(6).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(6).Name = "AmountApplicableFourthAbt"
                .Columns(6).DataPropertyName = "AbtAmountApplicableFourth"
                .Columns(6).HeaderText = "Col.4"
                .Columns(6).Width = txtGrossB1_3.Width
                .Columns(6).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(7).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(7).Name = "AmountApplicableFifthAbt"
                .Columns(7).DataPropertyName = "AbtAmountApplicableFifth"
                .Columns(7).HeaderText = "Col.5"
                .Columns(7).Width = txtGrossB1_4.Width
                .Columns(7).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(8).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(8).Name = "AmountApplicableSixthAbt"
                .Columns(8).DataPropertyName = "AbtAmountApplicableSixth"
                .Columns(8).HeaderText = "Col.6"
                .Columns(8).Width = txtGrossB1_5.Width
                .Columns(8).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns(9).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(9).Name = "AmountApplicableTotalAbt"
                .Columns(9).DataPropertyName = "AbtAmountApplicableTotal"
                .Columns(9).HeaderText = "Total"
                ' The total column matches txtGrossB1_Total, which completes the alignment with
                ' the gross row. It is read-only, so its value comes only from the row's
                ' AbtAmountApplicableTotal property.
                .Columns(9).Width = txtGrossB1_Total.Width
                .Columns(9).ReadOnly = True
                .Columns(9).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(9).DefaultCellStyle.BackColor = .BackgroundColor

                ' Binding the grid's DataSource property to a member of ServiceBindSrc makes the
                ' grid show the current service's AbatementGridBindingList and swap to another
                ' service's list when the position moves. For example, with services whose lists
                ' hold 3 and 5 items, selecting the second service replaces the 3 rows with 5.
                ' FormattingEnabled is False, so the list object is handed over as it is.
                .DataBindings.Add(New Binding("DataSource", ServiceBindSrc, "AbatementGridBindingList", False, DataSourceUpdateMode.OnPropertyChanged))
            End With
            ' Receiver-side abatement grid, bound to the same AbatementGridBindingList as
            ' DataGridViewB1Abt. Both grids therefore always have one row per item of the same
            ' list, but this one shows PercentReceiver and the B2 amount properties of each item.
            With DataGridViewB2Abt
                .AutoGenerateColumns = False
                .Columns.AddRange(New DataGridViewColumn() {New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn})
                .RowHeadersVisible = False
                .AllowUserToResizeRows = False
                .AllowUserToResizeColumns = False
                .AllowUserToDeleteRows = False
                .AllowUserToAddRows = False
                .RowTemplate.Height = .RowTemplate.Height
                .RowTemplate.MinimumHeight = 2
                .EditMode = DataGridViewEditMode.EditOnEnter
                .BorderStyle = BorderStyle.None
                ' These are the same five shared handlers as on the provider grid, so a change to
                ' any of them affects this grid too.
                AddHandler .RowsAdded, AddressOf Me.dgv_RowsAdded
                AddHandler .RowsRemoved, AddressOf Me.dgv_RowsRemoved
                AddHandler .CellParsing, AddressOf Me.NotifGrid_CellParsing
                AddHandler .CellFormatting, AddressOf Me.NotifGrid_CellFormatting
                AddHandler .DataError, AddressOf Me.NotifGrid_DataError
                .Columns(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(0).Name = "NotificationAbt"
                .Columns(0).DataPropertyName = "Notification"
                .Columns(0).HeaderText = "Abatement Notification"
                .Columns(0).ReadOnly = True
                .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                .Columns(0).DefaultCellStyle.BackColor = .BackgroundColor
                .Columns(1).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(1).Name = "SerialNoAbt"
                .Columns(1).DataPropertyName = "SerialNo"
                .Columns(1).HeaderText = "SerialNo"
                .Columns(1).ReadOnly = True
                .Columns(1).Width = 65
                .Columns(1).DefaultCellStyle.BackColor = .BackgroundColor
                .Columns(2).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(2).Name = "PercentAbt"
                ' The Abt% column here reads PercentReceiver where the provider grid reads
                ' Percent. The two grids can therefore show different percentages on the same row
                ' item.
                .Columns(2).DataPropertyName = "PercentReceiver"
                .Columns(2).HeaderText = "Abt%"
                .Columns(2).Width = 65
                .Columns(2).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(2).DefaultCellStyle.BackColor = .BackgroundColor
                .Columns(3).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(3).Name = "AmountApplicableB2FirstAbt"
                .Columns(3).DataPropertyName = "AbtAmountApplicableB2First"
                .Columns(3).HeaderText = "Col.1"
                ' Widths follow the receiver gross boxes txtGrossB2_0 to txtGrossB2_Total, so this
                ' grid lines up under the B2 row of boxes rather than the B1 row.
                .Columns(3).Width = txtGrossB2_0.Width
                .Columns(3).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(4).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(4).Name = "AmountApplicableB2SecondAbt"
                .Columns(4).DataPropertyName = "AbtAmountApplicableB2Second"
                .Columns(4).HeaderText = "Col.2"
                .Columns(4).Width = txtGrossB2_1.Width
                .Columns(4).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(5).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(5).Name = "AmountApplicableB2ThirdAbt"
                .Columns(5).DataPropertyName = "AbtAmountApplicableB2Third"
                .Columns(5).HeaderText = "Col.3"
                .Columns(5).Width = txtGrossB2_2.Width
                .Columns(5).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(6).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(6).Name = "AmountApplicableB2FourthAbt"
                .Columns(6).DataPropertyName = "AbtAmountApplicableB2Fourth"
                .Columns(6).HeaderText = "Col.4"
                .Columns(6).Width = txtGrossB2_3.Width
                .Columns(6).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(7).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(7).Name = "AmountApplicableB2FifthAbt"
                .Columns(7).DataPropertyName = "AbtAmountApplicableB2Fifth"
                .Columns(7).HeaderText = "Col.5"
                .Columns(7).Width = txtGrossB2_4.Width
                .Columns(7).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(8).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(8).Name = "AmountApplicableB2SixthAbt"
                .Columns(8).DataPropertyName = "AbtAmountApplicableB2Sixth"
                .Columns(8).HeaderText = "Col.6"
                .Columns(8).Width = txtGrossB2_5.Width
                .Columns(8).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns(9).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(9).Name = "AmountApplicableB2TotalAbt"
                .Columns(9).DataPropertyName = "AbtAmountApplicableB2Total"
                .Columns(9).HeaderText = "Total"
                .Columns(9).Width = txtGrossB2_Total.Width
                .Columns(9).ReadOnly = True
                .Columns(9).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(9).DefaultCellStyle.BackColor = .BackgroundColor

                ' Same member as the provider grid. An edit to a B2 amount here changes the same
                ' row object whose B1 amounts DataGridViewB1Abt shows.
                .DataBindings.Add(New Binding("DataSource", ServiceBindSrc, "AbatementGridBindingList", False, DataSourceUpdateMode.OnPropertyChanged))
            End With

            ' Gross boxes bind through ProviderSrc, so each member name is a single property of
            ' the ProviderCalculator object. The default update mode, OnValidation, writes an
            ' edited box back to that object when the box validates, usually on leaving it.
            currencyBinding = New Binding("Text", ProviderSrc, "B1_1_First")
            ' Parse and Format are wired before the binding is added to the box, because adding it
            ' can push the first value at once. Format turns the property value into display text,
            ' and Parse turns typed text back into a property value on the way in.
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtGrossB1_0.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ProviderSrc, "B1_1_Second")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtGrossB1_1.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ProviderSrc, "B1_1_Third")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtGrossB1_2.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ProviderSrc, "B1_1_Fourth")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtGrossB1_3.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ProviderSrc, "B1_1_Fifth")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtGrossB1_4.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ProviderSrc, "B1_1_Sixth")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtGrossB1_5.DataBindings.Add(currencyBinding)
            ' The total box goes through the same currency pair and ProviderSrc chain as the six
            ' period boxes, so it follows the selected service in the same way.
            currencyBinding = New Binding("Text", ProviderSrc, "B1_1_Total")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtGrossB1_Total.DataBindings.Add(currencyBinding)

            ' B2 gross boxes read the ReceiverCalculator through ReceiverSrc. Their widths also
            ' size the amount columns of DataGridViewB2Abt and DataGridViewB2Exc.
            currencyBinding = New Binding("Text", ReceiverSrc, "B2_1_First")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtGrossB2_0.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ReceiverSrc, "B2_1_Second")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtGrossB2_1.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ReceiverSrc, "B2_1_Third")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtGrossB2_2.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ReceiverSrc, "B2_1_Fourth")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtGrossB2_3.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ReceiverSrc, "B2_1_Fifth")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtGrossB2_4.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ReceiverSrc, "B2_1_Sixth")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtGrossB2_5.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ReceiverSrc, "B2_1_Total")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtGrossB2_Total.DataBindings.Add(currencyBinding)

            ' Abatement result boxes bind straight to properties of the current service, one level
            ' deep, so they follow ServiceBindSrc's position without a chained source. They use
            ' the same currency Parse and Format pair as the gross boxes.
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossAbateB1First")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtAbtB1_0.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossAbateB1Second")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtAbtB1_1.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossAbateB1Third")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtAbtB1_2.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossAbateB1Fourth")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtAbtB1_3.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossAbateB1Fifth")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtAbtB1_4.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossAbateB1Sixth")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtAbtB1_5.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossAbateB1Total")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtAbtB1_Total.DataBindings.Add(currencyBinding)

            ' B2 abatement results follow the same pattern as the B1 row, reading
            ' GrossAbateB2First to GrossAbateB2Total from the current service.
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossAbateB2First")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtAbtB2_0.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossAbateB2Second")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtAbtB2_1.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossAbateB2Third")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtAbtB2_2.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossAbateB2Fourth")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtAbtB2_3.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossAbateB2Fifth")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtAbtB2_4.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossAbateB2Sixth")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtAbtB2_5.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossAbateB2Total")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtAbtB2_Total.DataBindings.Add(currencyBinding)

            ' Error list for provider-side abatement: two read-only columns fed from the current
            ' service's AbateErrorsB1List, drawn with red text and no visible selection.
            With DGVAbateErrorsB1
                .AutoGenerateColumns = False
                ' Only two columns: the Source and Message properties of each error item.
                .Columns.AddRange(New DataGridViewColumn() {New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn})
                .RowHeadersVisible = False
                .AllowUserToResizeRows = False
                ' Unlike the amount grids, this one lets users drag column widths, since these
                ' widths are not tied to the gross boxes.
                .AllowUserToResizeColumns = True
                .AllowUserToDeleteRows = False
                .AllowUserToAddRows = False
                .RowTemplate.Height = .RowTemplate.Height
                .RowTemplate.MinimumHeight = 2
                .BorderStyle = BorderStyle.None
                .CellBorderStyle = DataGridViewCellBorderStyle.Single
                .ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single
                .ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.False
                ' The header takes the background colour of the matching abatement grid.
                ' EnableHeadersVisualStyles must be False, as set on the next line, or the
                ' visual-style renderer paints the headers and ignores this colour.
                .ColumnHeadersDefaultCellStyle.BackColor = DataGridViewB1Abt.BackgroundColor
                .EnableHeadersVisualStyles = False
                ' StandardTab makes Tab go to the next control instead of the next cell, so
                ' tabbing through the form does not step through every error cell.
                .StandardTab = True
                .DefaultCellStyle.ForeColor = Color.Red
                ' The selection colours copy the normal ones, so a selected error row looks the
                ' same as any other. The ForeColor copied is the red set just above. Swapping
                ' these lines would copy the default fore colour instead.
                .DefaultCellStyle.SelectionBackColor = .DefaultCellStyle.BackColor
                .DefaultCellStyle.SelectionForeColor = .DefaultCellStyle.ForeColor
                .DefaultCellStyle.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                ' Alternate rows take ErrorDGViewAlternatingCellStyle, the same style object that
                ' is given to all four error grids.
                .AlternatingRowsDefaultCellStyle = ErrorDGViewAlternatingCellStyle

                ' DGVErrors_RowsAdded and DGVErrors_RowsRemoved serve all four error grids, and
                ' DataError goes to the same handler as the amount grids. No parsing or formatting
                ' handlers are attached, since every column here is read-only.
                AddHandler .RowsAdded, AddressOf DGVErrors_RowsAdded
                AddHandler .RowsRemoved, AddressOf DGVErrors_RowsRemoved
                AddHandler .DataError, AddressOf NotifGrid_DataError
                .Columns(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(0).Name = "AbtErrorSourceB1"
                .Columns(0).DataPropertyName = "Source"
                .Columns(0).HeaderText = "Source"
                .Columns(0).ReadOnly = True
                .Columns(0).Width = 70
                .Columns(1).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(1).Name = "AbtErrorsB1"
                .Columns(1).DataPropertyName = "Message"
                ' The header starts out showing a count of zero. Nothing in this method updates it
                ' when error rows arrive.
                .Columns(1).HeaderText = "0 Error(s). Click Validate to refresh."
                .Columns(1).ReadOnly = True
                ' Source keeps a fixed 70 px and Message fills the rest. At least 30 px are kept
                ' for Message however narrow the grid becomes.
                .Columns(1).MinimumWidth = 30
                .Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

                ' Shows the current service's AbateErrorsB1List and switches to another service's
                ' list when the combo moves ServiceBindSrc's position. The errors shown therefore
                ' belong to the selected service.
                .DataBindings.Add(New Binding("DataSource", ServiceBindSrc, "AbateErrorsB1List", False, DataSourceUpdateMode.OnPropertyChanged))
            End With
            ' Receiver-side abatement errors from AbateErrorsB2List, styled like DGVAbateErrorsB1,
            ' with the header colour taken from DataGridViewB2Abt.
            With DGVAbateErrorsB2
                .AutoGenerateColumns = False
                .Columns.AddRange(New DataGridViewColumn() {New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn})
                .RowHeadersVisible = False
                .AllowUserToResizeRows = False
                .AllowUserToResizeColumns = True
                .AllowUserToDeleteRows = False
                .AllowUserToAddRows = False
                .RowTemplate.Height = .RowTemplate.Height
                .RowTemplate.MinimumHeight = 2
                .BorderStyle = BorderStyle.None
                .CellBorderStyle = DataGridViewCellBorderStyle.Single
                .ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single
                .ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.False
                .ColumnHeadersDefaultCellStyle.BackColor = DataGridViewB2Abt.BackgroundColor
                .EnableHeadersVisualStyles = False
                .StandardTab = True
                ' The font is set before the colours here, the reverse of DGVAbateErrorsB1. The
                ' only order that matters is that the ForeColor copy comes after ForeColor is set
                ' to red.
                .DefaultCellStyle.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                .DefaultCellStyle.ForeColor = Color.Red
                .DefaultCellStyle.SelectionBackColor = .DefaultCellStyle.BackColor
                .DefaultCellStyle.SelectionForeColor = .DefaultCellStyle.ForeColor
                .AlternatingRowsDefaultCellStyle = ErrorDGViewAlternatingCellStyle

                AddHandler .RowsAdded, AddressOf DGVErrors_RowsAdded
                AddHandler .RowsRemoved, AddressOf DGVErrors_RowsRemoved
                AddHandler .DataError, AddressOf NotifGrid_DataError
                .Columns(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(0).Name = "AbtErrorSourceB2"
                .Columns(0).DataPropertyName = "Source"
                .Columns(0).HeaderText = "Source"
                .Columns(0).ReadOnly = True
                .Columns(0).Width = 70
                .Columns(1).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(1).Name = "AbtErrorsB2"
                .Columns(1).DataPropertyName = "Message"
                .Columns(1).HeaderText = "0 Error(s). Click Validate to refresh."
                .Columns(1).ReadOnly = True
                .Columns(1).MinimumWidth = 30
                .Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

                .DataBindings.Add(New Binding("DataSource", ServiceBindSrc, "AbateErrorsB2List", False, DataSourceUpdateMode.OnPropertyChanged))
            End With
            ' Provider-side Excemption grid: the same layout as DataGridViewB1Abt, bound to
            ' ExcemptionGridBindingList and showing the Exc amount properties, with an STP% header
            ' on the percent column.
            With DataGridViewB1Exc
                .AutoGenerateColumns = False
                .Columns.AddRange(New DataGridViewColumn() {New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn})
                .RowHeadersVisible = False
                .AllowUserToResizeRows = False
                .AllowUserToResizeColumns = False
                .AllowUserToDeleteRows = False
                .AllowUserToAddRows = False
                .RowTemplate.Height = .RowTemplate.Height
                .RowTemplate.MinimumHeight = 2
                ' The same edit mode and shared handlers as the abatement grids, so an amount cell
                ' here is parsed, formatted and error-handled by the same methods.
                .EditMode = DataGridViewEditMode.EditOnEnter
                .BorderStyle = BorderStyle.None
                AddHandler .RowsAdded, AddressOf Me.dgv_RowsAdded
                AddHandler .RowsRemoved, AddressOf Me.dgv_RowsRemoved
                AddHandler .CellParsing, AddressOf Me.NotifGrid_CellParsing
                AddHandler .CellFormatting, AddressOf Me.NotifGrid_CellFormatting
                AddHandler .DataError, AddressOf Me.NotifGrid_DataError
                .Columns(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(0).Name = "NotificationExc"
                .Columns(0).DataPropertyName = "Notification"
                .Columns(0).HeaderText = "Excemption Notification"
                .Columns(0).ReadOnly = True
                .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                .Columns(0).DefaultCellStyle.BackColor = .BackgroundColor
                .Columns(1).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(1).Name = "SerialNoExc"
                .Columns(1).DataPropertyName = "SerialNo"
                .Columns(1).HeaderText = "SerialNo"
                .Columns(1).ReadOnly = True
                .Columns(1).Width = 65
                .Columns(1).DefaultCellStyle.BackColor = .BackgroundColor
                .Columns(2).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(2).Name = "PercentExc"
                .Columns(2).DataPropertyName = "Percent"
                .Columns(2).HeaderText = "STP%"
                .Columns(2).Width = 65
                .Columns(2).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(2).DefaultCellStyle.BackColor = .BackgroundColor
                .Columns(3).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(3).Name = "AmountApplicableFirstExc"
                .Columns(3).DataPropertyName = "ExcAmountApplicableFirst"
                .Columns(3).HeaderText = "Col.1"
                ' The Excemption columns take their widths from the same B1 gross boxes as the
                ' abatement grid, so both grids stack in matching columns under one row of boxes.
                .Columns(3).Width = txtGrossB1_0.Width
                .Columns(3).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(4).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(4).Name = "AmountApplicableSecondExc"
                .Columns(4).DataPropertyName = "ExcAmountApplicableSecond"
                .Columns(4).HeaderText = "Col.2"
                .Columns(4).Width = txtGrossB1_1.Width
                .Columns(4).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(5).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(5).Name = "AmountApplicableThirdExc"
                .Columns(5).DataPropertyName = "ExcAmountApplicableThird"
                .Columns(5).HeaderText = "Col.3"
                .Columns(5).Width = txtGrossB1_2.Width
                .Columns(5).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(6).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(6).Name = "AmountApplicableFourthExc"
                .Columns(6).DataPropertyName = "ExcAmountApplicableFourth"
                .Columns(6).HeaderText = "Col.4"
                .Columns(6).Width = txtGrossB1_3.Width
                .Columns(6).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(7).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(7).Name = "AmountApplicableFifthExc"
                .Columns(7).DataPropertyName = "ExcAmountApplicableFifth"
                .Columns(7).HeaderText = "Col.5"
                .Columns(7).Width = txtGrossB1_4.Width
                .Columns(7).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(8).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(8).Name = "AmountApplicableSixthExc"
                .Columns(8).DataPropertyName = "ExcAmountApplicableSixth"
                .Columns(8).HeaderText = "Col.6"
                .Columns(8).Width = txtGrossB1_5.Width
                .Columns(8).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns(9).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(9).Name = "AmountApplicableTotalExc"
                .Columns(9).DataPropertyName = "ExcAmountApplicableTotal"
                .Columns(9).HeaderText = "Total"
                .Columns(9).Width = txtGrossB1_Total.Width
                .Columns(9).ReadOnly = True
                .Columns(9).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(9).DefaultCellStyle.BackColor = .BackgroundColor

                ' Both Excemption grids share the current service's ExcemptionGridBindingList,
                ' just as the two abatement grids share AbatementGridBindingList.
                .DataBindings.Add(New Binding("DataSource", ServiceBindSrc, "ExcemptionGridBindingList", False, DataSourceUpdateMode.OnPropertyChanged))
            End With
            ' Receiver-side Excemption grid: shows PercentReceiver and the ExcAmountApplicableB2
            ' properties of the same row items that DataGridViewB1Exc shows.
            With DataGridViewB2Exc
                .AutoGenerateColumns = False
                .Columns.AddRange(New DataGridViewColumn() {New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn})
                .RowHeadersVisible = False
                .AllowUserToResizeRows = False
                .AllowUserToResizeColumns = False
                .AllowUserToDeleteRows = False
                .AllowUserToAddRows = False
                .RowTemplate.Height = .RowTemplate.Height
                .RowTemplate.MinimumHeight = 2
                .EditMode = DataGridViewEditMode.EditOnEnter
                .BorderStyle = BorderStyle.None
                AddHandler .RowsAdded, AddressOf Me.dgv_RowsAdded
                AddHandler .RowsRemoved, AddressOf Me.dgv_RowsRemoved
                AddHandler .CellParsing, AddressOf Me.NotifGrid_CellParsing
                AddHandler .CellFormatting, AddressOf Me.NotifGrid_CellFormatting
                AddHandler .DataError, AddressOf Me.NotifGrid_DataError
                .Columns(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(0).Name = "NotificationExc"
                .Columns(0).DataPropertyName = "Notification"
                .Columns(0).HeaderText = "Excemption Notification"
                .Columns(0).ReadOnly = True
                .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                .Columns(0).DefaultCellStyle.BackColor = .BackgroundColor
                .Columns(1).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(1).Name = "SerialNoExc"
                .Columns(1).DataPropertyName = "SerialNo"
                .Columns(1).HeaderText = "SerialNo"
                .Columns(1).ReadOnly = True
                .Columns(1).Width = 65
                .Columns(1).DefaultCellStyle.BackColor = .BackgroundColor
                .Columns(2).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(2).Name = "PercentExc"
                .Columns(2).DataPropertyName = "PercentReceiver"
                .Columns(2).HeaderText = "STP%"
                .Columns(2).Width = 65
                .Columns(2).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(2).DefaultCellStyle.BackColor = .BackgroundColor
                .Columns(3).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(3).Name = "AmountApplicableB2FirstExc"
                .Columns(3).DataPropertyName = "ExcAmountApplicableB2First"
                .Columns(3).HeaderText = "Col.1"
                ' Aligns under the B2 gross boxes, the same way as DataGridViewB2Abt.
                .Columns(3).Width = txtGrossB2_0.Width
                .Columns(3).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(4).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(4).Name = "AmountApplicableB2SecondExc"
                .Columns(4).DataPropertyName = "ExcAmountApplicableB2Second"
                .Columns(4).HeaderText = "Col.2"
                .Columns(4).Width = txtGrossB2_1.Width
                .Columns(4).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(5).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(5).Name = "AmountApplicableB2ThirdExc"
                .Columns(5).DataPropertyName = "ExcAmountApplicableB2Third"
                .Columns(5).HeaderText = "Col.3"
                .Columns(5).Width = txtGrossB2_2.Width
                .Columns(5).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(6).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(6).Name = "AmountApplicableB2FourthExc"
                .Columns(6).DataPropertyName = "ExcAmountApplicableB2Fourth"
                .Columns(6).HeaderText = "Col.4"
                .Columns(6).Width = txtGrossB2_3.Width
                .Columns(6).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(7).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(7).Name = "AmountApplicableB2FifthExc"
                .Columns(7).DataPropertyName = "ExcAmountApplicableB2Fifth"
                .Columns(7).HeaderText = "Col.5"
                .Columns(7).Width = txtGrossB2_4.Width
                .Columns(7).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(8).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(8).Name = "AmountApplicableB2SixthExc"
                .Columns(8).DataPropertyName = "ExcAmountApplicableB2Sixth"
                .Columns(8).HeaderText = "Col.6"
                .Columns(8).Width = txtGrossB2_5.Width
                .Columns(8).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight

                .Columns(9).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(9).Name = "AmountApplicableB2TotalExc"
                .Columns(9).DataPropertyName = "ExcAmountApplicableB2Total"
                .Columns(9).HeaderText = "Total"
                .Columns(9).Width = txtGrossB2_Total.Width
                .Columns(9).ReadOnly = True
                .Columns(9).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(9).DefaultCellStyle.BackColor = .BackgroundColor

                .DataBindings.Add(New Binding("DataSource", ServiceBindSrc, "ExcemptionGridBindingList", False, DataSourceUpdateMode.OnPropertyChanged))
            End With

            ' Excemption result boxes bind to the current service itself, one level deep, with the
            ' same currency conversion as every other amount box.
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossExcemptionB1First")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtExcB1_0.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossExcemptionB1Second")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtExcB1_1.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossExcemptionB1Third")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtExcB1_2.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossExcemptionB1Fourth")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtExcB1_3.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossExcemptionB1Fifth")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtExcB1_4.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossExcemptionB1Sixth")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtExcB1_5.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossExcemptionB1Total")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtExcB1_Total.DataBindings.Add(currencyBinding)

            ' Receiver-side Excemption results, read from GrossExcemptionB2First to
            ' GrossExcemptionB2Total on the current service.
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossExcemptionB2First")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtExcB2_0.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossExcemptionB2Second")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtExcB2_1.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossExcemptionB2Third")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtExcB2_2.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossExcemptionB2Fourth")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtExcB2_3.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossExcemptionB2Fifth")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtExcB2_4.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossExcemptionB2Sixth")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtExcB2_5.DataBindings.Add(currencyBinding)
            currencyBinding = New Binding("Text", ServiceBindSrc, "GrossExcemptionB2Total")
            AddHandler currencyBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler currencyBinding.Format, AddressOf DoubleToCurrencyString
            txtExcB2_Total.DataBindings.Add(currencyBinding)

            ' Provider-side Excemption error list from ExcemptionErrorsB1List. It has the same
            ' settings as DGVAbateErrorsB1 in a different order, with the header colour taken from
            ' DataGridViewB1Exc.
            With DGVExcemptionErrorsB1
                .AutoGenerateColumns = False
                .Columns.AddRange(New DataGridViewColumn() {New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn})
                .RowHeadersVisible = False
                .AllowUserToResizeRows = False
                .AllowUserToResizeColumns = True
                .AllowUserToDeleteRows = False
                .AllowUserToAddRows = False
                .RowTemplate.Height = .RowTemplate.Height
                .RowTemplate.MinimumHeight = 2
                .BorderStyle = BorderStyle.None
                .CellBorderStyle = DataGridViewCellBorderStyle.Single
                .ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single
                .ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.False
                .StandardTab = True
                .DefaultCellStyle.ForeColor = Color.Red
                .DefaultCellStyle.SelectionBackColor = .DefaultCellStyle.BackColor
                .DefaultCellStyle.SelectionForeColor = .DefaultCellStyle.ForeColor
                .DefaultCellStyle.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                .AlternatingRowsDefaultCellStyle = ErrorDGViewAlternatingCellStyle
                .ColumnHeadersDefaultCellStyle.BackColor = DataGridViewB1Exc.BackgroundColor
                ' Here this is set after the header colour, whereas the abatement error grids set
                ' it before. Both end in the same state.
                .EnableHeadersVisualStyles = False

                AddHandler .RowsAdded, AddressOf DGVErrors_RowsAdded
                AddHandler .RowsRemoved, AddressOf DGVErrors_RowsRemoved
                AddHandler .DataError, AddressOf NotifGrid_DataError
                .Columns(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(0).Name = "ExcErrorSourceB1"
                .Columns(0).DataPropertyName = "Source"
                .Columns(0).HeaderText = "Source"
                .Columns(0).ReadOnly = True
                .Columns(0).Width = 70
                .Columns(1).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                ' These column names differ in spelling from the abatement error grids'
                ' AbtErrorsB1 and AbtErrorsB2. Any lookup by name must use them exactly as
                ' written.
                .Columns(1).Name = "EsxcErrorsB1"
                .Columns(1).DataPropertyName = "Message"
                .Columns(1).HeaderText = "0 Error(s). Click Validate to refresh."
                .Columns(1).ReadOnly = True
                .Columns(1).MinimumWidth = 30
                .Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

                ' Follows the selected service's ExcemptionErrorsB1List the same way the abatement
                ' error grids follow their lists.
                .DataBindings.Add(New Binding("DataSource", ServiceBindSrc, "ExcemptionErrorsB1List", False, DataSourceUpdateMode.OnPropertyChanged))
            End With
            ' Receiver-side Excemption errors from ExcemptionErrorsB2List, with the header colour
            ' taken from DataGridViewB2Exc.
            With DGVExcemptionErrorsB2
                .AutoGenerateColumns = False
                .Columns.AddRange(New DataGridViewColumn() {New DataGridViewTextBoxColumn, New DataGridViewTextBoxColumn})
                .RowHeadersVisible = False
                .AllowUserToResizeRows = False
                .AllowUserToResizeColumns = True
                .AllowUserToDeleteRows = False
                .AllowUserToAddRows = False
                .RowTemplate.Height = .RowTemplate.Height
                .RowTemplate.MinimumHeight = 2
                .BorderStyle = BorderStyle.None
                .CellBorderStyle = DataGridViewCellBorderStyle.Single
                .ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single
                .ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.False
                .StandardTab = True
                .DefaultCellStyle.ForeColor = Color.Red
                .DefaultCellStyle.SelectionBackColor = .DefaultCellStyle.BackColor
                .DefaultCellStyle.SelectionForeColor = .DefaultCellStyle.ForeColor
                .DefaultCellStyle.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                .AlternatingRowsDefaultCellStyle = ErrorDGViewAlternatingCellStyle
                .ColumnHeadersDefaultCellStyle.BackColor = DataGridViewB2Exc.BackgroundColor
                .EnableHeadersVisualStyles = False

                AddHandler .RowsAdded, AddressOf DGVErrors_RowsAdded
                AddHandler .RowsRemoved, AddressOf DGVErrors_RowsRemoved
                AddHandler .DataError, AddressOf NotifGrid_DataError
                .Columns(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(0).Name = "ExcErrorSourceB2"
                .Columns(0).DataPropertyName = "Source"
                .Columns(0).HeaderText = "Source"
                .Columns(0).ReadOnly = True
                .Columns(0).Width = 70
                .Columns(1).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(1).Name = "EsxcErrorsB2"
                .Columns(1).DataPropertyName = "Message"
                .Columns(1).HeaderText = "0 Error(s). Click Validate to refresh."
                .Columns(1).ReadOnly = True
                .Columns(1).MinimumWidth = 30
                .Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

                .DataBindings.Add(New Binding("DataSource", ServiceBindSrc, "ExcemptionErrorsB2List", False, DataSourceUpdateMode.OnPropertyChanged))
            End With

            ' Period and column labels bind to the Headings object rather than ServiceBindSrc, so
            ' their text stays the same whichever service is selected. The path is read through
            ' the SheetColumns member of Headings.
            lblPeriodB1.DataBindings.Add(New Binding("Text", Headings, "SheetColumns.Period"))
            lblFirstB1.DataBindings.Add(New Binding("Text", Headings, "SheetColumns.ColumnFirst"))
            lblSecondB1.DataBindings.Add(New Binding("Text", Headings, "SheetColumns.ColumnSecond"))
            lblThirdB1.DataBindings.Add(New Binding("Text", Headings, "SheetColumns.ColumnThird"))
            lblFourthB1.DataBindings.Add(New Binding("Text", Headings, "SheetColumns.ColumnFourth"))
            lblFifthB1.DataBindings.Add(New Binding("Text", Headings, "SheetColumns.ColumnFifth"))
            lblSixthB1.DataBindings.Add(New Binding("Text", Headings, "SheetColumns.ColumnSixth"))
            lblTotalB1.DataBindings.Add(New Binding("Text", Headings, "SheetColumns.ColumnTotal"))

            ' The B2 label row binds to the same period, six column headings and total as the B1
            ' row, so both rows always show identical captions.
            lblPeriodB2.DataBindings.Add(New Binding("Text", Headings, "SheetColumns.Period"))
            lblFirstB2.DataBindings.Add(New Binding("Text", Headings, "SheetColumns.ColumnFirst"))
            lblSecondB2.DataBindings.Add(New Binding("Text", Headings, "SheetColumns.ColumnSecond"))
            lblThirdB2.DataBindings.Add(New Binding("Text", Headings, "SheetColumns.ColumnThird"))
            lblFourthB2.DataBindings.Add(New Binding("Text", Headings, "SheetColumns.ColumnFourth"))
            lblFifthB2.DataBindings.Add(New Binding("Text", Headings, "SheetColumns.ColumnFifth"))
            lblSixthB2.DataBindings.Add(New Binding("Text", Headings, "SheetColumns.ColumnSixth"))
            lblTotalB2.DataBindings.Add(New Binding("Text", Headings, "SheetColumns.ColumnTotal"))
            ' The boxes follow the service where Mono's binding does not.
            frmST3Return.FollowBindings(Me)

        Catch ex As Exception
            ' Any exception stops the set-up at the failing step. Controls bound before it stay
            ' bound and the rest stay unbound. The message box appears only when a debugger is
            ' attached, so a normal run shows nothing.
            If Debugger.IsAttached Then MessageBox.Show("Src:AbtCalculator ServiceBindings() " & Environment.NewLine & ex.Message, _
                                    "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class

' Holds section H of a return: the H1 challan list and the H2 source-document list, each with an
' amount total, plus a cash-payments row that the challans are checked against. Row changes in
' either BindingList reach the ListChanged handlers, which give new rows the part's period
' settings and re-sum the list. ReCalculate runs Validate with IsBusyInCalculating set, and while
' that flag is set the per-list re-sums and nested ReCalculate calls are skipped. AutoFill methods
' rebuild the lists from return rows, and export methods turn the rows into element arrays for
' schema versions three to six.
Imports System.ComponentModel
''' <summary>
''' PropertyChanged is raised by the setters of the two totals, the two lists, TotalCashPaymentsRow
''' and Return_Period. ReturnUnitPeriod, SchemaVersion, Changed and the two message lists change
''' without notifying listeners.
''' </summary>
<Serializable()> Public Class clsPartH
    Implements System.ComponentModel.INotifyPropertyChanged

#Region " Declarations "
    ''' <summary>
    ''' Starts as UNKNOWN. Validate's schema switch has no branch for that value, so the H2
    ''' payment-entry check does nothing until a version from THREE to SIX is set.
    ''' </summary>
    Dim m_SchemaVersion As enmSchemaVersions = enmSchemaVersions.UNKNOWN
    ''' <summary>
    ''' Raised once per Validate, after every H1 row has been checked and before the cash
    ''' comparison. It passes the error list built so far, so a handler can append challan
    ''' cross-check errors to it. Handled is passed as the constant True, so any value a handler
    ''' assigns to it is not read back.
    ''' </summary>
    Public Event HChallanToCChallanValidationRequired(ByRef sender As System.Collections.Generic.List(Of clsValidateInfo), ByRef Handled As Boolean)
    ''' <summary>
    ''' Raised once per Validate after the H2 rows are checked, with Handled starting as False. A
    ''' handler that performs the amount cross check adds its errors to the list and sets Handled to
    ''' True. Otherwise Validate adds a warning that the cross check was not done.
    ''' </summary>
    Public Event HDocumentAmountValidationRequired(ByRef sender As System.Collections.Generic.List(Of clsValidateInfo), ByRef Handled As Boolean)
    ''' <summary>
    ''' The cash-payments row that H1 is compared against and that AutoFillHChallans reads. The
    ''' property setter copies values into this same instance through Reset instead of replacing it,
    ''' so a reference taken from the getter keeps showing the current values.
    ''' </summary>
    Dim m_TotalCashPaymentsRow As New clsReturnRow()
    ''' <summary>
    ''' Sum of ChallanAmount over HChallanList. HChallanReCalculate writes it through the
    ''' HChallanTotal setter, and Validate compares it with the cash total.
    ''' </summary>
    Dim m_HChallanTotal As Double
    ''' <summary>
    ''' Declared WithEvents, so HChallanList_ListChanged is attached to whatever list object this
    ''' field holds, including one stored directly in New or InitNew without going through the
    ''' property.
    ''' </summary>
    Dim WithEvents m_HChallanList As BindingList(Of clsHChallans)
    ''' <summary>
    ''' Set while HChallanReCalculate is summing. A re-sum requested by a ListChanged event raised
    ''' in the meantime then returns without summing.
    ''' </summary>
    Dim IsBusyHChallanCalculation As Boolean
    ''' <summary>
    ''' When a challan re-sum is skipped, this records whether the skip happened because a
    ''' validation pass was running.
    ''' </summary>
    Dim IsPendingHChallanCalculation As Boolean
    Dim m_HDocumentTotal As Double
    Dim WithEvents m_HDocumentList As BindingList(Of clsHDocuments)
    ''' <summary>
    ''' The document-list counterparts of the two challan flags above, used in the same way by
    ''' HDocumentReCalculate and HDocumentList_ListChanged.
    ''' </summary>
    Dim IsBusyHDocumentCalculation As Boolean
    Dim IsPendingHDocumentCalculation As Boolean
    ''' <summary>
    ''' True only while ReCalculate is running Validate. While it is set, both list re-sums return
    ''' early and the SchemaVersion and list setters skip their ReCalculate call. Any list or setter
    ''' activity during a pass therefore neither re-enters Validate nor changes the totals mid-pass.
    ''' </summary>
    Dim IsBusyInCalculating As Boolean
    ''' <summary>
    ''' Backing field for Changed. The total setters set it when a total actually changes, and the
    ''' list setters set it on every assignment. Nothing in this class sets it back to False.
    ''' </summary>
    Dim m_Changed As Boolean
    'Header
    Dim m_ReturnUnitPeriod As enReturnUnitPeriod = enReturnUnitPeriod.Select
    ''' <summary>
    ''' Begins at the enum's default value. Validate adds a critical error while it equals Select.
    ''' getPeriodOfColumn yields periods only for October_March, April_September and
    ''' July_September2012_13.
    ''' </summary>
    Dim m_Return_Period As enmST_Return_Period
    Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' Validate clears and refills these two lists in place instead of replacing them. A grid bound
    ''' to them keeps its binding and shows each new result set.
    ''' </summary>
    Dim m_ErrorMessages As BindingList(Of clsValidateInfo)
    Dim m_WarningMessages As BindingList(Of clsValidateInfo)
#End Region

    ''' <summary>
    ''' The order of the assignments matters. HDocumentList is set last through its property, and
    ''' that setter runs ReCalculate and therefore Validate. Validate reads the message lists, the
    ''' cash row and the challan list, all of which are created above it. A new instance therefore
    ''' already holds validation results, including the cross-check warning, because no handler can
    ''' be attached during construction. It also reports Changed as True.
    ''' </summary>
    Public Sub New()
        m_TotalCashPaymentsRow = New clsReturnRow
        Me.ErrorMessages = New BindingList(Of clsValidateInfo)()
        Me.WarningMessages = New BindingList(Of clsValidateInfo)()
        ' Assigned to the field and not the property, so no re-sum or validation runs for the
        ' challan list here, and HChallanTotal stays 0.
        Me.m_HChallanList = New BindingList(Of clsHChallans)
        Me.HDocumentList = New BindingList(Of clsHDocuments)
    End Sub
    ''' <summary>
    ''' Replaces only members that are Nothing with new empty instances and leaves existing data
    ''' alone. A replaced challan list goes straight into the field with no validation. A replaced
    ''' document list goes through its property, which triggers a re-sum, validation and the Changed
    ''' flag.
    ''' </summary>
    Public Sub InitNew()
        Try
            If ErrorMessages Is Nothing Then
                Me.ErrorMessages = New BindingList(Of clsValidateInfo)()
            End If
            If WarningMessages Is Nothing Then
                Me.WarningMessages = New BindingList(Of clsValidateInfo)()
            End If
            If m_TotalCashPaymentsRow Is Nothing Then
                m_TotalCashPaymentsRow = New clsReturnRow()
            End If
            If HChallanList Is Nothing Then
                Me.m_HChallanList = New BindingList(Of clsHChallans)
            End If
            If HDocumentList Is Nothing Then
                Me.HDocumentList = New BindingList(Of clsHDocuments)
            End If
        Catch ex As Exception
            ' Exceptions are shown in a message box and are not rethrown, so callers cannot tell
            ' that initialization stopped part way.
            MessageBox.Show("InitNew PartH " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#Region " Form Version "
    ''' <summary>
    ''' value should be set when instance is created
    ''' </summary>
    Friend Property SchemaVersion() As enmSchemaVersions
        Get
            Return m_SchemaVersion
        End Get
        Set(ByVal value As enmSchemaVersions)
            ' Only a different value has any effect. The new version reruns validation so that the
            ' H2 entry check follows it, unless the assignment happens while Validate is already
            ' running.
            If m_SchemaVersion <> value Then
                m_SchemaVersion = value
                If Not IsBusyInCalculating Then
                    Me.ReCalculate()
                End If
            End If
        End Set
    End Property
#End Region

#Region " PartH1"
    ''' <summary>
    ''' The getter returns the live instance, so callers can change its columns directly. Such
    ''' changes raise no PropertyChanged from this part and are picked up only on the next Validate.
    ''' </summary>
    Public Property TotalCashPaymentsRow() As clsReturnRow
        Get
            Return m_TotalCashPaymentsRow
        End Get
        Set(ByVal value As clsReturnRow)
            ' Compared by value with ValueEquals, so listeners are notified only when a value
            ' differs. Validation is not rerun here, but Validate calls ReCalculate on this row
            ' before comparing totals, so the next pass uses the new figures. The Changed flag is
            ' not touched.
            If Not m_TotalCashPaymentsRow.ValueEquals(value) Then
                m_TotalCashPaymentsRow.Reset(value)
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("TotalCashPaymentsRow"))
            End If
        End Set
    End Property
    Public Property HChallanTotal() As Double
        Get
            Return m_HChallanTotal
        End Get
        Set(ByVal value As Double)
            ' Exact Double comparison. A re-sum that arrives at the same figure, for example after
            ' an edit that left every amount as it was, raises no event and leaves Changed alone.
            If m_HChallanTotal <> value Then
                m_HChallanTotal = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("HChallanTotal"))
                Me.Changed = True
            End If
        End Set
    End Property
    Public Property HChallanList() As BindingList(Of clsHChallans)
        Get
            Return m_HChallanList
        End Get
        Set(ByVal value As BindingList(Of clsHChallans))
            ' Always raises PropertyChanged and marks the part changed, even when the same list is
            ' assigned again. Assigning to the WithEvents field moves the ListChanged handler to
            ' the new list. HChallanTotal is recomputed for the rows of the new list and
            ' validation reruns.
            m_HChallanList = value
            ' The sum is taken before PropertyChanged is raised, so listeners reacting to the list
            ' change already read the total of the new rows. If a validation pass is running, this
            ' call returns early and HChallanTotal keeps its previous value.
            HChallanReCalculate()
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("HChallanList"))
            ' Skipped during a validation pass. ReCalculate would not start a second pass there
            ' either.
            If Not IsBusyInCalculating Then
                Me.ReCalculate()
            End If
            Me.Changed = True
        End Set
    End Property

#End Region

#Region " Validation "
    ''' <summary>
    ''' A new row has been added to the list, set Return_Period
    ''' </summary>
    Private Sub HChallanList_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles m_HChallanList.ListChanged
        ' Totals are kept current by this handler and the list setter, because ReCalculate and
        ' Validate do not recompute them. Reset, which Clear raises, and ItemMoved are not
        ' handled here, so they leave HChallanTotal as it was.
        Try
            Select Case e.ListChangedType
                Case ListChangedType.ItemAdded
                    ' The bounds test guards against a NewIndex outside the list. The new row
                    ' takes the part's current Return_Period and ReturnUnitPeriod, so rows added
                    ' later match rows that were present when those properties were last set.
                    If Me.HChallanList.Count > e.NewIndex AndAlso e.NewIndex >= 0 Then
                        Me.HChallanList.Item(e.NewIndex).Return_Period = Return_Period
                        Me.HChallanList.Item(e.NewIndex).ReturnUnitPeriod = Me.ReturnUnitPeriod
                    End If
                    ' Every added row re-sums the whole list. Adding n rows one at a time, as the
                    ' AutoFill methods do, therefore reads 1+2+…+n rows in total.
                    If Not IsBusyHChallanCalculation Then
                        HChallanReCalculate()
                    End If
                ' A delete re-sums the remaining rows. Removing the 2500.5 row from rows of 1000
                ' and 2500.5 leaves a total of 1000.
                Case ListChangedType.ItemDeleted
                    If Not IsBusyHChallanCalculation Then
                        HChallanReCalculate()
                    End If
                ' BindingList raises ItemChanged when a row that reports its own property changes
                ' is edited, so a new ChallanAmount typed into a row updates the total.
                Case ListChangedType.ItemChanged
                    If Not IsBusyHChallanCalculation Then
                        HChallanReCalculate()
                    End If
            End Select
        Catch ex As Exception
            ' Failures are shown and swallowed. The list edit itself stands even when the re-sum
            ' failed.
            MessageBox.Show("HChallanList Change Calc " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Re-sums the challans. The list handler, the list setter and AutoFillHChallans call it.
    ''' </summary>
    Friend Sub HChallanReCalculate()
        Try
            ' A call made while a re-sum is already running, or while Validate is running, does
            ' nothing and leaves HChallanTotal unchanged.
            If IsBusyHChallanCalculation OrElse IsBusyInCalculating Then
                IsPendingHChallanCalculation = IsBusyInCalculating
                Exit Sub
            Else
                IsBusyHChallanCalculation = True
                Dim pTotal As Double = 0
                ' A plain sum of ChallanAmount with no rounding. Rows of 1000, 2500.5 and 0 give
                ' 3500.5. An empty list gives 0, which replaces any previous total.
                For Each obj As clsHChallans In Me.HChallanList
                    pTotal += obj.ChallanAmount
                Next
                ' Assigned through the property, so listeners and the Changed flag react only when
                ' the sum really differs.
                Me.HChallanTotal = pTotal
            End If
        Catch ex As Exception
            ' An exception, for example when the list is Nothing, is shown in a message box with a
            ' fixed prefix and not rethrown. HChallanTotal then keeps its previous value.
            MessageBox.Show("20021322P " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            ' Runs whether the sum finished, failed or exited early, so an exception cannot leave
            ' the busy flag set.
            IsBusyHChallanCalculation = False
        End Try
    End Sub

#End Region

#Region " H2 Source Doc List "
    ''' <summary>
    ''' Sum of ChallanAmount over the H2 rows. Validate itself does not compare this total with
    ''' anything. The amount check against other sections is left to handlers of
    ''' HDocumentAmountValidationRequired.
    ''' </summary>
    Public Property HDocumentTotal() As Double
        Get
            Return m_HDocumentTotal
        End Get
        Set(ByVal value As Double)
            ' Same rule as HChallanTotal: only a real change raises PropertyChanged and sets
            ' Changed.
            If m_HDocumentTotal <> value Then
                m_HDocumentTotal = value
                m_Changed = True
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("HDocumentTotal"))
                Me.Changed = True
            End If
        End Set
    End Property
    Public Property HDocumentList() As BindingList(Of clsHDocuments)
        Get
            Return m_HDocumentList
        End Get
        Set(ByVal value As BindingList(Of clsHDocuments))
            ' As with the challan list, the handler follows the new list, HDocumentTotal is
            ' recomputed for its rows and validation reruns.
            m_HDocumentList = value
            ' Summed before the notification. In New, this is where HDocumentTotal is first
            ' computed, for an empty list.
            HDocumentReCalculate()
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("HDocumentList"))
            ' Uses the same re-entry guard as the challan list setter.
            If Not IsBusyInCalculating Then
                Me.ReCalculate()
            End If
            Me.Changed = True
        End Set
    End Property

    ''' <summary>
    ''' Works like the challan handler, but for H2 rows. Added rows receive the part's periods, and
    ''' added, deleted or changed rows trigger a re-sum. Reset from Clear and ItemMoved leave
    ''' HDocumentTotal unchanged, which is why AutoFillHDocuments re-sums after clearing.
    ''' </summary>
    Private Sub HDocumentList_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles m_HDocumentList.ListChanged
        Try
            Select Case e.ListChangedType
                Case ListChangedType.ItemAdded
                    If Me.HDocumentList.Count > e.NewIndex AndAlso e.NewIndex >= 0 Then
                        Me.HDocumentList.Item(e.NewIndex).Return_Period = Return_Period
                        Me.HDocumentList.Item(e.NewIndex).ReturnUnitPeriod = Me.ReturnUnitPeriod
                    End If
                    If Not IsBusyHDocumentCalculation Then
                        HDocumentReCalculate()
                    End If
                Case ListChangedType.ItemDeleted
                    If Not IsBusyHDocumentCalculation Then
                        HDocumentReCalculate()
                    End If
                Case ListChangedType.ItemChanged
                    If Not IsBusyHDocumentCalculation Then
                        HDocumentReCalculate()
                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show("HDocumentList Change Calc " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Re-sums the H2 rows under the same skip rules as HChallanReCalculate.
    ''' </summary>
    Friend Sub HDocumentReCalculate()
        Try
            If IsBusyHDocumentCalculation OrElse IsBusyInCalculating Then
                IsPendingHDocumentCalculation = IsBusyInCalculating
                Exit Sub
            Else
                IsBusyHDocumentCalculation = True
                Dim pTotal As Double = 0
                For Each obj As clsHDocuments In Me.HDocumentList
                    ' Rows of 700.25 and 300 give 1000.25, with no rounding applied to the total.
                    pTotal += obj.ChallanAmount
                Next
                Me.HDocumentTotal = pTotal
            End If
        Catch ex As Exception
            MessageBox.Show("21021355P " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            IsBusyHDocumentCalculation = False
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' A plain flag with no notification. Assigning True here does not validate anything.
    ''' </summary>
    Public Property Changed() As Boolean
        Get
            Return m_Changed
        End Get
        Set(ByVal value As Boolean)
            m_Changed = value
        End Set
    End Property

    ''' <summary>
    ''' Public entry point for validation. A call made while a pass is running returns at once.
    ''' Validate's Boolean result is discarded, so callers read ErrorMessages and WarningMessages
    ''' for the outcome.
    ''' </summary>
    Public Sub ReCalculate()
        If Not IsBusyInCalculating Then
            IsBusyInCalculating = True
            Try
                Validate()
            Catch ex As Exception
                ' Validate catches its own exceptions, so this handler sees only failures that
                ' escape that handling.
                MsgBox(ex.Message)
            Finally
                ' Cleared in Finally, so a failed pass cannot leave later re-sums and validations
                ' blocked for good.
                IsBusyInCalculating = False
            End Try
        End If
    End Sub

#Region " ReturnUnitPeriod "
    Public Property ReturnUnitPeriod() As enReturnUnitPeriod
        Get
            Return m_ReturnUnitPeriod
        End Get
        Set(ByVal value As enReturnUnitPeriod)
            ' A change is pushed to every existing row of both lists, and later rows receive it
            ' from the ListChanged handlers. No PropertyChanged is raised and validation is not
            ' rerun.
            If m_ReturnUnitPeriod <> value Then
                m_ReturnUnitPeriod = value
                For Each obj As clsHChallans In Me.HChallanList
                    obj.ReturnUnitPeriod = m_ReturnUnitPeriod
                Next
                For Each obj As clsHDocuments In Me.HDocumentList
                    obj.ReturnUnitPeriod = m_ReturnUnitPeriod
                Next
            End If
        End Set
    End Property

#End Region

#Region " Return_Period "

    Public Property Return_Period() As enmST_Return_Period
        Get
            Return m_Return_Period
        End Get
        Set(ByVal value As enmST_Return_Period)
            ' Listeners are notified before the rows are updated, so a handler that reads row
            ' periods during PropertyChanged still sees the old values. Validation is not rerun,
            ' so the Return Period error in Validate clears only on the next pass.
            If m_Return_Period <> value Then
                m_Return_Period = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs("Return_Period"))
                For Each obj As clsHChallans In Me.HChallanList
                    obj.Return_Period = m_Return_Period
                Next
                For Each obj As clsHDocuments In Me.HDocumentList
                    obj.Return_Period = m_Return_Period
                Next
            End If
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Validate fills whichever list object this holds at the time. Assigning a new list does not
    ''' copy old entries into it. Assigning Nothing makes the next Validate fail at the clear step
    ''' and return False.
    ''' </summary>
    Public Property ErrorMessages() As BindingList(Of clsValidateInfo)
        Get
            Return m_ErrorMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_ErrorMessages = value
        End Set
    End Property
    ''' <summary>
    ''' Same rules as ErrorMessages, for the warnings Validate collects.
    ''' </summary>
    Public Property WarningMessages() As BindingList(Of clsValidateInfo)
        Get
            Return m_WarningMessages
        End Get
        Set(ByVal value As BindingList(Of clsValidateInfo))
            m_WarningMessages = value
        End Set
    End Property

    ''' <summary>
    '''Validate H ie
    ''' To Validate FormH2 Source Doc List 
    '''H2 entries amount should not be less than D3 paid service tax amount 
    ''' </summary>
    Friend Function Validate() As Boolean
        ' Results are gathered in local lists and copied into ErrorMessages and WarningMessages
        ' only at the end. A pass that throws part way therefore leaves the previous results in
        ' place. Warnings never affect the Boolean result.
        Try
            Dim aErrList As New List(Of clsValidateInfo)
            Dim aWarnList As New List(Of clsValidateInfo)
            'H1 Challan  
            Dim aChallanNoList As New List(Of String)
            ' Each H1 row validates itself first, so its message lists reflect its current values.
            ' Its messages are sorted by ResultType, not by the list that holds them, so an Error
            ' found among its warnings still counts as an error. The row prefix is written into
            ' the row's own message before a copy is kept: Source "Challan No" on the second row
            ' becomes "Row:2- Challan No".
            For idx As Integer = 0 To Me.HChallanList.Count - 1
                Dim objH1 As clsHChallans = Me.HChallanList.Item(idx)
                objH1.Validate()
                For Each Item As clsValidateInfo In objH1.ErrorMessages
                    If Item.ResultType = ValidationResultType.Error Then
                        Item.Source = String.Format("Row:{0}- {1}", idx + 1, Item.Source)
                        aErrList.Add(Item.Copy)
                    ElseIf Item.ResultType = ValidationResultType.Warning Then
                        Item.Source = String.Format("Row:{0}- {1}", idx + 1, Item.Source)
                        aWarnList.Add(Item.Copy)
                    End If
                Next
                For Each Item As clsValidateInfo In objH1.WarningMessages
                    If Item.ResultType = ValidationResultType.Error Then
                        Item.Source = String.Format("Row:{0}- {1}", idx + 1, Item.Source)
                        aErrList.Add(Item.Copy)
                    ElseIf Item.ResultType = ValidationResultType.Warning Then
                        Item.Source = String.Format("Row:{0}- {1}", idx + 1, Item.Source)
                        aWarnList.Add(Item.Copy)
                    End If
                Next
                ' Only challan numbers of exactly 20 characters take part in the duplicate test.
                ' Shorter, longer or Nothing values are skipped here. The comparison is exact and
                ' case-sensitive. If rows 1 and 3 share a number, row 3 gets the error at the
                ' front of its own ErrorMessages and in the part's errors, while row 1 stays
                ' clean.
                If (objH1.ChallanNo IsNot Nothing) AndAlso (objH1.ChallanNo.Length = 20) Then
                    If aChallanNoList.Contains(objH1.ChallanNo) Then
                        Dim Info As New clsValidateInfo(Me, "Row:" & idx + 1 & "- H1 Challan List", String.Format("Challan No [{0}] has already been added to list.", objH1.ChallanNo), ValidationResultType.Error)
                        objH1.ErrorMessages.Insert(0, Info)
                        aErrList.Add(Info.Copy)
                    Else
                        aChallanNoList.Add(objH1.ChallanNo)
                    End If
                End If
            Next
            ' Handlers receive the error list and may append to it. Anything they add is published
            ' with the rest at the end.
            RaiseEvent HChallanToCChallanValidationRequired(aErrList, True)

            Dim msg As String = ""
            'H1 Total
            TotalCashPaymentsRow.ReCalculate()
            ' Applies only when cash paid is above zero. It compares whole rupees after truncating
            ' both sides toward zero. Challans of 112345.9 against cash of 112345.2 both become
            ' 112345 and pass. Challans of 100000 against cash of 125000 fail, and the message
            ' shows a difference of 25,000, taken from the untruncated values and formatted with
            ' N0. Challans above cash always pass.
            If TotalCashPaymentsRow.TotalColumn > 0 AndAlso Fix(HChallanTotal) < Fix(TotalCashPaymentsRow.TotalColumn) Then
                msg += String.Format("Toatal Challan amount (Rs.{0}) entered in (H1) cannot be less than the Tax paid by cash (Rs.{1}) in (D1+DA1+DB1+E1+F1+G1+G3+G5+G8+G9+G10+G13+G14+G15+G17+G19+G20) ie., all cash payments. Difference {3} {2}. ", HChallanTotal.ToString("N0"), TotalCashPaymentsRow.TotalColumn.ToString("N0"), Environment.NewLine, (TotalCashPaymentsRow.TotalColumn - HChallanTotal).ToString("N0"))
                ' This second sentence has no placeholders, so it is appended as written. Both
                ' sentences go into a single error.
                msg += String.Format("As Assessee has entered amount as paid in (D1,E1,F1,G1,G3,G5,G8,G9 or G10) of Paid section, corresponding Challan details have to be entered in Section H1.", Environment.NewLine)
                aErrList.Add(New clsValidateInfo(Me, "H1 Challan Total", msg, ValidationResultType.Error))
            End If
            'H2 Source Doc List
            'Page 110 A.Y. 2014-2015 version 1.0. H2 entries amount should not be less than D3 paid service tax amount 
            Try
                Dim lst As New List(Of clsValidateInfo)
                ' Each schema from THREE to SIX has its own list of allowed payment entries in
                ' clsHDocuments. Every H2 row whose entry is not in that list gets one error
                ' giving its 1-based position. Rows still at PleaseSelect are reported too, unless
                ' the version's list contains PleaseSelect.
                Select Case SchemaVersion
                    Case enmSchemaVersions.THREE
                        ' The query keeps rows whose PaymentEntry matches none of the version's
                        ' entries. An empty H2 list produces no errors.
                        Dim notApplicableInVersion As List(Of clsHDocuments) = (From DocItem In HDocumentList Where Not clsHDocuments.getPayEntriesOfVersionTHREE.Any(Function(PayEntry) DocItem.PaymentEntry = PayEntry) Select DocItem).ToList
                        If notApplicableInVersion.Count > 0 Then
                            For Each Item In notApplicableInVersion
                                lst.Add(New clsValidateInfo(Me, "H2 Source Doc List", String.Format("The Sl. No and description of payment entry in row {0} in H2 Source Document List may not applicable to 2012-2013 July-September.", HDocumentList.IndexOf(Item) + 1), ValidationResultType.Error))
                            Next
                        End If
                    ' The FOUR, FIVE and SIX branches repeat the THREE test with their own entry
                    ' lists and their own wording in the message. With FOUR, a row at position 2
                    ' whose entry is absent from the FOUR list yields an error naming row 2.
                    Case enmSchemaVersions.FOUR
                        Dim notapplicableInVersion As List(Of clsHDocuments) = (From DocItem In HDocumentList Where Not clsHDocuments.getPayEntriesOfVersionFOUR.Any(Function(PayEntry) DocItem.PaymentEntry = PayEntry) Select DocItem).ToList
                        If notapplicableInVersion.Count > 0 Then
                            For Each Item In notapplicableInVersion
                                lst.Add(New clsValidateInfo(Me, "H2 Source Doc List", String.Format("The Sl. No and description of payment entry in row {0} in H2 Source Document List may not applicable to ACES Xml Schema Four.", HDocumentList.IndexOf(Item) + 1), ValidationResultType.Error))
                            Next
                        End If
                    Case enmSchemaVersions.FIVE
                        Dim notapplicableInVersion As List(Of clsHDocuments) = (From DocItem In HDocumentList Where Not clsHDocuments.getPayEntriesOfVersionFIVE.Any(Function(PayEntry) DocItem.PaymentEntry = PayEntry) Select DocItem).ToList
                        If notapplicableInVersion.Count > 0 Then
                            For Each Item In notapplicableInVersion
                                lst.Add(New clsValidateInfo(Me, "H2 Source Doc List", String.Format("The Sl. No and description of payment entry in row {0} in H2 Source Document List may not applicable to ACES Xml Schema Five.", HDocumentList.IndexOf(Item) + 1), ValidationResultType.Error))
                            Next
                        End If
                    Case enmSchemaVersions.SIX
                        Dim notapplicableInVersion As List(Of clsHDocuments) = (From DocItem In HDocumentList Where Not clsHDocuments.getPayEntriesOfVersionSIX.Any(Function(PayEntry) DocItem.PaymentEntry = PayEntry) Select DocItem).ToList
                        If notapplicableInVersion.Count > 0 Then
                            For Each Item In notapplicableInVersion
                                lst.Add(New clsValidateInfo(Me, "H2 Source Doc List", String.Format("The Sl. No and description of payment entry in row {0} in H2 Source Document List may not applicable to ACES Xml Schema Six.", HDocumentList.IndexOf(Item) + 1), ValidationResultType.Error))
                            Next
                        End If
                    ' No entry is checked for these versions, and a message box appears only under
                    ' a debugger. Any other value, UNKNOWN included, matches no case and checks
                    ' nothing.
                    Case enmSchemaVersions.SEVEN, enmSchemaVersions.EIGHT, enmSchemaVersions.NINE
                        If System.Diagnostics.Debugger.IsAttached Then
                            MessageBox.Show("Validate H Document Entries enmSchemaVersions not implemented")
                        End If
                End Select
                ' Errors from the entry check are added only after the Select. An exception inside
                ' it therefore drops every error of this step, not only the failing row's.
                If lst.Count > 0 Then
                    aErrList.AddRange(lst)
                End If
            Catch ex As Exception
                If System.Diagnostics.Debugger.IsAttached Then
                    MessageBox.Show("Validate H Document Entries enmSchemaVersions " & ex.Message & ex.StackTrace)
                End If
            End Try
            ' A second duplicate test, over H2 rows that have both a payment entry and a period
            ' chosen. The key joins the numeric entry value, the numeric period value and the
            ' trimmed challan number, so entry 3, period 7 and " AB12 " give "3|7|AB12". The same
            ' challan number under another entry or period is not a duplicate.
            Dim aDocEntryChallanNoList As New List(Of String)
            For idxH2 As Integer = 0 To Me.HDocumentList.Count - 1
                Dim objH2 As clsHDocuments = Me.HDocumentList.Item(idxH2)
                ' Row messages are merged with the same ResultType and row-prefix rules as the H1
                ' rows.
                objH2.Validate()
                For Each Item As clsValidateInfo In objH2.ErrorMessages
                    If Item.ResultType = ValidationResultType.Error Then
                        Item.Source = String.Format("Row:{0}- {1}", idxH2 + 1, Item.Source)
                        aErrList.Add(Item.Copy)
                    ElseIf Item.ResultType = ValidationResultType.Warning Then
                        Item.Source = String.Format("Row:{0}- {1}", idxH2 + 1, Item.Source)
                        aWarnList.Add(Item.Copy)
                    End If
                Next
                For Each Item As clsValidateInfo In objH2.WarningMessages
                    If Item.ResultType = ValidationResultType.Error Then
                        Item.Source = String.Format("Row:{0}- {1}", idxH2 + 1, Item.Source)
                        aErrList.Add(Item.Copy)
                    ElseIf Item.ResultType = ValidationResultType.Warning Then
                        Item.Source = String.Format("Row:{0}- {1}", idxH2 + 1, Item.Source)
                        aWarnList.Add(Item.Copy)
                    End If
                Next
                ' A Nothing challan number trims to an empty string, so two such rows with the
                ' same entry and period produce the same key and collide.
                If (objH2.PaymentEntry <> enmHDocumentsPayEntry.PleaseSelect) AndAlso (objH2.Period <> enmHChallanPeriods.PleaseSelect) Then
                    Dim entryKey As String = Val(objH2.PaymentEntry) & "|" & Val(objH2.Period) & "|" & Trim(objH2.ChallanNo)
                    ' The first row with a given key stays clean. Each later row with that key
                    ' gets an error inserted at the front of its own ErrorMessages, plus a copy in
                    ' the part's list.
                    If aDocEntryChallanNoList.Contains(entryKey) Then
                        Dim Info As New clsValidateInfo(Me, "Row:" & idxH2 + 1 & "- H2 Source Doc List", String.Format("Detail with Challan No [{0}] has already been added to list. Please check for duplication.", objH2.ChallanNo), ValidationResultType.Error)
                        objH2.ErrorMessages.Insert(0, Info)
                        aErrList.Add(Info.Copy)
                    Else
                        aDocEntryChallanNoList.Add(entryKey)
                    End If
                End If
            Next
            ' Starts as False, so the warning below is added unless a handler reports that it
            ' compared the H2 amounts with sections D to G.
            Dim IsHandled As Boolean = False
            RaiseEvent HDocumentAmountValidationRequired(aErrList, IsHandled)
            If Not IsHandled Then
                ' Added as a warning, so on its own it never makes Validate return False.
                aWarnList.Add(New clsValidateInfo(Me, "H2 Source Doc List", "Cross checking of H2 Source Document entries against D,E,F and G not done.", ValidationResultType.Warning))
            End If

            ' Checked on every pass, independent of the lists, so the error appears even when
            ' section H is empty.
            If Me.Return_Period = enmST_Return_Period.Select Then
                aErrList.Add(New clsValidateInfo(Me, "Part I 3.2 ", "Critical Error: Return Period Specification not found. Open 'Return Properties' and select Return Period. Click Apply.", ValidationResultType.Error))
            End If
            ' Clearing and refilling keeps the same BindingList objects. Bound views receive a
            ' Reset followed by one ItemAdded per message.
            ErrorMessages.Clear()
            For Each it As clsValidateInfo In aErrList
                ' The collected message objects themselves are added here, not further copies.
                ErrorMessages.Add(it)
            Next
            WarningMessages.Clear()
            For Each it As clsValidateInfo In aWarnList
                WarningMessages.Add(it)
            Next
            ' True when no error was collected. Any number of warnings still counts as valid.
            Return aErrList.Count <= 0
        Catch ex As Exception
            ' An exception not handled further in is shown in a message box. The message lists
            ' keep the previous results and False is returned.
            MessageBox.Show("Validate H  " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Challan Toatal: 112345, Tax paid by cash: 287024, Difference: 154679
    ''' </summary>
    Friend Function getChallanTotalInfo() As String
        Try
            ' Reports the figures of the H1 cash comparison on one line, formatted with N0 in the
            ' current culture. Challans of 100000 against cash of 125000 read as challan total
            ' 100,000, cash 125,000 and difference 25,000, using the culture's group separator. A
            ' negative difference means the challans exceed the cash.
            Return String.Format("Challan Toatal: {0}, Tax paid by cash: {1}, Difference: {2}. ", HChallanTotal.ToString("N0"), TotalCashPaymentsRow.TotalColumn.ToString("N0"), (TotalCashPaymentsRow.TotalColumn - HChallanTotal).ToString("N0"))
        Catch ex As Exception
            ' Any exception, such as the cash row being Nothing, yields an empty string instead of
            ' an error.
            Return ""
        End Try
    End Function

#Region " Auto Fill "
    ''' <summary>
    ''' The H1/H2 period that a column of the return's tables stands for: months for monthly returns,
    ''' quarters (First and Second column) otherwise. PleaseSelect when the column has no period.
    ''' </summary>
    Friend Function getPeriodOfColumn(ByVal Col As enmRetCol) As enmHChallanPeriods
        ' Monthly returns get six month columns in return order, and quarterly returns get two
        ' quarter columns.
        Dim Periods() As enmHChallanPeriods
        ' October_March with Monthly maps index 2 to December. With any other unit period it maps
        ' index 1 to Jan_Mar and index 2 to PleaseSelect, because the quarter array has only two
        ' entries.
        If Return_Period = enmST_Return_Period.October_March Then
            If ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                Periods = {enmHChallanPeriods.October, enmHChallanPeriods.November, enmHChallanPeriods.December, enmHChallanPeriods.January, enmHChallanPeriods.February, enmHChallanPeriods.March}
            Else
                Periods = {enmHChallanPeriods.Oct_Dec, enmHChallanPeriods.Jan_Mar}
            End If
        ElseIf Return_Period = enmST_Return_Period.April_September OrElse Return_Period = enmST_Return_Period.July_September2012_13 Then
            ' The July-September 2012-13 return keeps the April-September columns: July to
            ' September in Fourth to Sixth, or Jul-Sep in Second.
            If ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' Index 3 gives July in a monthly April-September return.
                Periods = {enmHChallanPeriods.April, enmHChallanPeriods.May, enmHChallanPeriods.June, enmHChallanPeriods.July, enmHChallanPeriods.August, enmHChallanPeriods.September}
            Else
                Periods = {enmHChallanPeriods.Apr_Jun, enmHChallanPeriods.Jul_Sep}
            End If
        Else
            ' Any other return period, Select included, has no column periods, so the AutoFill
            ' methods add no rows.
            Return enmHChallanPeriods.PleaseSelect
        End If
        ' The column's numeric value is used directly as the array index. Values beyond the array
        ' end fall through to PleaseSelect instead of throwing.
        If Col >= enmRetCol.First AndAlso Col < Periods.Length Then Return Periods(Col)
        Return enmHChallanPeriods.PleaseSelect
    End Function

    ''' <summary>
    ''' Replaces the H1 challans with one row per period of TotalCashPaymentsRow that has a cash
    ''' payment of at least one rupee. Challan numbers are left for the user to enter.
    ''' </summary>
    Friend Sub AutoFillHChallans()
        Try
            ' The six column values are read in order, and each array index is passed to
            ' getPeriodOfColumn as the column.
            Dim cols() As Double = {TotalCashPaymentsRow.FirstColumn, TotalCashPaymentsRow.SecondColumn, TotalCashPaymentsRow.ThirdColumn, TotalCashPaymentsRow.FourthColumn, TotalCashPaymentsRow.FifthColumn, TotalCashPaymentsRow.SixthColumn}
            ' Clear also discards challan numbers the user has entered. It raises Reset, which the
            ' list handler does not act on.
            Me.HChallanList.Clear()
            For idx As Integer = 0 To cols.Length - 1
                Dim prd As enmHChallanPeriods = getPeriodOfColumn(CType(idx, enmRetCol))
                ' Columns without a period, and amounts that round below one, are skipped.
                ' Math.Round rounds half to even, so 0.5 becomes 0 and is skipped, 1.5 becomes 2
                ' and 45210.4 becomes 45210. In a quarterly April-September return only the first
                ' two columns can produce rows, as Apr_Jun and Jul_Sep.
                If prd <> enmHChallanPeriods.PleaseSelect AndAlso Math.Round(cols(idx)) >= 1 Then
                    Dim objH1 As New clsHChallans
                    objH1.Period = prd
                    objH1.ChallanAmount = Math.Round(cols(idx))
                    ' Each Add raises ItemAdded, so the handler gives the row Return_Period and
                    ' ReturnUnitPeriod and re-sums the list.
                    Me.HChallanList.Add(objH1)
                End If
            Next
            ' Clear raises Reset, which the list handler does not sum, so the total is taken here.
            HChallanReCalculate()
            ' Validation follows the re-sum, so the cash comparison and duplicate checks see the
            ' new rows and the new total.
            Me.ReCalculate()
        Catch ex As Exception
            ' A failure after Clear leaves the list holding only the rows added before the
            ' failure.
            MessageBox.Show("AutoFillHChallans " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the H2 source documents with one row per payment entry and period whose amount in
    ''' the given row (one row per entry, e.g. D3 with the D3 columns) is at least one rupee.
    ''' </summary>
    Friend Sub AutoFillHDocuments(ByVal EntryRows As IEnumerable(Of KeyValuePair(Of enmHDocumentsPayEntry, clsReturnRow)))
        Try
            ' Previous H2 rows are discarded, including any challan numbers and dates the user
            ' entered.
            Me.HDocumentList.Clear()
            ' Rows come out grouped by entry, in the order EntryRows yields them, and by column
            ' order within each entry. A pair whose row is Nothing is skipped. If EntryRows itself
            ' is Nothing, the method throws after Clear and reports it, leaving the list empty.
            For Each EntryRow As KeyValuePair(Of enmHDocumentsPayEntry, clsReturnRow) In EntryRows
                If EntryRow.Value Is Nothing Then Continue For
                Dim cols() As Double = {EntryRow.Value.FirstColumn, EntryRow.Value.SecondColumn, EntryRow.Value.ThirdColumn, EntryRow.Value.FourthColumn, EntryRow.Value.FifthColumn, EntryRow.Value.SixthColumn}
                For idx As Integer = 0 To cols.Length - 1
                    Dim prd As enmHChallanPeriods = getPeriodOfColumn(CType(idx, enmRetCol))
                    ' The one-rupee test uses the rounded amount, but the row is built with the
                    ' unrounded column value: 1.7 passes as 2 and the row is given 1.7.
                    If prd <> enmHChallanPeriods.PleaseSelect AndAlso Math.Round(cols(idx)) >= 1 Then
                        ' Only the entry, the period and the amount are supplied. Every other row
                        ' field is left as the row constructor sets it.
                        Me.HDocumentList.Add(New clsHDocuments(EntryRow.Key, prd, cols(idx)))
                    End If
                Next
            Next
            ' Re-summed for the same reason as in AutoFillHChallans, then validated against the
            ' rebuilt rows.
            HDocumentReCalculate()
            Me.ReCalculate()
        Catch ex As Exception
            MessageBox.Show("AutoFillHDocuments " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region

#Region " Schema Export "
    ''' <summary>
    ''' Builds the version-five challan elements, one per H1 row in list order. The challan number
    ''' is passed through exactly as stored.
    ''' </summary>
    Public Function V5_getChallanPeriodNoAndAmount() As V5.CHALLANNUMBER()
        Dim lst As New List(Of V5.CHALLANNUMBER)
        Try
            Dim obj As V5.CHALLANNUMBER = Nothing
            For Each objH1 As clsHChallans In Me.HChallanList
                obj = New V5.CHALLANNUMBER
                ' F0 writes a whole number without group separators, so 1234567.6 becomes 1234568.
                obj.AMOUNT = objH1.ChallanAmount.ToString("F0")
                obj.CHALNNUMBER = objH1.ChallanNo
                ' Each month and quarter named here maps to the FORMONTH member of the same name.
                ' PleaseSelect, and any period not listed, leaves FORMONTH as the new element sets
                ' it, and the row is still exported.
                Select Case objH1.Period
                    Case enmHChallanPeriods.PleaseSelect
                    Case enmHChallanPeriods.January
                        obj.FORMONTH = V5.FORMONTH.January
                    Case enmHChallanPeriods.February
                        obj.FORMONTH = V5.FORMONTH.February
                    Case enmHChallanPeriods.March
                        obj.FORMONTH = V5.FORMONTH.March
                    Case enmHChallanPeriods.April
                        obj.FORMONTH = V5.FORMONTH.April
                    Case enmHChallanPeriods.May
                        obj.FORMONTH = V5.FORMONTH.May
                    Case enmHChallanPeriods.June
                        obj.FORMONTH = V5.FORMONTH.June
                    Case enmHChallanPeriods.July
                        obj.FORMONTH = V5.FORMONTH.July
                    Case enmHChallanPeriods.August
                        obj.FORMONTH = V5.FORMONTH.August
                    Case enmHChallanPeriods.September
                        obj.FORMONTH = V5.FORMONTH.September
                    Case enmHChallanPeriods.October
                        obj.FORMONTH = V5.FORMONTH.October
                    Case enmHChallanPeriods.November
                        obj.FORMONTH = V5.FORMONTH.November
                    Case enmHChallanPeriods.December
                        obj.FORMONTH = V5.FORMONTH.December
                    Case enmHChallanPeriods.Apr_Jun
                        obj.FORMONTH = V5.FORMONTH.AprJun
                    Case enmHChallanPeriods.Oct_Dec
                        obj.FORMONTH = V5.FORMONTH.OctDec
                    Case enmHChallanPeriods.Jul_Sep
                        obj.FORMONTH = V5.FORMONTH.JulSep
                    Case enmHChallanPeriods.Jan_Mar
                        obj.FORMONTH = V5.FORMONTH.JanMar
                End Select
                ' Added whether or not FORMONTH was set, so without an exception the element count
                ' equals the row count.
                lst.Add(obj)
            Next
            ' With no challan rows, one placeholder element is returned with an empty amount, an
            ' empty number and FORMONTH Item, so a completed loop always yields at least one
            ' element.
            If lst.Count = 0 Then
                obj = New V5.CHALLANNUMBER
                obj.AMOUNT = ""
                obj.CHALNNUMBER = ""
                obj.FORMONTH = V5.FORMONTH.Item
                lst.Add(obj)
            End If
            Return lst.ToArray
        Catch ex As Exception
            ' The message shown depends on whether a debugger is attached.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getChallanPeriodNoAndAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getChallanPeriodNoAndAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns whatever was built before the failure, possibly an empty array, because the
            ' placeholder step is not reached.
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the version-five source-document elements, one per H2 row whose payment entry this
    ''' version knows.
    ''' </summary>
    Public Function V5_getSOURCEDOCUMENTDETAILs() As V5.SOURCEDOCUMENTDETAIL()
        Dim lst As New List(Of V5.SOURCEDOCUMENTDETAIL)
        Try
            Dim obj As V5.SOURCEDOCUMENTDETAIL = Nothing
            ' Rows are visited in list order, so export order follows the list, apart from rows
            ' that are dropped.
            For Each objH2 As clsHDocuments In Me.HDocumentList
                ' Each row is handled in its own Try, so a failing row is reported and left out
                ' while later rows are still exported.
                Try
                    obj = New V5.SOURCEDOCUMENTDETAIL
                    ' PleaseSelect maps to the placeholder type Item and is still exported. Each
                    ' named entry maps to the type member with the matching name.
                    Select Case objH2.PaymentEntry
                        Case enmHDocumentsPayEntry.PleaseSelect
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.Item
                        Case enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.D3AdvanceServiceTaxutilizedRule61A
                        Case enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.D4ServiceTaxpaidRule63
                        Case enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.D5ServiceTaxpaidRule64A
                        Case enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.D6ServiceTaxpaidRule64C
                        Case enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.D7ServiceTaxpaidBookAdjustment
                        Case enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.E3AdvanceEducessutilizedRule61A
                        Case enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.E4EducesspaidRule63
                        Case enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.E5EducesspaidRule64A
                        Case enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.E6EducesspaidRule64C
                        Case enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.E7EducesspaidBookAdjustment
                        Case enmHDocumentsPayEntry.F3_Advance_Sec_and_High_Educess_utilized_Rule_6_1A
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.F3AdvanceSecandHighEducessutilizedRule61A
                        Case enmHDocumentsPayEntry.F4_Sec_and_High_Educess_paid_Rule_6_3
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.F4SecandHighEducesspaidRule63
                        Case enmHDocumentsPayEntry.F5_Sec_and_High_Educess_paid_Rule_6_4A
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.F5SecandHighEducesspaidRule64A
                        Case enmHDocumentsPayEntry.F6_Sec_and_High_Educess_paid_Rule_6_4C
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.F6SecandHighEducesspaidRule64C
                        Case enmHDocumentsPayEntry.F7_Sec_and_High_Educess_paid_Book_Adjustment
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.F7SecandHighEducesspaidBookAdjustment
                        Case enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.G1OtheramountspaidArrearsCash
                        Case enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.G2OtheramountspaidArrearsCredit
                        Case enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.G3OtheramountspaidArrearsEducessCash
                        Case enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.G4OtheramountspaidArrearsEducessCredit
                        Case enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.G5OtheramountspaidArrearsSecandHigherEducessCash
                        Case enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.G6OtheramountspaidArrearsSecandHigherEducessCredit
                        Case enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.G7OtheramountspaidRule73A
                        Case enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.G8OtheramountspaidInterest
                        Case enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.G9OtheramountspaidPenalty
                        Case enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.G10OtheramountspaidLateFee
                        Case enmHDocumentsPayEntry.G11_Any_other_amounts_paid
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.G11Anyotheramountspaid
                        Case enmHDocumentsPayEntry.G13_Other_amounts_paid_Arrears_SB_Cess_Cash
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.G13OtheramountspaidArrearsSBCessCash
                        Case enmHDocumentsPayEntry.G14_Other_amounts_paid_Interest_SB_Cess
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.G14OtheramountspaidInterestSBCess
                        Case enmHDocumentsPayEntry.G15_Other_amounts_paid_Penalty_SB_Cess
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.G15OtheramountspaidPenaltySBCess
                        Case enmHDocumentsPayEntry.DA2_Advance_SB_Cess_utilized_Rule_6_1A
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.DA2AdvanceSBCessutilizedRule61A
                        Case enmHDocumentsPayEntry.DA3_SB_Cess_paid_Rule_63
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.DA3SBCesspaidRule63
                        Case enmHDocumentsPayEntry.DA4_SB_Cess_paid_Rule_64A
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.DA4SBCesspaidRule64A
                        Case enmHDocumentsPayEntry.DA5_SB_Cess_paid_Book_Adjustment
                            obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.DA5SBCesspaidBookAdjustment
                        ' An entry outside this mapping drops the row without any message. Version
                        ' five knows D3 to D7, E3 to E7, F3 to F7, G1 to G11, G13 to G15 and DA2
                        ' to DA5. It does not know DA4_1, the DB entries, or G17 to G20.
                        Case Else
                            Continue For
                    End Select
                    ' PleaseSelect becomes MONTH_QUARTER Item. A period that is not listed leaves
                    ' MONTH_QUARTER as the new element sets it.
                    Select Case objH2.Period
                        Case enmHChallanPeriods.PleaseSelect
                            obj.MONTH_QUARTER = V5.MONTH_QUARTER.Item
                        Case enmHChallanPeriods.January
                            obj.MONTH_QUARTER = V5.MONTH_QUARTER.January
                        Case enmHChallanPeriods.February
                            obj.MONTH_QUARTER = V5.MONTH_QUARTER.February
                        Case enmHChallanPeriods.March
                            obj.MONTH_QUARTER = V5.MONTH_QUARTER.March
                        Case enmHChallanPeriods.April
                            obj.MONTH_QUARTER = V5.MONTH_QUARTER.April
                        Case enmHChallanPeriods.May
                            obj.MONTH_QUARTER = V5.MONTH_QUARTER.May
                        Case enmHChallanPeriods.June
                            obj.MONTH_QUARTER = V5.MONTH_QUARTER.June
                        Case enmHChallanPeriods.July
                            obj.MONTH_QUARTER = V5.MONTH_QUARTER.July
                        Case enmHChallanPeriods.August
                            obj.MONTH_QUARTER = V5.MONTH_QUARTER.August
                        Case enmHChallanPeriods.September
                            obj.MONTH_QUARTER = V5.MONTH_QUARTER.September
                        Case enmHChallanPeriods.October
                            obj.MONTH_QUARTER = V5.MONTH_QUARTER.October
                        Case enmHChallanPeriods.November
                            obj.MONTH_QUARTER = V5.MONTH_QUARTER.November
                        Case enmHChallanPeriods.December
                            obj.MONTH_QUARTER = V5.MONTH_QUARTER.December
                        Case enmHChallanPeriods.Apr_Jun
                            obj.MONTH_QUARTER = V5.MONTH_QUARTER.AprJun
                        Case enmHChallanPeriods.Oct_Dec
                            obj.MONTH_QUARTER = V5.MONTH_QUARTER.OctDec
                        Case enmHChallanPeriods.Jul_Sep
                            obj.MONTH_QUARTER = V5.MONTH_QUARTER.JulSep
                        Case enmHChallanPeriods.Jan_Mar
                            obj.MONTH_QUARTER = V5.MONTH_QUARTER.JanMar
                    End Select
                    obj.CHALLANNO_PERIOD = objH2.ChallanNo
                    ' Written as a whole number through F0, so a row holding 1.7, as
                    ' AutoFillHDocuments can create, is exported as 2.
                    obj.AMOUNT = objH2.ChallanAmount.ToString("F0")
                    ' The date is built from its parts as day/month/year with zero padding,
                    ' independent of culture: day 5 of month 3 becomes 05/03, followed by the
                    ' four-digit year.
                    obj.DATE = String.Format("{0}/{1}/{2}", objH2.ChallanDate.Day.ToString.PadLeft(2, "0"c), objH2.ChallanDate.Month.ToString.PadLeft(2, "0"c), objH2.ChallanDate.Year.ToString.PadLeft(4, "0"c))
                    lst.Add(obj)
                Catch ex As Exception
                    If System.Diagnostics.Debugger.IsAttached Then
                        MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSOURCEDOCUMENTDETAILs ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                    Else
                        MessageBox.Show("V5.getSOURCEDOCUMENTDETAILs " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End Try
            Next
            ' The placeholder is also returned when rows exist but every one was dropped for an
            ' unknown entry or failed.
            If lst.Count = 0 Then
                obj = New V5.SOURCEDOCUMENTDETAIL
                obj.DESCPAYMENTTYPE = V5.T_PAYMENT_TYPE.Item
                obj.MONTH_QUARTER = V5.MONTH_QUARTER.Item
                obj.CHALLANNO_PERIOD = ""
                obj.AMOUNT = ""
                obj.DATE = ""
                lst.Add(obj)
            End If
            ' Without an outer failure the array has at least one element.
            Return lst.ToArray
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSOURCEDOCUMENTDETAILs ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSOURCEDOCUMENTDETAILs " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' An outer failure returns the elements built so far, without the placeholder.
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Version-four challan export, using the same month and quarter mapping, F0 amounts and
    ''' empty-list placeholder as version five.
    ''' </summary>
    Public Function V4_getChallanPeriodNoAndAmount() As V4.CHALLANNUMBER()
        Dim lst As New List(Of V4.CHALLANNUMBER)
        Try
            Dim obj As V4.CHALLANNUMBER = Nothing
            For Each objH1 As clsHChallans In Me.HChallanList
                obj = New V4.CHALLANNUMBER
                obj.AMOUNT = objH1.ChallanAmount.ToString("F0")
                obj.CHALNNUMBER = objH1.ChallanNo
                Select Case objH1.Period
                    Case enmHChallanPeriods.PleaseSelect
                    Case enmHChallanPeriods.January
                        obj.FORMONTH = V4.FORMONTH.January
                    Case enmHChallanPeriods.February
                        obj.FORMONTH = V4.FORMONTH.February
                    Case enmHChallanPeriods.March
                        obj.FORMONTH = V4.FORMONTH.March
                    Case enmHChallanPeriods.April
                        obj.FORMONTH = V4.FORMONTH.April
                    Case enmHChallanPeriods.May
                        obj.FORMONTH = V4.FORMONTH.May
                    Case enmHChallanPeriods.June
                        obj.FORMONTH = V4.FORMONTH.June
                    Case enmHChallanPeriods.July
                        obj.FORMONTH = V4.FORMONTH.July
                    Case enmHChallanPeriods.August
                        obj.FORMONTH = V4.FORMONTH.August
                    Case enmHChallanPeriods.September
                        obj.FORMONTH = V4.FORMONTH.September
                    Case enmHChallanPeriods.October
                        obj.FORMONTH = V4.FORMONTH.October
                    Case enmHChallanPeriods.November
                        obj.FORMONTH = V4.FORMONTH.November
                    Case enmHChallanPeriods.December
                        obj.FORMONTH = V4.FORMONTH.December
                    Case enmHChallanPeriods.Apr_Jun
                        obj.FORMONTH = V4.FORMONTH.AprJun
                    Case enmHChallanPeriods.Oct_Dec
                        obj.FORMONTH = V4.FORMONTH.OctDec
                    Case enmHChallanPeriods.Jul_Sep
                        obj.FORMONTH = V4.FORMONTH.JulSep
                    Case enmHChallanPeriods.Jan_Mar
                        obj.FORMONTH = V4.FORMONTH.JanMar
                End Select
                lst.Add(obj)
            Next
            If lst.Count = 0 Then
                obj = New V4.CHALLANNUMBER
                obj.AMOUNT = ""
                obj.CHALNNUMBER = ""
                obj.FORMONTH = V4.FORMONTH.Item
                lst.Add(obj)
            End If
            Return lst.ToArray
        Catch ex As Exception
            ' The failure is shown in one message box whether or not a debugger is attached, and
            ' the rows built so far are returned.
            MessageBox.Show("getChallanPeriodNoAndAmount " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Version-four source-document export. It knows fewer entries than version five: D3 to D7, E3
    ''' to E7, F3 to F7 and G1 to G11.
    ''' </summary>
    Public Function V4_getSourceDocumentDetails() As V4.SOURCEDOCUMENTDETAIL()
        Dim lst As New List(Of V4.SOURCEDOCUMENTDETAIL)
        Try
            Dim obj As V4.SOURCEDOCUMENTDETAIL = Nothing
            For Each objH2 As clsHDocuments In Me.HDocumentList
                Try
                    obj = New V4.SOURCEDOCUMENTDETAIL
                    Select Case objH2.PaymentEntry
                        Case enmHDocumentsPayEntry.PleaseSelect
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.Item
                        Case enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.D3AdvanceServiceTaxutilizedRule61A
                        Case enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.D4ServiceTaxpaidRule63
                        Case enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.D5ServiceTaxpaidRule64A
                        Case enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.D6ServiceTaxpaidRule64C
                        Case enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.D7ServiceTaxpaidBookAdjustment
                        Case enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.E3AdvanceEducessutilizedRule61A
                        Case enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.E4EducesspaidRule63
                        Case enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.E5EducesspaidRule64A
                        Case enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.E6EducesspaidRule64C
                        Case enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.E7EducesspaidBookAdjustment
                        Case enmHDocumentsPayEntry.F3_Advance_Sec_and_High_Educess_utilized_Rule_6_1A
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.F3AdvanceSecandHighEducessutilizedRule61A
                        Case enmHDocumentsPayEntry.F4_Sec_and_High_Educess_paid_Rule_6_3
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.F4SecandHighEducesspaidRule63
                        Case enmHDocumentsPayEntry.F5_Sec_and_High_Educess_paid_Rule_6_4A
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.F5SecandHighEducesspaidRule64A
                        Case enmHDocumentsPayEntry.F6_Sec_and_High_Educess_paid_Rule_6_4C
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.F6SecandHighEducesspaidRule64C
                        Case enmHDocumentsPayEntry.F7_Sec_and_High_Educess_paid_Book_Adjustment
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.F7SecandHighEducesspaidBookAdjustment
                        Case enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.G1OtheramountspaidArrearsCash
                        Case enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.G2OtheramountspaidArrearsCredit
                        Case enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.G3OtheramountspaidArrearsEducessCash
                        Case enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.G4OtheramountspaidArrearsEducessCredit
                        Case enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.G5OtheramountspaidArrearsSecandHigherEducessCash
                        Case enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.G6OtheramountspaidArrearsSecandHigherEducessCredit
                        Case enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.G7OtheramountspaidRule73A
                        Case enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.G8OtheramountspaidInterest
                        Case enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.G9OtheramountspaidPenalty
                        Case enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.G10OtheramountspaidLateFee
                        Case enmHDocumentsPayEntry.G11_Any_other_amounts_paid
                            obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.G11Anyotheramountspaid
                        ' Rows with DA, DB or G13 and later entries end here and are left out
                        ' without a message.
                        Case Else
                            Continue For
                    End Select
                    ' The same period mapping as version five. An unlisted period leaves
                    ' MONTH_QUARTER as the element sets it.
                    Select Case objH2.Period
                        Case enmHChallanPeriods.PleaseSelect
                            obj.MONTH_QUARTER = V4.MONTH_QUARTER.Item
                        Case enmHChallanPeriods.January
                            obj.MONTH_QUARTER = V4.MONTH_QUARTER.January
                        Case enmHChallanPeriods.February
                            obj.MONTH_QUARTER = V4.MONTH_QUARTER.February
                        Case enmHChallanPeriods.March
                            obj.MONTH_QUARTER = V4.MONTH_QUARTER.March
                        Case enmHChallanPeriods.April
                            obj.MONTH_QUARTER = V4.MONTH_QUARTER.April
                        Case enmHChallanPeriods.May
                            obj.MONTH_QUARTER = V4.MONTH_QUARTER.May
                        Case enmHChallanPeriods.June
                            obj.MONTH_QUARTER = V4.MONTH_QUARTER.June
                        Case enmHChallanPeriods.July
                            obj.MONTH_QUARTER = V4.MONTH_QUARTER.July
                        Case enmHChallanPeriods.August
                            obj.MONTH_QUARTER = V4.MONTH_QUARTER.August
                        Case enmHChallanPeriods.September
                            obj.MONTH_QUARTER = V4.MONTH_QUARTER.September
                        Case enmHChallanPeriods.October
                            obj.MONTH_QUARTER = V4.MONTH_QUARTER.October
                        Case enmHChallanPeriods.November
                            obj.MONTH_QUARTER = V4.MONTH_QUARTER.November
                        Case enmHChallanPeriods.December
                            obj.MONTH_QUARTER = V4.MONTH_QUARTER.December
                        Case enmHChallanPeriods.Apr_Jun
                            obj.MONTH_QUARTER = V4.MONTH_QUARTER.AprJun
                        Case enmHChallanPeriods.Oct_Dec
                            obj.MONTH_QUARTER = V4.MONTH_QUARTER.OctDec
                        Case enmHChallanPeriods.Jul_Sep
                            obj.MONTH_QUARTER = V4.MONTH_QUARTER.JulSep
                        Case enmHChallanPeriods.Jan_Mar
                            obj.MONTH_QUARTER = V4.MONTH_QUARTER.JanMar
                    End Select
                    obj.CHALLANNO_PERIOD = objH2.ChallanNo
                    obj.AMOUNT = objH2.ChallanAmount.ToString("F0")
                    ' Uses the same culture-independent day/month/year format as the other
                    ' versions.
                    obj.DATE = String.Format("{0}/{1}/{2}", objH2.ChallanDate.Day.ToString.PadLeft(2, "0"c), objH2.ChallanDate.Month.ToString.PadLeft(2, "0"c), objH2.ChallanDate.Year.ToString.PadLeft(4, "0"c))
                    lst.Add(obj)
                Catch ex As Exception
                    ' A failing row is reported in one message box and skipped, and the loop
                    ' continues with the next row.
                    MessageBox.Show("getSourceDocumentDetails.Rows " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
            Next
            ' The placeholder is returned when no row was exported.
            If lst.Count = 0 Then
                obj = New V4.SOURCEDOCUMENTDETAIL
                obj.DESCPAYMENTTYPE = V4.T_PAYMENT_TYPE.Item
                obj.MONTH_QUARTER = V4.MONTH_QUARTER.Item
                obj.CHALLANNO_PERIOD = ""
                obj.AMOUNT = ""
                obj.DATE = ""
                lst.Add(obj)
            End If
            Return lst.ToArray
        Catch ex As Exception
            MessageBox.Show("getSourceDocumentDetails " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Version-six challan export, with the same per-row mapping, F0 amounts and single placeholder
    ''' for an empty result as the other versions.
    ''' </summary>
    Friend Function V6_getChallanPeriodNoAndAmount() As V6.CHALLANNUMBER()
        Dim lst As New List(Of V6.CHALLANNUMBER)
        Try
            Dim obj As V6.CHALLANNUMBER = Nothing
            For Each objH1 As clsHChallans In Me.HChallanList
                obj = New V6.CHALLANNUMBER
                obj.AMOUNT = objH1.ChallanAmount.ToString("F0")
                obj.CHALNNUMBER = objH1.ChallanNo
                Select Case objH1.Period
                    Case enmHChallanPeriods.PleaseSelect
                    Case enmHChallanPeriods.January
                        obj.FORMONTH = V6.FORMONTH.January
                    Case enmHChallanPeriods.February
                        obj.FORMONTH = V6.FORMONTH.February
                    Case enmHChallanPeriods.March
                        obj.FORMONTH = V6.FORMONTH.March
                    Case enmHChallanPeriods.April
                        obj.FORMONTH = V6.FORMONTH.April
                    Case enmHChallanPeriods.May
                        obj.FORMONTH = V6.FORMONTH.May
                    Case enmHChallanPeriods.June
                        obj.FORMONTH = V6.FORMONTH.June
                    Case enmHChallanPeriods.July
                        obj.FORMONTH = V6.FORMONTH.July
                    Case enmHChallanPeriods.August
                        obj.FORMONTH = V6.FORMONTH.August
                    Case enmHChallanPeriods.September
                        obj.FORMONTH = V6.FORMONTH.September
                    Case enmHChallanPeriods.October
                        obj.FORMONTH = V6.FORMONTH.October
                    Case enmHChallanPeriods.November
                        obj.FORMONTH = V6.FORMONTH.November
                    Case enmHChallanPeriods.December
                        obj.FORMONTH = V6.FORMONTH.December
                    Case enmHChallanPeriods.Apr_Jun
                        obj.FORMONTH = V6.FORMONTH.AprJun
                    Case enmHChallanPeriods.Oct_Dec
                        obj.FORMONTH = V6.FORMONTH.OctDec
                    Case enmHChallanPeriods.Jul_Sep
                        obj.FORMONTH = V6.FORMONTH.JulSep
                    Case enmHChallanPeriods.Jan_Mar
                        obj.FORMONTH = V6.FORMONTH.JanMar
                End Select
                lst.Add(obj)
            Next
            If lst.Count = 0 Then
                obj = New V6.CHALLANNUMBER
                obj.AMOUNT = ""
                obj.CHALNNUMBER = ""
                obj.FORMONTH = V6.FORMONTH.Item
                lst.Add(obj)
            End If
            Return lst.ToArray
        Catch ex As Exception
            ' As in version five, the text and buttons of the message depend on whether a debugger
            ' is attached.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getChallanPeriodNoAndAmount ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getChallanPeriodNoAndAmount " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Version-six source-document export. It covers the version-five entries plus DA4_1, DB3 to
    ''' DB7, G17, G19 and G20.
    ''' </summary>
    Friend Function V6_getSOURCEDOCUMENTDETAILs() As V6.SOURCEDOCUMENTDETAIL()
        Dim lst As New List(Of V6.SOURCEDOCUMENTDETAIL)
        Try
            Dim obj As V6.SOURCEDOCUMENTDETAIL = Nothing
            For Each objH2 As clsHDocuments In Me.HDocumentList
                Try
                    obj = New V6.SOURCEDOCUMENTDETAIL
                    Select Case objH2.PaymentEntry
                        Case enmHDocumentsPayEntry.PleaseSelect
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.Item
                        Case enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.D3AdvanceServiceTaxutilizedRule61A
                        Case enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.D4ServiceTaxpaidRule63
                        Case enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.D5ServiceTaxpaidRule64A
                        Case enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.D6ServiceTaxpaidRule64C
                        Case enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.D7ServiceTaxpaidBookAdjustment
                        Case enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.E3AdvanceEducessutilizedRule61A
                        Case enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.E4EducesspaidRule63
                        Case enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.E5EducesspaidRule64A
                        Case enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.E6EducesspaidRule64C
                        Case enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.E7EducesspaidBookAdjustment
                        Case enmHDocumentsPayEntry.F3_Advance_Sec_and_High_Educess_utilized_Rule_6_1A
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.F3AdvanceSecandHighEducessutilizedRule61A
                        Case enmHDocumentsPayEntry.F4_Sec_and_High_Educess_paid_Rule_6_3
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.F4SecandHighEducesspaidRule63
                        Case enmHDocumentsPayEntry.F5_Sec_and_High_Educess_paid_Rule_6_4A
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.F5SecandHighEducesspaidRule64A
                        Case enmHDocumentsPayEntry.F6_Sec_and_High_Educess_paid_Rule_6_4C
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.F6SecandHighEducesspaidRule64C
                        Case enmHDocumentsPayEntry.F7_Sec_and_High_Educess_paid_Book_Adjustment
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.F7SecandHighEducesspaidBookAdjustment
                        Case enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.G1OtheramountspaidArrearsCash
                        Case enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.G2OtheramountspaidArrearsCredit
                        Case enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.G3OtheramountspaidArrearsEducessCash
                        Case enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.G4OtheramountspaidArrearsEducessCredit
                        Case enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.G5OtheramountspaidArrearsSecandHigherEducessCash
                        Case enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.G6OtheramountspaidArrearsSecandHigherEducessCredit
                        Case enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.G7OtheramountspaidRule73A
                        Case enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.G8OtheramountspaidInterest
                        Case enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.G9OtheramountspaidPenalty
                        Case enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.G10OtheramountspaidLateFee
                        Case enmHDocumentsPayEntry.G11_Any_other_amounts_paid
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.G11Anyotheramountspaid
                        Case enmHDocumentsPayEntry.G13_Other_amounts_paid_Arrears_SB_Cess_Cash
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.G13OtheramountspaidArrearsSBCessCash
                        Case enmHDocumentsPayEntry.G14_Other_amounts_paid_Interest_SB_Cess
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.G14OtheramountspaidInterestSBCess
                        Case enmHDocumentsPayEntry.G15_Other_amounts_paid_Penalty_SB_Cess
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.G15OtheramountspaidPenaltySBCess
                        Case enmHDocumentsPayEntry.DA2_Advance_SB_Cess_utilized_Rule_6_1A
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.DA2AdvanceSBCessutilizedRule61A
                        Case enmHDocumentsPayEntry.DA3_SB_Cess_paid_Rule_63
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.DA3SBCesspaidRule63
                        Case enmHDocumentsPayEntry.DA4_SB_Cess_paid_Rule_64A
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.DA4SBCesspaidRule64A
                        Case enmHDocumentsPayEntry.DA5_SB_Cess_paid_Book_Adjustment
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.DA5SBCesspaidBookAdjustment
                        Case enmHDocumentsPayEntry.DA4_1_SB_Cess_paid_Rule_64C
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.DA41SBCesspaidRule64C
                        Case enmHDocumentsPayEntry.DB3_Adjustment_towards_KK_Cess_Rule_61A
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.DB3AdjustmenttowardsKKCessRule61A
                        Case enmHDocumentsPayEntry.DB4_Adjustment_towards_KK_Cess_Rule_63
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.DB4AdjustmenttowardsKKCessRule63
                        Case enmHDocumentsPayEntry.DB5_Adjustment_towards_KK_Cess_Rule_64A
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.DB5AdjustmenttowardsKKCessRule64A
                        Case enmHDocumentsPayEntry.DB6_Adjustment_towards_KK_Cess_Rule_64C
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.DB6AdjustmenttowardsKKCessRule64C
                        Case enmHDocumentsPayEntry.DB7_Book_Adjustment_towards_KK_Cess
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.DB7BookAdjustmenttowardsKKCess
                        Case enmHDocumentsPayEntry.G17_Other_amounts_paid_Arrears_KK_Cess_Cash
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.G17OtheramountspaidArrearsKKCessCash
                        Case enmHDocumentsPayEntry.G19_Other_amounts_paid_InterestKK_Cess
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.G19OtheramountspaidInterestKKCess
                        Case enmHDocumentsPayEntry.G20_Other_amounts_paid_PenaltyKK_Cess
                            obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.G20OtheramountspaidPenaltyKKCess
                        ' Any other entry, G12 and G16 included, drops the row without a message.
                        Case Else
                            Continue For
                    End Select
                    Select Case objH2.Period
                        Case enmHChallanPeriods.PleaseSelect
                            obj.MONTH_QUARTER = V6.MONTH_QUARTER.Item
                        Case enmHChallanPeriods.January
                            obj.MONTH_QUARTER = V6.MONTH_QUARTER.January
                        Case enmHChallanPeriods.February
                            obj.MONTH_QUARTER = V6.MONTH_QUARTER.February
                        Case enmHChallanPeriods.March
                            obj.MONTH_QUARTER = V6.MONTH_QUARTER.March
                        Case enmHChallanPeriods.April
                            obj.MONTH_QUARTER = V6.MONTH_QUARTER.April
                        Case enmHChallanPeriods.May
                            obj.MONTH_QUARTER = V6.MONTH_QUARTER.May
                        Case enmHChallanPeriods.June
                            obj.MONTH_QUARTER = V6.MONTH_QUARTER.June
                        Case enmHChallanPeriods.July
                            obj.MONTH_QUARTER = V6.MONTH_QUARTER.July
                        Case enmHChallanPeriods.August
                            obj.MONTH_QUARTER = V6.MONTH_QUARTER.August
                        Case enmHChallanPeriods.September
                            obj.MONTH_QUARTER = V6.MONTH_QUARTER.September
                        Case enmHChallanPeriods.October
                            obj.MONTH_QUARTER = V6.MONTH_QUARTER.October
                        Case enmHChallanPeriods.November
                            obj.MONTH_QUARTER = V6.MONTH_QUARTER.November
                        Case enmHChallanPeriods.December
                            obj.MONTH_QUARTER = V6.MONTH_QUARTER.December
                        Case enmHChallanPeriods.Apr_Jun
                            obj.MONTH_QUARTER = V6.MONTH_QUARTER.AprJun
                        Case enmHChallanPeriods.Oct_Dec
                            obj.MONTH_QUARTER = V6.MONTH_QUARTER.OctDec
                        Case enmHChallanPeriods.Jul_Sep
                            obj.MONTH_QUARTER = V6.MONTH_QUARTER.JulSep
                        Case enmHChallanPeriods.Jan_Mar
                            obj.MONTH_QUARTER = V6.MONTH_QUARTER.JanMar
                    End Select
                    obj.CHALLANNO_PERIOD = objH2.ChallanNo
                    obj.AMOUNT = objH2.ChallanAmount.ToString("F0")
                    ' The same padded day/month/year date as the other versions.
                    obj.DATE = String.Format("{0}/{1}/{2}", objH2.ChallanDate.Day.ToString.PadLeft(2, "0"c), objH2.ChallanDate.Month.ToString.PadLeft(2, "0"c), objH2.ChallanDate.Year.ToString.PadLeft(4, "0"c))
                    lst.Add(obj)
                Catch ex As Exception
                    If System.Diagnostics.Debugger.IsAttached Then
                        MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSOURCEDOCUMENTDETAILs ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                    Else
                        MessageBox.Show("V6.getSOURCEDOCUMENTDETAILs " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End Try
            Next
            ' The placeholder is returned when every row was dropped or failed, or when the list
            ' is empty.
            If lst.Count = 0 Then
                obj = New V6.SOURCEDOCUMENTDETAIL
                obj.DESCPAYMENTTYPE = V6.T_PAYMENT_TYPE.Item
                obj.MONTH_QUARTER = V6.MONTH_QUARTER.Item
                obj.CHALLANNO_PERIOD = ""
                obj.AMOUNT = ""
                obj.DATE = ""
                lst.Add(obj)
            End If
            Return lst.ToArray
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSOURCEDOCUMENTDETAILs ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getSOURCEDOCUMENTDETAILs " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Version-three challan export. Only July, August, September and Jul_Sep are mapped to
    ''' FORMONTH.
    ''' </summary>
    Public Function getChallanPeriodNoAndAmount_Ver3() As ST3V3.CHALLANNUMBER()
        Dim lst As New List(Of ST3V3.CHALLANNUMBER)
        Try
            Dim obj As ST3V3.CHALLANNUMBER = Nothing
            For Each objH1 As clsHChallans In Me.HChallanList
                obj = New ST3V3.CHALLANNUMBER
                obj.AMOUNT = objH1.ChallanAmount.ToString("F0")
                obj.CHALNNUMBER = objH1.ChallanNo
                ' A row with another period, such as April or Apr_Jun, is still exported, with
                ' FORMONTH left as the new element sets it.
                Select Case objH1.Period
                    Case enmHChallanPeriods.PleaseSelect
                    Case enmHChallanPeriods.July
                        obj.FORMONTH = ST3V3.FORMONTH.July
                    Case enmHChallanPeriods.August
                        obj.FORMONTH = ST3V3.FORMONTH.August
                    Case enmHChallanPeriods.September
                        obj.FORMONTH = ST3V3.FORMONTH.September
                    Case enmHChallanPeriods.Jul_Sep
                        obj.FORMONTH = ST3V3.FORMONTH.JulSep
                End Select
                lst.Add(obj)
            Next
            ' The same empty-list placeholder as the later versions.
            If lst.Count = 0 Then
                obj = New ST3V3.CHALLANNUMBER
                obj.AMOUNT = ""
                obj.CHALNNUMBER = ""
                obj.FORMONTH = ST3V3.FORMONTH.Item
                lst.Add(obj)
            End If
            Return lst.ToArray
        Catch ex As Exception
            MessageBox.Show("getChallanPeriodNoAndAmount_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Version-three source-document export. It uses the version-four entry set and maps only July
    ''' to September and Jul_Sep as periods.
    ''' </summary>
    Public Function getSourceDocumentDetails_Ver3() As ST3V3.SOURCEDOCUMENTDETAIL()
        Dim lst As New List(Of ST3V3.SOURCEDOCUMENTDETAIL)
        Try
            Dim obj As ST3V3.SOURCEDOCUMENTDETAIL = Nothing
            For Each objH2 As clsHDocuments In Me.HDocumentList
                Try
                    obj = New ST3V3.SOURCEDOCUMENTDETAIL
                    Select Case objH2.PaymentEntry
                        Case enmHDocumentsPayEntry.PleaseSelect
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.Item
                        Case enmHDocumentsPayEntry.D3_Advance_Service_Tax_utilized_Rule_6_1A
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.D3AdvanceServiceTaxutilizedRule61A
                        Case enmHDocumentsPayEntry.D4_Service_Tax_paid_Rule_6_3
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.D4ServiceTaxpaidRule63
                        Case enmHDocumentsPayEntry.D5_Service_Tax_paid_Rule_6_4A
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.D5ServiceTaxpaidRule64A
                        Case enmHDocumentsPayEntry.D6_Service_Tax_paid_Rule_6_4C
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.D6ServiceTaxpaidRule64C
                        Case enmHDocumentsPayEntry.D7_Service_Tax_paid_Book_Adjustment
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.D7ServiceTaxpaidBookAdjustment
                        Case enmHDocumentsPayEntry.E3_Advance_Educess_utilized_Rule_6_1A
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.E3AdvanceEducessutilizedRule61A
                        Case enmHDocumentsPayEntry.E4_Educess_paid_Rule_6_3
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.E4EducesspaidRule63
                        Case enmHDocumentsPayEntry.E5_Educess_paid_Rule_6_4A
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.E5EducesspaidRule64A
                        Case enmHDocumentsPayEntry.E6_Educess_paid_Rule_6_4C
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.E6EducesspaidRule64C
                        Case enmHDocumentsPayEntry.E7_Educess_paid_Book_Adjustment
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.E7EducesspaidBookAdjustment
                        Case enmHDocumentsPayEntry.F3_Advance_Sec_and_High_Educess_utilized_Rule_6_1A
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.F3AdvanceSecandHighEducessutilizedRule61A
                        Case enmHDocumentsPayEntry.F4_Sec_and_High_Educess_paid_Rule_6_3
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.F4SecandHighEducesspaidRule63
                        Case enmHDocumentsPayEntry.F5_Sec_and_High_Educess_paid_Rule_6_4A
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.F5SecandHighEducesspaidRule64A
                        Case enmHDocumentsPayEntry.F6_Sec_and_High_Educess_paid_Rule_6_4C
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.F6SecandHighEducesspaidRule64C
                        Case enmHDocumentsPayEntry.F7_Sec_and_High_Educess_paid_Book_Adjustment
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.F7SecandHighEducesspaidBookAdjustment
                        Case enmHDocumentsPayEntry.G1_Other_amounts_paid_Arrears_Cash
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.G1OtheramountspaidArrearsCash
                        Case enmHDocumentsPayEntry.G2_Other_amounts_paid_Arrears_Credit
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.G2OtheramountspaidArrearsCredit
                        Case enmHDocumentsPayEntry.G3_Other_amounts_paid_Arrears_Educess_Cash
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.G3OtheramountspaidArrearsEducessCash
                        Case enmHDocumentsPayEntry.G4_Other_amounts_paid_Arrears_Educess_Credit
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.G4OtheramountspaidArrearsEducessCredit
                        Case enmHDocumentsPayEntry.G5_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Cash
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.G5OtheramountspaidArrearsSecandHigherEducessCash
                        Case enmHDocumentsPayEntry.G6_Other_amounts_paid_Arrears_Sec_and_Higher_Educess_Credit
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.G6OtheramountspaidArrearsSecandHigherEducessCredit
                        Case enmHDocumentsPayEntry.G7_Other_amounts_paid_Rule_73A
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.G7OtheramountspaidRule73A
                        Case enmHDocumentsPayEntry.G8_Other_amounts_paid_Interest
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.G8OtheramountspaidInterest
                        Case enmHDocumentsPayEntry.G9_Other_amounts_paid_Penalty
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.G9OtheramountspaidPenalty
                        Case enmHDocumentsPayEntry.G10_Other_amounts_paid_Late_Fee
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.G10OtheramountspaidLateFee
                        Case enmHDocumentsPayEntry.G11_Any_other_amounts_paid
                            obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.G11Anyotheramountspaid
                        ' Rows with DA, DB or G13 and later entries are dropped here without a
                        ' message.
                        Case Else
                            Continue For
                    End Select
                    ' Any period other than PleaseSelect and the four listed leaves MONTH_QUARTER
                    ' as the new element sets it.
                    Select Case objH2.Period
                        Case enmHChallanPeriods.PleaseSelect
                            obj.MONTH_QUARTER = ST3V3.MONTH_QUARTER.Item
                        Case enmHChallanPeriods.July
                            obj.MONTH_QUARTER = ST3V3.MONTH_QUARTER.July
                        Case enmHChallanPeriods.August
                            obj.MONTH_QUARTER = ST3V3.MONTH_QUARTER.August
                        Case enmHChallanPeriods.September
                            obj.MONTH_QUARTER = ST3V3.MONTH_QUARTER.September
                        Case enmHChallanPeriods.Jul_Sep
                            obj.MONTH_QUARTER = ST3V3.MONTH_QUARTER.JulSep
                    End Select
                    obj.CHALLANNO_PERIOD = objH2.ChallanNo
                    obj.AMOUNT = objH2.ChallanAmount.ToString("F0")
                    ' The same padded day/month/year date as the other versions.
                    obj.DATE = String.Format("{0}/{1}/{2}", objH2.ChallanDate.Day.ToString.PadLeft(2, "0"c), objH2.ChallanDate.Month.ToString.PadLeft(2, "0"c), objH2.ChallanDate.Year.ToString.PadLeft(4, "0"c))
                    lst.Add(obj)
                Catch ex As Exception
                    ' A failing row is reported and skipped, and the remaining rows are still
                    ' exported.
                    MessageBox.Show("getSourceDocumentDetails_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Try
            Next
            ' The placeholder is returned when nothing was exported.
            If lst.Count = 0 Then
                obj = New ST3V3.SOURCEDOCUMENTDETAIL
                obj.DESCPAYMENTTYPE = ST3V3.T_PAYMENT_TYPE.Item
                obj.MONTH_QUARTER = ST3V3.MONTH_QUARTER.Item
                obj.CHALLANNO_PERIOD = ""
                obj.AMOUNT = ""
                obj.DATE = ""
                lst.Add(obj)
            End If
            Return lst.ToArray
        Catch ex As Exception
            MessageBox.Show("getSourceDocumentDetails_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lst.ToArray
        End Try
    End Function
#End Region

End Class

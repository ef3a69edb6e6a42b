' Builds the form's data-binding tree over the ST3Return object and attaches the Part A controls
' to it. Add_AllBinding creates one root BindingSource on the return and then chains child sources
' to named members of the root or of other child sources, so each child lists whatever its
' parent's current item holds. Once every source exists, it calls the per-part binding routines,
' hands the service data to the abatement calculator, prepares column headings and puts the
' detached tab pages back. BindingWorkInProgress is True for the whole run and is cleared on every
' exit path. AddABinding is one of those per-part routines, binding Part A's combos, text boxes
' and check box.
Imports System.Collections.Generic

Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form
    Implements IST3Form

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageA1 As System.Windows.Forms.TabPage
    Protected WithEvents txtPremisesCode As System.Windows.Forms.TextBox
    Protected WithEvents txtTaxPayerUnit As System.Windows.Forms.TextBox
    Protected WithEvents cmbLargeTaxPayer As EvsaTia.MouseWheelLessCombo
    Protected WithEvents cmbReturnPeriod As EvsaTia.MouseWheelLessCombo
    Protected WithEvents txtFinancialYear As System.Windows.Forms.TextBox
    Protected WithEvents txtAssesseeName As System.Windows.Forms.TextBox
    Protected WithEvents txtSTCNo As System.Windows.Forms.TextBox
    Protected WithEvents cmbReturnType As EvsaTia.MouseWheelLessCombo
    Friend WithEvents TabPageA2 As System.Windows.Forms.TabPage
    Friend WithEvents chkCenvatCredit As System.Windows.Forms.CheckBox
    Protected WithEvents cmbConstitution As EvsaTia.MouseWheelLessCombo

    ''' <summary>
    ''' Add_AllBinding calls addServiceBindings on this form, so it must be assigned before binding
    ''' starts; if it is Nothing the call throws into Add_AllBinding's outer Catch and the method
    ''' returns False.
    ''' </summary>
    Private WithEvents frmAbtRevCalculator As EvsaTia.frmAbtCalculator

    ''' <summary>
    ''' Set True at the start of Add_AllBinding and reset both after the per-part bindings and in
    ''' its Finally, so it is False again whether binding succeeds or throws.
    ''' </summary>
    Private BindingWorkInProgress As Boolean

    ''' <summary>
    ''' Declared WithEvents, so assigning a new instance through the property below moves any
    ''' Handles-clause handlers onto that instance.
    ''' </summary>
    Private WithEvents m_PartI1_3_1BindSrc As BindingSource
    ''' <summary>
    ''' Binding Source for Part Form I tab 1.3.1 CenvatCredit on Capital Goods. One row list
    ''' </summary>
    Public Property PartI1_3_1BindSrc() As BindingSource
        Get
            Return m_PartI1_3_1BindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_PartI1_3_1BindSrc = value
        End Set
    End Property

    Private WithEvents m_PartI31BindSrc As BindingSource
    ''' <summary>
    ''' Binding Source for Part Form I Tab 3.1 Include only one row list
    ''' 3.1.1 ServiceProvided
    ''' 3.1.2 TechnicalInspection
    ''' </summary>
    Public Property PartI31BindSrc() As BindingSource
        Get
            Return m_PartI31BindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_PartI31BindSrc = value
        End Set
    End Property

    Private WithEvents m_PartI32BindSrc As BindingSource
    ''' <summary>
    ''' Binding Source for Part Form I Tab 3.2 Include only one row list
    ''' 3.2.1 ServiceReceived
    ''' </summary>
    Public Property PartI32BindSrc() As BindingSource
        Get
            Return m_PartI32BindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_PartI32BindSrc = value
        End Set
    End Property

    Private WithEvents m_PartI33BindSrc As BindingSource
    ''' <summary>
    ''' Binding Source for Part Form I Tab 3.3 Include only one row list
    ''' 3.3.1 OtherReceipt: 
    ''' </summary>
    Public Property PartI33BindSrc() As BindingSource
        Get
            Return m_PartI33BindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_PartI33BindSrc = value
        End Set
    End Property

    Private WithEvents m_PartJBindSrc As BindingSource
    ''' <summary>
    ''' Binding Source for Part Form I Tab 3.1.3 TotalValue: Include only one row list
    ''' </summary>
    Public Property PartJBindSrc() As BindingSource
        Get
            Return m_PartJBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_PartJBindSrc = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the other part sources, this field is not WithEvents, so no Handles clause can attach
    ''' to its events.
    ''' </summary>
    Private m_PartKBindSrc As BindingSource
    ''' <summary>
    ''' Binding Source for Part Form I Part K: Resonsible Person Details: One row list
    ''' </summary>
    Public Property PartKBindSrc() As BindingSource
        Get
            Return m_PartKBindSrc
        End Get
        Set(ByVal value As BindingSource)
            m_PartKBindSrc = value
        End Set
    End Property

    ''' <summary>
    ''' Returns True once every source is created and every per-part routine has run; errors inside
    ''' the two tab-page blocks are caught locally and do not change the result, while any other
    ''' exception shows a message and returns False.
    ''' </summary>
    Private Function Add_AllBinding() As Boolean
        Dim msg As String

        Dim _result As Boolean
        Try
            BindingWorkInProgress = True

            Try
                ' Every tab except A1 is taken off before binding, so the user can only reach
                ' sections whose controls have been bound. The tabs are put back only after all
                ' bindings succeed. The pages are walked over a copy, because removing from the
                ' collection being enumerated skips pages under Mono.
                For Each tpg As TabPage In TabControl1.TabPages.Cast(Of TabPage).ToList()
                    ' A TabPage is compared by reference here, so only the exact TabPageA1
                    ' instance stays, left at index 0.
                    If Not tpg.Equals(TabPageA1) Then
                        TabControl1.TabPages.Remove(tpg)
                    End If
                Next
            Catch ex As Exception
                ' Without a debugger a failed removal is silent, and binding carries on with
                ' whatever pages are still attached.
                If Debugger.IsAttached Then

                    ' Placeholder {0} is the line break, {1} the caption, {2} the message and {3}
                    ' the stack trace.
                    msg = String.Format("Error on {1}{0}Msg{2}{0}{0}{3}", _
                                        Environment.NewLine, _
                                        "Set Tab pages invisible before binding ", ex.Message, ex.StackTrace)
                    MessageBox.Show(msg)
                End If
            End Try

            ' Root of the chain: every source below reaches ST3Return through this one, directly
            ' or through an intermediate source, so a new root is made on each call.
            ReturnBindSrc = New BindingSource
            ReturnBindSrc.DataSource = ST3Return


            'Part A 
            PartABindSrc = New BindingSource
            ' AllowNew False stops any bound grid or navigator from adding rows through the
            ' source. DataMember names a property of the parent's current item, so this source
            ' lists ST3Return.PartA.
            PartABindSrc.AllowNew = False
            PartABindSrc.DataSource = ReturnBindSrc
            PartABindSrc.DataMember = "PartA"

            A10_1ListBindSrc = New BindingSource
            A10_1ListBindSrc.AllowNew = False
            A10_1ListBindSrc.DataSource = ReturnBindSrc
            A10_1ListBindSrc.DataMember = "A10_1List"

            A10_2ListBindSrc = New BindingSource
            A10_2ListBindSrc.AllowNew = False
            A10_2ListBindSrc.DataSource = ReturnBindSrc
            A10_2ListBindSrc.DataMember = "A10_2List"

            A10_3ListBindSrc = New BindingSource
            A10_3ListBindSrc.AllowNew = False
            A10_3ListBindSrc.DataSource = ReturnBindSrc
            A10_3ListBindSrc.DataMember = "A10_3List"

            A10_4ListBindSrc = New BindingSource
            A10_4ListBindSrc.AllowNew = False
            A10_4ListBindSrc.DataSource = ReturnBindSrc
            A10_4ListBindSrc.DataMember = "A10_4List"

            A11_1ListBindSrc = New BindingSource
            A11_1ListBindSrc.AllowNew = False
            A11_1ListBindSrc.DataSource = ReturnBindSrc
            A11_1ListBindSrc.DataMember = "A11_1List"

            A12_1ListBindSrc = New BindingSource
            A12_1ListBindSrc.AllowNew = False
            A12_1ListBindSrc.DataSource = ReturnBindSrc
            A12_1ListBindSrc.DataMember = "A12_1List"

            A13_1ListBindSrc = New BindingSource
            A13_1ListBindSrc.AllowNew = False
            A13_1ListBindSrc.DataSource = ReturnBindSrc
            A13_1ListBindSrc.DataMember = "A13_1List"

            ' These four choice lists hang off PartABindSrc, not the root, so they resolve against
            ' the current PartA object, for example PartA.ReturnTypeList.
            ReturnTypeListBindSrc = New BindingSource
            ReturnTypeListBindSrc.AllowNew = False
            ReturnTypeListBindSrc.DataSource = PartABindSrc
            ReturnTypeListBindSrc.DataMember = "ReturnTypeList"

            ReturnPeriodListBindSrc = New BindingSource
            ReturnPeriodListBindSrc.AllowNew = False
            ReturnPeriodListBindSrc.DataSource = PartABindSrc
            ReturnPeriodListBindSrc.DataMember = "ReturnPeriodList"

            LargeTaxPayerListBindSrc = New BindingSource
            LargeTaxPayerListBindSrc.AllowNew = False
            LargeTaxPayerListBindSrc.DataSource = PartABindSrc
            LargeTaxPayerListBindSrc.DataMember = "LargeTaxPayerList"

            ConstitutionListBindSrc = New BindingSource
            ConstitutionListBindSrc.AllowNew = False
            ConstitutionListBindSrc.DataSource = PartABindSrc
            ConstitutionListBindSrc.DataMember = "ConstitutionList"

            'Part A over

            'Service Provided and Received
            ServiceBindSrc = New BindingSource
            ServiceBindSrc.AllowNew = False
            ServiceBindSrc.DataSource = ReturnBindSrc
            ServiceBindSrc.DataMember = "ServicePart"

            A10_5ListBindSrc = New BindingSource
            A10_5ListBindSrc.AllowNew = False
            A10_5ListBindSrc.DataSource = ServiceBindSrc
            A10_5ListBindSrc.DataMember = "A10_5List"

            A10_6ListBindSrc = New BindingSource
            A10_6ListBindSrc.AllowNew = False
            A10_6ListBindSrc.DataSource = ServiceBindSrc
            A10_6ListBindSrc.DataMember = "A10_6List"


            ServiceExcemptionBindSrc = New BindingSource
            ServiceExcemptionBindSrc.AllowNew = False
            ServiceExcemptionBindSrc.DataSource = ServiceBindSrc
            ServiceExcemptionBindSrc.DataMember = "ExcemptionGridBindingList"

            ServiceAbatemantBindSrc = New BindingSource
            ServiceAbatemantBindSrc.AllowNew = False
            ServiceAbatemantBindSrc.DataSource = ServiceBindSrc
            ServiceAbatemantBindSrc.DataMember = "AbatementGridBindingList"

            ServiceProvisionalOrderBindSrc = New BindingSource
            ServiceProvisionalOrderBindSrc.AllowNew = False
            ServiceProvisionalOrderBindSrc.DataSource = ServiceBindSrc
            ServiceProvisionalOrderBindSrc.DataMember = "ProvisionalOrderBindingList"

            ProviderBindSrc = New BindingSource
            ProviderBindSrc.AllowNew = False
            ProviderBindSrc.DataSource = ServiceBindSrc
            ProviderBindSrc.DataMember = "ProviderCalculator"
            ' Provider and receiver both use the member names AdvaloremList and SpecificList;
            ' which list a source shows depends only on its parent, ProviderBindSrc here and
            ' ReceiverBindSrc below.
            B1AdvaloremListBindSrc = New BindingSource
            B1AdvaloremListBindSrc.AllowNew = False
            B1AdvaloremListBindSrc.DataSource = ProviderBindSrc
            B1AdvaloremListBindSrc.DataMember = "AdvaloremList"
            B1SpecificListBindSrc = New BindingSource
            B1SpecificListBindSrc.AllowNew = False
            B1SpecificListBindSrc.DataSource = ProviderBindSrc
            B1SpecificListBindSrc.DataMember = "SpecificList"

            ReceiverBindSrc = New BindingSource
            ReceiverBindSrc.AllowNew = False
            ReceiverBindSrc.DataSource = ServiceBindSrc
            ReceiverBindSrc.DataMember = "ReceiverCalculator"
            B2AdvaloremListBindSrc = New BindingSource
            B2AdvaloremListBindSrc.AllowNew = False
            B2AdvaloremListBindSrc.DataSource = ReceiverBindSrc
            B2AdvaloremListBindSrc.DataMember = "AdvaloremList"
            B2SpecificListBindSrc = New BindingSource
            B2SpecificListBindSrc.AllowNew = False
            B2SpecificListBindSrc.DataSource = ReceiverBindSrc
            B2SpecificListBindSrc.DataMember = "SpecificList"
            'End of Service Bind

            PartCBindSrc = New BindingSource
            PartCBindSrc.AllowNew = False
            PartCBindSrc.DataSource = ReturnBindSrc
            PartCBindSrc.DataMember = "PartC"

            CChallanListBindSrc = New BindingSource
            CChallanListBindSrc.AllowNew = False
            CChallanListBindSrc.DataSource = PartCBindSrc
            CChallanListBindSrc.DataMember = "CChallanList"
            'End PartC

            PartDBindSrc = New BindingSource
            PartDBindSrc.AllowNew = False
            PartDBindSrc.DataSource = ReturnBindSrc
            PartDBindSrc.DataMember = "PartD"

            PartEBindSrc = New BindingSource
            PartEBindSrc.AllowNew = False
            PartEBindSrc.DataSource = ReturnBindSrc
            PartEBindSrc.DataMember = "PartE"

            PartFBindSrc = New BindingSource
            PartFBindSrc.AllowNew = False
            PartFBindSrc.DataSource = ReturnBindSrc
            PartFBindSrc.DataMember = "PartF"

            PartGBindSrc = New BindingSource
            PartGBindSrc.AllowNew = False
            PartGBindSrc.DataSource = ReturnBindSrc
            PartGBindSrc.DataMember = "PartG"

            PartHBindSrc = New BindingSource
            PartHBindSrc.AllowNew = False
            PartHBindSrc.DataSource = ReturnBindSrc
            PartHBindSrc.DataMember = "PartH"

            HChallanListBindSrc = New BindingSource
            HChallanListBindSrc.AllowNew = False
            HChallanListBindSrc.DataSource = PartHBindSrc
            HChallanListBindSrc.DataMember = "HChallanList"

            HDocumentListBindSrc = New BindingSource
            HDocumentListBindSrc.AllowNew = False
            HDocumentListBindSrc.DataSource = PartHBindSrc
            HDocumentListBindSrc.DataMember = "HDocumentList"

            ' This source follows the return's PartI12 member; the I1_ lists below are its
            ' children, while PartI31, PartI32 and PartI33 are siblings bound straight to the
            ' root.
            PartIBindSrc = New BindingSource
            PartIBindSrc.AllowNew = False
            PartIBindSrc.DataSource = ReturnBindSrc
            PartIBindSrc.DataMember = "PartI12"

            PartI1_1BindSrc = New BindingSource
            PartI1_1BindSrc.AllowNew = False
            PartI1_1BindSrc.DataSource = PartIBindSrc
            PartI1_1BindSrc.DataMember = "I1_1List"

            PartI1_2BindSrc = New BindingSource
            PartI1_2BindSrc.AllowNew = False
            PartI1_2BindSrc.DataSource = PartIBindSrc
            PartI1_2BindSrc.DataMember = "I1_2List"

            PartI1_3BindSrc = New BindingSource
            PartI1_3BindSrc.AllowNew = False
            PartI1_3BindSrc.DataSource = PartIBindSrc
            PartI1_3BindSrc.DataMember = "I1_3List"

            ' This assignment goes through the public property setter, replacing the WithEvents
            ' field m_PartI1_3_1BindSrc.
            PartI1_3_1BindSrc = New BindingSource
            PartI1_3_1BindSrc.AllowNew = False
            PartI1_3_1BindSrc.DataSource = PartIBindSrc
            PartI1_3_1BindSrc.DataMember = "I1_3_1List"

            PartI31BindSrc = New BindingSource
            PartI31BindSrc.AllowNew = False
            PartI31BindSrc.DataSource = ReturnBindSrc
            PartI31BindSrc.DataMember = "PartI31"

            PartI32BindSrc = New BindingSource
            PartI32BindSrc.AllowNew = False
            PartI32BindSrc.DataSource = ReturnBindSrc
            PartI32BindSrc.DataMember = "PartI32"

            PartI33BindSrc = New BindingSource
            PartI33BindSrc.AllowNew = False
            PartI33BindSrc.DataSource = ReturnBindSrc
            PartI33BindSrc.DataMember = "PartI33"

            PartJBindSrc = New BindingSource
            PartJBindSrc.AllowNew = False
            PartJBindSrc.DataSource = ReturnBindSrc
            PartJBindSrc.DataMember = "PartJ"

            PartKBindSrc = New BindingSource
            PartKBindSrc.AllowNew = False
            PartKBindSrc.DataSource = ReturnBindSrc
            PartKBindSrc.DataMember = "PartK"
            '--------------------------------------------------------------------------------------
            ColumnHeadingsBindSrc = New BindingSource
            ColumnHeadingsBindSrc.AllowNew = False
            ColumnHeadingsBindSrc.DataSource = ReturnBindSrc
            ColumnHeadingsBindSrc.DataMember = "ColumnHeadings"

            SheetColumnsBindSrc = New BindingSource
            SheetColumnsBindSrc.AllowNew = False
            SheetColumnsBindSrc.DataSource = ColumnHeadingsBindSrc
            SheetColumnsBindSrc.DataMember = "SheetColumns"

            ' These calls need every source created above, so they must stay after them. The
            ' Boolean each returns is not checked; AddABinding, for one, catches its own errors
            ' and returns False, so a failing part does not stop the later ones.
            AddABinding()
            AddServiceBinding()
            AddProviderBinding()
            AddReceiverBinding()
            ' The calculator form receives the ServicePart and ColumnHeadings objects themselves,
            ' not a BindingSource, so it does not follow the position of ServiceBindSrc.
            frmAbtRevCalculator.addServiceBindings(Me.ST3Return.ServicePart, Me.ST3Return.ColumnHeadings)
            AddCBinding()
            AddDBinding()
            AddEBinding()
            AddFBinding()
            AddGBinding()
            AddHBinding()
            AddI12Binding()
            AddI31Binding()
            AddI32Binding()
            AddI33Binding()
            AddJBinding()
            AddKBinding()
            ' Runs only after every part is bound; the headings are changed on the model before
            ' the sheet columns are adjusted and the heading controls are bound.
            ST3Return.ColumnHeadings.ChangeHeaders()
            AdjustSheetColumns()
            AddColHeadBinding()
            ' Cleared here, before pages are restored, so the page and calculator setup below runs
            ' with the flag already False.
            BindingWorkInProgress = False
            Try
                ' Pages go back at fixed indices 1 to 5 in ascending order, so each index is valid
                ' when used. The Contains checks skip a page that never left, for instance when
                ' removal failed, which can then shift where later pages land.
                If Not TabControl1.TabPages.Contains(TabPageA2) Then
                    TabControl1.TabPages.Insert(1, TabPageA2)
                End If
                If Not TabControl1.TabPages.Contains(TabPageC) Then
                    TabControl1.TabPages.Insert(2, TabPageC)
                End If
                If Not TabControl1.TabPages.Contains(TabPageDEF) Then
                    TabControl1.TabPages.Insert(3, TabPageDEF)
                End If
                If Not TabControl1.TabPages.Contains(TabPageG) Then
                    TabControl1.TabPages.Insert(4, TabPageG)
                End If
                If Not TabControl1.TabPages.Contains(TabPageH) Then
                    TabControl1.TabPages.Insert(5, TabPageH)
                End If
                'Panels
                ProviderText = ProviderText
                ReceiverText = ReceiverText
                'Checkbox & UserControls
                SetCenvatCreditState()

                'Service Provision Calculation Info Popup
                CalculationInfoPopup1.ServicePartBindSource = Me.ServiceBindSrc
                CalculationInfoPopup1.PartGBindSource = Me.PartGBindSrc

                'Late fee, interest and penalty drop-downs work on the return's calculators
                LateFeeControl1.BindIt(Me.ST3Return.LateFeeFinder)
                InterestCalculatorControl1.BindIt(Me.ST3Return.InterestFinder)
                PenaltyCalculatorControl1.BindIt(Me.ST3Return.PenaltyFinder)

                ' Every page's controls (hidden pages too) and the calculators' follow the return
                ' where Mono's binding does not.
                For Each c As Control In New Control() {Me, LateFeeControl1, InterestCalculatorControl1, PenaltyCalculatorControl1}.Concat(TabPagesOrder.Where(Function(p) p.Parent Is Nothing))
                    FollowBindings(c)
                Next

            Catch ex As Exception
                If Debugger.IsAttached Then

                    msg = String.Format("Error on {1}{0}Msg{2}{0}{0}{3}", _
                                        Environment.NewLine, _
                                        "Set Tab page Visiblility after binding ", ex.Message, ex.StackTrace)
                    MessageBox.Show(msg)
                End If
            End Try
            ' Reached even when the page-restore block above failed, so True only means the
            ' sources and per-part routines completed.
            _result = True
        Catch ex As Exception
            If Debugger.IsAttached Then
                msg = String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, _
                                    "All Binding ", ex.Message, ex.StackTrace)
                ' OKCancel is offered, but the button chosen is not read; the method returns False
                ' either way.
                MessageBox.Show(msg, "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Outside the debugger the error text is shown as information and the method still
                ' returns False.
                MessageBox.Show("All set values" & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            _result = False
        Finally
            ' Runs on success and on failure, so the flag never stays True after this method
            ' returns.
            BindingWorkInProgress = False
        End Try
        Return _result
    End Function

    ''' <summary>
    ''' Each combo both offers a list of choices through DataSource and writes the chosen Text back
    ''' into a PartA property; returns True when all bindings are added, False after showing a
    ''' message.
    ''' </summary>
    Private Function AddABinding() As Boolean
        Dim msg As String
        Dim _result As Boolean
        Try

            ' The list sources are children of PartABindSrc, so the choices shown follow the
            ' current PartA object, as do the Text bindings below.
            cmbReturnType.DataSource = ReturnTypeListBindSrc
            cmbReturnPeriod.DataSource = ReturnPeriodListBindSrc
            cmbLargeTaxPayer.DataSource = LargeTaxPayerListBindSrc
            cmbConstitution.DataSource = ConstitutionListBindSrc
            ' One variable is reused, but each New Binding is a separate object added to exactly
            ' one control.
            Dim BndDataCmb As Binding
            BndDataCmb = New Binding("Text", PartABindSrc, "ReturnType")
            cmbReturnType.DataBindings.Add(BndDataCmb)
            BndDataCmb = New Binding("Text", PartABindSrc, "STCNumber")
            txtSTCNo.DataBindings.Add(BndDataCmb)
            BndDataCmb = New Binding("Text", PartABindSrc, "AssesseeName")
            txtAssesseeName.DataBindings.Add(BndDataCmb)
            BndDataCmb = New Binding("Text", PartABindSrc, "FinancialYear")
            txtFinancialYear.DataBindings.Add(BndDataCmb)
            BndDataCmb = New Binding("Text", PartABindSrc, "ReturnPeriod")
            cmbReturnPeriod.DataBindings.Add(BndDataCmb)
            BndDataCmb = New Binding("Text", PartABindSrc, "LargeTaxPayer")
            cmbLargeTaxPayer.DataBindings.Add(BndDataCmb)
            BndDataCmb = New Binding("Text", PartABindSrc, "LargeTaxPayerName")
            txtTaxPayerUnit.DataBindings.Add(BndDataCmb)
            BndDataCmb = New Binding("Text", PartABindSrc, "PremisesCode")
            txtPremisesCode.DataBindings.Add(BndDataCmb)
            BndDataCmb = New Binding("Text", PartABindSrc, "Constitution")
            cmbConstitution.DataBindings.Add(BndDataCmb)
            ' OnPropertyChanged writes HaveCenvatCredit as soon as the box toggles, instead of
            ' waiting for the control to validate as the Text bindings above do; formatting is
            ' turned off for this Boolean.
            BndDataCmb = New Binding("Checked", PartABindSrc, "HaveCenvatCredit", False, DataSourceUpdateMode.OnPropertyChanged)
            chkCenvatCredit.DataBindings.Add(BndDataCmb)
            _result = True
        Catch ex As Exception
            If Debugger.IsAttached Then
                msg = String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, _
                                    "Add A Binding ", ex.Message, ex.StackTrace)
                MessageBox.Show(msg, "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' A failure here shows a message and returns False, but Add_AllBinding ignores
                ' that result and goes on binding the other parts.
                MessageBox.Show("Part A set Values " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            _result = False
        End Try
        Return _result
    End Function


End Class

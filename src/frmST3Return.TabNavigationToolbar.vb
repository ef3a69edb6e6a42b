' Drives tab navigation, tab sizing, whole-return validation and XML generation for the return
' form, and routes toolbar, menu and button clicks to shared actions so every entry point behaves
' the same. GENERATE_XML checks the return object and period, optionally gathers validation
' entries through ValidateAllReturnParts, and only when no Error entry exists refreshes the
' schema, runs the generator for that schema version, raises ShowACESForm on success and saves.
' Tab changes run in two steps: Selecting shows a wait indicator on a tab's first visit and sets a
' flag, then SelectedIndexChanged refreshes that tab and closes the indicator only if the flag is
' set. ResizeTabs spreads the tab headers over the control's width once the form has been shown.
Imports System.Data.SqlServerCe
Imports System.IO
Imports System.ComponentModel
Imports System.Linq
Partial Public Class frmST3Return
    Inherits Form
    Implements IST3Form

    Friend WithEvents TableLayoutPanelA2 As TableLayoutPanel
    Friend WithEvents TableLayoutPanelB1 As TableLayoutPanel
    Protected WithEvents ntb21_3 As TextBox
    Protected WithEvents ntb11_1 As TextBox
    Protected WithEvents ntb11_3 As TextBox
    Friend WithEvents eChallanToolStripButton As ToolStripButton
    Friend WithEvents btnEChallan As Button

    ''' <summary>
    ''' Raised by GENERATE_XML only after a version-specific generator returns True, carrying the
    ''' assessee ID, assessee name and STC number of the current return.
    ''' </summary>
    Friend Event ShowACESForm As ShowACESFormEventHandler

    ''' <summary>
    ''' Names of tab pages already visited; a name found here means later visits to that tab show no
    ''' wait indicator. It must be non-null before the first Selecting event fires.
    ''' </summary>
    Private LoadedTabs As List(Of String)
    ''' <summary>
    ''' Re-entry guard for ResizeTabs, so a resize raised while the header size is being changed
    ''' does not start a second pass.
    ''' </summary>
    Private IsResizingTabs As Boolean
    ''' <summary>
    ''' True only between Selecting showing the wait indicator and SelectedIndexChanged closing it,
    ''' so each Show is matched by at most one Close.
    ''' </summary>
    Private _ProcessThreadShownOnTabControl1_Selecting As Boolean

    ''' <summary>
    ''' Passing True skips validation entirely: the list stays empty, the error count is zero and
    ''' generation always proceeds; every caller in this file passes False.
    ''' </summary>
    Friend Sub GENERATE_XML(iGNORE_ERRORS As Boolean)
        Try
            ' The Nothing check has to come first, because the period test and everything after it
            ' read members of ST3Return.
            If ST3Return Is Nothing Then
                Dim msg1 = String.Format("Can not create xml.{0}Not a valid return object", Environment.NewLine)
                ' The OK/Cancel result is not read, so either button simply ends the call.
                MessageBox.Show(msg1, "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
                Exit Sub
            ElseIf ST3Return.ReturnPeriod = enmST_Return_Period.Select Then
                ' A return still on the Select placeholder period has no schema to generate
                ' against, so the user is sent to Return Properties first.
                MessageBox.Show(String.Format("Can not continue !{0}  Return period is not set,{0}  Please open 'Return Properties' and set return period.{0}  Click 'Apply'.", Environment.NewLine), "Invalid ", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' Starts empty so that, when validation is skipped, the error count below comes out as
            ' zero.
            Dim lstValidateInfos As New List(Of clsValidateInfo)
            If Not iGNORE_ERRORS Then
                lstValidateInfos = ValidateAllReturnParts()

            End If
            ' Only Error entries block generation; warnings pass. For example 3 warnings and 0
            ' errors gives errorCount 0 and the XML is produced.
            Dim errorCount = lstValidateInfos.Select(Function(k) k).Where(Function(w) w.ResultType = ValidationResultType.Error).Count()
            If errorCount = 0 Then

                ' Runs before the Select so SchemaVersion matches the current return period when
                ' choosing the generator.
                ST3Return.UpdateSchema()
                Select Case ST3Return.SchemaVersion
                    Case enmSchemaVersions.THREE
                        ' Each generator returns a Boolean; True raises ShowACESForm, while
                        ' SAVE_RETURN runs afterwards whatever the generator returned.
                        If ST3Return.V3_FillClassesAndGenerateXmlVer3_JulSep2012_2013() Then
                            RaiseEvent ShowACESForm(Me, New AcesLogEventArgs(ST3Return.AssesseeDatabaseRow.AssesseeID, ST3Return.AssesseeName, ST3Return.STCNumber))
                        End If
                        SAVE_RETURN(True, "")
                    Case enmSchemaVersions.FOUR
                        If ST3Return.V4_Fill_AllClassesAndGenerateXml() Then
                            RaiseEvent ShowACESForm(Me, New AcesLogEventArgs(ST3Return.AssesseeDatabaseRow.AssesseeID, ST3Return.AssesseeName, ST3Return.STCNumber))
                        End If
                        SAVE_RETURN(True, "")
                    Case enmSchemaVersions.FIVE
                        If ST3Return.V5_Fill_AllClassesAndGenerateXml() Then
                            RaiseEvent ShowACESForm(Me, New AcesLogEventArgs(ST3Return.AssesseeDatabaseRow.AssesseeID, ST3Return.AssesseeName, ST3Return.STCNumber))
                        End If
                        SAVE_RETURN(True, "")
                    ' Schema versions six to nine all use the same V6 generator.
                    Case enmSchemaVersions.SIX, enmSchemaVersions.SEVEN, enmSchemaVersions.EIGHT, enmSchemaVersions.NINE
                        If ST3Return.V6_Fill_AllClassesAndGenerateXml() Then
                            RaiseEvent ShowACESForm(Me, New AcesLogEventArgs(ST3Return.AssesseeDatabaseRow.AssesseeID, ST3Return.AssesseeName, ST3Return.STCNumber))
                        End If
                        SAVE_RETURN(True, "")
                    ' An unlisted schema version only shows a message; nothing is generated or
                    ' saved.
                    Case Else
                        MessageBox.Show("Invalid/Unsupported Return/Financial Period, Please select valid Return/Financial Period.", "Invalid", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

                        Exit Select

                End Select


            Else
                ' The dialog receives the whole list, so warnings are shown alongside the errors
                ' that stopped generation.
                ErrorDialog.ShowErrorDialog(lstValidateInfos, String.Concat(ST3Return.PartA.AssesseeName, " Return"), "Validation failed, please fix the following errors")
            End If


        Catch ex As Exception

            ' With a debugger attached the message includes the stack trace; otherwise only the
            ' exception text is shown.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "GENERATE_XML ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Generate Xml " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try


    End Sub
    ''' <summary>
    ''' ResizeTabs does nothing until this is True, so resize events raised before the form is shown
    ''' leave the header size alone.
    ''' </summary>
    Private _FORM_SHOWN As Boolean

    Private Sub ResizeTabs()
        If Not IsResizingTabs Then
            Try
                IsResizingTabs = True
                If _FORM_SHOWN AndAlso Me.TabControl1.TabCount > 0 Then
                    ' CInt rounds to even on halves: width 802 with 4 tabs gives 200.5, rounded to
                    ' 200, minus 4 gives 196 pixels per header.
                    Dim newTabWidth = CInt(TabControl1.Width / TabControl1.TabCount) - 4
                    ' A very narrow control can give a non-positive width, e.g. width 10 with 4
                    ' tabs gives CInt(2.5) = 2, minus 4 = -2, so the size is left unchanged.
                    If newTabWidth > 0 Then
                        TabControl1.ItemSize = New Size(newTabWidth, TabControl1.ItemSize.Height)
                    End If

                End If
            Catch ex As Exception

                If System.Diagnostics.Debugger.IsAttached Then
                    MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "ResizeTabs ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                Else
                    MessageBox.Show("ResizeTabs " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Finally
                ' Cleared in Finally so an exception during one resize does not block every later
                ' resize.
                IsResizingTabs = False
            End Try
        End If
    End Sub
    Private Sub TabControl1_Resize(sender As Object, e As EventArgs) Handles TabControl1.Resize
        ResizeTabs()
    End Sub


    ''' <summary>
    ''' Fires before the tab actually changes. The name is recorded before Show is attempted, so a
    ''' tab whose indicator failed to show is not retried; the flag is set only when Show returned
    ''' without throwing.
    ''' </summary>
    Private Sub TabControl1_Selecting(sender As Object, e As TabControlCancelEventArgs) Handles TabControl1.Selecting
        If Not LoadedTabs.Contains(e.TabPage.Name) Then
            LoadedTabs.Add(e.TabPage.Name)
            Try
                clsProcessThread.Show(String.Format("Preparing, please wait..."))
                _ProcessThreadShownOnTabControl1_Selecting = True
            Catch ex As Exception
            Finally

            End Try

        End If
    End Sub
    ''' <summary>
    ''' Refreshes the newly selected tab: recalculates totals, enables or disables service-dependent
    ''' panels and resizes that tab's grids, then closes any wait indicator opened by Selecting.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        Try
            Dim tabControl As TabControl = TryCast(sender, TabControl)
            If tabControl IsNot Nothing Then

                Dim IsServiceAvailable As Boolean = False
                ' With no service list, IsServiceAvailable stays False and the schema update is
                ' skipped.
                If ST3Return.ServicePart IsNot Nothing Then

                    IsServiceAvailable = ST3Return.ServicePart.Count > 0


                    ST3Return.UpdateSchema()
                End If

                Select Case tabControl.SelectedTab.Name
                    Case TabPageA1.Name
                        ResizeDgvAsync(dgvService)
                    Case TabPageA2.Name
                        ' Pushes the current service row back to its bound controls before the
                        ' dependent data sources are switched.
                        ServiceBindSrc.ResetItem(ServiceBindSrc.Position)
                        _changeServiceDatasources()

                        ' The A2, B1 and B2 input panels accept input only when at least one
                        ' service exists.
                        TableLayoutPanelA2.Enabled = (IsServiceAvailable)
                        TableLayoutPanelB1.Enabled = (IsServiceAvailable)
                        TlbB2.Enabled = (IsServiceAvailable)

                        ResizeDgvAsync(dgvAbatementNotifications)
                        ResizeDgvAsync(dgvExcemptionNotifications)
                        ResizeDgvAsync(dgvProvisionalAssessment)
                    ' B1 and B2 share the panel enabling and the total recalculation; only the
                    ' grids resized differ by tab.
                    Case TabPageB1.Name, TabPageB2.Name
                        TableLayoutPanelA2.Enabled = (IsServiceAvailable)
                        TableLayoutPanelB1.Enabled = (IsServiceAvailable)
                        TlbB2.Enabled = (IsServiceAvailable)

                        If (ST3Return IsNot Nothing) Then
                            ST3Return.CalculateTotalServicePayable()

                        End If
                        If tabControl.SelectedTab.Name = TabPageB1.Name Then
                            ResizeDgvAsync(dgvAdvaloremRateB1)
                            ResizeDgvAsync(dgvSpecificRateB1)
                        ElseIf tabControl.SelectedTab.Name = TabPageB2.Name Then
                            ResizeDgvAsync(dgvAdvaloremRateB2)
                            ResizeDgvAsync(dgvSpecificRateB2)
                        End If

                    Case TabPageC.Name
                        ResizeDgvAsync(dgvC4Challans)
                    Case TabPageDEF.Name
                        If ST3Return IsNot Nothing Then
                            ST3Return.CalculateTotalServicePayable()

                        End If
                    Case TabPageH.Name
                        If ST3Return IsNot Nothing Then
                            ST3Return.CalculateTotalServicePayable()
                        End If
                        ResizeDgvAsync(dgvHChallan)

                        ResizeDgvAsync(dgvHDocument)
                    Case TabPageI.Name
                        If ST3Return IsNot Nothing Then
                            _ChangeI_JOpeningBalanceReadonly()
                        End If
                End Select

                ' Closed after the per-tab work so the indicator stays up while that work runs; a
                ' failure while closing is ignored so it cannot abort the handler.
                Try
                    If _ProcessThreadShownOnTabControl1_Selecting Then
                        _ProcessThreadShownOnTabControl1_Selecting = False
                        clsProcessThread.Close()
                    End If
                Catch ex As Exception
                    'ignore error
                End Try
                ' The calculator window is hidden on every tab change, whatever tab was chosen.
                frmAbtRevCalculator.Hide()
            End If

        Catch ex As Exception
            ' The error path also closes the indicator, so a failed refresh does not leave it on
            ' screen.
            If _ProcessThreadShownOnTabControl1_Selecting Then
                _ProcessThreadShownOnTabControl1_Selecting = False
                Try
                    clsProcessThread.Close()
                Catch
                End Try
            End If

            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Tab Change ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("On Tab index Change " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Opening balances are editable only for the July–September 2012-13 period: half-yearly
    ''' returns unlock the _1 set of six boxes, any other unit period unlocks the _3 set, and the
    ''' set not unlocked keeps its current ReadOnly state. Every other period locks all twelve
    ''' boxes.
    ''' </summary>
    Private Sub _ChangeI_JOpeningBalanceReadonly()
        Try
            If ST3Return IsNot Nothing Then
                If ST3Return.ReturnPeriod = enmST_Return_Period.July_September2012_13 Then
                    If ST3Return.ReturnUnitPeriod = enReturnUnitPeriod.HalfYearly Then
                        ntb1_1_1.ReadOnly = False
                        ntbi1_1_1.ReadOnly = False
                        ntbj1_1_1.ReadOnly = False
                        ntb11_1.ReadOnly = False
                        ntb21_1.ReadOnly = False
                        ntb31_1.ReadOnly = False
                    Else
                        ntb1_1_3.ReadOnly = False
                        ntbi1_1_3.ReadOnly = False
                        ntbj1_1_3.ReadOnly = False
                        ntb11_3.ReadOnly = False
                        ntb21_3.ReadOnly = False
                        ntb31_3.ReadOnly = False
                    End If
                Else
                    ntb1_1_1.ReadOnly = True
                    ntbi1_1_1.ReadOnly = True
                    ntbj1_1_1.ReadOnly = True
                    ntb11_1.ReadOnly = True
                    ntb21_1.ReadOnly = True
                    ntb31_1.ReadOnly = True
                    ntb1_1_3.ReadOnly = True
                    ntbi1_1_3.ReadOnly = True
                    ntbj1_1_3.ReadOnly = True
                    ntb11_3.ReadOnly = True
                    ntb21_3.ReadOnly = True
                    ntb31_3.ReadOnly = True
                End If
            End If
        Catch ex As Exception

            ' Errors here surface only when a debugger is attached; otherwise they are dropped
            ' silently.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("Src:ChangeIOpeningBalanceReadonly " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Collects validation entries from every part of the return into one list; callers decide pass
    ''' or fail by counting the Error entries in it.
    ''' </summary>
    Private Function ValidateAllReturnParts() As List(Of clsValidateInfo)
        Dim LstValidations As New List(Of clsValidateInfo)()
        Try
            ' Lets the control that has focus run its validation before the return data is
            ' checked.
            Me.Validate()
            Dim ValidatePasses As Boolean = True
            If ST3Return IsNot Nothing Then

                ' Totals are recalculated first so the part checks see current sums rather than
                ' stale ones.
                ST3Return.CalculateTotalCashPaymentsManually()
                ST3Return.CalculateTotalServicePayable()
            End If

            ValidatePasses = ValidatePasses And ST3Return.PartA.Validate()
            ' For Part A only error messages are gathered, not warnings.
            LstValidations.AddRange(ST3Return.PartA.ErrorMessages.ToList())

            ' A return with no services gets a single Error entry, which alone blocks generation;
            ' the per-service loop is skipped.
            If ST3Return.ServicePart.Count = 0 Then
                LstValidations.Add(New clsValidateInfo(Me, "Part A 9", String.Format("Please add atleast one Service."), ValidationResultType.Error))
            Else

                ' Each service contributes the errors and warnings of its own check, its provider
                ' calculator and its receiver calculator, in that order.
                For Each p As clsServicePart In ST3Return.ServicePart

                    ValidatePasses = ValidatePasses And p.Validate()
                    LstValidations.AddRange(p.ErrorMessages.ToList())
                    LstValidations.AddRange(p.WarningMessages.ToList())
                    ValidatePasses = ValidatePasses And p.ProviderCalculator.Validate()
                    LstValidations.AddRange(p.ProviderCalculator.ErrorMessages.ToList())
                    LstValidations.AddRange(p.ProviderCalculator.WarningMessages.ToList())
                    ValidatePasses = ValidatePasses And p.ReceiverCalculator.Validate()
                    LstValidations.AddRange(p.ReceiverCalculator.ErrorMessages.ToList())
                    LstValidations.AddRange(p.ReceiverCalculator.WarningMessages.ToList())

                Next
            End If
            ' Part C adds warnings as well as errors; parts D through K add errors only.
            ValidatePasses = ValidatePasses And ST3Return.PartC.Validate()


            LstValidations.AddRange(ST3Return.PartC.ErrorMessages.ToList())
            LstValidations.AddRange(ST3Return.PartC.WarningMessages.ToList())
            ValidatePasses = ValidatePasses And ST3Return.PartD.Validate()
            LstValidations.AddRange(ST3Return.PartD.ErrorMessages.ToList())
            ValidatePasses = ValidatePasses And ST3Return.PartE.Validate()
            LstValidations.AddRange(ST3Return.PartE.ErrorMessages.ToList())
            ValidatePasses = ValidatePasses And ST3Return.PartF.Validate()
            LstValidations.AddRange(ST3Return.PartF.ErrorMessages.ToList())
            ValidatePasses = ValidatePasses And ST3Return.PartG.Validate()
            LstValidations.AddRange(ST3Return.PartG.ErrorMessages.ToList())
            ValidatePasses = ValidatePasses And ST3Return.PartH.Validate()
            LstValidations.AddRange(ST3Return.PartH.ErrorMessages.ToList())
            ValidatePasses = ValidatePasses And ST3Return.PartI12.Validate()
            LstValidations.AddRange(ST3Return.PartI12.ErrorMessages.ToList())
            ValidatePasses = ValidatePasses And ST3Return.PartI31.Validate()
            LstValidations.AddRange(ST3Return.PartI31.ErrorMessages.ToList())
            ValidatePasses = ValidatePasses And ST3Return.PartI32.Validate()
            LstValidations.AddRange(ST3Return.PartI32.ErrorMessages.ToList())
            ValidatePasses = ValidatePasses And ST3Return.PartI33.Validate()
            LstValidations.AddRange(ST3Return.PartI33.ErrorMessages.ToList())
            ValidatePasses = ValidatePasses And ST3Return.PartJ.Validate()
            LstValidations.AddRange(ST3Return.PartJ.ErrorMessages.ToList())
            ValidatePasses = ValidatePasses And ST3Return.PartK.Validate()
            LstValidations.AddRange(ST3Return.PartK.ErrorMessages.ToList())
        Catch ex As Exception
            ' On an exception, the entries gathered before it are still returned, with an Error
            ' entry for the exception so that the return does not pass as validated.
            MessageBox.Show("ValidateAllReturn " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            LstValidations.Add(New clsValidateInfo(Me, "Validation", ex.Message, ValidationResultType.Error))
        End Try


        ' Returns whatever was gathered, including the partial list and exception entry from the
        ' catch block.
        Return LstValidations
    End Function


    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        MOVE_BACK()
    End Sub
    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        MOVE_NEXT()
    End Sub

    ''' <summary>
    ''' Runs VALIDATE_CURRENT, which differs from btnReturnValidate below: that button calls
    ''' GENERATE_XML(False), so a full validation with no errors also produces the XML and saves.
    ''' </summary>
    Private Sub btnValidate_Click(sender As Object, e As EventArgs) Handles btnValidate.Click

        VALIDATE_CURRENT()

    End Sub
    Private Sub btnReturnValidate_Click(sender As Object, e As EventArgs) Handles btnReturnValidate.Click
        GENERATE_XML(False)
    End Sub

    ''' <summary>
    ''' The toolbar button and the Part H menu item both run the same H challan autofill.
    ''' </summary>
    Private Sub AutoHToolStripButton_Click(sender As Object, e As EventArgs) Handles AutoHToolStripButton.Click
        H_CHALLAN_AUTOFILL()
    End Sub
    Private Sub AutoFillHChallanToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PopulatePartHToolStripMenuItem.Click
        H_CHALLAN_AUTOFILL()
    End Sub
    Private Sub PropertiesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PropertiesToolStripMenuItem.Click
        SHOW_PROPERTIES()
    End Sub
    Private Sub PropToolStripButton_Click(sender As Object, e As EventArgs) Handles PropToolStripButton.Click
        SHOW_PROPERTIES()
    End Sub
    Private Sub BackToolStripButton_Click(sender As Object, e As EventArgs) Handles BackToolStripButton.Click
        MOVE_BACK()
    End Sub

    Private Sub BackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BackToolStripMenuItem.Click

        MOVE_BACK()
    End Sub
    Private Sub NextToolStripButton_Click(sender As Object, e As EventArgs) Handles NextToolStripButton.Click
        MOVE_NEXT()
    End Sub

    Private Sub ForwardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ForwardToolStripMenuItem.Click

        MOVE_NEXT()
    End Sub

    Private Sub ValidateToolStripButton_Click(sender As Object, e As EventArgs) Handles ValidateToolStripButton.Click

        VALIDATE_CURRENT()
    End Sub

    Private Sub ValidateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ValidateToolStripMenuItem.Click

        VALIDATE_CURRENT()
    End Sub
    Private Sub btnChallan_Click(sender As Object, e As EventArgs) Handles btnChallan.Click
        SHOW_GAR_CHALLAN()
    End Sub
    Private Sub GARToolStripButton_Click(sender As Object, e As EventArgs) Handles GARToolStripButton.Click

        SHOW_GAR_CHALLAN()
    End Sub

    Private Sub GenerateChallanToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GenerateChallanToolStripMenuItem.Click
        SHOW_GAR_CHALLAN()
    End Sub


    ''' <summary>
    ''' Both electronic challan controls are disabled while the challan runs so neither can start it
    ''' a second time; Finally re-enables them, and exceptions are swallowed without a message.
    ''' </summary>
    Private Sub btnEChallan_Click(sender As Object, e As EventArgs) Handles btnEChallan.Click
        Try
            btnEChallan.Enabled = False
            eChallanToolStripButton.Enabled = False
            SHOW_ELECTRONIC_CHALLAN()
        Catch ex As Exception
        Finally
            btnEChallan.Enabled = True
            eChallanToolStripButton.Enabled = True
        End Try


    End Sub
    ''' <summary>
    ''' Mirrors btnEChallan_Click so the toolbar button and the form button lock and unlock each
    ''' other the same way.
    ''' </summary>
    Private Sub eChallanToolStripButton_Click(sender As Object, e As EventArgs) Handles eChallanToolStripButton.Click
        Try
            eChallanToolStripButton.Enabled = False
            btnEChallan.Enabled = False
            SHOW_ELECTRONIC_CHALLAN()
        Catch ex As Exception
        Finally
            eChallanToolStripButton.Enabled = True
            btnEChallan.Enabled = True
        End Try
    End Sub
    ''' <summary>
    ''' One handler serves both the toolbar button and btnGenrateXml, each running full validation
    ''' before generating.
    ''' </summary>
    Private Sub XmlToolStripButton_Click(sender As Object, e As EventArgs) Handles XmlToolStripButton.Click, btnGenrateXml.Click
        GENERATE_XML(False)


    End Sub
    Private Sub GenerateXmlToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GenerateXmlToolStripMenuItem.Click
        GENERATE_XML(False)
    End Sub
    ''' <summary>
    ''' The True argument is handed straight to ExitForm; its effect is decided there.
    ''' </summary>
    Private Sub CloseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseToolStripMenuItem.Click

        ExitForm(True)

    End Sub

    ''' <summary>
    ''' The same save call GENERATE_XML makes after a generator runs.
    ''' </summary>
    Private Sub SaveToolStripButton_Click(sender As Object, e As EventArgs) Handles SaveToolStripButton.Click
        Me.SAVE_RETURN(True, "")
    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        Me.SAVE_RETURN(True, "")
    End Sub

    ''' <summary>
    ''' Takes the same arguments as the plain save, but goes through SAVE_RETURN_AS.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveAsToolStripMenuItem.Click
        Me.SAVE_RETURN_AS(True, "")
    End Sub

End Class

' Runs the return form's commands: it validates the selected tab or the whole return, auto-fills
' Part H, raises events that open challan forms, edits the return properties, and saves the
' return. Every command works on the shared ST3Return object. Several commands call
' CalculateTotalServicePayable first, so that parts which depend on totals are checked against
' fresh figures. Each command catches its own exceptions and shows them in a message box, with the
' stack trace included when a debugger is attached. Saving goes through ST3Return.Serialize, and
' Save As puts back the old file name and creation time if serialization does not succeed.
Imports System.Xml.Serialization
Imports System.Data.SqlServerCe
Imports System.IO
Imports EvsaTia.clsValidate

Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form
    Implements IST3Form

    ''' <summary>
    ''' VALIDATE_CURRENT matches these tab pages by Name against the selected tab, so a page's Name
    ''' must stay unique within TabControl1.
    ''' </summary>
    Friend WithEvents TabPageB1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPageK As System.Windows.Forms.TabPage

#Region "Properties"
    ''' <summary>
    ''' Dialog reused by SHOW_PROPERTIES, which must be assigned before that command runs; the
    ''' command hands it a fresh copy of the properties each time, never the live object.
    ''' </summary>
    Private frmReturnPropertiesForm As frmProperties
    ''' <summary>
    ''' Raised only after PrepareGARChallan succeeds, passing this form and the prepared ChallanGAR7
    ''' to listeners.
    ''' </summary>
    Public Event ShowGARForm As ShowGARFormEventHandler
    ''' <summary>
    ''' Raised with the return's STCNumber so listeners can open the electronic challan for that
    ''' number.
    ''' </summary>
    Public Event ShowEChallanForm As ShowEChallanFormEventHandler

#End Region

#Region "Form Events"

    ''' <summary>
    ''' Validates only the part shown on the selected tab. Form.Validate runs first so the value in
    ''' the focused control is validated before any part is checked. A tab whose Name matches no
    ''' Case falls through silently.
    ''' </summary>
    Friend Sub VALIDATE_CURRENT()
        Try
            Me.Validate()

            Select Case Me.TabControl1.SelectedTab.Name
                Case Me.TabPageA1.Name  'Part A
                    ST3Return.PartA.Validate()
                    ' The no-services error is appended after PartA.Validate runs, and the outcome
                    ' is decided by the ErrorMessages count, not by a return value, so a return
                    ' with zero services fails Part A even if every field passes.
                    If ST3Return.ServicePart.Count = 0 Then
                        ST3Return.PartA.ErrorMessages.Add(New clsValidateInfo(Me, "Part A 9", String.Format("Please add atleast one Service."), ValidationResultType.Error))
                    End If
                    If ST3Return.PartA.ErrorMessages.Count > 0 Then
                        ErrorDialog.ShowErrorDialog(ST3Return.PartA.ErrorMessages.ToList, "Part A", "Validation failed, please fix the following errors")
                    Else
                        MessageBox.Show("Part A Validation succeeded !", "Part A Success", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    End If

                Case Me.TabPageA2.Name  'Part A + Service
                    ' The per-service tabs need at least one service; if services exist but
                    ' CurrentServicePart is Nothing, nothing is validated or shown.
                    If ST3Return.ServicePart.Count = 0 Then
                        MessageBox.Show("Please add atleast one Service in Part A 9", "Part A 2", MessageBoxButtons.OKCancel, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    ElseIf Me.CurrentServicePart IsNot Nothing Then
                        If Not Me.CurrentServicePart.Validate() Then
                            'Show Error List for this ServiceRow
                            Dim serviceIndex = 0
                            ' IndexOf failures are swallowed and serviceIndex keeps 0. The title
                            ' is 1-based: the third service (index 2) is titled "Service 3 Part A
                            ' 2", and a part not found in the list (-1) would read "Service 0".
                            Try : serviceIndex = ST3Return.ServicePart.IndexOf(Me.CurrentServicePart) : Catch ex As Exception : End Try
                            ErrorDialog.ShowErrorDialog(Me.CurrentServicePart.ErrorMessages.ToList, String.Format("Service {0} Part A 2", serviceIndex + 1), "Validation failed, please fix the following errors")
                        Else
                            Dim info = String.Format("Part A 2 of Service Validation succeeded !{0}Service: {1}{0}{0}", Environment.NewLine, Me.CurrentServicePart.ServiceName)
                            ' Only the current service was checked, so when two or more services
                            ' exist the success message reminds the user to select and validate
                            ' each of the others.
                            If ST3Return.ServicePart.Count > 1 Then info &= "Please validate all other Services by selecting from [Taxable Service for which tax is being paid] list at the top."
                            MessageBox.Show(info, "Part A 2 Success", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                        End If
                    End If

                Case Me.TabPageB1.Name  'B1
                    If ST3Return.ServicePart.Count = 0 Then
                        MessageBox.Show("Please add atleast one Service in Part A 9", "Part B1", MessageBoxButtons.OKCancel, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    ElseIf Me.CurrentServicePart IsNot Nothing Then
                        ' Totals are recomputed before the provider calculator validates, so its
                        ' checks see payable figures that include the latest edits.
                        If ST3Return IsNot Nothing Then ST3Return.CalculateTotalServicePayable()
                        If Not Me.CurrentServicePart.ProviderCalculator.Validate() Then
                            'Show Error List for this ServiceRow
                            Dim serviceIndex = 0
                            Try : serviceIndex = ST3Return.ServicePart.IndexOf(Me.CurrentServicePart) : Catch ex As Exception : End Try
                            ErrorDialog.ShowErrorDialog(Me.CurrentServicePart.ProviderCalculator.ErrorMessages.ToList, String.Format("Service {0} Part B1", serviceIndex + 1), "Validation failed, please fix the following errors")
                        Else
                            Dim info = String.Format("Part B1 of Service Validation succeeded !{0}Service: {1}{0}{0}", Environment.NewLine, Me.CurrentServicePart.ServiceName)
                            If ST3Return.ServicePart.Count > 1 Then info &= "Please validate all other Services by selecting from [Taxable Service for which tax is being paid] list at the top."
                            MessageBox.Show(info, "Part B1 Success", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                        End If
                    End If

                Case Me.TabPageB2.Name  'B2
                    If ST3Return.ServicePart.Count = 0 Then
                        MessageBox.Show("Please add atleast one Service in Part A 9", "Part B2", MessageBoxButtons.OKCancel, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    ElseIf Me.CurrentServicePart IsNot Nothing Then
                        ' Same flow as B1, but it validates the receiver calculator of the current
                        ' service.
                        If ST3Return IsNot Nothing Then ST3Return.CalculateTotalServicePayable()
                        If Not Me.CurrentServicePart.ReceiverCalculator.Validate() Then
                            'Show Error List for this ServiceRow
                            Dim serviceIndex = 0
                            Try : serviceIndex = ST3Return.ServicePart.IndexOf(Me.CurrentServicePart) : Catch ex As Exception : End Try
                            ErrorDialog.ShowErrorDialog(Me.CurrentServicePart.ReceiverCalculator.ErrorMessages.ToList, String.Format("Service {0} Part B2", serviceIndex + 1), "Validation failed, please fix the following errors")
                        Else
                            Dim info = String.Format("Part B2 of Service Validation succeeded !{0}Service: {1}{0}{0}", Environment.NewLine, Me.CurrentServicePart.ServiceName)
                            If ST3Return.ServicePart.Count > 1 Then info &= "Please validate all other Services by selecting from [Taxable Service for which tax is being paid] list at the top."
                            MessageBox.Show(info, "Part B2 Success", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                        End If
                    End If

                ' Part C has no recalculation step and shows its own error list or a success box.
                Case Me.TabPageC.Name  'C
                    If Not ST3Return.PartC.Validate() Then
                        ErrorDialog.ShowErrorDialog(ST3Return.PartC.ErrorMessages.ToList, "Part C", "Validation failed, please fix the following errors")
                    Else
                        MessageBox.Show("Part C Validation succeeded !", "Part C Success", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    End If

                Case Me.TabPageDEF.Name  'DEF
                    ' D, E and F are validated together and their errors merged into one list, so
                    ' the user sees every problem across the three parts in a single dialog.
                    Dim lstErrors As New List(Of clsValidateInfo)
                    Dim isSuccess As Boolean = True
                    If ST3Return Is Nothing Then
                    Else
                        ST3Return.CalculateTotalServicePayable()
                    End If

                    ' The non-short-circuit And makes each of PartD, PartE and PartF run Validate
                    ' even after an earlier one fails; with AndAlso, later parts would be skipped
                    ' and their errors left out of lstErrors.
                    isSuccess = isSuccess And ST3Return.PartD.Validate()
                    lstErrors.AddRange(ST3Return.PartD.ErrorMessages.ToList)

                    isSuccess = isSuccess And ST3Return.PartE.Validate()
                    lstErrors.AddRange(ST3Return.PartE.ErrorMessages.ToList)

                    isSuccess = isSuccess And ST3Return.PartF.Validate()
                    lstErrors.AddRange(ST3Return.PartF.ErrorMessages.ToList)

                    If isSuccess Then
                        MessageBox.Show("Part DEF Validation succeeded !", "Part DEF Success", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Else
                        ErrorDialog.ShowErrorDialog(lstErrors, "Part DEF", "Validation failed, please fix the following errors")
                    End If

                ' Part G validates against totals recomputed just before.
                Case Me.TabPageG.Name  'G
                    If ST3Return Is Nothing Then
                    Else
                        ST3Return.CalculateTotalServicePayable()
                    End If
                    If Not ST3Return.PartG.Validate() Then
                        ErrorDialog.ShowErrorDialog(ST3Return.PartG.ErrorMessages.ToList, "Part G", "Validation failed, please fix the following errors")
                    Else
                        MessageBox.Show("Part G Validation succeeded !", "Part G Success", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    End If

                Case Me.TabPageH.Name  'H
                    If ST3Return Is Nothing Then
                    Else
                        ' Cash payments are totalled before the payable total, and both come
                        ' before PartH.Validate, so Part H is checked against current cash and
                        ' payable figures.
                        ST3Return.CalculateTotalCashPaymentsManually()   'Recalculate Total for Interest calculation
                        ST3Return.CalculateTotalServicePayable()
                    End If
                    If Not ST3Return.PartH.Validate() Then
                        ErrorDialog.ShowErrorDialog(ST3Return.PartH.ErrorMessages.ToList, "Part H", "Validation failed, please fix the following errors")
                    Else
                        MessageBox.Show("Part H Validation succeeded !", "Part H Success", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    End If

                Case Me.TabPageI.Name  'I
                    Dim lstErrors As New List(Of clsValidateInfo)
                    Dim isSuccess As Boolean = True

                    isSuccess = isSuccess And ST3Return.PartI12.Validate()
                    lstErrors.AddRange(ST3Return.PartI12.ErrorMessages.ToList)

                    isSuccess = isSuccess And ST3Return.PartI31.Validate()
                    lstErrors.AddRange(ST3Return.PartI31.ErrorMessages.ToList)

                    isSuccess = isSuccess And ST3Return.PartI32.Validate()
                    lstErrors.AddRange(ST3Return.PartI32.ErrorMessages.ToList)

                    isSuccess = isSuccess And ST3Return.PartI33.Validate()
                    lstErrors.AddRange(ST3Return.PartI33.ErrorMessages.ToList)

                    If isSuccess Then
                        MessageBox.Show("Part I Validation succeeded !", "Part I Success", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Else
                        ErrorDialog.ShowErrorDialog(lstErrors, "Part I", "Validation failed, please fix the following errors")
                    End If

                ' Parts J and K each validate a single object and report its errors or a success
                ' box.
                Case Me.TabPageJ.Name  'J
                    If Not ST3Return.PartJ.Validate() Then
                        ErrorDialog.ShowErrorDialog(ST3Return.PartJ.ErrorMessages.ToList, "Part J", "Validation failed, please fix the following errors")
                    Else
                        MessageBox.Show("Part J Validation succeeded !", "Part J Success", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    End If

                Case Me.TabPageK.Name  'K
                    If Not ST3Return.PartK.Validate() Then
                        ErrorDialog.ShowErrorDialog(ST3Return.PartK.ErrorMessages.ToList, "Part K", "Validation failed, please fix the following errors")
                    Else
                        MessageBox.Show("Part K Validation succeeded !", "Part K Success", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    End If
            End Select

        Catch ex As Exception
            ' With a debugger attached, the full message and stack trace are shown; otherwise only
            ' a short prefix and the exception message.
            If (Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "VALIDATE_CURRENT ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Validate Sheet " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Checks the whole return rather than the selected tab. Totals are recomputed both before and
    ''' after ValidateAllReturnParts, so the parts are checked against current totals and the totals
    ''' stay current when the command ends.
    ''' </summary>
    Friend Sub VALIDATE_ALL()
        Try
            If ST3Return Is Nothing Then
            Else
                ST3Return.CalculateTotalServicePayable()
            End If

            'validate all controls
            Me.Validate()

            'validate all service tab sheets
            ValidateAllReturnParts()

            If ST3Return Is Nothing Then
            Else
                ST3Return.CalculateTotalServicePayable()
            End If

        Catch ex As Exception
            If (Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "VALIDATE_ALL ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Validate All " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Fills Part H only after the user answers Yes; No, Cancel or a missing return leaves
    ''' everything untouched. The first Validate commits pending edits before the autofill reads
    ''' them. Documents are filled before challans, and a second Validate follows the autofill.
    ''' </summary>
    Friend Sub H_CHALLAN_AUTOFILL()
        Try
            If ST3Return Is Nothing OrElse MessageBox.Show("Are you sure to populate Part H automatically ?", "GO ?", MessageBoxButtons.YesNoCancel) <> Windows.Forms.DialogResult.Yes Then Return
            Me.Validate()
            ST3Return.AutoFillHDocuments()
            ST3Return.AutoFillHChallans()
            Me.Validate()
        Catch ex As Exception
            If (Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "H_CHALLAN_AUTOFILL ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Part H Autofill " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' The GAR challan event is raised only when PrepareGARChallan returns True, so listeners
    ''' always receive the ChallanGAR7 that call prepared.
    ''' </summary>
    Friend Sub SHOW_GAR_CHALLAN()
        Try
            If ST3Return IsNot Nothing Then
                If ST3Return.PrepareGARChallan Then
                    RaiseEvent ShowGARForm(Me, ST3Return.ChallanGAR7)
                End If
            End If
        Catch ex As Exception
            ' Unlike most commands here, errors go to a plain message box with no
            ' debugger-specific detail.
            MessageBox.Show("Show Gar Challan " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Friend Sub SHOW_ELECTRONIC_CHALLAN()
        Try
            If ST3Return IsNot Nothing Then
                ' The electronic challan event is skipped unless the return has an STC number,
                ' since the number is the event's only payload.
                If ST3Return.STCNumber <> "" Then
                    RaiseEvent ShowEChallanForm(Me, ST3Return.STCNumber)
                End If
            End If
        Catch ex As Exception
            If (Debugger.IsAttached) Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "SHOW_ELECTRONIC_CHALLAN ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Show Electronic Challan " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' The dialog edits a copy of the properties. ResetReturnProperties refreshes the live
    ''' properties first; the copy then has its change tracking cleared. Cancel discards the copy,
    ''' while OK passes it to AcceptReturnProperties and refreshes the grid titles so they show the
    ''' accepted values.
    ''' </summary>
    Friend Sub SHOW_PROPERTIES()
        Try
            Me.ST3Return.ResetReturnProperties()

            Dim rProperty = Me.ST3Return.ReturnProperties.Copy
            rProperty.ResetChanges()
            frmReturnPropertiesForm.ReturnProperty = rProperty

            frmReturnPropertiesForm.StartPosition = FormStartPosition.CenterParent
            Dim dr = frmReturnPropertiesForm.ShowDialog
            If dr = DialogResult.OK Then
                Me.ST3Return.AcceptReturnProperties(frmReturnPropertiesForm.ReturnProperty)
                Me._updateGridTitles()
            End If

        Catch ex As Exception
            MessageBox.Show("ReturnProperty popup show " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Saves to the current file name. ShowMsg controls both the progress window and the failure
    ''' message box. ErrMsg receives the serializer's message whenever Serialize returns False, so
    ''' silent callers can test it. Nothing happens when ST3Return is Nothing.
    ''' </summary>
    Sub SAVE_RETURN(Optional ShowMsg As Boolean = True, Optional ByRef ErrMsg As String = "")
        If ST3Return IsNot Nothing Then
            Try
                Dim lastMessage = ""
                Dim success = False
                Try
                    If ShowMsg Then clsProcessThread.Show(String.Format("Saving return file, please wait..."))
                    success = ST3Return.Serialize(lastMessage)
                Catch ex As Exception
                    Throw ex
                Finally
                    ' Finally closes the progress window even when Serialize throws, so it never
                    ' stays open over the form.
                    If ShowMsg Then clsProcessThread.Close()
                End Try

                ' With ShowMsg False and a failed save, ErrMsg gets lastMessage and no box
                ' appears; with ShowMsg True, the message is also shown to the user.
                If ShowMsg AndAlso Not success Then
                    ErrMsg = lastMessage
                    MessageBox.Show("Saving return file failed " & lastMessage)
                ElseIf Not success Then
                    ErrMsg = lastMessage
                End If
            Catch ex As Exception
                ' Exceptions from Serialize are rethrown to this outer handler, which shows a box
                ' even when ShowMsg is False.
                MessageBox.Show("Saving return file failed " & ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Saves under a name picked in a SaveFileDialog; cancelling the dialog leaves the return and
    ''' its file name unchanged.
    ''' </summary>
    Friend Sub SAVE_RETURN_AS(Optional ShowMsg As Boolean = True, Optional ByRef ErrMsg As String = "")
        'SAVE ST3 AS 
        If ST3Return IsNot Nothing Then
            Try
                Dim SaveAsDialog As New SaveFileDialog

                ' Both filter entries are built from clsReturn.Extension, so the dialog offers
                ' return files first and all files second.
                SaveAsDialog.Filter = String.Format("Return files (*{0})|*{0}|All files (*.*)|*.*", clsReturn.Extension)
                SaveAsDialog.FilterIndex = 0
                SaveAsDialog.RestoreDirectory = True

                If SaveAsDialog.ShowDialog() = DialogResult.OK Then
                    Dim lastMessage = ""
                    Dim success = False

                    ' The current name and creation time are kept so they can be restored if this
                    ' save does not succeed.
                    Dim oldFileName = ST3Return.ReturnFileName
                    Dim oldFileCreated = ST3Return.FileCtreated

                    Try
                        If ShowMsg Then clsProcessThread.Show(String.Format("Saving return as {0}, please wait...", SaveAsDialog.FileName))
                        ' The new name and a fresh creation time are set before Serialize, because
                        ' Serialize writes to ReturnFileName.
                        ST3Return.ReturnFileName = SaveAsDialog.FileName
                        ST3Return.FileCtreated = Now()
                        success = ST3Return.Serialize(lastMessage)
                        ' Only after a successful write is the parent MDI told to rename the entry
                        ' in its open-files list from the old name to the new one.
                        If success Then frmParentMDI.ChangeFileNameInFilesOpenedList(oldFileName, SaveAsDialog.FileName) Else ErrMsg = lastMessage
                    Catch ex As Exception
                        ErrMsg = ex.Message
                        Throw ex
                    Finally
                        ' Rolling back in Finally covers both a False result and an exception, so
                        ' a failed Save As never leaves the return pointing at the new file.
                        If Not success Then ST3Return.ReturnFileName = oldFileName : ST3Return.FileCtreated = oldFileCreated
                        If ShowMsg Then clsProcessThread.Close()
                    End Try

                    ' For a failed save with messages on, ErrMsg is set to the serializer's
                    ' message and shown in a box.
                    If ShowMsg AndAlso Not success Then
                        ErrMsg = lastMessage
                        MessageBox.Show("Saving return file failed " & lastMessage)
                    End If
                End If
            Catch ex As Exception
                ' Exceptions rethrown from the inner block end here; ErrMsg already holds the
                ' exception message set in the inner Catch.
                MessageBox.Show("Save Return As failed " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        End If
    End Sub
#End Region

End Class

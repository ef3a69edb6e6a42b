' Keeps the return's parts in step with the form as the user edits bound data, reacting to
' binding-source events on the shared ST3Return object and the chkCenvatCredit checkbox. When the
' current item of the Part G, I, I31, I32, I33 or J source changes, the new item is validated.
' When a property changes on an item in the Part D, E, F or G source, the property name picks one
' of two actions: credit rows may tick the CENVAT credit box, and certain totals make ST3Return
' recompute its cash payments. These handlers only ever set the checkbox to True and never clear
' it. A sync routine copies the Part E and Part G credit rows into Part I31.
Imports System.ComponentModel

Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form
    Implements IST3Form

    ''' <summary>
    ''' Runs each time the Part G source moves to a different item, so the newly shown record is
    ''' validated before the user edits it.
    ''' </summary>
    Private Sub m_PartGBindSrc_CurrentChanged(sender As Object, e As System.EventArgs) Handles m_PartGBindSrc.CurrentChanged
        Try
            ' TryCast gives Nothing when Current is Nothing, as with an empty list, or when it is
            ' not a clsPartG, and in that case validation is skipped.
            Dim model = TryCast(m_PartGBindSrc.Current, clsPartG)
            If model IsNot Nothing Then
                model.Validate()
            End If
        Catch ex As Exception
            ' Without a debugger attached, any exception from validation is swallowed and the user
            ' sees nothing; with one attached, the message shows the handler name, the error text
            ' and the stack trace on separate lines.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "m_PartGBindSrc_CurrentChanged ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Works like the Part G handler, but validates the current item as clsPartI12.
    ''' </summary>
    Private Sub m_PartIBindSrc_CurrentChanged(sender As Object, e As System.EventArgs) Handles m_PartIBindSrc.CurrentChanged
        Try
            Dim model = TryCast(m_PartIBindSrc.Current, clsPartI12)
            If model IsNot Nothing Then
                model.Validate()
            End If

        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "m_PartIBindSrc_CurrentChanged ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            End If
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Validates the current Part I31 item whenever the source moves to it; errors are reported
    ''' only when a debugger is attached.
    ''' </summary>
    Private Sub m_PartI31BindSrc_CurrentChanged(sender As Object, e As System.EventArgs) Handles m_PartI31BindSrc.CurrentChanged
        Try
            Dim model = TryCast(m_PartI31BindSrc.Current, clsPartI31)
            If model IsNot Nothing Then
                model.Validate()
            End If

        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "m_PartI31BindSrc_CurrentChanged ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            End If
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Validates the current Part I32 item whenever the source moves to it; errors are reported
    ''' only when a debugger is attached.
    ''' </summary>
    Private Sub m_PartI32BindSrc_CurrentChanged(sender As Object, e As System.EventArgs) Handles m_PartI32BindSrc.CurrentChanged
        Try
            Dim model = TryCast(m_PartI32BindSrc.Current, clsPartI32)
            If model IsNot Nothing Then
                model.Validate()
            End If

        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "m_PartI32BindSrc_CurrentChanged ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            End If
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Validates the current Part I33 item whenever the source moves to it; errors are reported
    ''' only when a debugger is attached.
    ''' </summary>
    Private Sub m_PartI33BindSrc_CurrentChanged(sender As Object, e As System.EventArgs) Handles m_PartI33BindSrc.CurrentChanged
        Try
            Dim model = TryCast(m_PartI33BindSrc.Current, clsPartI33)
            If model IsNot Nothing Then
                model.Validate()
            End If

        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "m_PartI33BindSrc_CurrentChanged ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            End If
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Validates the current Part J item whenever the source moves to it; errors are reported only
    ''' when a debugger is attached.
    ''' </summary>
    Private Sub m_PartJBindSrc_CurrentChanged(sender As Object, e As System.EventArgs) Handles m_PartJBindSrc.CurrentChanged
        Try
            Dim model = TryCast(m_PartJBindSrc.Current, clsPartJ)
            If model IsNot Nothing Then
                model.Validate()
            End If

        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "m_PartJBindSrc_CurrentChanged ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            End If
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Reacts to edits of Part D fields: a change in any D2 or DB2 column may tick the CENVAT
    ''' credit box, and a change in the D1, DA1 or DB1 total recomputes cash payments.
    ''' </summary>
    Private Sub m_PartDBindSrc_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles m_PartDBindSrc.ListChanged
        Try
            ' Without a loaded return and its Part D there is nothing to read, so the event is
            ' ignored.
            If Me.ST3Return IsNot Nothing AndAlso Me.ST3Return.PartD IsNot Nothing Then
                ' Adds, deletes and resets are ignored; only a property change on an existing item
                ' is acted on.
                If e.ListChangedType = ListChangedType.ItemChanged Then
                    ' Some ItemChanged notifications carry no property descriptor, and those
                    ' cannot be matched to a field, so they are ignored.
                    If e.PropertyDescriptor IsNot Nothing Then
                        ' The name of the property that changed selects the action. Names not
                        ' listed fall through to Case Else and do nothing.
                        Select Case e.PropertyDescriptor.Name
                            Case "D2_First", _
                            "D2_Second", _
                            "D2_Third", _
                            "D2_Fourth", _
                            "D2_Fifth", _
                            "D2_Sixth", _
                            "D2_Total", _
                             "DB2_First", _
                            "DB2_Second", _
                            "DB2_Third", _
                            "DB2_Fourth", _
                            "DB2_Fifth", _
                            "DB2_Sixth", _
                            "DB2_Total"
                                ' Both totals must be at least 1 to tick the box. For example,
                                ' D2_Total = 5 and DB2_Total = 0 leaves it alone, while 5 and 2
                                ' ticks it. The Not Checked test avoids setting a value that is
                                ' already True.
                                If Me.ST3Return.PartD.D2_Total >= 1 AndAlso Me.ST3Return.PartD.DB2_Total >= 1 AndAlso Not Me.chkCenvatCredit.Checked Then
                                    Me.chkCenvatCredit.Checked = True
                                End If
                            ' Only these totals trigger the recalculation here, not their
                            ' individual columns. An edit to D2_Total ticks the box but does not
                            ' recompute.
                            Case "D1_Total", _
                                "DA1_Total", _
                                "DB1_Total"
                                ' Recomputes the return's total cash payments from the current
                                ' figures so that dependent values follow the edited total.
                                If Me.ST3Return IsNot Nothing Then
                                    Me.ST3Return.CalculateTotalCashPaymentsManually()
                                End If
                            Case Else
                        End Select
                    End If
                End If
            End If
        Catch ex As Exception
            ' With a debugger attached, the full detail is shown with OK and Cancel buttons, and
            ' the button the user clicks is not used.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "m_PartDBindSrc_ListChanged ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Outside the debugger, only the exception message is shown, with the same prefix
                ' in each ListChanged handler.
                MessageBox.Show("Cenvat Visible State " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Handles Part G the same way as Part D. The G2, G4, G6 and G18 columns may tick the CENVAT
    ''' credit box, and the twelve listed totals trigger the cash-payment recalculation.
    ''' </summary>
    Private Sub m_PartGBindSrc_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles m_PartGBindSrc.ListChanged
        Try
            If Me.ST3Return IsNot Nothing AndAlso Me.ST3Return.PartG IsNot Nothing Then
                If e.ListChangedType = ListChangedType.ItemChanged Then
                    If e.PropertyDescriptor IsNot Nothing Then
                        Select Case e.PropertyDescriptor.Name
                            Case "G2_First", _
                                "G2_Second", _
                                "G2_Third", _
                                 "G2_Fourth", _
                                                "G2_Fifth", _
                                                "G2_Sixth", _
                                                "G2_Total", _
                                                 "G4_First", _
                                                "G4_Second", _
                                                "G4_Third", _
                                                 "G4_Fourth", _
                                                "G4_Fifth", _
                                                "G4_Sixth", _
                                                "G4_Total", _
                                                 "G6_First", _
                                                "G6_Second", _
                                                "G6_Third", _
                                                 "G6_Fourth", _
                                                "G6_Fifth", _
                                                "G6_Sixth", _
                                                "G6_Total", _
                                                 "G18_First", _
                                                "G18_Second", _
                                                "G18_Third", _
                                                 "G18_Fourth", _
                                                "G18_Fifth", _
                                                "G18_Sixth", _
                                                "G18_Total"
                                ' All four credit totals (G2, G4, G6 and G18) must be at least 1
                                ' before the box is ticked.
                                If Me.ST3Return.PartG.G2_Total >= 1 AndAlso _
                                    Me.ST3Return.PartG.G4_Total >= 1 AndAlso _
                                     Me.ST3Return.PartG.G6_Total >= 1 AndAlso _
                                     Me.ST3Return.PartG.G18_Total >= 1 AndAlso _
                                    Not Me.chkCenvatCredit.Checked Then
                                    Me.chkCenvatCredit.Checked = True
                                End If
                            ' Only these totals recompute cash payments. A change to a G2, G4, G6
                            ' or G18 total goes to the first case instead and never triggers the
                            ' recalculation.
                            Case "G1_Total", "G3_Total", "G5_Total", "G8_Total", "G9_Total", "G10_Total", "G13_Total", "G14_Total", "G15_Total", "G17_Total", "G19_Total", "G20_Total"
                                If Me.ST3Return IsNot Nothing Then
                                    Me.ST3Return.CalculateTotalCashPaymentsManually()
                                End If
                            Case Else

                        End Select
                    End If
                End If
            End If
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "m_PartGBindSrc_ListChanged ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Cenvat Visible State " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Handles Part E. Any E2 column can tick the CENVAT credit box, and only E1_Total triggers the
    ''' cash-payment recalculation.
    ''' </summary>
    Private Sub m_PartEBindSrc_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles m_PartEBindSrc.ListChanged
        Try
            If Me.ST3Return IsNot Nothing AndAlso Me.ST3Return.PartE IsNot Nothing Then
                If e.ListChangedType = ListChangedType.ItemChanged Then
                    If e.PropertyDescriptor IsNot Nothing Then
                        Select Case e.PropertyDescriptor.Name
                            Case "E2_First", _
                            "E2_Second", _
                            "E2_Third", _
                             "E2_Fourth", _
                            "E2_Fifth", _
                            "E2_Sixth", _
                            "E2_Total"
                                ' A single total decides here. For example, E2_Total = 0 leaves
                                ' the box as it is, while E2_Total = 1 ticks it.
                                If Me.ST3Return.PartE.E2_Total >= 1 AndAlso Not Me.chkCenvatCredit.Checked Then
                                    Me.chkCenvatCredit.Checked = True
                                End If
                            ' The individual E1 columns are not listed, so only a change to the
                            ' total itself recomputes cash payments.
                            Case "E1_Total"
                                If Me.ST3Return IsNot Nothing Then
                                    Me.ST3Return.CalculateTotalCashPaymentsManually()
                                End If
                            Case Else
                        End Select
                    End If
                End If
            End If
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "m_PartEBindSrc_ListChanged ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Cenvat Visible State " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Handles Part F in the same way as Part E, with the F2 columns possibly ticking the CENVAT
    ''' credit box and F1_Total triggering the recalculation.
    ''' </summary>
    Private Sub m_PartFBindSrc_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles m_PartFBindSrc.ListChanged
        Try
            If Me.ST3Return IsNot Nothing AndAlso Me.ST3Return.PartF IsNot Nothing Then
                If e.ListChangedType = ListChangedType.ItemChanged Then
                    If e.PropertyDescriptor IsNot Nothing Then
                        Select Case e.PropertyDescriptor.Name
                            Case "F2_First", _
                            "F2_Second", _
                            "F2_Third", _
                             "F2_Fourth", _
                                                "F2_Fifth", _
                                                "F2_Sixth", _
                                                "F2_Total"
                                ' Ticks the box once F2_Total is at least 1, and leaves it
                                ' untouched if it is already ticked.
                                If Me.ST3Return.PartF.F2_Total >= 1 AndAlso Not Me.chkCenvatCredit.Checked Then
                                    Me.chkCenvatCredit.Checked = True
                                End If
                            Case "F1_Total"
                                If Me.ST3Return IsNot Nothing Then
                                    Me.ST3Return.CalculateTotalCashPaymentsManually()
                                End If

                            Case Else
                        End Select
                    End If
                End If
            End If
        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "m_PartFBindSrc_ListChanged ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("Cenvat Visible State " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Builds a new row from the E2 credit row and then the G4 credit row, and assigns it to Part
    ''' I31's paid-section CENVAT credit education cess total.
    ''' </summary>
    Private Sub SYNC_EduCessCENVATwithPartI31()
        ' A fresh row is created on every call, so the Part I31 property receives a new object
        ' rather than an update to its existing row.
        Dim dr As New clsReturnRow
        Try
            ' A monthly return passes all six columns of each source row, in order, to Add.
            If Me.ST3Return.ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                dr.Add(Me.ST3Return.PartE.E2_First, Me.ST3Return.PartE.E2_Second, Me.ST3Return.PartE.E2_Third, Me.ST3Return.PartE.E2_Fourth, Me.ST3Return.PartE.E2_Fifth, Me.ST3Return.PartE.E2_Sixth)
                dr.Add(Me.ST3Return.PartG.G4_First, Me.ST3Return.PartG.G4_Second, Me.ST3Return.PartG.G4_Third, Me.ST3Return.PartG.G4_Fourth, Me.ST3Return.PartG.G4_Fifth, Me.ST3Return.PartG.G4_Sixth)
            Else
                ' Any other period keeps only the first two columns. For example, E2 values 10,
                ' 20, 30 in columns one to three are passed as 10, 20, 0, 0, 0, 0.
                dr.Add(Me.ST3Return.PartE.E2_First, Me.ST3Return.PartE.E2_Second, 0, 0, 0, 0)
                dr.Add(Me.ST3Return.PartG.G4_First, Me.ST3Return.PartG.G4_Second, 0, 0, 0, 0)
            End If
            ' The Part I31 property is replaced only after both Add calls succeed. If either
            ' fails, the exception skips this assignment and the old value stays.
            Me.ST3Return.PartI31.PaidSectionCenvatCreditEduCessTotal = dr
        Catch ex As Exception
            ' ST3Return, PartE, PartG and PartI31 must all be set, or the resulting exception
            ' lands here. Unlike the CurrentChanged handlers, this routine reports the error even
            ' when no debugger is attached.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "SYNC_EduCessCENVATwithPartI31 ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("SYNC_EduCessCENVATwithPartI31 " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub
End Class

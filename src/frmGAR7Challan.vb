' Edits the amounts, account codes, bank details and amount-in-words of a GAR-7 challan and
' previews them in one of two report viewers. The constructor creates a blank challan object, and
' Load binds the form's controls to that object's properties before refreshing both viewers.
' ShowReport copies a caller's challan into that same object, shows the viewer that matches the
' financial year, and points the report binding source at the object. The Go Back button raises
' ShowMyReturnForm so that a subscriber can bring the return form back.
Imports System.ComponentModel
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Imaging
Imports System.Threading
Imports System.Windows.Forms
Public Class frmGAR7Challan
    ' Create an event for passing information back to the Return form
    Public Event ShowMyReturnForm(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' The form's single challan instance. ShowReport copies values into it with AcceptValues
    ''' instead of replacing it, so the control bindings made in AddBinding stay attached to the
    ''' object the report reads; assigning a new instance would leave the controls bound to the old
    ''' one.
    ''' </summary>
    Private m_GAR7Object As clsChallanGAR7
    Private _ReturnFileName As String

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        GAR7Object = New clsChallanGAR7 ' Blank the cls object.
    End Sub


    Private Sub frmGAR7Challan_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Bindings are added only here. A second call would try to bind each control property
        ' again, which WinForms rejects with an exception.
        AddBinding()
        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
        ' The panel is hidden directly because setting Checked to False raises no CheckedChanged
        ' when the box is already unchecked.
        TableLayoutPanelParams.Visible = False
        chkChallanParams.Checked = False
        ' Assigning the opposite of the bound flag and then the flag makes sure CheckedChanged fires,
        ' so the words box lock and its image are set to match the flag.
        chkEditWords.Checked = Not GAR7Object.EditAmountWords
        chkEditWords.Checked = GAR7Object.EditAmountWords
    End Sub

    Private Sub chkChallanParams_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkChallanParams.CheckedChanged
        Try
            ' Every change of this box sets the panel's visibility, the toggle image and the
            ' caption together, so they always agree with Checked.
            If chkChallanParams.Checked Then
                chkChallanParams.Text = String.Format("{0}Showing...", Space(6))
                TableLayoutPanelParams.Visible = True
                chkChallanParams.ImageKey = "HideToggle.png"
                chkChallanParams.Text = String.Format("{0}Hide Challan Parameters", Space(6))
            Else
                chkChallanParams.Text = String.Format("{0}Hiding...", Space(6))
                TableLayoutPanelParams.Visible = False
                chkChallanParams.ImageKey = "ShowToggle.png"
                chkChallanParams.Text = String.Format("{0}Show Challan Parameters", Space(6))
            End If
        Catch ex As Exception
            MessageBox.Show("Challan Param show " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    Private Sub chkEditWords_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkEditWords.CheckedChanged
        Try
            ' Checked means the amount-in-words box may be typed in. Because Checked is also bound
            ' to EditAmountWords, the flag and the lock state move together.
            If chkEditWords.Checked Then
                txtAmtWords.ReadOnly = False
                chkEditWords.ImageKey = "LockOff.png" ' lock open
            Else
                txtAmtWords.ReadOnly = True
                chkEditWords.ImageKey = "LockOn.png" ' lock closed
            End If
        Catch ex As Exception
            MessageBox.Show("Edit Words Check " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True once every binding is added. If one fails, a message is shown and False is
    ''' returned, and the bindings added before the failure stay in place.
    ''' </summary>
    Private Function AddBinding() As Boolean
        Try
            ' Guards the case where no challan object exists yet, so that every binding has a
            ' source.
            If GAR7Object Is Nothing Then
                GAR7Object = New clsChallanGAR7
            End If
            Dim b As System.Windows.Forms.Binding

            b = New Binding("Text", GAR7Object, "AccCodeSTPayable")
            txtSTCode.DataBindings.Add(b)

            b = New Binding("Text", GAR7Object, "AccCodeEduCess")
            txtEduCode.DataBindings.Add(b)

            b = New Binding("Text", GAR7Object, "AccCodeSHEC")
            txtSHECode.DataBindings.Add(b)

            b = New Binding("Text", GAR7Object, "AccCodeInterest")
            txtIntCode.DataBindings.Add(b)

            b = New Binding("Text", GAR7Object, "AccCodePenalty")
            txtPenCode.DataBindings.Add(b)

            b = New Binding("Text", GAR7Object, "AccCodeLateFee")
            txtDedCode.DataBindings.Add(b)

            b = New Binding("Text", GAR7Object, "AccCodeSWACHHBHARAT")
            txtSBCCode.DataBindings.Add(b)

            b = New Binding("Text", GAR7Object, "AccCodeKRISHIKALYAN")
            txtKKCCode.DataBindings.Add(b)


            ' The numeric up-downs and the date picker bind through Value, and the text boxes bind
            ' through Text, so each property must convert to that control's value type.
            b = New Binding("Value", GAR7Object, "AmountSTPayable")
            nudSTAmt.DataBindings.Add(b)

            b = New Binding("Value", GAR7Object, "AmountEduCess")
            nudEduAmt.DataBindings.Add(b)

            b = New Binding("Value", GAR7Object, "AmountSHEC")
            nudSHEAmt.DataBindings.Add(b)

            b = New Binding("Value", GAR7Object, "AmountInterest")
            nudIntAmt.DataBindings.Add(b)

            b = New Binding("Value", GAR7Object, "AmountPenalty")
            nudPenAmt.DataBindings.Add(b)

            b = New Binding("Value", GAR7Object, "AmountLateFee")
            nudDedAmt.DataBindings.Add(b)

            b = New Binding("Value", GAR7Object, "AmountSWACHHBHARAT")
            nudSbcAmt.DataBindings.Add(b)

            b = New Binding("Value", GAR7Object, "AmountKRISHIKALYAN")
            nudKkcAmt.DataBindings.Add(b)

            b = New Binding("Value", GAR7Object, "AmountTotal")
            nudTotal.DataBindings.Add(b)

            b = New Binding("Text", GAR7Object, "BankName")
            txtBank.DataBindings.Add(b)

            b = New Binding("Text", GAR7Object, "OrderNo")
            txtOrderNo.DataBindings.Add(b)

            b = New Binding("Value", GAR7Object, "DrawDateDTP")
            dtpDrawDate.DataBindings.Add(b)

            b = New Binding("Text", GAR7Object, "AmountWords")
            txtAmtWords.DataBindings.Add(b)

            b = New Binding("Checked", GAR7Object, "EditAmountWords")
            chkEditWords.DataBindings.Add(b)

            b = New Binding("Text", GAR7Object, "ServiceName")
            lblService.DataBindings.Add(b)
            ' Called only after all the bindings above have been added to this form.
            frmST3Return.FollowBindings(Me)

            AddBinding = True
        Catch ex As Exception
            MessageBox.Show("AddBinding " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            AddBinding = False
        End Try
    End Function

    Private Property GAR7Object() As clsChallanGAR7
        Get
            Return m_GAR7Object
        End Get
        Set(ByVal value As clsChallanGAR7)
            m_GAR7Object = value
        End Set
    End Property

    ''' <summary>
    ''' Hands friend code the same instance the controls and the report use, not a copy.
    ''' </summary>
    Friend Function getGAR7Object() As clsChallanGAR7
        Try
            Return m_GAR7Object
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show("getGAR7Object " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns True or False boxed as Object. Failures in the inner block are rethrown to the outer
    ''' handler, which shows the message and returns False.
    ''' </summary>
    Public Function ShowReport(_GAR7Object As clsChallanGAR7) As Object
        Try

            Try

                GAR7Object.AcceptValues(_GAR7Object)

                ' For example, " 2017-2018 " is trimmed and matches the first case, so
                ' ReportViewer1's row collapses to 0 pixels and ReportViewer2's row takes 100
                ' percent. "2015-2016", or an empty year, goes to Case Else and shows
                ' ReportViewer1 instead.
                Select Case Trim(GAR7Object.FinancialYear)
                    Case "2016-2017", "2017-2018"
                        ' Each viewer's row is looked up by its position in TableLayoutPanel1, so
                        ' both viewers must stay in that table for this resizing to work.
                        Dim rowStyle As RowStyle = TableLayoutPanel1.RowStyles(TableLayoutPanel1.GetRow(ReportViewer1))
                        With rowStyle
                            .SizeType = SizeType.Absolute
                            .Height = 0
                        End With
                        rowStyle = Nothing
                        rowStyle = TableLayoutPanel1.RowStyles(TableLayoutPanel1.GetRow(ReportViewer2))
                        With rowStyle
                            .SizeType = SizeType.Percent
                            .Height = 100
                        End With
                    Case Else
                        Dim rowStyle As RowStyle = TableLayoutPanel1.RowStyles(TableLayoutPanel1.GetRow(ReportViewer2))
                        With rowStyle
                            .SizeType = SizeType.Absolute
                            .Height = 0
                        End With
                        rowStyle = Nothing
                        rowStyle = TableLayoutPanel1.RowStyles(TableLayoutPanel1.GetRow(ReportViewer1))
                        With rowStyle
                            .SizeType = SizeType.Percent
                            .Height = 100
                        End With
                End Select

                ' The data source is set only after AcceptValues, so the refresh renders the newly
                ' copied values. Both viewers are refreshed even though one of them is hidden.
                clsChallanGAR7BindingSource.DataSource = GAR7Object
                ReportViewer1.RefreshReport()
                ReportViewer2.RefreshReport()
            Catch ex As Exception
                Throw ex
            Finally
            End Try
            Return True
        Catch ex As Exception
            MessageBox.Show("GAR7 Challan Show " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function

    Private Sub btnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles btnRefresh.Click
        Try
            ' With no challan object there is nothing to refresh, so the progress display is never
            ' opened.
            If GAR7Object Is Nothing Then Exit Sub
            Try
                clsProcessThread.Show(String.Format("Refreshing, please wait...", GAR7Object.AssesseeCode))
                ReportViewer1.RefreshReport()
                ReportViewer2.RefreshReport()
            Catch ex As Exception
                Throw ex
            Finally
                ' The Finally block closes the progress display even when a refresh throws, before
                ' the outer handler shows the error.
                clsProcessThread.Close()
            End Try
        Catch ex As Exception
            MessageBox.Show("Refresh GAR " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ' Public property to store Return File Name.
    Public Property ReturnFileName() As String
        Get
            ' Holds whatever file name the caller assigns. Nothing in this form reads it.
            Return _ReturnFileName
        End Get
        Set(ByVal value As String)
            _ReturnFileName = value
        End Set
    End Property

    ''' <summary>
    ''' Only raises the event; this form is neither closed nor hidden here, so the subscriber
    ''' decides what happens to it.
    ''' </summary>
    Private Sub btnGoBack_Click(sender As System.Object,
                            e As System.EventArgs) Handles btnGoBack.Click
        ' Raise event so that the Return form is shown again.
        RaiseEvent ShowMyReturnForm(Me, New System.EventArgs())
    End Sub
End Class

' A user control that edits a late-fee calculator's return period, due date and late fee through
' two-way data bindings, and lets the user run the calculation and pass the fee on. BindIt must be
' called first. Until then the calculator field is Nothing, so both link handlers do nothing. The
' calculator's Notify event drives the error display, and closing is left to the host through
' CloseButtonClicked. A mover object is set up with the text label, and EnableMovingObject gives
' it a control to move.
Option Explicit On 

Public Class LateFeeControl
    Inherits System.Windows.Forms.UserControl

    Private m_LateFeeBindSource As BindingSource

    ''' <summary>
    ''' Declared WithEvents so the Notify handler below is attached to whichever calculator BindIt
    ''' assigns.
    ''' </summary>
    Private WithEvents m_LateFeeCalculator As clsLateFeeCalculator = Nothing
    Public Event CloseButtonClicked(ByVal Sender As LateFeeControl, ByVal e As EventArgs)

    

#Region " Enable Mover "
    Private Property Mover() As clsControlMover
        Get
            Return Me.m_Mover
        End Get
        Set(ByVal value As clsControlMover)
            Me.m_Mover = value
        End Set
    End Property
    Private m_Mover As New clsControlMover
    ''' <summary>
    ''' Shows the error and returns False instead of throwing if the mover rejects the control.
    ''' </summary>
    Public Function EnableMovingObject(ByRef MovingObj As Control) As Boolean
        Try
            Mover.SetMovingObject(MovingObj)
            Return True
        Catch ex As Exception
            MessageBox.Show("Moving " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try
    End Function
#End Region

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        dtpDueDate.Format = DateTimePickerFormat.Custom
        dtpDueDate.CustomFormat = "dd/MM/yyyy"
        ' The combo items are the enum values themselves, so the SelectedItem binding in BindIt
        ' exchanges enum values directly with ReturnPeriod.
        cmbReturnPeriod.DataSource = [Enum].GetValues(GetType(enmST_Return_Period))
        Mover.SetMoverObject(Me.lblText)
    End Sub

    Public Function BindIt(ByVal LateFeeCalculator As clsLateFeeCalculator) As Boolean
        Try


            m_LateFeeCalculator = LateFeeCalculator

            m_LateFeeBindSource = New BindingSource()
            m_LateFeeBindSource.DataSource = m_LateFeeCalculator

            ' OnPropertyChanged writes each edit back to the calculator as soon as the control's
            ' property changes, not when the control is validated.
            Dim myB As Binding = New Binding("SelectedItem", m_LateFeeBindSource, "ReturnPeriod", False, DataSourceUpdateMode.OnPropertyChanged)
            cmbReturnPeriod.DataBindings.Add(myB)

            myB = New Binding("Value", m_LateFeeBindSource, "DueDate", False, DataSourceUpdateMode.OnPropertyChanged)
            dtpDueDate.DataBindings.Add(myB)

            myB = New Binding("Text", m_LateFeeBindSource, "LateFee", False, DataSourceUpdateMode.OnPropertyChanged)
            ntxtLateFee.DataBindings.Add(myB)

            Return True
        Catch ex As Exception
            MessageBox.Show("Late Fee Control Bind " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Does nothing until BindIt has supplied a calculator.
    ''' </summary>
    Private Sub llblCalculate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llblCalculate.LinkClicked

        If m_LateFeeCalculator IsNot Nothing Then
            m_LateFeeCalculator.CalculateLateFee()
        End If

    End Sub

    Private Sub lblClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblClose.Click
        RaiseEvent CloseButtonClicked(Me, New EventArgs)
    End Sub

    ''' <summary>
    ''' Success clears every error mark. Only an OutputError on LateFeeLimit turns the fee red, and
    ''' the red stays until a later success.
    ''' </summary>
    Private Sub m_LateFeeCalculator_Notify(ByVal sender As Object, ByVal e As CalculatorNotifyEventArgs) Handles m_LateFeeCalculator.Notify
        If e.Type = CalculatorNotifyEventArgs.NotifyType.Success Then
            ntxtLateFee.ForeColor = Color.Black
            ErrorProvider1.Clear()
        Else

            Select Case e.PropertyName
                Case "LateFeeLimit"
                    If e.Type = CalculatorNotifyEventArgs.NotifyType.OutputError Then
                        ErrorProvider1.SetError(ntxtLateFee, e.Message)
                        ntxtLateFee.ForeColor = Color.Red
                        MessageBox.Show(e.Message, "Late fee", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
            End Select

        End If
    End Sub

    Private Sub llblFillIn_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llblFillIn.LinkClicked
        If m_LateFeeCalculator IsNot Nothing Then
            m_LateFeeCalculator.FillLateFeeToclsPartG()
        End If
    End Sub


End Class

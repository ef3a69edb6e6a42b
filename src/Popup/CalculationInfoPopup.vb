' Hosts the CalculationInfo1 control as the popup's content, forwards two binding sources to it,
' and closes the popup when that control raises its close event.
Namespace Popup
Public Class CalculationInfoPopup


    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Form Class Composition Designer support
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If

    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows.Forms Form Designer.
        InitializeComponent()

        ' Must follow InitializeComponent, which creates CalculationInfo1.
        Me.Content = Me.CalculationInfo1

        'Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Stores nothing itself: the value goes straight to the hosted control and cannot be read back
    ''' here.
    ''' </summary>
    Public WriteOnly Property ServicePartBindSource() As BindingSource
        Set(ByVal value As BindingSource)
            CalculationInfo1.ServicePartBindSource = value
        End Set

    End Property

    Public WriteOnly Property PartGBindSource() As BindingSource
        Set(ByVal value As BindingSource)
            CalculationInfo1.PartGBindSource = value
        End Set
    End Property


    Protected Overrides Sub InitLayout()
        MyBase.InitLayout()

    End Sub

    ''' <summary>
    ''' The event arguments are ignored, so every close request from the control closes the popup.
    ''' </summary>
    Private Sub CalculationInfo1_CloseButtonClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles CalculationInfo1.CloseButtonClicked
        Me.Close()
    End Sub
End Class
End Namespace

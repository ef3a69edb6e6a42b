Namespace Popup
Partial Class CalculationInfoPopup
    Inherits EvsaTia.Popup.PopupBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CalculationInfo1 = New EvsaTia.CalculationInfo
        Me.SuspendLayout()
        '
        'CalculationInfo1
        '
        Me.CalculationInfo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CalculationInfo1.Location = New System.Drawing.Point(0, 0)
        Me.CalculationInfo1.Name = "CalculationInfo1"
        Me.CalculationInfo1.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.CalculationInfo1.Size = New System.Drawing.Size(312, 271)
        Me.CalculationInfo1.TabIndex = 0
        '
        'CalculationInfoPopup
        '
        Me.MinimumSize = New System.Drawing.Size(312, 271)
        Me.Padding = New System.Windows.Forms.Padding(0)
        Me.Size = New System.Drawing.Size(312, 271)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CalculationInfo1 As EvsaTia.CalculationInfo

End Class
End Namespace

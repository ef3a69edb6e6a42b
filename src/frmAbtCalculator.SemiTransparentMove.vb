Imports System.Resources

Partial Public Class frmAbtCalculator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True from a non-client left-button press until the message below clears it; opacity is only
    ''' lowered while it is set.
    ''' </summary>
    Private sizing As Boolean

    Protected Overrides Sub DefWndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = WM_NCLBUTTONDOWN Then sizing = True
        If m.Msg = WM_NCLBUTTONUP Then sizing = False

        'If the mouse button is down and the cursor is in the caption...
        If _SemiTranspOnMove AndAlso sizing Then
            'When dragging the form, the cursor shape is the 4-arrow so...
            If m.Msg = WM_MOVING Then
                'Go semitransparent (0.5 transparency)
                If Opacity <> 0.9 Then Opacity = 0.5
            ElseIf m.Msg = WM_SIZE Then
                'When resizing the form -not done via WM_SIZING because, for forms,
                'WM_SIZING messages are also received for controls contained on the form.
                If Opacity <> 0.6 Then Opacity = 0.6
            End If
        Else
            'Return to normal (Show full form)
            If sizing = False AndAlso Opacity <> 1 Then Opacity = 1
        End If
        ' Always pass the message on after adjusting opacity, or the window would stop moving,
        ' sizing and painting normally.
        MyBase.DefWndProc(m)
    End Sub

    Private WithEvents m_ServiceBindSrc As System.Windows.Forms.BindingSource

End Class

''' <summary>
''' Combo box that ignores mouse wheel input, leaving its selection unchanged when the pointer
''' scrolls over it.
''' </summary>
<Serializable()>
Public Class MouseWheelLessCombo
    Inherits ComboBox

    'overriding the Mouse Wheel event
    Protected Overrides Sub OnMouseWheel(ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim handledMouseEventArgs As HandledMouseEventArgs = TryCast(e, HandledMouseEventArgs)
        If handledMouseEventArgs IsNot Nothing Then
            ' Set before the base call so the default wheel handling skips the message.
            handledMouseEventArgs.Handled = True
        End If
        MyBase.OnMouseWheel(e)
    End Sub

End Class

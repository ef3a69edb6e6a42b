' Lets the user drag one control by pressing and moving the mouse over another. SetMoverObject
' attaches the three mouse handlers to the control that receives the mouse, and SetMovingObject
' names the control whose Location changes. MouseDown records the cursor's screen point and sets
' Dragging, MouseMove shifts the moving control by the cursor's travel since the last event, and
' MouseUp clears Dragging. The setters may be called in either order, since MouseMove does nothing
' until a moving control is set.
Imports Microsoft.VisualBasic
Imports System
Imports System.Windows.Forms

<Serializable()> _
Public Class clsControlMover

    Dim MoverControl As Control = Nothing
    Dim MovingControl As Control = Nothing

    Private DragPos As Point
    Private Dragging As Boolean

    Private Sub m_MoverControl_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        Dragging = True
        ' Screen coordinates are used instead of e.Location because the mover may be, or lie
        ' inside, the moving control, so points measured relative to it would shift as it moves.
        DragPos = DirectCast(sender, Control).PointToScreen(e.Location)

    End Sub

    Private Sub m_MoverControl_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        If Not MovingControl Is Nothing AndAlso Dragging Then
            Dim DeltaPos As Point = DirectCast(sender, Control).PointToScreen(e.Location)
            ' Example: DragPos is (100, 200) and the cursor is now at screen (105, 198), so the
            ' control moves by (5, -2), from (10, 10) to (15, 8). DragPos then becomes (105, 198),
            ' so the next event counts only new travel.
            MovingControl.Location += DeltaPos - DragPos
            DragPos = DeltaPos
        End If

    End Sub

    Private Sub m_MoverControl_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        Dragging = False

    End Sub

    Public Function SetMoverObject(ByRef MoverObj As Control) As Boolean
        Try
            ' The old handlers come off first, so a previous mover stops driving drags, and
            ' passing the same control twice does not attach each handler twice, which would
            ' double every move.
            RemoveHandles()

            MoverControl = MoverObj
            AddHandles()

            Return True
        Catch ex As Exception
            MessageBox.Show("Mover " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try

    End Function

    Public Function SetMovingObject(ByRef MovingObj As Control) As Boolean
        Try
            MovingControl = MovingObj

            Return True
        Catch ex As Exception
            MessageBox.Show("Moving " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Try

    End Function

    Private Sub RemoveHandles()
        Try
            If Not MoverControl Is Nothing Then
                ' RemoveHandler works with a new delegate because delegates compare equal when
                ' they share the same target and method.
                RemoveHandler MoverControl.MouseDown, New System.Windows.Forms.MouseEventHandler(AddressOf m_MoverControl_MouseDown)
                RemoveHandler MoverControl.MouseMove, New System.Windows.Forms.MouseEventHandler(AddressOf m_MoverControl_MouseMove)
                RemoveHandler MoverControl.MouseUp, New System.Windows.Forms.MouseEventHandler(AddressOf m_MoverControl_MouseUp)
            End If
        Catch ex As Exception
            MessageBox.Show("RemoveHandles " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub AddHandles()

        Try
            If Not MoverControl Is Nothing Then
                AddHandler MoverControl.MouseDown, New System.Windows.Forms.MouseEventHandler(AddressOf m_MoverControl_MouseDown)
                AddHandler MoverControl.MouseMove, New System.Windows.Forms.MouseEventHandler(AddressOf m_MoverControl_MouseMove)
                AddHandler MoverControl.MouseUp, New System.Windows.Forms.MouseEventHandler(AddressOf m_MoverControl_MouseUp)
            End If
        Catch ex As Exception
            MessageBox.Show("AddHandles " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

End Class

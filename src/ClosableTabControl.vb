''' <summary>
''' The main window's tab strip: every tab carries a small close button at the right end of its
''' caption (the callers pad the captions with spaces to make room for it). A click on the button
''' raises CloseButtonClick with the TabPage as sender; unless a handler sets Cancel, the tab is then
''' closed with CloseTab.
''' </summary>
Public Class ClosableTabControl
    Inherits TabControl

    Private Const CloseButtonSize As Integer = 12

    Public Event CloseButtonClick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)

    Public Sub New()
        Me.DrawMode = TabDrawMode.OwnerDrawFixed
    End Sub

    ''' <summary>
    ''' The close button of the tab at Index: a square at the right end of the tab.
    ''' </summary>
    Public Function GetCloseButtonRect(ByVal Index As Integer) As Rectangle
        Dim r As Rectangle = GetTabRect(Index)
        Return New Rectangle(r.Right - CloseButtonSize - 4, r.Top + (r.Height - CloseButtonSize) \ 2, CloseButtonSize, CloseButtonSize)
    End Function

    ''' <summary>
    ''' Removes the tab; it is disposed, with the form it holds, once the current event is over,
    ''' because the callers still read its Handle afterwards (RemoveFromFilesOpenedList). A tab no
    ''' longer in the control is left alone.
    ''' </summary>
    Public Sub CloseTab(ByVal Tab As TabPage)
        If Tab Is Nothing OrElse Not TabPages.Contains(Tab) Then Exit Sub
        ' The focus leaves the tab first: under Mono, removing the page that holds the focus moves
        ' it on while the selected index still counts the removed page.
        If Tab Is SelectedTab OrElse Tab.ContainsFocus Then Me.Focus()
        TabPages.Remove(Tab)
        If IsHandleCreated Then
            BeginInvoke(New MethodInvoker(AddressOf Tab.Dispose))
        Else
            Tab.Dispose()
        End If
    End Sub

    Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
        MyBase.OnDrawItem(e)
        If e.Index < 0 OrElse e.Index >= TabPages.Count Then Exit Sub
        Dim r As Rectangle = GetTabRect(e.Index)
        Dim selected As Boolean = (e.Index = SelectedIndex)
        Using back As New SolidBrush(If(selected, SystemColors.Window, SystemColors.Control))
            e.Graphics.FillRectangle(back, r)
        End Using
        TextRenderer.DrawText(e.Graphics, TabPages(e.Index).Text, Me.Font, New Rectangle(r.X + 2, r.Y, r.Width - CloseButtonSize - 6, r.Height),
                              SystemColors.ControlText, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
        Dim c As Rectangle = GetCloseButtonRect(e.Index)
        Using p As New Pen(If(selected, Color.DarkRed, SystemColors.GrayText), 2)
            e.Graphics.DrawLine(p, c.Left + 2, c.Top + 2, c.Right - 2, c.Bottom - 2)
            e.Graphics.DrawLine(p, c.Right - 2, c.Top + 2, c.Left + 2, c.Bottom - 2)
        End Using
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        If e.Button <> MouseButtons.Left Then Exit Sub
        For Index As Integer = 0 To TabPages.Count - 1
            If GetCloseButtonRect(Index).Contains(e.Location) Then
                Dim Tab As TabPage = TabPages(Index)
                Dim args As New System.ComponentModel.CancelEventArgs
                RaiseEvent CloseButtonClick(Tab, args)
                If Not args.Cancel Then CloseTab(Tab)
                Exit For
            End If
        Next
    End Sub

End Class

Imports System.Windows.Forms

' The main window uses the settings, the database folder and the wait window that other tests use too: it runs alone.
<CollectionDefinition("Main window", DisableParallelization:=True)>
Public Class MainWindowCollection
End Class

<Collection("Main window")>
Partial Public Class MainWindowTests

    ' Clicks a tab's close button the way the mouse does.
    Private Class ClickableTabs
        Inherits ClosableTabControl
        ''' <summary>
        ''' OnMouseUp is protected, so the subclass presses the button at its centre from inside.
        ''' </summary>
        Public Sub ClickCloseButton(ByVal Index As Integer)
            Dim r = GetCloseButtonRect(Index)
            OnMouseUp(New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0))
        End Sub
    End Class

    <Fact>
    Public Sub TabCloseButtonRaisesCloseButtonClickWithItsPageAndClosesItUnlessCancelled()
        Using frm As New Form, tabs As New ClickableTabs With {.Dock = DockStyle.Fill}
            frm.Controls.Add(tabs)
            Dim first As New TabPage("First     "), second As New TabPage("Second     ")
            tabs.TabPages.Add(first)
            tabs.TabPages.Add(second)
            frm.Show()
            Dim senders As New List(Of Object)
            ' cancel starts True, so the first click must leave both tabs in place.
            Dim cancel As Boolean = True
            AddHandler tabs.CloseButtonClick, Sub(s, e)
                                                  senders.Add(s)
                                                  e.Cancel = cancel
                                              End Sub

            tabs.ClickCloseButton(1)
            ' The sender passed to the event is the tab page, not the control.
            Assert.Same(second, senders.Single())
            Assert.Equal(2, tabs.TabCount)

            cancel = False
            tabs.ClickCloseButton(1)
            Assert.Same(second, senders.Last())
            ' Once not cancelled, the second page is removed and only the first remains.
            Assert.Same(first, tabs.TabPages.Cast(Of TabPage).Single())
        End Using
    End Sub

End Class

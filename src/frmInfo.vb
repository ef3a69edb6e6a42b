Imports System.Runtime.InteropServices

''' <summary>
''' Reusable pop-up that shows HTML text. Every dismissal path hides it rather than disposing it.
''' </summary>
Public Class frmInfo
    <Flags()>
    Public Enum AnimateWindowFlags As Integer
        AW_HOR_POSITIVE = &H1
        AW_HOR_NEGATIVE = &H2
        AW_VER_POSITIVE = &H4
        AW_VER_NEGATIVE = &H8
        AW_CENTER = &H10
        AW_HIDE = &H10000
        AW_ACTIVATE = &H20000
        AW_SLIDE = &H40000
        AW_BLEND = &H80000
    End Enum
    ''' <summary>
    ''' Returns False on failure. Flags are OR'ed, e.g. AW_SLIDE Or AW_VER_POSITIVE = &amp;H40004.
    ''' </summary>
    <DllImport("user32.dll")>
    Public Shared Function AnimateWindow(hwnd As IntPtr, time As Integer, flags As AnimateWindowFlags) As Boolean
    End Function
    <Flags()>
    Private Enum SetWindowPosFlags As UInteger
        ''' <summary>If the calling thread and the thread that owns the window are attached to different input queues, 
        ''' the system posts the request to the thread that owns the window. This prevents the calling thread from 
        ''' blocking its execution while other threads process the request.</summary>
        ''' <remarks>SWP_ASYNCWINDOWPOS</remarks>
        SynchronousWindowPosition = &H4000
        ''' <summary>Prevents generation of the WM_SYNCPAINT message.</summary>
        ''' <remarks>SWP_DEFERERASE</remarks>
        DeferErase = &H2000
        ''' <summary>Draws a frame (defined in the window's class description) around the window.</summary>
        ''' <remarks>SWP_DRAWFRAME</remarks>
        DrawFrame = &H20
        ''' <summary>Applies new frame styles set using the SetWindowLong function. Sends a WM_NCCALCSIZE message to 
        ''' the window, even if the window's size is not being changed. If this flag is not specified, WM_NCCALCSIZE 
        ''' is sent only when the window's size is being changed.</summary>
        ''' <remarks>SWP_FRAMECHANGED</remarks>
        FrameChanged = &H20
        ''' <summary>Hides the window.</summary>
        ''' <remarks>SWP_HIDEWINDOW</remarks>
        HideWindow = &H80
        ''' <summary>Does not activate the window. If this flag is not set, the window is activated and moved to the 
        ''' top of either the topmost or non-topmost group (depending on the setting of the hWndInsertAfter 
        ''' parameter).</summary>
        ''' <remarks>SWP_NOACTIVATE</remarks>
        DoNotActivate = &H10
        ''' <summary>Discards the entire contents of the client area. If this flag is not specified, the valid 
        ''' contents of the client area are saved and copied back into the client area after the window is sized or 
        ''' positioned.</summary>
        ''' <remarks>SWP_NOCOPYBITS</remarks>
        DoNotCopyBits = &H100
        ''' <summary>Retains the current position (ignores X and Y parameters).</summary>
        ''' <remarks>SWP_NOMOVE</remarks>
        IgnoreMove = &H2
        ''' <summary>Does not change the owner window's position in the Z order.</summary>
        ''' <remarks>SWP_NOOWNERZORDER</remarks>
        DoNotChangeOwnerZOrder = &H200
        ''' <summary>Does not redraw changes. If this flag is set, no repainting of any kind occurs. This applies to 
        ''' the client area, the nonclient area (including the title bar and scroll bars), and any part of the parent 
        ''' window uncovered as a result of the window being moved. When this flag is set, the application must 
        ''' explicitly invalidate or redraw any parts of the window and parent window that need redrawing.</summary>
        ''' <remarks>SWP_NOREDRAW</remarks>
        DoNotRedraw = &H8
        ''' <summary>Same as the SWP_NOOWNERZORDER flag.</summary>
        ''' <remarks>SWP_NOREPOSITION</remarks>
        DoNotReposition = &H200
        ''' <summary>Prevents the window from receiving the WM_WINDOWPOSCHANGING message.</summary>
        ''' <remarks>SWP_NOSENDCHANGING</remarks>
        DoNotSendChangingEvent = &H400
        ''' <summary>Retains the current size (ignores the cx and cy parameters).</summary>
        ''' <remarks>SWP_NOSIZE</remarks>
        IgnoreResize = &H1
        ''' <summary>Retains the current Z order (ignores the hWndInsertAfter parameter).</summary>
        ''' <remarks>SWP_NOZORDER</remarks>
        IgnoreZOrder = &H4
        ''' <summary>Displays the window.</summary>
        ''' <remarks>SWP_SHOWWINDOW</remarks>
        ShowWindow = &H40
    End Enum
    Public Declare Function SetWindowPos Lib "user32.dll" (
        ByVal hWnd As IntPtr,
        ByVal hWndInsertAfter As IntPtr,
        ByVal X As Integer,
        ByVal Y As Integer,
        ByVal cx As Integer,
        ByVal cy As Integer,
        ByVal wFlags As Integer) As Integer

    Private ReadOnly HWND_BOTTOM As IntPtr
    Private ReadOnly HWND_NOTOPMOST As IntPtr
    Private ReadOnly HWND_TOP As IntPtr
    Private ReadOnly HWND_TOPMOST As IntPtr

    Private Declare Function ShowWindow Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal nCmdShow As Integer) As Integer
    Private Const SW_NOACTIVATE As Integer = 4
    Private Const SWP_NOSIZE As Integer = &H1
    Private Const SWP_NOMOVE As Integer = &H2
    Private Const SWP_NOACTIVATE As Integer = &H10

    ''' <summary>
    ''' The HTML last given to ShowHtml, kept also where the browser has no engine to show it.
    ''' </summary>
    Public ReadOnly Property Html() As String
        Get
            Return mHtml
        End Get
    End Property
    Private mHtml As String = ""

    Public Sub ShowHtml(ByVal Html As String, ByVal Loc As Point)
        mHtml = Html
        Try
            ' Any failure in this sequence, for example Document still being Nothing, is
            ' swallowed. It is only reported while a debugger is attached, so otherwise the
            ' previous content stays on screen without notice.
            WebBrowser1.Navigate("about:blank")
            ' OpenNew(False) starts an empty document, so Write replaces the old text instead of
            ' appending to it.
            WebBrowser1.Document.OpenNew(False)
            WebBrowser1.Document.Write(Html)
            WebBrowser1.Refresh()
        Catch ex As Exception
            If Debugger.IsAttached Then MessageBox.Show("Src: Show" & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Defaults to False, so the window stays up on focus loss until a caller sets this.
    ''' </summary>
    Private mCloseOnDeactivation As Boolean
    Public Property CloseOnDeactivation() As Boolean
        Get
            Return mCloseOnDeactivation
        End Get
        Set(ByVal value As Boolean)
            mCloseOnDeactivation = value
        End Set
    End Property

    ''' <summary>
    ''' Only clicks on the form's own surface raise this. Clicks inside the browser or button do not
    ''' bubble up here.
    ''' </summary>
    Private Sub frmInfo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Deactivate also fires when the owner window takes focus. Hiding keeps the HTML, so a later
    ''' Show redisplays it unchanged.
    ''' </summary>
    Private Sub frmInfo_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        If CloseOnDeactivation Then Me.Hide()
    End Sub

    ''' <summary>
    ''' Only a close by the user is turned into a hide, so the instance and its content survive for
    ''' the next Show. Closes for other reasons, such as application exit, owner closing or Windows
    ''' shutdown, still go through and dispose the form.
    ''' </summary>
    Private Sub frmInfo_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' ButtonOK is both AcceptButton and CancelButton, so Enter and Esc also end here.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Me.Hide()
    End Sub

End Class

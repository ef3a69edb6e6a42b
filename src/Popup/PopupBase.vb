Namespace Popup
    ''' <summary>
    ''' A drop-down that holds one control, its Content, filling the drop-down. Derived popups set
    ''' Content once their own controls exist and are shown with Show(control, point) like any
    ''' ToolStripDropDown.
    ''' </summary>
    Public Class PopupBase
        Inherits System.Windows.Forms.ToolStripDropDown

        Private m_Content As Control
        Private m_ContentHost As ToolStripControlHost
        Private m_AcceptAlt As Boolean

        Public Sub New()
            MyBase.New()
            ' The size is the one given by the designer or the host, not worked out from the item.
            Me.AutoSize = False
            Me.Margin = Padding.Empty
            Me.Padding = Padding.Empty
        End Sub

        ''' <summary>
        ''' The control shown in the drop-down. Setting it replaces the control shown before; the
        ''' old control is taken out but not disposed.
        ''' </summary>
        Public Property Content() As Control
            Get
                Return m_Content
            End Get
            Set(ByVal value As Control)
                If m_ContentHost IsNot Nothing Then
                    Me.Items.Remove(m_ContentHost)
                    m_ContentHost = Nothing
                End If
                m_Content = value
                If value IsNot Nothing Then
                    m_ContentHost = New ToolStripControlHost(value)
                    m_ContentHost.AutoSize = False
                    m_ContentHost.Margin = Padding.Empty
                    m_ContentHost.Padding = Padding.Empty
                    Me.Items.Add(m_ContentHost)
                    FitContent()
                End If
            End Set
        End Property

        ''' <summary>
        ''' True: Alt and Alt+key go to the content (for its mnemonics) and do not close the
        ''' drop-down; Alt+F4 still closes it. False: the drop-down closes on Alt, as usual.
        ''' </summary>
        Public Property AcceptAlt() As Boolean
            Get
                Return m_AcceptAlt
            End Get
            Set(ByVal value As Boolean)
                m_AcceptAlt = value
            End Set
        End Property

        Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
            If m_AcceptAlt AndAlso (keyData And Keys.Alt) = Keys.Alt Then
                If (keyData And Keys.KeyCode) = Keys.F4 Then
                    Me.Close(ToolStripDropDownCloseReason.Keyboard)
                    Return True
                End If
                Return False
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
            MyBase.OnSizeChanged(e)
            FitContent()
        End Sub

        ''' <summary>
        ''' The content takes the whole inside of the drop-down.
        ''' </summary>
        Private Sub FitContent()
            If m_ContentHost Is Nothing Then Return
            Dim inner As Size = Me.Size - Me.Padding.Size
            If inner.Width > 0 AndAlso inner.Height > 0 Then
                m_ContentHost.Size = inner
                ' Mono's host sizes the content but places it for its old size, off the top of a
                ' larger drop-down; Windows Forms gives the content the host's bounds.
                m_Content.Bounds = m_ContentHost.Bounds
            End If
        End Sub
    End Class
End Namespace

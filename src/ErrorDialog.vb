''' <summary>
''' Shows validation results as rows in a virtual-mode details ListView inside a modal dialog.
''' Callers normally use ShowErrorDialog, which creates the dialog, fills the region, message and
''' count labels, assigns the list and shows it modally. Assigning ErrorsList sets VirtualListSize,
''' after which the ListView requests each row on demand through RetrieveVirtualItem. Column widths
''' are held fixed by cancelling user resizes, and the last column is re-fitted whenever the
''' ListView resizes. OK and Cancel close the dialog with the matching DialogResult.
''' </summary>
Public Class ErrorDialog

    Private FormShown As Boolean = False
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call InitializeForm()
    End Sub

    Private Sub InitializeForm()
        ' The result starts as None, and only the two button handlers set OK or Cancel before
        ' closing.
        DialogResult = Windows.Forms.DialogResult.None

        AddHandler Me.Shown, AddressOf ErrorDialog_Shown

        AddHandler OK_Button.Click, AddressOf OK_Button_Click
        AddHandler Cancel_Button.Click, AddressOf Cancel_Button_Click

        With ListView1
            ' In virtual mode the ListView stores no items itself, and the size stays 0 until
            ' ErrorsList is assigned, so no rows are requested before then.
            .VirtualMode = True
            .VirtualListSize = 0
            AddHandler .RetrieveVirtualItem, AddressOf ListView1_RetrieveVirtualItem
            AddHandler .ColumnWidthChanging, AddressOf ListView1_ColumnWidthChanging
            AddHandler .Resize, AddressOf ListView1_Resize
            .View = System.Windows.Forms.View.Details
            .FullRowSelect = True
            .GridLines = True
            .ShowItemToolTips = True
            .BorderStyle = BorderStyle.FixedSingle

            ' The narrow first column carries only the state image picked in RetrieveVirtualItem;
            ' a width of -2 sizes the other columns to their header text, and lets the last column
            ' fill the remaining width.
            .Columns.Add(" ", 20, HorizontalAlignment.Center)
            .Columns.Add("#", -2, HorizontalAlignment.Left)
            .Columns.Add("Error Source", -2, HorizontalAlignment.Left)
            .Columns.Add("Error Message", -2, HorizontalAlignment.Left)
        End With
    End Sub

    Private Sub ErrorDialog_Shown(sender As Object, e As System.EventArgs)
        FormShown = True
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private m_ErrorList As List(Of clsValidateInfo)
    Public Property ErrorsList() As List(Of clsValidateInfo)
        Get
            Return m_ErrorList
        End Get
        Set(ByVal value As List(Of clsValidateInfo))
            ' Assigning Nothing empties the view. Adding to or removing from the list later does
            ' not change the row count; only reassigning through this setter does.
            m_ErrorList = value
            If m_ErrorList IsNot Nothing Then
                ListView1.VirtualListSize = m_ErrorList.Count
            Else
                ListView1.VirtualListSize = 0
            End If

        End Set
    End Property

    Public Property ErrorPart() As String
        Get
            Return LabelErrorPart.Text
        End Get
        Set(ByVal value As String)
            LabelErrorPart.Text = value
        End Set
    End Property

    Public Property ErrorMessage() As String
        Get
            Return LabelErrorMessage.Text
        End Get
        Set(ByVal value As String)
            LabelErrorMessage.Text = value
        End Set
    End Property

    Public Property ErrorCount() As String
        Get
            Return LabelErrCount.Text
        End Get
        Set(ByVal value As String)
            LabelErrCount.Text = value
        End Set
    End Property

    Friend Shared Function ShowErrorDialog(ByVal ErrorList As List(Of clsValidateInfo), ByVal ErrorRegion As String, Optional ByVal ErrorMessage As String = "Validation failed, please fix the following errors") As System.Windows.Forms.DialogResult
        Dim r As System.Windows.Forms.DialogResult

        Try
            Using errDlg As New ErrorDialog
            errDlg.ErrorPart = ErrorRegion
            errDlg.ErrorMessage = ErrorMessage
            errDlg.ErrorsList = ErrorList

            ' ErrorList is dereferenced here, so a Nothing list throws, and the Catch turns that
            ' into a message box and a None result.
            errDlg.ErrorCount = CStr(ErrorList.Count)
            ' ShowDialog blocks until OK or Cancel closes the form, then Using disposes it, so
            ' only the result value reaches the caller.
            r = errDlg.ShowDialog()
            End Using
        Catch ex As Exception
            MessageBox.Show("ErrorDialog " & ex.Message)
            r = DialogResult.None
        End Try

        Return r
    End Function


    Private Sub ListView1_RetrieveVirtualItem(ByVal sender As Object, ByVal e As System.Windows.Forms.RetrieveVirtualItemEventArgs)

        Try
            ' Indices outside the current list leave e.Item unset.
            If e.ItemIndex < 0 OrElse e.ItemIndex >= ErrorsList.Count Then Return

            'Override for ImageIndex
            Dim lstItem As ListViewItem
            ' Image index 0 marks entries whose ResultType is Error, and index 1 marks every other
            ' type.
            If ErrorsList(e.ItemIndex).ResultType = ValidationResultType.Error Then
                lstItem = New ListViewItem("", 0)
            Else
                lstItem = New ListViewItem("", 1)
            End If

            'Other subitem
            lstItem.SubItems.Add(CStr(e.ItemIndex + 1))
            lstItem.SubItems.Add(ErrorsList(e.ItemIndex).Source)
            lstItem.SubItems.Add(ErrorsList(e.ItemIndex).Message)

            With lstItem
                .IndentCount = 0
                .UseItemStyleForSubItems = True
            End With
            e.Item = lstItem
        Catch ex As Exception
            MessageBox.Show("RetrieveList  " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Every attempt to drag a column border is cancelled, which keeps the image column at 20 and
    ''' the others auto-sized.
    ''' </summary>
    Private Sub ListView1_ColumnWidthChanging(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnWidthChangingEventArgs)
        Select Case e.ColumnIndex
            Case 0
                e.NewWidth = 20
                e.Cancel = True
            Case Else
                e.NewWidth = -2
                e.Cancel = True
        End Select
    End Sub

    ''' <summary>
    ''' Re-applies -2 to the last column so that it stretches to the new width of the ListView.
    ''' </summary>
    Private Sub ListView1_Resize(ByVal sender As Object, e As System.EventArgs)
        If (Me.ListView1.View = View.Details AndAlso Me.ListView1.Columns.Count > 0) Then
            Me.ListView1.Columns(Me.ListView1.Columns.Count - 1).Width = -2
        End If
    End Sub
End Class

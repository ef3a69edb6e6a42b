''' <summary>
''' Edits a clsOnePersionCompanyInfo through data binding; the caller reads OnePersionInfo after the
''' dialog closes. The constructor points BSrc at that object. It binds each combo's item list and
''' chosen text, the reply labels, and read-only description labels. It also shows the aggregate
''' question's four controls only while IsOnePersonCompany is true. Each combo selection is written
''' back at once by cmb_SelectedIndexChanged, so the object reflects the choice before OK is
''' pressed. OK closes with DialogResult.OK only when the object's Validate returns blank text.
''' </summary>
Public Class DialogOnePersonCompany

    Private _OnePersionInfo As New clsOnePersionCompanyInfo
    Public ReadOnly Property OnePersionInfo() As clsOnePersionCompanyInfo
        Get
            Return _OnePersionInfo
        End Get
    End Property

    ''' <summary>
    ''' Single binding source shared by every binding below, so all controls track the same info
    ''' instance.
    ''' </summary>
    Private BSrc As New BindingSource

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim msg As String
        msg = Me.OnePersionInfo.Validate

        ' Whitespace-only text counts as no errors.
        If msg.Trim.Equals(String.Empty) Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            ' The dialog stays open whichever message-box button is pressed, because the result is
            ' not read.
            MessageBox.Show(msg, "Errors", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
        End If

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub DialogOnePersonCompany_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Try

            BSrc.DataSource = Me.OnePersionInfo

            Dim bind1 As New Binding("DataSource", BSrc, "IsOnePersonCompanyList", False, DataSourceUpdateMode.OnPropertyChanged)
            Me.cmbOnePerson.DataBindings.Add(bind1)
            ' Formatting is enabled and updates happen on property change, so the chosen answer
            ' flows into OnePersonCompanyItem as the text changes.
            bind1 = New Binding("Text", BSrc, "OnePersonCompanyItem", True, DataSourceUpdateMode.OnPropertyChanged)
            Me.cmbOnePerson.DataBindings.Add(bind1)

            ' These reply labels use the default update mode and only display the object's text.
            bind1 = New Binding("Text", BSrc, "OnePersionCheckBoxText")
            Me.lblReplyOnePerson.DataBindings.Add(bind1)

            bind1 = New Binding("DataSource", BSrc, "IsPrevAggregateGt50LacList", False, DataSourceUpdateMode.OnPropertyChanged)
            Me.cmbAggregate.DataBindings.Add(bind1)
            bind1 = New Binding("Text", BSrc, "PrevAggregateGt50LacItem", True, DataSourceUpdateMode.OnPropertyChanged)
            Me.cmbAggregate.DataBindings.Add(bind1)

            bind1 = New Binding("Text", BSrc, "AggregateCheckBoxText")
            Me.lblReplyAggregate.DataBindings.Add(bind1)

            ' A Binding belongs to one control, so each of the four controls gets its own instance
            ' over the same IsOnePersonCompany value.
            bind1 = New Binding("Visible", BSrc, "IsOnePersonCompany", False, DataSourceUpdateMode.OnPropertyChanged)
            Me.lblAggregate.DataBindings.Add(bind1)
            bind1 = New Binding("Visible", BSrc, "IsOnePersonCompany", False, DataSourceUpdateMode.OnPropertyChanged)
            Me.cmbAggregate.DataBindings.Add(bind1)
            bind1 = New Binding("Visible", BSrc, "IsOnePersonCompany", False, DataSourceUpdateMode.OnPropertyChanged)
            Me.lblReplyAggregateLabel.DataBindings.Add(bind1)
            bind1 = New Binding("Visible", BSrc, "IsOnePersonCompany", False, DataSourceUpdateMode.OnPropertyChanged)
            Me.lblReplyAggregate.DataBindings.Add(bind1)

            bind1 = New Binding("Text", BSrc, "Constitution", False, DataSourceUpdateMode.OnPropertyChanged)
            Me.lblConstitution.DataBindings.Add(bind1)

            bind1 = New Binding("Text", BSrc, "FinancialYear", False, DataSourceUpdateMode.OnPropertyChanged)
            Me.lblFinancialYear.DataBindings.Add(bind1)

            bind1 = New Binding("Text", BSrc, "AssesseeName", False, DataSourceUpdateMode.OnPropertyChanged)
            Me.lblAssessee.DataBindings.Add(bind1)

        Catch ex As Exception
            If System.Diagnostics.Debugger.IsAttached Then
                ' With a debugger attached, the stack trace is shown as well. Otherwise only a
                ' short warning appears, and the form still opens with whichever bindings were
                ' added before the failure.
                MessageBox.Show(String.Format("Error on {1}{0}Msg{2}{0}{0}{3}", _
                Environment.NewLine, "DialogOnePersonCompany_Load", ex.Message, ex.StackTrace))
            Else
                MessageBox.Show("Dialog One PersonCompany Load " & Environment.NewLine & ex.Message, "Abnormal Case", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Under Mono the Text binding of a drop-down list is not written back by itself: the answer
    ''' is written to OnePersionInfo as it is chosen.
    ''' </summary>
    Private Sub cmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbOnePerson.SelectedIndexChanged, cmbAggregate.SelectedIndexChanged
        ' DataBindings("Text") yields Nothing when the sender has no Text binding, hence the check
        ' before pushing the value.
        Dim bind1 As Binding = CType(sender, ComboBox).DataBindings("Text")
        If bind1 IsNot Nothing Then bind1.WriteValue()
    End Sub

    Private Sub lblAssesseeLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAssesseeLabel.Click

    End Sub
End Class

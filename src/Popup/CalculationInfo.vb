''' <summary>
''' What the return works out before the e-filing XML is made: the payables of the current service
''' and the totals of Part G. It follows the return screen's binding sources, so the service shown
''' is the one current there; the figures are read again each time it is shown.
''' </summary>
Public Class CalculationInfo
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Raised by the close label. The host closes the popup; the control does not hide itself.
    ''' </summary>
    Public Event CloseButtonClicked(ByVal sender As Object, ByVal e As FormClosingEventArgs)

    Private WithEvents lblClose As Label
    Private lblText As Label
    Private tlpFigures As TableLayoutPanel
    Private m_ServicePartBindSource As BindingSource
    Private m_PartGBindSource As BindingSource
    Private m_ServiceLabels As New List(Of Label)
    Private m_PartGLabels As New List(Of Label)

    ''' <summary>
    ''' Caption and clsServicePart member of each service line.
    ''' </summary>
    Private Shared ReadOnly ServiceLines As String(,) = { _
        {"Service", "ServiceName"}, _
        {"Service tax payable", "ServiceTaxPayableTotal"}, _
        {"Education cess payable", "EduCessPayableTotal"}, _
        {"Sec. && Higher Edu. cess payable", "SHECessPayableTotal"}, _
        {"Swachh Bharat cess payable", "SwachhCessPayableTotal"}, _
        {"Krishi Kalyan cess payable", "KrishiCessPayableTotal"}}

    ''' <summary>
    ''' Caption and clsPartG member of each Part G line.
    ''' </summary>
    Private Shared ReadOnly PartGLines As String(,) = { _
        {"G1 Arrears of tax paid in cash", "G1_Total"}, _
        {"G8 Interest paid", "G8_Total"}, _
        {"G9 Penalty paid", "G9_Total"}, _
        {"G10 Late fee paid", "G10_Total"}, _
        {"G12 Total of Part G", "G12_Total"}}

    Public Sub New()
        Me.SuspendLayout()
        lblText = New Label With {.Text = "Calculation info", .Dock = DockStyle.Fill, .BackColor = Color.SteelBlue, _
                                  .ForeColor = Color.White, .Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold), _
                                  .TextAlign = ContentAlignment.MiddleLeft, .Margin = Padding.Empty}
        lblClose = New Label With {.Text = "X", .Dock = DockStyle.Fill, .BackColor = Color.SteelBlue, .ForeColor = Color.White, _
                                   .TextAlign = ContentAlignment.MiddleCenter, .Margin = Padding.Empty, .Cursor = Cursors.Hand}
        tlpFigures = New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 2, .AutoScroll = True}
        tlpFigures.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        tlpFigures.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 20.0!))
        tlpFigures.Controls.Add(lblText, 0, 0)
        tlpFigures.Controls.Add(lblClose, 1, 0)
        tlpFigures.RowStyles.Add(New RowStyle(SizeType.Absolute, 20.0!))
        AddLines(ServiceLines, m_ServiceLabels)
        AddLines(PartGLines, m_PartGLabels)
        Me.Controls.Add(tlpFigures)
        Me.Name = "CalculationInfo"
        Me.Size = New Size(312, 271)
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' One row per line: the caption and, below it on the right, the label that shows the figure.
    ''' </summary>
    Private Sub AddLines(ByVal Lines As String(,), ByVal FigureLabels As List(Of Label))
        For i As Integer = 0 To Lines.GetUpperBound(0)
            Dim row As New TableLayoutPanel With {.ColumnCount = 2, .RowCount = 1, .Dock = DockStyle.Top, .AutoSize = True, .Margin = Padding.Empty}
            row.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 55.0!))
            row.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 45.0!))
            row.Controls.Add(New Label With {.Text = Lines(i, 0), .AutoSize = True, .Anchor = AnchorStyles.Left}, 0, 0)
            Dim figure As New Label With {.Name = Lines(i, 1), .AutoSize = True, .Anchor = AnchorStyles.Right, .TextAlign = ContentAlignment.MiddleRight}
            row.Controls.Add(figure, 1, 0)
            FigureLabels.Add(figure)
            tlpFigures.SetColumnSpan(row, 2)
            tlpFigures.Controls.Add(row, 0, tlpFigures.Controls.Count - 1)
        Next
    End Sub

    ''' <summary>
    ''' The return screen's source of service parts; its current item is the service shown.
    ''' </summary>
    Public Property ServicePartBindSource() As BindingSource
        Get
            Return m_ServicePartBindSource
        End Get
        Set(ByVal value As BindingSource)
            m_ServicePartBindSource = value
            BindLabels(m_ServiceLabels, value)
        End Set
    End Property

    ''' <summary>
    ''' The return screen's source of Part G.
    ''' </summary>
    Public Property PartGBindSource() As BindingSource
        Get
            Return m_PartGBindSource
        End Get
        Set(ByVal value As BindingSource)
            m_PartGBindSource = value
            BindLabels(m_PartGLabels, value)
        End Set
    End Property

    ''' <summary>
    ''' Each figure label shows the member named by its Name, amounts as whole rupees.
    ''' </summary>
    Private Sub BindLabels(ByVal FigureLabels As List(Of Label), ByVal Source As BindingSource)
        For Each figure As Label In FigureLabels
            figure.DataBindings.Clear()
            If Source IsNot Nothing Then
                Dim b As New Binding("Text", Source, figure.Name, True, DataSourceUpdateMode.Never)
                AddHandler b.Format, AddressOf AmountToText
                figure.DataBindings.Add(b)
            End If
        Next
    End Sub

    Private Sub AmountToText(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If TypeOf e.Value Is Double Then e.Value = CDbl(e.Value).ToString("#,##0")
    End Sub

    ''' <summary>
    ''' The totals are worked out again just before the popup opens, and not all of them tell their
    ''' change, so each showing reads every figure again.
    ''' </summary>
    Private Sub CalculationInfo_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Return
        For Each figure As Label In m_ServiceLabels.Concat(m_PartGLabels)
            For Each b As Binding In figure.DataBindings
                b.ReadValue()
            Next
        Next
    End Sub

    Private Sub lblClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblClose.Click
        RaiseEvent CloseButtonClicked(Me, New FormClosingEventArgs(CloseReason.UserClosing, False))
    End Sub

End Class

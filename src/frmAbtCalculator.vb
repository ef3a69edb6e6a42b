' Declares the controls and window message constants of a Windows Forms calculator form, plus the
' designer's Dispose override that releases its component container. The declarations cover B2
' gross, abatement and exemption text boxes with their totals, error grids, rule labels, link
' labels, and mask panels for sections B1 and B2. Because the fields are WithEvents, handlers
' bound with Handles clauses follow whichever control instance each field holds.
Imports System.Data.SqlServerCe


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAbtCalculator
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base disposal run even if disposing the container throws.
        Try
            ' The container is disposed only on an explicit Dispose (disposing True) and only if
            ' it was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Base disposal always runs, releasing the form's window handle and child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The abatement (Abt) and exemption (Exc) sets use suffixes 0 to 5. They and the gross set
    ''' each also have a _Total box.
    ''' </summary>
    Friend WithEvents txtGrossB2_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtGrossB2_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtGrossB2_4 As System.Windows.Forms.TextBox
    Friend WithEvents txtGrossB2_5 As System.Windows.Forms.TextBox
    Friend WithEvents lblTotalB2 As System.Windows.Forms.Label
    Friend WithEvents txtGrossB2_Total As System.Windows.Forms.TextBox
    Friend WithEvents txtAbtB2_0 As System.Windows.Forms.TextBox
    Friend WithEvents txtAbtB2_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAbtB2_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAbtB2_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAbtB2_4 As System.Windows.Forms.TextBox
    Friend WithEvents txtAbtB2_5 As System.Windows.Forms.TextBox
    Friend WithEvents txtAbtB2_Total As System.Windows.Forms.TextBox
    Friend WithEvents LabelB2Rule1 As System.Windows.Forms.Label
    Friend WithEvents MyLinkLabelAbatementInfoB2 As EvsaTia.MyLinkLabel
    Friend WithEvents LinkLabelFillAbtB2 As System.Windows.Forms.LinkLabel
    Friend WithEvents MyLinkLabelReverseChargeB2 As EvsaTia.MyLinkLabel
    Friend WithEvents LabelB2Rule2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabelFillExcB2 As System.Windows.Forms.LinkLabel
    Friend WithEvents txtExcB2_0 As System.Windows.Forms.TextBox
    Friend WithEvents txtExcB2_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtExcB2_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtExcB2_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtExcB2_4 As System.Windows.Forms.TextBox
    Friend WithEvents txtExcB2_5 As System.Windows.Forms.TextBox
    Friend WithEvents txtExcB2_Total As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Abatement and exemption errors for B2 are listed in separate grids.
    ''' </summary>
    Friend WithEvents DGVAbateErrorsB2 As System.Windows.Forms.DataGridView
    Friend WithEvents DGVExcemptionErrorsB2 As System.Windows.Forms.DataGridView
    Friend WithEvents InfoButton As System.Windows.Forms.Button
    Friend WithEvents ToolTipInfo As System.Windows.Forms.ToolTip
    Friend WithEvents LabelSelectService As System.Windows.Forms.Label
    Friend WithEvents LabelB1NoAbateRowsError As System.Windows.Forms.Label
    ''' <summary>
    ''' B1 and B2 each have a mask panel with its own label and link label.
    ''' </summary>
    Friend WithEvents PanelB1Mask As System.Windows.Forms.Panel
    Friend WithEvents LinkLabelB1Mask As System.Windows.Forms.LinkLabel
    Friend WithEvents LabelB1Mask As System.Windows.Forms.Label
    Friend WithEvents PanelB2Mask As System.Windows.Forms.Panel
    Friend WithEvents LabelB2Mask As System.Windows.Forms.Label
    Friend WithEvents LinkLabelB2Mask As System.Windows.Forms.LinkLabel
    Friend WithEvents LabelB1NoExcRowsError As System.Windows.Forms.Label
    Friend WithEvents LabelB2NoAbateRowsError As System.Windows.Forms.Label
    Friend WithEvents LabelB2NoExcRowsError As System.Windows.Forms.Label

    ''' <summary>
    ''' These are standard Win32 message numbers: non-client mouse down and up (161, 160), moving
    ''' (534), and size (5).
    ''' </summary>
    Const WM_NCLBUTTONDOWN As Long = 161
    Const WM_NCLBUTTONUP As Long = 160&
    Const WM_MOVING As Long = 534
    Const WM_SIZE As Long = 5

End Class

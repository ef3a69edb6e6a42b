' Collapses or restores whole value columns of the form's sheet layout, driven by six column flags
' and an optional total flag. For each flag the code visits a fixed set of TableLayoutPanel
' instances in the same order. In each panel it forces one column style to absolute sizing, gives
' that column either the width of a reference cell from the same column or a tiny collapse width,
' and then sets Visible on the column's header label and cell controls to the flag. Columns are
' never removed, so every column index keeps its meaning across repeated calls. The function
' returns True when every step ran, and False after an error has been shown in a message box.
Partial Class frmST3Return
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each Boolean governs one value column across all panels. A control's trailing suffix _0 to
    ''' _5 ties it to First through Sixth, and a _total or _Total suffix ties it to Total. The flags
    ''' are independent, so any combination is accepted, including all False, which collapses every
    ''' value column. Total is optional and defaults to True, so a caller that passes only six flags
    ''' keeps the total column shown. Every width and Visible value touched here is written outright
    ''' rather than toggled, so each call fully overrides the previous one for the cells it lists.
    ''' </summary>
    Private Function _showHideSheetColumns(ByVal First As Boolean, ByVal Second As Boolean, ByVal Third As Boolean, ByVal Fourth As Boolean, ByVal Fifth As Boolean, ByVal Sixth As Boolean, Optional ByVal Total As Boolean = True) As Boolean
        Try
            ' Collapse width in pixels, used only for hidden columns of TableLayoutPanelB1 and
            ' TlbB2. With two pixels instead of zero, a thin sliver of a hidden column stays in
            ' those two panels, while every other panel below collapses a hidden column to
            ' nothing.
            Const _labWidth As Integer = 2             ' px
            Dim _ctrlWidth As Integer
            Dim _ctrlNumWidth As Integer
            '***************************************************************************************************************************************
            '                               SHEET - ________________
            '***************************************************************************************************************************************

            '[1] TableLayoutPanelB1  --> col 1 = label size; col 2 = ntbB1_1_0.width; col 3 = ntbB1_1_1.width; etc...
            _ctrlWidth = _labWidth
            ' _ctrlWidth (2) and _ctrlNumWidth (0) are set once here and never change afterwards.
            ' Every Else branch below picks one of them: the B1 and TlbB2 blocks use _ctrlWidth,
            ' and all other panels use _ctrlNumWidth. Both are Integers assigned to the Single
            ' Width of a ColumnStyle, which widens without loss.
            _ctrlNumWidth = 0
            ' Col [1]
            TableLayoutPanelB1.ColumnStyles(1).SizeType = SizeType.Absolute
            ' ColumnStyles is zero-based, so index 1 is the column right after index 0, and this
            ' method never touches index 0 in this panel. The line above forces SizeType to
            ' Absolute because only then is Width read as pixels; under Percent it would be a
            ' share of the free space, and under AutoSize it would be ignored. Example: with First
            ' True and ntbB1_1_0 80 px wide, the column becomes 80 px; with First False it becomes
            ' 2 px.
            If First Then
                TableLayoutPanelB1.ColumnStyles(1).Width = ntbB1_1_0.Width
            Else
                TableLayoutPanelB1.ColumnStyles(1).Width = _ctrlWidth
            End If

            ' The width is chosen before any Visible changes, so a column that is being shown
            ' again is measured from ntbB1_1_0 as it stands at this moment. The header label and
            ' the cells share one flag, so a heading never sits over an empty column and cells
            ' never appear without their heading.
            lblFirst.Visible = First
            ntbB1_1_0.Visible = First
            ntbB1_2_0.Visible = First
            ntbB1_3_0.Visible = First
            ntbB1_4_0.Visible = First
            ntbB1_5_0.Visible = First
            ntbB1_6_0.Visible = First
            ntbB1_7_0.Visible = First
            ntbB1_8_0.Visible = First
            ntbB1_9_0.Visible = First
            ntbB1_10_0.Visible = First
            ntbB1_11_0.Visible = First
            ntbB1_12_0.Visible = First
            ntbB1_13_0.Visible = First
            ntbB1_14_0.Visible = First
            ' The row numbers jump from 14 to 17 in this list. Any cells numbered 15 or 16 in this
            ' column are not touched and keep the visibility they had before the call. The same
            ' gap recurs in every B1 and TlbB2 list below, for each flag including Total.
            ntbB1_17_0.Visible = First
            ntbB1_18_0.Visible = First
            ntbB1_19_0.Visible = First
            ntbB1_20_0.Visible = First
            ntbB1_21_0.Visible = First
            ntbB1_22_0.Visible = First
            ntbB1_23_0.Visible = First
            ntbB1_24_0.Visible = First
            ntbB1_25_0.Visible = First
            ntbB1_26_0.Visible = First
            ntbB1_27_0.Visible = First
            ' Col [1]
            TlbB2.ColumnStyles(1).SizeType = SizeType.Absolute
            ' TlbB2 follows TableLayoutPanelB1 exactly: same column index and the same two-pixel
            ' collapse from _ctrlWidth, so with First False both panels have their index-1 column
            ' at 2 px. Its shown width comes from its own first cell, ntbB2_1_0, so the two panels
            ' can differ when their cells are sized differently.
            If First Then
                TlbB2.ColumnStyles(1).Width = ntbB2_1_0.Width
            Else
                TlbB2.ColumnStyles(1).Width = _ctrlWidth
            End If

            lblFirstB2.Visible = First
            ntbB2_1_0.Visible = First
            ntbB2_2_0.Visible = First
            ntbB2_3_0.Visible = First
            ntbB2_4_0.Visible = First
            ntbB2_5_0.Visible = First
            ntbB2_6_0.Visible = First
            ntbB2_7_0.Visible = First
            ntbB2_8_0.Visible = First
            ntbB2_9_0.Visible = First
            ntbB2_10_0.Visible = First
            ntbB2_11_0.Visible = First
            ntbB2_12_0.Visible = First
            ntbB2_13_0.Visible = First
            ntbB2_14_0.Visible = First
            ntbB2_17_0.Visible = First
            ntbB2_18_0.Visible = First
            ntbB2_19_0.Visible = First
            ntbB2_20_0.Visible = First
            ntbB2_21_0.Visible = First
            ntbB2_22_0.Visible = First
            ntbB2_23_0.Visible = First
            ntbB2_24_0.Visible = First
            ntbB2_25_0.Visible = First
            ntbB2_26_0.Visible = First
            ntbB2_27_0.Visible = First
            '[2] TableLayoutPanelC --> col 1 = label size; col 2 = ntbC1_0.width; col 3 = ntbC1_1.width; etc...
            TableLayoutPanelC.ColumnStyles(1).SizeType = SizeType.Absolute
            ' From this panel onward a hidden column is collapsed to _ctrlNumWidth, which is 0, so
            ' the column takes no space at all. Example: First False gives
            ' TableLayoutPanelC.ColumnStyles(1).Width = 0, while B1 and TlbB2 above keep 2 px for
            ' the same column.
            If First Then
                TableLayoutPanelC.ColumnStyles(1).Width = ntbC1_0.Width
            Else
                TableLayoutPanelC.ColumnStyles(1).Width = _ctrlNumWidth
            End If

            ' The names here vary in shape (ntbC1_0, ntbC1_1_0, ntbC1_2_0, ntbC2_0, ntbC3_0), but
            ' all five end in _0, and that trailing suffix is what places each one under the First
            ' flag.
            lblFirstC.Visible = First
            ntbC1_0.Visible = First
            ntbC1_1_0.Visible = First
            ntbC1_2_0.Visible = First
            ntbC2_0.Visible = First
            ntbC3_0.Visible = First
            '[3] TableLayoutPanelDEF  --> col 1 = label size; col 2 = ntbD1_0.width; col 3 = ntbD1_1.width; etc...
            TableLayoutPanelDEF.ColumnStyles(1).SizeType = SizeType.Absolute
            ' Only one column style is set for this whole group, and it is sized from ntbD1_0. The
            ' D cells listed next and the DA, E and F cells after them are shown or hidden with
            ' the flag, but none of them supplies a width.
            If First Then
                TableLayoutPanelDEF.ColumnStyles(1).Width = ntbD1_0.Width
            Else
                TableLayoutPanelDEF.ColumnStyles(1).Width = _ctrlNumWidth
            End If

            lblFirstD.Visible = First
            ntbD1_0.Visible = First
            ntbD2_0.Visible = First
            ntbD3_0.Visible = First
            ntbD4_0.Visible = First
            ntbD5_0.Visible = First
            ntbD6_0.Visible = First
            ntbD7_0.Visible = First
            ntbD8_0.Visible = First
            ' TableLayoutPanelDEF
            ntbDA1_0.Visible = First
            ntbDA2_0.Visible = First
            ntbDA3_0.Visible = First
            ntbDA4_0.Visible = First
            ntbDA4_1_0.Visible = First
            ntbDA5_0.Visible = First
            ntbDA6_0.Visible = First
            ntbE1_0.Visible = First
            ntbE2_0.Visible = First
            ntbE3_0.Visible = First
            ntbE4_0.Visible = First
            ntbE5_0.Visible = First
            ntbE6_0.Visible = First
            ntbE7_0.Visible = First
            ntbE8_0.Visible = First
            ntbF1_0.Visible = First
            ntbF2_0.Visible = First
            ntbF3_0.Visible = First
            ntbF4_0.Visible = First
            ntbF5_0.Visible = First
            ntbF6_0.Visible = First
            ntbF7_0.Visible = First
            ntbF8_0.Visible = First
            '[4] TableLayoutPanelG  --> col 1 = label size; col 2 = ntbG1_0.width; col 3 = ntbG1_1.width; etc...
            TableLayoutPanelG.ColumnStyles(1).SizeType = SizeType.Absolute
            ' TableLayoutPanelG uses the same mapping as C and DEF: First at index 1, collapse to
            ' 0 px. Its reference cell is ntbG1_0, so the shown width follows that control's
            ' current Width.
            If First Then
                TableLayoutPanelG.ColumnStyles(1).Width = ntbG1_0.Width
            Else
                TableLayoutPanelG.ColumnStyles(1).Width = _ctrlNumWidth
            End If

            ' The G list runs from ntbG1_0 to ntbG21_0 without skipped numbers, unlike the B1 and
            ' TlbB2 lists that jump from 14 to 17.
            lblFirstG.Visible = First
            ntbG1_0.Visible = First
            ntbG2_0.Visible = First
            ntbG3_0.Visible = First
            ntbG4_0.Visible = First
            ntbG5_0.Visible = First
            ntbG6_0.Visible = First
            ntbG7_0.Visible = First
            ntbG8_0.Visible = First
            ntbG9_0.Visible = First
            ntbG10_0.Visible = First
            ntbG11_0.Visible = First
            ntbG12_0.Visible = First
            ntbG13_0.Visible = First
            ntbG14_0.Visible = First
            ntbG15_0.Visible = First
            ntbG16_0.Visible = First
            ntbG17_0.Visible = First
            ntbG18_0.Visible = First
            ntbG19_0.Visible = First
            ntbG20_0.Visible = First
            ntbG21_0.Visible = First
            '[5] TableLayoutPanelI --> col 1 = label size & col[2]; col 3 = ntb12_1_0.width; col 4 = ntb12_1_1.width; etc...
            TableLayoutPanelI.ColumnStyles(2).SizeType = SizeType.Absolute
            ' TableLayoutPanelI is shifted by one: indexes 0 and 1 are both left alone, so First
            ' maps to index 2, and each later flag sits one index higher than in the other panels,
            ' up to Sixth at index 7. Example: with First True and ntb12_1_0 at 80 px,
            ' ColumnStyles(2).Width becomes 80; with First False it becomes 0. This method sets no
            ' Total column on this panel.
            If First Then
                TableLayoutPanelI.ColumnStyles(2).Width = ntb12_1_0.Width
            Else
                TableLayoutPanelI.ColumnStyles(2).Width = _ctrlNumWidth
            End If

            ' The header label, the ntb12_n rows and the ntb1, ntb2, ntb3 and ntb4 families all
            ' share the First flag and the single width decided just above; the ntb3 rows run 1 to
            ' 9 and the ntb2 rows 1 to 7.
            lblFirstI.Visible = First
            ntb12_1_0.Visible = First
            ntb12_2_0.Visible = First
            ntb12_3_0.Visible = First
            ntb12_4_0.Visible = First
            ntb12_5_0.Visible = First
            ntb1_1_0.Visible = First
            ntb2_1_0.Visible = First
            ntb2_2_0.Visible = First
            ntb2_3_0.Visible = First
            ntb2_4_0.Visible = First
            ntb2_5_0.Visible = First
            ntb2_6_0.Visible = First
            ntb2_7_0.Visible = First
            ntb3_1_0.Visible = First
            ntb3_2_0.Visible = First
            ntb3_3_0.Visible = First
            ntb3_4_0.Visible = First
            ntb3_5_0.Visible = First
            ntb3_6_0.Visible = First
            ntb3_7_0.Visible = First
            ntb3_8_0.Visible = First
            ntb3_9_0.Visible = First
            ntb4_0.Visible = First
            ' TableLayoutPanelII
            ntbi1_1_0.Visible = First
            ntbi2_1_0.Visible = First
            ntbi2_2_0.Visible = First
            ntbi2_3_0.Visible = First
            ntbi2_4_0.Visible = First
            ntbi2_5_0.Visible = First
            ntbi2_6_0.Visible = First
            ntbi2_7_0.Visible = First
            ntbi3_1_0.Visible = First
            ntbi3_2_0.Visible = First
            ntbi3_3_0.Visible = First
            ntbi3_4_0.Visible = First
            ntbi3_5_0.Visible = First
            ntbi4_0.Visible = First
            ' TableLayoutPanelJJJ
            ntbj1_1_0.Visible = First
            ntbj2_1_0.Visible = First
            ntbj2_2_0.Visible = First
            ntbj2_3_0.Visible = First
            ntbj2_4_0.Visible = First
            ntbj2_5_0.Visible = First
            ntbj2_6_0.Visible = First
            ntbj2_7_0.Visible = First
            ntbj3_1_0.Visible = First
            ntbj3_2_0.Visible = First
            ntbj3_3_0.Visible = First
            ntbj3_4_0.Visible = First
            ntbj3_5_0.Visible = First
            ntbj4_0.Visible = First
            '[6] TableLayoutPanelJ  --> col 1 = label size; col 2 = ntb11_0.width; col 3 = ntb11_1.width; etc...
            TableLayoutPanelJ.ColumnStyles(1).SizeType = SizeType.Absolute
            ' TableLayoutPanelJ gets First at index 1 and a zero collapse width, like C, DEF and
            ' G. The method never sets a Total column for this panel, so the Total flag does not
            ' affect it.
            If First Then
                TableLayoutPanelJ.ColumnStyles(1).Width = ntb11_0.Width
            Else
                TableLayoutPanelJ.ColumnStyles(1).Width = _ctrlNumWidth
            End If

            ' The J cells are numbered as a three-by-five grid, 11 to 15, 21 to 25 and 31 to 35.
            ' All fifteen positions with suffix _0 are listed here under First.
            lblFirstJ.Visible = First
            ntb11_0.Visible = First
            ntb12_0.Visible = First
            ntb13_0.Visible = First
            ntb14_0.Visible = First
            ntb15_0.Visible = First
            ntb21_0.Visible = First
            ntb22_0.Visible = First
            ntb23_0.Visible = First
            ntb24_0.Visible = First
            ntb25_0.Visible = First
            ntb31_0.Visible = First
            ntb32_0.Visible = First
            ntb33_0.Visible = First
            ntb34_0.Visible = First
            ntb35_0.Visible = First
            '***************************************************************************************************************************************
            '                            COL - Second
            '***************************************************************************************************************************************

            '[1] TableLayoutPanelB1  --> col 1 = label size; col 2 = ntbB1_1_0.width; col 3 = ntbB1_1_1.width; etc...
            TableLayoutPanelB1.ColumnStyles(2).SizeType = SizeType.Absolute
            ' Second repeats the same panel sequence one column to the right: index 2 in B1,
            ' TlbB2, C, DEF, G and J, and index 3 in TableLayoutPanelI. The width source moves
            ' with it (ntbB1_1_1 here), so each column is sized from its own first cell. Example:
            ' Second False with First True leaves B1 with index 1 at full width and index 2 at 2
            ' px.
            If Second Then
                TableLayoutPanelB1.ColumnStyles(2).Width = ntbB1_1_1.Width
            Else
                TableLayoutPanelB1.ColumnStyles(2).Width = _ctrlWidth
            End If

            ' As with First, the header label and the listed cells of this column share one flag,
            ' and rows 15 and 16 are again skipped between ntbB1_14_1 and ntbB1_17_1, for 25 cells
            ' in all.
            lblSecond.Visible = Second
            ntbB1_1_1.Visible = Second
            ntbB1_2_1.Visible = Second
            ntbB1_3_1.Visible = Second
            ntbB1_4_1.Visible = Second
            ntbB1_5_1.Visible = Second
            ntbB1_6_1.Visible = Second
            ntbB1_7_1.Visible = Second
            ntbB1_8_1.Visible = Second
            ntbB1_9_1.Visible = Second
            ntbB1_10_1.Visible = Second
            ntbB1_11_1.Visible = Second
            ntbB1_12_1.Visible = Second
            ntbB1_13_1.Visible = Second
            ntbB1_14_1.Visible = Second
            ntbB1_17_1.Visible = Second
            ntbB1_18_1.Visible = Second
            ntbB1_19_1.Visible = Second
            ntbB1_20_1.Visible = Second
            ntbB1_21_1.Visible = Second
            ntbB1_22_1.Visible = Second
            ntbB1_23_1.Visible = Second
            ntbB1_24_1.Visible = Second
            ntbB1_25_1.Visible = Second
            ntbB1_26_1.Visible = Second
            ntbB1_27_1.Visible = Second
            '[1] TlbB2  --> col 1 = label size; col 2 = ntbB2_1_0.width; col 3 = ntbB2_1_1.width; etc...
            TlbB2.ColumnStyles(2).SizeType = SizeType.Absolute
            ' For TlbB2 the Second column is sized from ntbB2_1_1 and collapses to the same 2 px
            ' as B1, so the column edges of the two B panels stay in step whenever their reference
            ' cells are the same width.
            If Second Then
                TlbB2.ColumnStyles(2).Width = ntbB2_1_1.Width
            Else
                TlbB2.ColumnStyles(2).Width = _ctrlWidth
            End If

            lblSecondB2.Visible = Second
            ntbB2_1_1.Visible = Second
            ntbB2_2_1.Visible = Second
            ntbB2_3_1.Visible = Second
            ntbB2_4_1.Visible = Second
            ntbB2_5_1.Visible = Second
            ntbB2_6_1.Visible = Second
            ntbB2_7_1.Visible = Second
            ntbB2_8_1.Visible = Second
            ntbB2_9_1.Visible = Second
            ntbB2_10_1.Visible = Second
            ntbB2_11_1.Visible = Second
            ntbB2_12_1.Visible = Second
            ntbB2_13_1.Visible = Second
            ntbB2_14_1.Visible = Second
            ntbB2_17_1.Visible = Second
            ntbB2_18_1.Visible = Second
            ntbB2_19_1.Visible = Second
            ntbB2_20_1.Visible = Second
            ntbB2_21_1.Visible = Second
            ntbB2_22_1.Visible = Second
            ntbB2_23_1.Visible = Second
            ntbB2_24_1.Visible = Second
            ntbB2_25_1.Visible = Second
            ntbB2_26_1.Visible = Second
            ntbB2_27_1.Visible = Second
            '[2] TableLayoutPanelC --> col 1 = label size; col 2 = ntbC1_0.width; col 3 = ntbC1_1.width; etc...
            TableLayoutPanelC.ColumnStyles(2).SizeType = SizeType.Absolute
            ' TableLayoutPanelC index 2 is sized from ntbC1_1, the counterpart of ntbC1_0 used for
            ' First, rather than from one of the nested ntbC1_1_n names listed below. A hidden
            ' column drops to 0 px.
            If Second Then
                TableLayoutPanelC.ColumnStyles(2).Width = ntbC1_1.Width
            Else
                TableLayoutPanelC.ColumnStyles(2).Width = _ctrlNumWidth
            End If

            lblSecondC.Visible = Second
            ntbC1_1.Visible = Second
            ntbC1_1_1.Visible = Second
            ntbC1_2_1.Visible = Second
            ntbC2_1.Visible = Second
            ntbC3_1.Visible = Second
            '[3] TableLayoutPanelDEF  --> col 1 = label size; col 2 = ntbD1_0.width; col 3 = ntbD1_1.width; etc...
            TableLayoutPanelDEF.ColumnStyles(2).SizeType = SizeType.Absolute
            ' DEF index 2 takes its width from ntbD1_1 and drops to 0 when Second is False. The
            ' DA, E and F cells further down share this decision without a width of their own.
            If Second Then
                TableLayoutPanelDEF.ColumnStyles(2).Width = ntbD1_1.Width
            Else
                TableLayoutPanelDEF.ColumnStyles(2).Width = _ctrlNumWidth
            End If

            lblSecondD.Visible = Second
            ntbD1_1.Visible = Second
            ntbD2_1.Visible = Second
            ntbD3_1.Visible = Second
            ntbD4_1.Visible = Second
            ntbD5_1.Visible = Second
            ntbD6_1.Visible = Second
            ntbD7_1.Visible = Second
            ntbD8_1.Visible = Second
            ' TableLayoutPanelDEF
            ntbDA1_1.Visible = Second
            ntbDA2_1.Visible = Second
            ntbDA3_1.Visible = Second
            ntbDA4_1.Visible = Second
            ntbDA4_1_1.Visible = Second
            ntbDA5_1.Visible = Second
            ntbDA6_1.Visible = Second
            ntbE1_1.Visible = Second
            ntbE2_1.Visible = Second
            ntbE3_1.Visible = Second
            ntbE4_1.Visible = Second
            ntbE5_1.Visible = Second
            ntbE6_1.Visible = Second
            ntbE7_1.Visible = Second
            ntbE8_1.Visible = Second
            ntbF1_1.Visible = Second
            ntbF2_1.Visible = Second
            ntbF3_1.Visible = Second
            ntbF4_1.Visible = Second
            ntbF5_1.Visible = Second
            ntbF6_1.Visible = Second
            ntbF7_1.Visible = Second
            ntbF8_1.Visible = Second
            '[4] TableLayoutPanelG  --> col 1 = label size; col 2 = ntbG1_0.width; col 3 = ntbG1_1.width; etc...
            TableLayoutPanelG.ColumnStyles(2).SizeType = SizeType.Absolute
            ' G index 2 is sized from ntbG1_1. When Second is False, index 2 shrinks to zero
            ' width, so the neighbouring columns at indexes 1 and 3 appear side by side with no
            ' gap between them.
            If Second Then
                TableLayoutPanelG.ColumnStyles(2).Width = ntbG1_1.Width
            Else
                TableLayoutPanelG.ColumnStyles(2).Width = _ctrlNumWidth
            End If

            lblSecondG.Visible = Second
            ntbG1_1.Visible = Second
            ntbG2_1.Visible = Second
            ntbG3_1.Visible = Second
            ntbG4_1.Visible = Second
            ntbG5_1.Visible = Second
            ntbG6_1.Visible = Second
            ntbG7_1.Visible = Second
            ntbG8_1.Visible = Second
            ntbG9_1.Visible = Second
            ntbG10_1.Visible = Second
            ntbG11_1.Visible = Second
            ntbG12_1.Visible = Second
            ntbG13_1.Visible = Second
            ntbG14_1.Visible = Second
            ntbG15_1.Visible = Second
            ntbG16_1.Visible = Second
            ntbG17_1.Visible = Second
            ntbG18_1.Visible = Second
            ntbG19_1.Visible = Second
            ntbG20_1.Visible = Second
            ntbG21_1.Visible = Second
            '[5] TableLayoutPanelI --> col 1 = label size & col[2]; col 3 = ntb12_1_0.width; col 4 = ntb12_1_1.width; etc...
            TableLayoutPanelI.ColumnStyles(3).SizeType = SizeType.Absolute
            ' The one-column offset in TableLayoutPanelI applies again: Second goes to index 3 and
            ' is sized from ntb12_1_1. Because the width comes from a cell in this panel, I's
            ' column can differ from the matching column in the other panels.
            If Second Then
                TableLayoutPanelI.ColumnStyles(3).Width = ntb12_1_1.Width
            Else
                TableLayoutPanelI.ColumnStyles(3).Width = _ctrlNumWidth
            End If

            lblSecondI.Visible = Second
            ntb12_1_1.Visible = Second
            ntb12_2_1.Visible = Second
            ntb12_3_1.Visible = Second
            ntb12_4_1.Visible = Second
            ntb12_5_1.Visible = Second
            ntb1_1_1.Visible = Second
            ntb2_1_1.Visible = Second
            ntb2_2_1.Visible = Second
            ntb2_3_1.Visible = Second
            ntb2_4_1.Visible = Second
            ntb2_5_1.Visible = Second
            ntb2_6_1.Visible = Second
            ntb2_7_1.Visible = Second
            ntb3_1_1.Visible = Second
            ntb3_2_1.Visible = Second
            ntb3_3_1.Visible = Second
            ntb3_4_1.Visible = Second
            ntb3_5_1.Visible = Second
            ntb3_6_1.Visible = Second
            ntb3_7_1.Visible = Second
            ntb3_8_1.Visible = Second
            ntb3_9_1.Visible = Second
            ntb4_1.Visible = Second
            ' TableLayoutPanelII
            ntbi1_1_1.Visible = Second
            ntbi2_1_1.Visible = Second
            ntbi2_2_1.Visible = Second
            ntbi2_3_1.Visible = Second
            ntbi2_4_1.Visible = Second
            ntbi2_5_1.Visible = Second
            ntbi2_6_1.Visible = Second
            ntbi2_7_1.Visible = Second
            ntbi3_1_1.Visible = Second
            ntbi3_2_1.Visible = Second
            ntbi3_3_1.Visible = Second
            ntbi3_4_1.Visible = Second
            ntbi3_5_1.Visible = Second
            ntbi4_1.Visible = Second
            ' TableLayoutPanelJJJ
            ntbj1_1_1.Visible = Second
            ntbj2_1_1.Visible = Second
            ntbj2_2_1.Visible = Second
            ntbj2_3_1.Visible = Second
            ntbj2_4_1.Visible = Second
            ntbj2_5_1.Visible = Second
            ntbj2_6_1.Visible = Second
            ntbj2_7_1.Visible = Second
            ntbj3_1_1.Visible = Second
            ntbj3_2_1.Visible = Second
            ntbj3_3_1.Visible = Second
            ntbj3_4_1.Visible = Second
            ntbj3_5_1.Visible = Second
            ntbj4_1.Visible = Second
            '[6] TableLayoutPanelJ  --> col 1 = label size; col 2 = ntb11_0.width; col 3 = ntb11_1.width; etc...
            TableLayoutPanelJ.ColumnStyles(2).SizeType = SizeType.Absolute
            ' J index 2 is sized from ntb11_1 and uses 0 for collapse; the fifteen grid cells
            ' below end in _1.
            If Second Then
                TableLayoutPanelJ.ColumnStyles(2).Width = ntb11_1.Width
            Else
                TableLayoutPanelJ.ColumnStyles(2).Width = _ctrlNumWidth
            End If

            lblSecondJ.Visible = Second
            ntb11_1.Visible = Second
            ntb12_1.Visible = Second
            ntb13_1.Visible = Second
            ntb14_1.Visible = Second
            ntb15_1.Visible = Second
            ntb21_1.Visible = Second
            ntb22_1.Visible = Second
            ntb23_1.Visible = Second
            ntb24_1.Visible = Second
            ntb25_1.Visible = Second
            ntb31_1.Visible = Second
            ntb32_1.Visible = Second
            ntb33_1.Visible = Second
            ntb34_1.Visible = Second
            ntb35_1.Visible = Second
            '***************************************************************************************************************************************
            '                            COL - Third
            '***************************************************************************************************************************************
            '[1] TableLayoutPanelB1  --> col 1 = label size; col 2 = ntbB1_1_0.width; col 3 = ntbB1_1_1.width; etc...
            TableLayoutPanelB1.ColumnStyles(3).SizeType = SizeType.Absolute
            ' Third moves every panel one more column to the right: index 3 in B1, TlbB2, C, DEF,
            ' G and J, and index 4 in I. A rule that holds for every flag: take the control suffix
            ' n (here 2) and add 1 to get the column index, or add 2 for TableLayoutPanelI and
            ' TableLayoutPanelIChild2Second. B1 still collapses to 2 px.
            If Third Then
                TableLayoutPanelB1.ColumnStyles(3).Width = ntbB1_1_2.Width
            Else
                TableLayoutPanelB1.ColumnStyles(3).Width = _ctrlWidth
            End If

            ' lblThird and 25 B1 cells, rows 1 to 14 and 17 to 27, all with suffix _2, follow the
            ' Third flag.
            lblThird.Visible = Third
            ntbB1_1_2.Visible = Third
            ntbB1_2_2.Visible = Third
            ntbB1_3_2.Visible = Third
            ntbB1_4_2.Visible = Third
            ntbB1_5_2.Visible = Third
            ntbB1_6_2.Visible = Third
            ntbB1_7_2.Visible = Third
            ntbB1_8_2.Visible = Third
            ntbB1_9_2.Visible = Third
            ntbB1_10_2.Visible = Third
            ntbB1_11_2.Visible = Third
            ntbB1_12_2.Visible = Third
            ntbB1_13_2.Visible = Third
            ntbB1_14_2.Visible = Third
            ntbB1_17_2.Visible = Third
            ntbB1_18_2.Visible = Third
            ntbB1_19_2.Visible = Third
            ntbB1_20_2.Visible = Third
            ntbB1_21_2.Visible = Third
            ntbB1_22_2.Visible = Third
            ntbB1_23_2.Visible = Third
            ntbB1_24_2.Visible = Third
            ntbB1_25_2.Visible = Third
            ntbB1_26_2.Visible = Third
            ntbB1_27_2.Visible = Third
            '[2] TlbB2  --> col 1 = label size; col 2 = ntbB2_1_0.width; col 3 = ntbB2_1_1.width; etc...
            TlbB2.ColumnStyles(3).SizeType = SizeType.Absolute
            ' TlbB2 index 3 is sized from ntbB2_1_2 and is 2 px when hidden. Its 25 cells mirror
            ' the B1 list row for row, including the skip from 14 to 17.
            If Third Then
                TlbB2.ColumnStyles(3).Width = ntbB2_1_2.Width
            Else
                TlbB2.ColumnStyles(3).Width = _ctrlWidth
            End If

            lblThirdB2.Visible = Third
            ntbB2_1_2.Visible = Third
            ntbB2_2_2.Visible = Third
            ntbB2_3_2.Visible = Third
            ntbB2_4_2.Visible = Third
            ntbB2_5_2.Visible = Third
            ntbB2_6_2.Visible = Third
            ntbB2_7_2.Visible = Third
            ntbB2_8_2.Visible = Third
            ntbB2_9_2.Visible = Third
            ntbB2_10_2.Visible = Third
            ntbB2_11_2.Visible = Third
            ntbB2_12_2.Visible = Third
            ntbB2_13_2.Visible = Third
            ntbB2_14_2.Visible = Third
            ntbB2_17_2.Visible = Third
            ntbB2_18_2.Visible = Third
            ntbB2_19_2.Visible = Third
            ntbB2_20_2.Visible = Third
            ntbB2_21_2.Visible = Third
            ntbB2_22_2.Visible = Third
            ntbB2_23_2.Visible = Third
            ntbB2_24_2.Visible = Third
            ntbB2_25_2.Visible = Third
            ntbB2_26_2.Visible = Third
            ntbB2_27_2.Visible = Third
            '[2] TableLayoutPanelC --> col 1 = label size; col 2 = ntbC1_0.width; col 3 = ntbC1_1.width; etc...
            TableLayoutPanelC.ColumnStyles(3).SizeType = SizeType.Absolute
            ' C index 3 is sized from ntbC1_2 and drops to 0 px when hidden. The label and five
            ' cells below follow the same flag.
            If Third Then
                TableLayoutPanelC.ColumnStyles(3).Width = ntbC1_2.Width
            Else
                TableLayoutPanelC.ColumnStyles(3).Width = _ctrlNumWidth
            End If

            lblThirdC.Visible = Third
            ntbC1_2.Visible = Third
            ntbC1_1_2.Visible = Third
            ntbC1_2_2.Visible = Third
            ntbC2_2.Visible = Third
            ntbC3_2.Visible = Third
            '[3] TableLayoutPanelDEF  --> col 1 = label size; col 2 = ntbD1_0.width; col 3 = ntbD1_1.width; etc...
            TableLayoutPanelDEF.ColumnStyles(3).SizeType = SizeType.Absolute
            ' DEF index 3 is sized from ntbD1_2. The lines below cover 8 D cells and then 23 DA, E
            ' and F cells: 7 DA names including DA4_1, and 8 each of E and F.
            If Third Then
                TableLayoutPanelDEF.ColumnStyles(3).Width = ntbD1_2.Width
            Else
                TableLayoutPanelDEF.ColumnStyles(3).Width = _ctrlNumWidth
            End If

            lblThirdD.Visible = Third
            ntbD1_2.Visible = Third
            ntbD2_2.Visible = Third
            ntbD3_2.Visible = Third
            ntbD4_2.Visible = Third
            ntbD5_2.Visible = Third
            ntbD6_2.Visible = Third
            ntbD7_2.Visible = Third
            ntbD8_2.Visible = Third
            ' TableLayoutPanelDEF
            ntbDA1_2.Visible = Third
            ntbDA2_2.Visible = Third
            ntbDA3_2.Visible = Third
            ntbDA4_2.Visible = Third
            ntbDA4_1_2.Visible = Third
            ntbDA5_2.Visible = Third
            ntbDA6_2.Visible = Third
            ntbE1_2.Visible = Third
            ntbE2_2.Visible = Third
            ntbE3_2.Visible = Third
            ntbE4_2.Visible = Third
            ntbE5_2.Visible = Third
            ntbE6_2.Visible = Third
            ntbE7_2.Visible = Third
            ntbE8_2.Visible = Third
            ntbF1_2.Visible = Third
            ntbF2_2.Visible = Third
            ntbF3_2.Visible = Third
            ntbF4_2.Visible = Third
            ntbF5_2.Visible = Third
            ntbF6_2.Visible = Third
            ntbF7_2.Visible = Third
            ntbF8_2.Visible = Third

            '[4] TableLayoutPanelG  --> col 1 = label size; col 2 = ntbG1_0.width; col 3 = ntbG1_1.width; etc...
            TableLayoutPanelG.ColumnStyles(3).SizeType = SizeType.Absolute
            ' G index 3 is sized from ntbG1_2 and drops to 0 when hidden. Example: Third False
            ' with Second and Fourth True shows G's index-2 and index-4 columns adjacent.
            If Third Then
                TableLayoutPanelG.ColumnStyles(3).Width = ntbG1_2.Width
            Else
                TableLayoutPanelG.ColumnStyles(3).Width = _ctrlNumWidth
            End If

            lblThirdG.Visible = Third
            ntbG1_2.Visible = Third
            ntbG2_2.Visible = Third
            ntbG3_2.Visible = Third
            ntbG4_2.Visible = Third
            ntbG5_2.Visible = Third
            ntbG6_2.Visible = Third
            ntbG7_2.Visible = Third
            ntbG8_2.Visible = Third
            ntbG9_2.Visible = Third
            ntbG10_2.Visible = Third
            ntbG11_2.Visible = Third
            ntbG12_2.Visible = Third
            ntbG13_2.Visible = Third
            ntbG14_2.Visible = Third
            ntbG15_2.Visible = Third
            ntbG16_2.Visible = Third
            ntbG17_2.Visible = Third
            ntbG18_2.Visible = Third
            ntbG19_2.Visible = Third
            ntbG20_2.Visible = Third
            ntbG21_2.Visible = Third
            '[5] TableLayoutPanelI --> col 1 = label size & col[2]; col 3 = ntb12_1_0.width; col 4 = ntb12_1_1.width; etc...
            TableLayoutPanelI.ColumnStyles(4).SizeType = SizeType.Absolute
            ' In TableLayoutPanelI, Third lands at index 4 (suffix 2 plus the panel's extra offset
            ' of 2). Example: Third True with ntb12_1_2 at 75 px gives ColumnStyles(4).Width = 75.
            If Third Then
                TableLayoutPanelI.ColumnStyles(4).Width = ntb12_1_2.Width
            Else
                TableLayoutPanelI.ColumnStyles(4).Width = _ctrlNumWidth
            End If

            lblThirdI.Visible = Third
            ntb12_1_2.Visible = Third
            ntb12_2_2.Visible = Third
            ntb12_3_2.Visible = Third
            ntb12_4_2.Visible = Third
            ntb12_5_2.Visible = Third
            ntb1_1_2.Visible = Third
            ntb2_1_2.Visible = Third
            ntb2_2_2.Visible = Third
            ntb2_3_2.Visible = Third
            ntb2_4_2.Visible = Third
            ntb2_5_2.Visible = Third
            ntb2_6_2.Visible = Third
            ntb2_7_2.Visible = Third
            ntb3_1_2.Visible = Third
            ntb3_2_2.Visible = Third
            ntb3_3_2.Visible = Third
            ntb3_4_2.Visible = Third
            ntb3_5_2.Visible = Third
            ntb3_6_2.Visible = Third
            ntb3_7_2.Visible = Third
            ntb3_8_2.Visible = Third
            ntb3_9_2.Visible = Third
            ntb4_2.Visible = Third
            ' TableLayoutPanelII
            ntbi1_1_2.Visible = Third
            ntbi2_1_2.Visible = Third
            ntbi2_2_2.Visible = Third
            ntbi2_3_2.Visible = Third
            ntbi2_4_2.Visible = Third
            ntbi2_5_2.Visible = Third
            ntbi2_6_2.Visible = Third
            ntbi2_7_2.Visible = Third
            ntbi3_1_2.Visible = Third
            ntbi3_2_2.Visible = Third
            ntbi3_3_2.Visible = Third
            ntbi3_4_2.Visible = Third
            ntbi3_5_2.Visible = Third
            ntbi4_2.Visible = Third
            ' TableLayoutPanelJJJ
            ntbj1_1_2.Visible = Third
            ntbj2_1_2.Visible = Third
            ntbj2_2_2.Visible = Third
            ntbj2_3_2.Visible = Third
            ntbj2_4_2.Visible = Third
            ntbj2_5_2.Visible = Third
            ntbj2_6_2.Visible = Third
            ntbj2_7_2.Visible = Third
            ntbj3_1_2.Visible = Third
            ntbj3_2_2.Visible = Third
            ntbj3_3_2.Visible = Third
            ntbj3_4_2.Visible = Third
            ntbj3_5_2.Visible = Third
            ntbj4_2.Visible = Third
            '[6] TableLayoutPanelJ  --> col 1 = label size; col 2 = ntb11_0.width; col 3 = ntb11_1.width; etc...
            TableLayoutPanelJ.ColumnStyles(3).SizeType = SizeType.Absolute
            ' J index 3 is sized from ntb11_2. A hidden column drops to 0, and the label and
            ' fifteen _2 cells below follow.
            If Third Then
                TableLayoutPanelJ.ColumnStyles(3).Width = ntb11_2.Width
            Else
                TableLayoutPanelJ.ColumnStyles(3).Width = _ctrlNumWidth
            End If

            lblThirdJ.Visible = Third
            ntb11_2.Visible = Third
            ntb12_2.Visible = Third
            ntb13_2.Visible = Third
            ntb14_2.Visible = Third
            ntb15_2.Visible = Third
            ntb21_2.Visible = Third
            ntb22_2.Visible = Third
            ntb23_2.Visible = Third
            ntb24_2.Visible = Third
            ntb25_2.Visible = Third
            ntb31_2.Visible = Third
            ntb32_2.Visible = Third
            ntb33_2.Visible = Third
            ntb34_2.Visible = Third
            ntb35_2.Visible = Third
            '***************************************************************************************************************************************
            '                            COL - Fourth
            '***************************************************************************************************************************************
            '[1] TableLayoutPanelB1  --> col 1 = label size; col 2 = ntbB1_1_0.width; col 3 = ntbB1_1_1.width; etc...
            TableLayoutPanelB1.ColumnStyles(4).SizeType = SizeType.Absolute
            ' Fourth: suffix 3 gives index 4 in B1, TlbB2, C, DEF, G and J, and index 5 in I. B1
            ' again collapses to the 2 px from _ctrlWidth and is sized from ntbB1_1_3 when shown.
            If Fourth Then
                TableLayoutPanelB1.ColumnStyles(4).Width = ntbB1_1_3.Width
            Else
                TableLayoutPanelB1.ColumnStyles(4).Width = _ctrlWidth
            End If

            lblFourth.Visible = Fourth
            ntbB1_1_3.Visible = Fourth
            ntbB1_2_3.Visible = Fourth
            ntbB1_3_3.Visible = Fourth
            ntbB1_4_3.Visible = Fourth
            ntbB1_5_3.Visible = Fourth
            ntbB1_6_3.Visible = Fourth
            ntbB1_7_3.Visible = Fourth
            ntbB1_8_3.Visible = Fourth
            ntbB1_9_3.Visible = Fourth
            ntbB1_10_3.Visible = Fourth
            ntbB1_11_3.Visible = Fourth
            ntbB1_12_3.Visible = Fourth
            ntbB1_13_3.Visible = Fourth
            ntbB1_14_3.Visible = Fourth
            ntbB1_17_3.Visible = Fourth
            ntbB1_18_3.Visible = Fourth
            ntbB1_19_3.Visible = Fourth
            ntbB1_20_3.Visible = Fourth
            ntbB1_21_3.Visible = Fourth
            ntbB1_22_3.Visible = Fourth
            ntbB1_23_3.Visible = Fourth
            ntbB1_24_3.Visible = Fourth
            ntbB1_25_3.Visible = Fourth
            ntbB1_26_3.Visible = Fourth
            ntbB1_27_3.Visible = Fourth
            '[2] TlbB2  --> col 1 = label size; col 2 = ntbB2_1_0.width; col 3 = ntbB2_1_1.width; etc...
            TlbB2.ColumnStyles(4).SizeType = SizeType.Absolute
            ' TlbB2 index 4 is sized from ntbB2_1_3, 2 px when hidden; the same 25 row numbers as
            ' B1 follow.
            If Fourth Then
                TlbB2.ColumnStyles(4).Width = ntbB2_1_3.Width
            Else
                TlbB2.ColumnStyles(4).Width = _ctrlWidth
            End If

            lblFourthB2.Visible = Fourth
            ntbB2_1_3.Visible = Fourth
            ntbB2_2_3.Visible = Fourth
            ntbB2_3_3.Visible = Fourth
            ntbB2_4_3.Visible = Fourth
            ntbB2_5_3.Visible = Fourth
            ntbB2_6_3.Visible = Fourth
            ntbB2_7_3.Visible = Fourth
            ntbB2_8_3.Visible = Fourth
            ntbB2_9_3.Visible = Fourth
            ntbB2_10_3.Visible = Fourth
            ntbB2_11_3.Visible = Fourth
            ntbB2_12_3.Visible = Fourth
            ntbB2_13_3.Visible = Fourth
            ntbB2_14_3.Visible = Fourth
            ntbB2_17_3.Visible = Fourth
            ntbB2_18_3.Visible = Fourth
            ntbB2_19_3.Visible = Fourth
            ntbB2_20_3.Visible = Fourth
            ntbB2_21_3.Visible = Fourth
            ntbB2_22_3.Visible = Fourth
            ntbB2_23_3.Visible = Fourth
            ntbB2_24_3.Visible = Fourth
            ntbB2_25_3.Visible = Fourth
            ntbB2_26_3.Visible = Fourth
            ntbB2_27_3.Visible = Fourth
            '[2] TableLayoutPanelC --> col 1 = label size; col 2 = ntbC1_0.width; col 3 = ntbC1_1.width; etc...
            TableLayoutPanelC.ColumnStyles(4).SizeType = SizeType.Absolute
            ' C index 4 is sized from ntbC1_3 and is 0 when hidden.
            If Fourth Then
                TableLayoutPanelC.ColumnStyles(4).Width = ntbC1_3.Width
            Else
                TableLayoutPanelC.ColumnStyles(4).Width = _ctrlNumWidth
            End If

            lblFourthC.Visible = Fourth
            ntbC1_3.Visible = Fourth
            ntbC1_1_3.Visible = Fourth
            ntbC1_2_3.Visible = Fourth
            ntbC2_3.Visible = Fourth
            ntbC3_3.Visible = Fourth
            '[3] TableLayoutPanelDEF  --> col 1 = label size; col 2 = ntbD1_0.width; col 3 = ntbD1_1.width; etc...
            TableLayoutPanelDEF.ColumnStyles(4).SizeType = SizeType.Absolute
            ' DEF index 4 is sized from ntbD1_3; its D, DA, E and F cells with suffix _3 follow
            ' the flag.
            If Fourth Then
                TableLayoutPanelDEF.ColumnStyles(4).Width = ntbD1_3.Width
            Else
                TableLayoutPanelDEF.ColumnStyles(4).Width = _ctrlNumWidth
            End If

            lblFourthD.Visible = Fourth
            ntbD1_3.Visible = Fourth
            ntbD2_3.Visible = Fourth
            ntbD3_3.Visible = Fourth
            ntbD4_3.Visible = Fourth
            ntbD5_3.Visible = Fourth
            ntbD6_3.Visible = Fourth
            ntbD7_3.Visible = Fourth
            ntbD8_3.Visible = Fourth
            ' TableLayoutPanelDEF
            ntbDA1_3.Visible = Fourth
            ntbDA2_3.Visible = Fourth
            ntbDA3_3.Visible = Fourth
            ntbDA4_3.Visible = Fourth
            ntbDA4_1_3.Visible = Fourth
            ntbDA5_3.Visible = Fourth
            ntbDA6_3.Visible = Fourth
            ntbE1_3.Visible = Fourth
            ntbE2_3.Visible = Fourth
            ntbE3_3.Visible = Fourth
            ntbE4_3.Visible = Fourth
            ntbE5_3.Visible = Fourth
            ntbE6_3.Visible = Fourth
            ntbE7_3.Visible = Fourth
            ntbE8_3.Visible = Fourth
            ntbF1_3.Visible = Fourth
            ntbF2_3.Visible = Fourth
            ntbF3_3.Visible = Fourth
            ntbF4_3.Visible = Fourth
            ntbF5_3.Visible = Fourth
            ntbF6_3.Visible = Fourth
            ntbF7_3.Visible = Fourth
            ntbF8_3.Visible = Fourth
            '[4] TableLayoutPanelG  --> col 1 = label size; col 2 = ntbG1_0.width; col 3 = ntbG1_1.width; etc...
            TableLayoutPanelG.ColumnStyles(4).SizeType = SizeType.Absolute
            ' G index 4 is sized from ntbG1_3, with 21 cells below.
            If Fourth Then
                TableLayoutPanelG.ColumnStyles(4).Width = ntbG1_3.Width
            Else
                TableLayoutPanelG.ColumnStyles(4).Width = _ctrlNumWidth
            End If

            lblFourthG.Visible = Fourth
            ntbG1_3.Visible = Fourth
            ntbG2_3.Visible = Fourth
            ntbG3_3.Visible = Fourth
            ntbG4_3.Visible = Fourth
            ntbG5_3.Visible = Fourth
            ntbG6_3.Visible = Fourth
            ntbG7_3.Visible = Fourth
            ntbG8_3.Visible = Fourth
            ntbG9_3.Visible = Fourth
            ntbG10_3.Visible = Fourth
            ntbG11_3.Visible = Fourth
            ntbG12_3.Visible = Fourth
            ntbG13_3.Visible = Fourth
            ntbG14_3.Visible = Fourth
            ntbG15_3.Visible = Fourth
            ntbG16_3.Visible = Fourth
            ntbG17_3.Visible = Fourth
            ntbG18_3.Visible = Fourth
            ntbG19_3.Visible = Fourth
            ntbG20_3.Visible = Fourth
            ntbG21_3.Visible = Fourth
            '[5] TableLayoutPanelI --> col 1 = label size & col[2]; col 3 = ntb12_1_0.width; col 4 = ntb12_1_1.width; etc...
            TableLayoutPanelI.ColumnStyles(5).SizeType = SizeType.Absolute
            ' TableLayoutPanelI index 5 for Fourth is sized from ntb12_1_3; the offset of one over
            ' the other panels still holds.
            If Fourth Then
                TableLayoutPanelI.ColumnStyles(5).Width = ntb12_1_3.Width
            Else
                TableLayoutPanelI.ColumnStyles(5).Width = _ctrlNumWidth
            End If

            lblFourthI.Visible = Fourth
            ntb12_1_3.Visible = Fourth
            ntb12_2_3.Visible = Fourth
            ntb12_3_3.Visible = Fourth
            ntb12_4_3.Visible = Fourth
            ntb12_5_3.Visible = Fourth
            ntb1_1_3.Visible = Fourth
            ntb2_1_3.Visible = Fourth
            ntb2_2_3.Visible = Fourth
            ntb2_3_3.Visible = Fourth
            ntb2_4_3.Visible = Fourth
            ntb2_5_3.Visible = Fourth
            ntb2_6_3.Visible = Fourth
            ntb2_7_3.Visible = Fourth
            ntb3_1_3.Visible = Fourth
            ntb3_2_3.Visible = Fourth
            ntb3_3_3.Visible = Fourth
            ntb3_4_3.Visible = Fourth
            ntb3_5_3.Visible = Fourth
            ntb3_6_3.Visible = Fourth
            ntb3_7_3.Visible = Fourth
            ntb3_8_3.Visible = Fourth
            ntb3_9_3.Visible = Fourth
            ntb4_3.Visible = Fourth
            ' TableLayoutPanelII
            ntbi1_1_3.Visible = Fourth
            ntbi2_1_3.Visible = Fourth
            ntbi2_2_3.Visible = Fourth
            ntbi2_3_3.Visible = Fourth
            ntbi2_4_3.Visible = Fourth
            ntbi2_5_3.Visible = Fourth
            ntbi2_6_3.Visible = Fourth
            ntbi2_7_3.Visible = Fourth
            ntbi3_1_3.Visible = Fourth
            ntbi3_2_3.Visible = Fourth
            ntbi3_3_3.Visible = Fourth
            ntbi3_4_3.Visible = Fourth
            ntbi3_5_3.Visible = Fourth
            ntbi4_3.Visible = Fourth
            ' TableLayoutPanelJJJ
            ntbj1_1_3.Visible = Fourth
            ntbj2_1_3.Visible = Fourth
            ntbj2_2_3.Visible = Fourth
            ntbj2_3_3.Visible = Fourth
            ntbj2_4_3.Visible = Fourth
            ntbj2_5_3.Visible = Fourth
            ntbj2_6_3.Visible = Fourth
            ntbj2_7_3.Visible = Fourth
            ntbj3_1_3.Visible = Fourth
            ntbj3_2_3.Visible = Fourth
            ntbj3_3_3.Visible = Fourth
            ntbj3_4_3.Visible = Fourth
            ntbj3_5_3.Visible = Fourth
            ntbj4_3.Visible = Fourth
            '[6] TableLayoutPanelJ  --> col 1 = label size; col 2 = ntb11_0.width; col 3 = ntb11_1.width; etc...
            TableLayoutPanelJ.ColumnStyles(4).SizeType = SizeType.Absolute
            ' J index 4 is sized from ntb11_3 and collapses to 0.
            If Fourth Then
                TableLayoutPanelJ.ColumnStyles(4).Width = ntb11_3.Width
            Else
                TableLayoutPanelJ.ColumnStyles(4).Width = _ctrlNumWidth
            End If

            lblFourthJ.Visible = Fourth
            ntb11_3.Visible = Fourth
            ntb12_3.Visible = Fourth
            ntb13_3.Visible = Fourth
            ntb14_3.Visible = Fourth
            ntb15_3.Visible = Fourth
            ntb21_3.Visible = Fourth
            ntb22_3.Visible = Fourth
            ntb23_3.Visible = Fourth
            ntb24_3.Visible = Fourth
            ntb25_3.Visible = Fourth
            ntb31_3.Visible = Fourth
            ntb32_3.Visible = Fourth
            ntb33_3.Visible = Fourth
            ntb34_3.Visible = Fourth
            ntb35_3.Visible = Fourth
            '***************************************************************************************************************************************
            '                            COLUMN - Fifth
            '***************************************************************************************************************************************
            '[1] TableLayoutPanelB1  --> col 1 = label size; col 2 = ntbB1_1_0.width; col 3 = ntbB1_1_1.width; etc...
            TableLayoutPanelB1.ColumnStyles(5).SizeType = SizeType.Absolute
            ' Fifth: suffix 4 gives index 5 in B1, TlbB2, C, DEF, G and J, and index 6 in I.
            ' Example: Fifth False leaves B1's index 5 at 2 px and C's index 5 at 0 px.
            If Fifth Then
                TableLayoutPanelB1.ColumnStyles(5).Width = ntbB1_1_4.Width
            Else
                TableLayoutPanelB1.ColumnStyles(5).Width = _ctrlWidth
            End If

            lblFifth.Visible = Fifth
            ntbB1_1_4.Visible = Fifth
            ntbB1_2_4.Visible = Fifth
            ntbB1_3_4.Visible = Fifth
            ntbB1_4_4.Visible = Fifth
            ntbB1_5_4.Visible = Fifth
            ntbB1_6_4.Visible = Fifth
            ntbB1_7_4.Visible = Fifth
            ntbB1_8_4.Visible = Fifth
            ntbB1_9_4.Visible = Fifth
            ntbB1_10_4.Visible = Fifth
            ntbB1_11_4.Visible = Fifth
            ntbB1_12_4.Visible = Fifth
            ntbB1_13_4.Visible = Fifth
            ntbB1_14_4.Visible = Fifth
            ntbB1_17_4.Visible = Fifth
            ntbB1_18_4.Visible = Fifth
            ntbB1_19_4.Visible = Fifth
            ntbB1_20_4.Visible = Fifth
            ntbB1_21_4.Visible = Fifth
            ntbB1_22_4.Visible = Fifth
            ntbB1_23_4.Visible = Fifth
            ntbB1_24_4.Visible = Fifth
            ntbB1_25_4.Visible = Fifth
            ntbB1_26_4.Visible = Fifth
            ntbB1_27_4.Visible = Fifth
            '[2] TlbB2  --> col 1 = label size; col 2 = ntbB2_1_0.width; col 3 = ntbB2_1_1.width; etc...
            TlbB2.ColumnStyles(5).SizeType = SizeType.Absolute
            ' TlbB2 index 5 is sized from ntbB2_1_4 and is 2 px when hidden.
            If Fifth Then
                TlbB2.ColumnStyles(5).Width = ntbB2_1_4.Width
            Else
                TlbB2.ColumnStyles(5).Width = _ctrlWidth
            End If

            lblFifthB2.Visible = Fifth
            ntbB2_1_4.Visible = Fifth
            ntbB2_2_4.Visible = Fifth
            ntbB2_3_4.Visible = Fifth
            ntbB2_4_4.Visible = Fifth
            ntbB2_5_4.Visible = Fifth
            ntbB2_6_4.Visible = Fifth
            ntbB2_7_4.Visible = Fifth
            ntbB2_8_4.Visible = Fifth
            ntbB2_9_4.Visible = Fifth
            ntbB2_10_4.Visible = Fifth
            ntbB2_11_4.Visible = Fifth
            ntbB2_12_4.Visible = Fifth
            ntbB2_13_4.Visible = Fifth
            ntbB2_14_4.Visible = Fifth
            ntbB2_17_4.Visible = Fifth
            ntbB2_18_4.Visible = Fifth
            ntbB2_19_4.Visible = Fifth
            ntbB2_20_4.Visible = Fifth
            ntbB2_21_4.Visible = Fifth
            ntbB2_22_4.Visible = Fifth
            ntbB2_23_4.Visible = Fifth
            ntbB2_24_4.Visible = Fifth
            ntbB2_25_4.Visible = Fifth
            ntbB2_26_4.Visible = Fifth
            ntbB2_27_4.Visible = Fifth
            '[2] TableLayoutPanelC --> col 1 = label size; col 2 = ntbC1_0.width; col 3 = ntbC1_1.width; etc...
            TableLayoutPanelC.ColumnStyles(5).SizeType = SizeType.Absolute
            ' C index 5 is sized from ntbC1_4 and is 0 px when hidden.
            If Fifth Then
                TableLayoutPanelC.ColumnStyles(5).Width = ntbC1_4.Width
            Else
                TableLayoutPanelC.ColumnStyles(5).Width = _ctrlNumWidth
            End If

            lblFifthC.Visible = Fifth
            ntbC1_4.Visible = Fifth
            ntbC1_1_4.Visible = Fifth
            ntbC1_2_4.Visible = Fifth
            ntbC2_4.Visible = Fifth
            ntbC3_4.Visible = Fifth
            '[3] TableLayoutPanelDEF  --> col 1 = label size; col 2 = ntbD1_0.width; col 3 = ntbD1_1.width; etc...
            TableLayoutPanelDEF.ColumnStyles(5).SizeType = SizeType.Absolute
            ' DEF index 5 is sized from ntbD1_4; the 31 cells with suffix _4 below share this
            ' decision.
            If Fifth Then
                TableLayoutPanelDEF.ColumnStyles(5).Width = ntbD1_4.Width
            Else
                TableLayoutPanelDEF.ColumnStyles(5).Width = _ctrlNumWidth
            End If

            lblFifthD.Visible = Fifth
            ntbD1_4.Visible = Fifth
            ntbD2_4.Visible = Fifth
            ntbD3_4.Visible = Fifth
            ntbD4_4.Visible = Fifth
            ntbD5_4.Visible = Fifth
            ntbD6_4.Visible = Fifth
            ntbD7_4.Visible = Fifth
            ntbD8_4.Visible = Fifth
            ' TableLayoutPanelDEF
            ntbDA1_4.Visible = Fifth
            ntbDA2_4.Visible = Fifth
            ntbDA3_4.Visible = Fifth
            ntbDA4_4.Visible = Fifth
            ntbDA4_1_4.Visible = Fifth
            ntbDA5_4.Visible = Fifth
            ntbDA6_4.Visible = Fifth
            ntbE1_4.Visible = Fifth
            ntbE2_4.Visible = Fifth
            ntbE3_4.Visible = Fifth
            ntbE4_4.Visible = Fifth
            ntbE5_4.Visible = Fifth
            ntbE6_4.Visible = Fifth
            ntbE7_4.Visible = Fifth
            ntbE8_4.Visible = Fifth
            ntbF1_4.Visible = Fifth
            ntbF2_4.Visible = Fifth
            ntbF3_4.Visible = Fifth
            ntbF4_4.Visible = Fifth
            ntbF5_4.Visible = Fifth
            ntbF6_4.Visible = Fifth
            ntbF7_4.Visible = Fifth
            ntbF8_4.Visible = Fifth
            '[4] TableLayoutPanelG  --> col 1 = label size; col 2 = ntbG1_0.width; col 3 = ntbG1_1.width; etc...
            TableLayoutPanelG.ColumnStyles(5).SizeType = SizeType.Absolute
            ' G index 5 is sized from ntbG1_4.
            If Fifth Then
                TableLayoutPanelG.ColumnStyles(5).Width = ntbG1_4.Width
            Else
                TableLayoutPanelG.ColumnStyles(5).Width = _ctrlNumWidth
            End If

            lblFifthG.Visible = Fifth
            ntbG1_4.Visible = Fifth
            ntbG2_4.Visible = Fifth
            ntbG3_4.Visible = Fifth
            ntbG4_4.Visible = Fifth
            ntbG5_4.Visible = Fifth
            ntbG6_4.Visible = Fifth
            ntbG7_4.Visible = Fifth
            ntbG8_4.Visible = Fifth
            ntbG9_4.Visible = Fifth
            ntbG10_4.Visible = Fifth
            ntbG11_4.Visible = Fifth
            ntbG12_4.Visible = Fifth
            ntbG13_4.Visible = Fifth
            ntbG14_4.Visible = Fifth
            ntbG15_4.Visible = Fifth
            ntbG16_4.Visible = Fifth
            ntbG17_4.Visible = Fifth
            ntbG18_4.Visible = Fifth
            ntbG19_4.Visible = Fifth
            ntbG20_4.Visible = Fifth
            ntbG21_4.Visible = Fifth
            '[5] TableLayoutPanelI --> col 1 = label size & col[2]; col 3 = ntb12_1_0.width; col 4 = ntb12_1_1.width; etc...
            TableLayoutPanelI.ColumnStyles(6).SizeType = SizeType.Absolute
            ' TableLayoutPanelI index 6 for Fifth is sized from ntb12_1_4.
            If Fifth Then
                TableLayoutPanelI.ColumnStyles(6).Width = ntb12_1_4.Width
            Else
                TableLayoutPanelI.ColumnStyles(6).Width = _ctrlNumWidth
            End If

            lblFifthI.Visible = Fifth
            ntb12_1_4.Visible = Fifth
            ntb12_2_4.Visible = Fifth
            ntb12_3_4.Visible = Fifth
            ntb12_4_4.Visible = Fifth
            ntb12_5_4.Visible = Fifth
            ntb1_1_4.Visible = Fifth
            ntb2_1_4.Visible = Fifth
            ntb2_2_4.Visible = Fifth
            ntb2_3_4.Visible = Fifth
            ntb2_4_4.Visible = Fifth
            ntb2_5_4.Visible = Fifth
            ntb2_6_4.Visible = Fifth
            ntb2_7_4.Visible = Fifth
            ntb3_1_4.Visible = Fifth
            ntb3_2_4.Visible = Fifth
            ntb3_3_4.Visible = Fifth
            ntb3_4_4.Visible = Fifth
            ntb3_5_4.Visible = Fifth
            ntb3_6_4.Visible = Fifth
            ntb3_7_4.Visible = Fifth
            ntb3_8_4.Visible = Fifth
            ntb3_9_4.Visible = Fifth
            ntb4_4.Visible = Fifth
            ' TableLayoutPanelII
            ntbi1_1_4.Visible = Fifth
            ntbi2_1_4.Visible = Fifth
            ntbi2_2_4.Visible = Fifth
            ntbi2_3_4.Visible = Fifth
            ntbi2_4_4.Visible = Fifth
            ntbi2_5_4.Visible = Fifth
            ntbi2_6_4.Visible = Fifth
            ntbi2_7_4.Visible = Fifth
            ntbi3_1_4.Visible = Fifth
            ntbi3_2_4.Visible = Fifth
            ntbi3_3_4.Visible = Fifth
            ntbi3_4_4.Visible = Fifth
            ntbi3_5_4.Visible = Fifth
            ntbi4_4.Visible = Fifth
            ' TableLayoutPanelJJJ
            ntbj1_1_4.Visible = Fifth
            ntbj2_1_4.Visible = Fifth
            ntbj2_2_4.Visible = Fifth
            ntbj2_3_4.Visible = Fifth
            ntbj2_4_4.Visible = Fifth
            ntbj2_5_4.Visible = Fifth
            ntbj2_6_4.Visible = Fifth
            ntbj2_7_4.Visible = Fifth
            ntbj3_1_4.Visible = Fifth
            ntbj3_2_4.Visible = Fifth
            ntbj3_3_4.Visible = Fifth
            ntbj3_4_4.Visible = Fifth
            ntbj3_5_4.Visible = Fifth
            ntbj4_4.Visible = Fifth
            '[6] TableLayoutPanelJ  --> col 1 = label size; col 2 = ntb11_0.width; col 3 = ntb11_1.width; etc...
            TableLayoutPanelJ.ColumnStyles(5).SizeType = SizeType.Absolute
            ' J index 5 is sized from ntb11_4 and collapses to 0.
            If Fifth Then
                TableLayoutPanelJ.ColumnStyles(5).Width = ntb11_4.Width
            Else
                TableLayoutPanelJ.ColumnStyles(5).Width = _ctrlNumWidth
            End If

            lblFifthJ.Visible = Fifth
            ntb11_4.Visible = Fifth
            ntb12_4.Visible = Fifth
            ntb13_4.Visible = Fifth
            ntb14_4.Visible = Fifth
            ntb15_4.Visible = Fifth
            ntb21_4.Visible = Fifth
            ntb22_4.Visible = Fifth
            ntb23_4.Visible = Fifth
            ntb24_4.Visible = Fifth
            ntb25_4.Visible = Fifth
            ntb31_4.Visible = Fifth
            ntb32_4.Visible = Fifth
            ntb33_4.Visible = Fifth
            ntb34_4.Visible = Fifth
            ntb35_4.Visible = Fifth
            '***************************************************************************************************************************************
            '                            COLUMN - Sixth
            '***************************************************************************************************************************************
            '[1] TableLayoutPanelB1  --> col 1 = label size; col 2 = ntbB1_1_0.width; col 3 = ntbB1_1_1.width; etc...
            TableLayoutPanelB1.ColumnStyles(6).SizeType = SizeType.Absolute
            ' Sixth: suffix 5 gives index 6 here and in the other non-I panels, and index 7 in I,
            ' the highest index the method uses on that panel. Each panel must have at least as
            ' many column styles as the highest index asked of it; otherwise the indexer throws
            ' and the Catch below runs.
            If Sixth Then
                TableLayoutPanelB1.ColumnStyles(6).Width = ntbB1_1_5.Width
            Else
                TableLayoutPanelB1.ColumnStyles(6).Width = _ctrlWidth
            End If

            lblSixth.Visible = Sixth
            ntbB1_1_5.Visible = Sixth
            ntbB1_2_5.Visible = Sixth
            ntbB1_3_5.Visible = Sixth
            ntbB1_4_5.Visible = Sixth
            ntbB1_5_5.Visible = Sixth
            ntbB1_6_5.Visible = Sixth
            ntbB1_7_5.Visible = Sixth
            ntbB1_8_5.Visible = Sixth
            ntbB1_9_5.Visible = Sixth
            ntbB1_10_5.Visible = Sixth
            ntbB1_11_5.Visible = Sixth
            ntbB1_12_5.Visible = Sixth
            ntbB1_13_5.Visible = Sixth
            ntbB1_14_5.Visible = Sixth
            ntbB1_17_5.Visible = Sixth
            ntbB1_18_5.Visible = Sixth
            ntbB1_19_5.Visible = Sixth
            ntbB1_20_5.Visible = Sixth
            ntbB1_21_5.Visible = Sixth
            ntbB1_22_5.Visible = Sixth
            ntbB1_23_5.Visible = Sixth
            ntbB1_24_5.Visible = Sixth
            ntbB1_25_5.Visible = Sixth
            ntbB1_26_5.Visible = Sixth
            ntbB1_27_5.Visible = Sixth
            '[2] TlbB2  --> col 1 = label size; col 2 = ntbB2_1_0.width; col 3 = ntbB2_1_1.width; etc...
            TlbB2.ColumnStyles(6).SizeType = SizeType.Absolute
            ' TlbB2 index 6 is sized from ntbB2_1_5 and is 2 px when hidden.
            If Sixth Then
                TlbB2.ColumnStyles(6).Width = ntbB2_1_5.Width
            Else
                TlbB2.ColumnStyles(6).Width = _ctrlWidth
            End If

            lblSixthB2.Visible = Sixth
            ntbB2_1_5.Visible = Sixth
            ntbB2_2_5.Visible = Sixth
            ntbB2_3_5.Visible = Sixth
            ntbB2_4_5.Visible = Sixth
            ntbB2_5_5.Visible = Sixth
            ntbB2_6_5.Visible = Sixth
            ntbB2_7_5.Visible = Sixth
            ntbB2_8_5.Visible = Sixth
            ntbB2_9_5.Visible = Sixth
            ntbB2_10_5.Visible = Sixth
            ntbB2_11_5.Visible = Sixth
            ntbB2_12_5.Visible = Sixth
            ntbB2_13_5.Visible = Sixth
            ntbB2_14_5.Visible = Sixth
            ntbB2_17_5.Visible = Sixth
            ntbB2_18_5.Visible = Sixth
            ntbB2_19_5.Visible = Sixth
            ntbB2_20_5.Visible = Sixth
            ntbB2_21_5.Visible = Sixth
            ntbB2_22_5.Visible = Sixth
            ntbB2_23_5.Visible = Sixth
            ntbB2_24_5.Visible = Sixth
            ntbB2_25_5.Visible = Sixth
            ntbB2_26_5.Visible = Sixth
            ntbB2_27_5.Visible = Sixth
            '[2] TableLayoutPanelC --> col 1 = label size; col 2 = ntbC1_0.width; col 3 = ntbC1_1.width; etc...
            TableLayoutPanelC.ColumnStyles(6).SizeType = SizeType.Absolute
            ' C index 6 is sized from ntbC1_5 and is 0 when hidden.
            If Sixth Then
                TableLayoutPanelC.ColumnStyles(6).Width = ntbC1_5.Width
            Else
                TableLayoutPanelC.ColumnStyles(6).Width = _ctrlNumWidth
            End If

            lblSixthC.Visible = Sixth
            ntbC1_5.Visible = Sixth
            ntbC1_1_5.Visible = Sixth
            ntbC1_2_5.Visible = Sixth
            ntbC2_5.Visible = Sixth
            ntbC3_5.Visible = Sixth
            '[3] TableLayoutPanelDEF  --> col 1 = label size; col 2 = ntbD1_0.width; col 3 = ntbD1_1.width; etc...
            TableLayoutPanelDEF.ColumnStyles(6).SizeType = SizeType.Absolute
            ' DEF index 6 is sized from ntbD1_5.
            If Sixth Then
                TableLayoutPanelDEF.ColumnStyles(6).Width = ntbD1_5.Width
            Else
                TableLayoutPanelDEF.ColumnStyles(6).Width = _ctrlNumWidth
            End If

            lblSixthD.Visible = Sixth
            ntbD1_5.Visible = Sixth
            ntbD2_5.Visible = Sixth
            ntbD3_5.Visible = Sixth
            ntbD4_5.Visible = Sixth
            ntbD5_5.Visible = Sixth
            ntbD6_5.Visible = Sixth
            ntbD7_5.Visible = Sixth
            ntbD8_5.Visible = Sixth
            ' TableLayoutPanelDEF
            ntbDA1_5.Visible = Sixth
            ntbDA2_5.Visible = Sixth
            ntbDA3_5.Visible = Sixth
            ntbDA4_5.Visible = Sixth
            ntbDA4_1_5.Visible = Sixth
            ntbDA5_5.Visible = Sixth
            ntbDA6_5.Visible = Sixth
            ntbE1_5.Visible = Sixth
            ntbE2_5.Visible = Sixth
            ntbE3_5.Visible = Sixth
            ntbE4_5.Visible = Sixth
            ntbE5_5.Visible = Sixth
            ntbE6_5.Visible = Sixth
            ntbE7_5.Visible = Sixth
            ntbE8_5.Visible = Sixth
            ntbF1_5.Visible = Sixth
            ntbF2_5.Visible = Sixth
            ntbF3_5.Visible = Sixth
            ntbF4_5.Visible = Sixth
            ntbF5_5.Visible = Sixth
            ntbF6_5.Visible = Sixth
            ntbF7_5.Visible = Sixth
            ntbF8_5.Visible = Sixth
            '[4] TableLayoutPanelG  --> col 1 = label size; col 2 = ntbG1_0.width; col 3 = ntbG1_1.width; etc...
            TableLayoutPanelG.ColumnStyles(6).SizeType = SizeType.Absolute
            ' G index 6 is sized from ntbG1_5.
            If Sixth Then
                TableLayoutPanelG.ColumnStyles(6).Width = ntbG1_5.Width
            Else
                TableLayoutPanelG.ColumnStyles(6).Width = _ctrlNumWidth
            End If

            lblSixthG.Visible = Sixth
            ntbG1_5.Visible = Sixth
            ntbG2_5.Visible = Sixth
            ntbG3_5.Visible = Sixth
            ntbG4_5.Visible = Sixth
            ntbG5_5.Visible = Sixth
            ntbG6_5.Visible = Sixth
            ntbG7_5.Visible = Sixth
            ntbG8_5.Visible = Sixth
            ntbG9_5.Visible = Sixth
            ntbG10_5.Visible = Sixth
            ntbG11_5.Visible = Sixth
            ntbG12_5.Visible = Sixth
            ntbG13_5.Visible = Sixth
            ntbG14_5.Visible = Sixth
            ntbG15_5.Visible = Sixth
            ntbG16_5.Visible = Sixth
            ntbG17_5.Visible = Sixth
            ntbG18_5.Visible = Sixth
            ntbG19_5.Visible = Sixth
            ntbG20_5.Visible = Sixth
            ntbG21_5.Visible = Sixth
            '[5] TableLayoutPanelI --> col 1 = label size & col[2]; col 3 = ntb12_1_0.width; col 4 = ntb12_1_1.width; etc...
            TableLayoutPanelI.ColumnStyles(7).SizeType = SizeType.Absolute
            ' TableLayoutPanelI index 7 is sized from ntb12_1_5. With Sixth False this last
            ' handled column of the panel collapses to 0.
            If Sixth Then
                TableLayoutPanelI.ColumnStyles(7).Width = ntb12_1_5.Width
            Else
                TableLayoutPanelI.ColumnStyles(7).Width = _ctrlNumWidth
            End If

            lblSixthI.Visible = Sixth
            ntb12_1_5.Visible = Sixth
            ntb12_2_5.Visible = Sixth
            ntb12_3_5.Visible = Sixth
            ntb12_4_5.Visible = Sixth
            ntb12_5_5.Visible = Sixth
            ntb1_1_5.Visible = Sixth
            ntb2_1_5.Visible = Sixth
            ntb2_2_5.Visible = Sixth
            ntb2_3_5.Visible = Sixth
            ntb2_4_5.Visible = Sixth
            ntb2_5_5.Visible = Sixth
            ntb2_6_5.Visible = Sixth
            ntb2_7_5.Visible = Sixth
            ntb3_1_5.Visible = Sixth
            ntb3_2_5.Visible = Sixth
            ntb3_3_5.Visible = Sixth
            ntb3_4_5.Visible = Sixth
            ntb3_5_5.Visible = Sixth
            ntb3_6_5.Visible = Sixth
            ntb3_7_5.Visible = Sixth
            ntb3_8_5.Visible = Sixth
            ntb3_9_5.Visible = Sixth
            ntb4_5.Visible = Sixth
            ' TableLayoutPanelII
            ntbi1_1_5.Visible = Sixth
            ntbi2_1_5.Visible = Sixth
            ntbi2_2_5.Visible = Sixth
            ntbi2_3_5.Visible = Sixth
            ntbi2_4_5.Visible = Sixth
            ntbi2_5_5.Visible = Sixth
            ntbi2_6_5.Visible = Sixth
            ntbi2_7_5.Visible = Sixth
            ntbi3_1_5.Visible = Sixth
            ntbi3_2_5.Visible = Sixth
            ntbi3_3_5.Visible = Sixth
            ntbi3_4_5.Visible = Sixth
            ntbi3_5_5.Visible = Sixth
            ntbi4_5.Visible = Sixth
            ' TableLayoutPanelJJJ
            ntbj1_1_5.Visible = Sixth
            ntbj2_1_5.Visible = Sixth
            ntbj2_2_5.Visible = Sixth
            ntbj2_3_5.Visible = Sixth
            ntbj2_4_5.Visible = Sixth
            ntbj2_5_5.Visible = Sixth
            ntbj2_6_5.Visible = Sixth
            ntbj2_7_5.Visible = Sixth
            ntbj3_1_5.Visible = Sixth
            ntbj3_2_5.Visible = Sixth
            ntbj3_3_5.Visible = Sixth
            ntbj3_4_5.Visible = Sixth
            ntbj3_5_5.Visible = Sixth
            ntbj4_5.Visible = Sixth
            '[6] TableLayoutPanelJ  --> col 1 = label size; col 2 = ntb11_0.width; col 3 = ntb11_1.width; etc...
            TableLayoutPanelJ.ColumnStyles(6).SizeType = SizeType.Absolute
            ' J index 6 is sized from ntb11_5. This is the last column the method sets on
            ' TableLayoutPanelJ.
            If Sixth Then
                TableLayoutPanelJ.ColumnStyles(6).Width = ntb11_5.Width
            Else
                TableLayoutPanelJ.ColumnStyles(6).Width = _ctrlNumWidth
            End If

            lblSixthJ.Visible = Sixth
            ntb11_5.Visible = Sixth
            ntb12_5.Visible = Sixth
            ntb13_5.Visible = Sixth
            ntb14_5.Visible = Sixth
            ntb15_5.Visible = Sixth
            ntb21_5.Visible = Sixth
            ntb22_5.Visible = Sixth
            ntb23_5.Visible = Sixth
            ntb24_5.Visible = Sixth
            ntb25_5.Visible = Sixth
            ntb31_5.Visible = Sixth
            ntb32_5.Visible = Sixth
            ntb33_5.Visible = Sixth
            ntb34_5.Visible = Sixth
            ntb35_5.Visible = Sixth
            '[1] TableLayoutPanelB1  --> col 1 = label size; col 2 = ntbB1_1_0.width; col 3 = ntbB1_1_1.width; etc...
            TableLayoutPanelB1.ColumnStyles(7).SizeType = SizeType.Absolute
            ' The total column sits at index 7 in B1, one past Sixth, and is driven by the
            ' optional Total flag, which defaults to True. When shown it is sized from
            ' ntbB1_1_total; when hidden it collapses to the same 2 px as the other B1 columns.
            If Total Then
                TableLayoutPanelB1.ColumnStyles(7).Width = ntbB1_1_total.Width
            Else
                TableLayoutPanelB1.ColumnStyles(7).Width = _ctrlWidth
            End If

            ' The 25 total cells follow the same row list as the value columns, rows 1 to 14 and
            ' 17 to 27.
            lblTotal.Visible = Total
            ntbB1_1_total.Visible = Total
            ntbB1_2_total.Visible = Total
            ntbB1_3_total.Visible = Total
            ntbB1_4_total.Visible = Total
            ntbB1_5_total.Visible = Total
            ntbB1_6_total.Visible = Total
            ntbB1_7_total.Visible = Total
            ntbB1_8_total.Visible = Total
            ntbB1_9_total.Visible = Total
            ntbB1_10_total.Visible = Total
            ntbB1_11_total.Visible = Total
            ntbB1_12_total.Visible = Total
            ntbB1_13_total.Visible = Total
            ntbB1_14_total.Visible = Total
            ntbB1_17_total.Visible = Total
            ntbB1_18_total.Visible = Total
            ntbB1_19_total.Visible = Total
            ntbB1_20_total.Visible = Total
            ntbB1_21_total.Visible = Total
            ntbB1_22_total.Visible = Total
            ntbB1_23_total.Visible = Total
            ntbB1_24_total.Visible = Total
            ntbB1_25_total.Visible = Total
            ntbB1_26_total.Visible = Total
            ntbB1_27_total.Visible = Total
            '[2] TlbB2  --> col 1 = label size; col 2 = ntbB2_1_0.width; col 3 = ntbB2_1_1.width; etc...
            TlbB2.ColumnStyles(7).SizeType = SizeType.Absolute
            ' TlbB2 index 7 is sized from ntbB2_1_total and is 2 px when hidden.
            If Total Then
                TlbB2.ColumnStyles(7).Width = ntbB2_1_total.Width
            Else
                TlbB2.ColumnStyles(7).Width = _ctrlWidth
            End If

            lblTotalB2.Visible = Total
            ntbB2_1_total.Visible = Total
            ntbB2_2_total.Visible = Total
            ntbB2_3_total.Visible = Total
            ntbB2_4_total.Visible = Total
            ntbB2_5_total.Visible = Total
            ntbB2_6_total.Visible = Total
            ntbB2_7_total.Visible = Total
            ntbB2_8_total.Visible = Total
            ntbB2_9_total.Visible = Total
            ntbB2_10_total.Visible = Total
            ntbB2_11_total.Visible = Total
            ntbB2_12_total.Visible = Total
            ntbB2_13_total.Visible = Total
            ntbB2_14_total.Visible = Total
            ntbB2_17_total.Visible = Total
            ntbB2_18_total.Visible = Total
            ntbB2_19_total.Visible = Total
            ntbB2_20_total.Visible = Total
            ntbB2_21_total.Visible = Total
            ntbB2_22_total.Visible = Total
            ntbB2_23_total.Visible = Total
            ntbB2_24_total.Visible = Total
            ntbB2_25_total.Visible = Total
            ntbB2_26_total.Visible = Total
            ntbB2_27_total.Visible = Total
            '[2] TableLayoutPanelC --> col 1 = label size; col 2 = ntbC1_0.width; col 3 = ntbC1_1.width; etc...
            TableLayoutPanelC.ColumnStyles(7).SizeType = SizeType.Absolute
            ' C index 7 is sized from ntbC1_Total. Names under this flag mix _Total and _total,
            ' but they all follow the same flag.
            If Total Then
                TableLayoutPanelC.ColumnStyles(7).Width = ntbC1_Total.Width
            Else
                TableLayoutPanelC.ColumnStyles(7).Width = _ctrlNumWidth
            End If

            lblTotalC.Visible = Total
            ntbC1_Total.Visible = Total
            ntbC1_1_total.Visible = Total
            ntbC1_2_total.Visible = Total
            ntbC2_Total.Visible = Total
            ntbC3_Total.Visible = Total
            '[3] TableLayoutPanelDEF  --> col 1 = label size; col 2 = ntbD1_0.width; col 3 = ntbD1_1.width; etc...
            TableLayoutPanelDEF.ColumnStyles(7).SizeType = SizeType.Absolute
            ' DEF index 7 is sized from ntbD1_total; the D, DA, E and F total cells follow Total.
            If Total Then
                TableLayoutPanelDEF.ColumnStyles(7).Width = ntbD1_total.Width
            Else
                TableLayoutPanelDEF.ColumnStyles(7).Width = _ctrlNumWidth
            End If

            lblTotalD.Visible = Total
            ntbD1_total.Visible = Total
            ntbD2_total.Visible = Total
            ntbD3_total.Visible = Total
            ntbD4_total.Visible = Total
            ntbD5_total.Visible = Total
            ntbD6_total.Visible = Total
            ntbD7_total.Visible = Total
            ntbD8_total.Visible = Total
            ' TableLayoutPanelDEF
            ntbDA1_total.Visible = Total
            ntbDA2_total.Visible = Total
            ntbDA3_total.Visible = Total
            ntbDA4_total.Visible = Total
            ntbDA4_1_total.Visible = Total
            ntbDA5_total.Visible = Total
            ntbDA6_total.Visible = Total
            ntbE1_total.Visible = Total
            ntbE2_total.Visible = Total
            ntbE3_total.Visible = Total
            ntbE4_total.Visible = Total
            ntbE5_total.Visible = Total
            ntbE6_total.Visible = Total
            ntbE7_total.Visible = Total
            ntbE8_total.Visible = Total
            ntbF1_total.Visible = Total
            ntbF2_total.Visible = Total
            ntbF3_total.Visible = Total
            ntbF4_total.Visible = Total
            ntbF5_total.Visible = Total
            ntbF6_total.Visible = Total
            ntbF7_total.Visible = Total
            ntbF8_total.Visible = Total
            '[4] TableLayoutPanelG  --> col 1 = label size; col 2 = ntbG1_0.width; col 3 = ntbG1_1.width; etc...
            TableLayoutPanelG.ColumnStyles(7).SizeType = SizeType.Absolute
            ' G index 7 is the last Total block. TableLayoutPanelI, TableLayoutPanelJ and
            ' TableLayoutPanelIChild2Second get no total column here, and no i, j, I11, I12, I3_4
            ' or J4 total cells are listed, so those keep their state whatever Total is.
            If Total Then
                TableLayoutPanelG.ColumnStyles(7).Width = ntbG1_total.Width
            Else
                TableLayoutPanelG.ColumnStyles(7).Width = _ctrlNumWidth
            End If

            lblTotalG.Visible = Total
            ntbG1_total.Visible = Total
            ntbG2_total.Visible = Total
            ntbG3_total.Visible = Total
            ntbG4_total.Visible = Total
            ntbG5_total.Visible = Total
            ntbG6_total.Visible = Total
            ntbG7_total.Visible = Total
            ntbG8_total.Visible = Total
            ntbG9_total.Visible = Total
            ntbG10_total.Visible = Total
            ntbG11_total.Visible = Total
            ntbG12_total.Visible = Total
            ntbG13_total.Visible = Total
            ntbG14_total.Visible = Total
            ntbG15_total.Visible = Total
            ntbG16_total.Visible = Total
            ntbG17_total.Visible = Total
            ntbG18_total.Visible = Total
            ntbG19_total.Visible = Total
            ntbG20_total.Visible = Total
            ntbG21_total.Visible = Total
            ' TableLayoutPanelIChild2Second
            ' second [2]
            TableLayoutPanelIChild2Second.ColumnStyles(2).SizeType = SizeType.Absolute
            ' TableLayoutPanelIChild2Second is sized for all six flags in one run, using suffix
            ' plus 2 like TableLayoutPanelI: First at index 2 through Sixth at index 7, with
            ' ntbI11_0 to ntbI11_5 as the reference cells and 0 as the collapse width. Unlike the
            ' earlier blocks, all six widths are set first, and the visibility of all six columns'
            ' cells follows afterwards.
            If First Then
                TableLayoutPanelIChild2Second.ColumnStyles(2).Width = ntbI11_0.Width
            Else
                TableLayoutPanelIChild2Second.ColumnStyles(2).Width = _ctrlNumWidth
            End If

            ' second [3]
            TableLayoutPanelIChild2Second.ColumnStyles(3).SizeType = SizeType.Absolute
            ' Second goes to index 3 here, sized from ntbI11_1. Example: with First and Second
            ' True and both reference cells 60 px, indexes 2 and 3 are 60 px each; with Second
            ' False, index 3 is 0.
            If Second Then
                TableLayoutPanelIChild2Second.ColumnStyles(3).Width = ntbI11_1.Width
            Else
                TableLayoutPanelIChild2Second.ColumnStyles(3).Width = _ctrlNumWidth
            End If

            ' second [4]
            TableLayoutPanelIChild2Second.ColumnStyles(4).SizeType = SizeType.Absolute
            ' Third goes to index 4, sized from ntbI11_2.
            If Third Then
                TableLayoutPanelIChild2Second.ColumnStyles(4).Width = ntbI11_2.Width
            Else
                TableLayoutPanelIChild2Second.ColumnStyles(4).Width = _ctrlNumWidth
            End If

            ' second [5]
            TableLayoutPanelIChild2Second.ColumnStyles(5).SizeType = SizeType.Absolute
            ' Fourth goes to index 5, sized from ntbI11_3.
            If Fourth Then
                TableLayoutPanelIChild2Second.ColumnStyles(5).Width = ntbI11_3.Width
            Else
                TableLayoutPanelIChild2Second.ColumnStyles(5).Width = _ctrlNumWidth
            End If

            ' second [6]
            TableLayoutPanelIChild2Second.ColumnStyles(6).SizeType = SizeType.Absolute
            ' Fifth goes to index 6, sized from ntbI11_4.
            If Fifth Then
                TableLayoutPanelIChild2Second.ColumnStyles(6).Width = ntbI11_4.Width
            Else
                TableLayoutPanelIChild2Second.ColumnStyles(6).Width = _ctrlNumWidth
            End If

            ' second [7]
            TableLayoutPanelIChild2Second.ColumnStyles(7).SizeType = SizeType.Absolute
            ' Sixth goes to index 7, sized from ntbI11_5; this is the last width set anywhere in
            ' the method.
            If Sixth Then
                TableLayoutPanelIChild2Second.ColumnStyles(7).Width = ntbI11_5.Width
            Else
                TableLayoutPanelIChild2Second.ColumnStyles(7).Width = _ctrlNumWidth
            End If

            ' From here the cells are listed row by row, cycling through all six flags in each
            ' row, so a control's flag comes only from its last suffix: _0 First, _1 Second, up to
            ' _5 Sixth. The reference cells ntbI11_0 to ntbI11_5 are hidden only now, after their
            ' widths were read above.
            ntbI11_0.Visible = First
            ntbI11_1.Visible = Second
            ntbI11_2.Visible = Third
            ntbI11_3.Visible = Fourth
            ntbI11_4.Visible = Fifth
            ntbI11_5.Visible = Sixth
            ' Row ntbI11_1 has six cells, one per flag, set in column order.
            ntbI11_1_0.Visible = First
            ntbI11_1_1.Visible = Second
            ntbI11_1_2.Visible = Third
            ntbI11_1_3.Visible = Fourth
            ntbI11_1_4.Visible = Fifth
            ntbI11_1_5.Visible = Sixth
            ntbI11_2_0.Visible = First
            ntbI11_2_1.Visible = Second
            ntbI11_2_2.Visible = Third
            ntbI11_2_3.Visible = Fourth
            ntbI11_2_4.Visible = Fifth
            ntbI11_2_5.Visible = Sixth
            ntbI11_3_0.Visible = First
            ntbI11_3_1.Visible = Second
            ntbI11_3_2.Visible = Third
            ntbI11_3_3.Visible = Fourth
            ntbI11_3_4.Visible = Fifth
            ntbI11_3_5.Visible = Sixth
            ntbI11_4_0.Visible = First
            ntbI11_4_1.Visible = Second
            ntbI11_4_2.Visible = Third
            ntbI11_4_3.Visible = Fourth
            ntbI11_4_4.Visible = Fifth
            ntbI11_4_5.Visible = Sixth

            ' Row ntbI11_5 closes the I11 family; it follows the same six-way split as the rows
            ' above it.
            ntbI11_5_0.Visible = First
            ntbI11_5_1.Visible = Second
            ntbI11_5_2.Visible = Third
            ntbI11_5_3.Visible = Fourth
            ntbI11_5_4.Visible = Fifth
            ntbI11_5_5.Visible = Sixth

            ' The I12 row has one cell per flag; none of these cells supplies a width.
            ntbI12_0.Visible = First
            ntbI12_1.Visible = Second
            ntbI12_2.Visible = Third
            ntbI12_3.Visible = Fourth
            ntbI12_4.Visible = Fifth
            ntbI12_5.Visible = Sixth

            ' The ntbI3_4 family has deeper names such as ntbI3_4_2_1_0, but the rule is
            ' unchanged: only the final suffix selects the flag, and the numbers before it just
            ' tell the rows apart. Example: ntbI3_4_3_2_4 ends in _4 and so follows Fifth.
            ntbI3_4_1_0.Visible = First
            ntbI3_4_1_1.Visible = Second
            ntbI3_4_1_2.Visible = Third
            ntbI3_4_1_3.Visible = Fourth
            ntbI3_4_1_4.Visible = Fifth
            ntbI3_4_1_5.Visible = Sixth
            ntbI3_4_2_1_0.Visible = First
            ntbI3_4_2_1_1.Visible = Second
            ntbI3_4_2_1_2.Visible = Third
            ntbI3_4_2_1_3.Visible = Fourth
            ntbI3_4_2_1_4.Visible = Fifth
            ntbI3_4_2_1_5.Visible = Sixth
            ntbI3_4_2_2_0.Visible = First
            ntbI3_4_2_2_1.Visible = Second
            ntbI3_4_2_2_2.Visible = Third
            ntbI3_4_2_2_3.Visible = Fourth
            ntbI3_4_2_2_4.Visible = Fifth
            ntbI3_4_2_2_5.Visible = Sixth
            ntbI3_4_2_3_0.Visible = First
            ntbI3_4_2_3_1.Visible = Second
            ntbI3_4_2_3_2.Visible = Third
            ntbI3_4_2_3_3.Visible = Fourth
            ntbI3_4_2_3_4.Visible = Fifth
            ntbI3_4_2_3_5.Visible = Sixth
            ntbI3_4_2_4_0.Visible = First
            ntbI3_4_2_4_1.Visible = Second
            ntbI3_4_2_4_2.Visible = Third
            ntbI3_4_2_4_3.Visible = Fourth
            ntbI3_4_2_4_4.Visible = Fifth
            ntbI3_4_2_4_5.Visible = Sixth
            ' The ntbI3_4_3 rows 1 to 3 follow, each again split six ways by the last suffix.
            ntbI3_4_3_1_0.Visible = First
            ntbI3_4_3_1_1.Visible = Second
            ntbI3_4_3_1_2.Visible = Third
            ntbI3_4_3_1_3.Visible = Fourth
            ntbI3_4_3_1_4.Visible = Fifth
            ntbI3_4_3_1_5.Visible = Sixth
            ntbI3_4_3_2_0.Visible = First
            ntbI3_4_3_2_1.Visible = Second
            ntbI3_4_3_2_2.Visible = Third
            ntbI3_4_3_2_3.Visible = Fourth
            ntbI3_4_3_2_4.Visible = Fifth
            ntbI3_4_3_2_5.Visible = Sixth
            ntbI3_4_3_3_0.Visible = First
            ntbI3_4_3_3_1.Visible = Second
            ntbI3_4_3_3_2.Visible = Third
            ntbI3_4_3_3_3.Visible = Fourth
            ntbI3_4_3_3_4.Visible = Fifth
            ntbI3_4_3_3_5.Visible = Sixth
            ' The ntbI3_4_4 row ends the I3_4 family.
            ntbI3_4_4_0.Visible = First
            ntbI3_4_4_1.Visible = Second
            ntbI3_4_4_2.Visible = Third
            ntbI3_4_4_3.Visible = Fourth
            ntbI3_4_4_4.Visible = Fifth
            ntbI3_4_4_5.Visible = Sixth

            ' J4 rows 1 to 4 each have six cells, one per flag. No column style is adjusted for
            ' them in this method.
            ntbJ4_1_0.Visible = First
            ntbJ4_1_1.Visible = Second
            ntbJ4_1_2.Visible = Third
            ntbJ4_1_3.Visible = Fourth
            ntbJ4_1_4.Visible = Fifth
            ntbJ4_1_5.Visible = Sixth
            ntbJ4_2_0.Visible = First
            ntbJ4_2_1.Visible = Second
            ntbJ4_2_2.Visible = Third
            ntbJ4_2_3.Visible = Fourth
            ntbJ4_2_4.Visible = Fifth
            ntbJ4_2_5.Visible = Sixth
            ntbJ4_3_0.Visible = First
            ntbJ4_3_1.Visible = Second
            ntbJ4_3_2.Visible = Third
            ntbJ4_3_3.Visible = Fourth
            ntbJ4_3_4.Visible = Fifth
            ntbJ4_3_5.Visible = Sixth
            ntbJ4_4_0.Visible = First
            ntbJ4_4_1.Visible = Second
            ntbJ4_4_2.Visible = Third
            ntbJ4_4_3.Visible = Fourth
            ntbJ4_4_4.Visible = Fifth
            ntbJ4_4_5.Visible = Sixth

            ' Reached only when every width and visibility assignment above has completed, so True
            ' means the layout fully matches the flags passed in.
            Return True
        Catch ex As Exception
            ' Any exception from the steps above lands here, for example an index past the last
            ' column style of a panel. Earlier assignments are not undone, so after a failure some
            ' columns may already reflect the new flags while later ones keep their old state.
            ' With a debugger attached, the message names this method; otherwise it shows a
            ' general layout text. Both include the exception message.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show("_showHideSheetColumns: " & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("AdjustSheet: Sheet layout visibility problem." & Environment.NewLine & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' By the time False is returned, the error has already been shown to the user in a
            ' message box.
            Return False
        End Try
    End Function

End Class

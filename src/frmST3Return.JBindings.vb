Imports System
Imports System.Collections.Generic
Imports System.Diagnostics
Imports System.Drawing
Imports System.Windows.Forms
Imports System.IO
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing

Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form
    Implements IST3Form


#Region "J"


#Region "Bindings Setup"
    ''' <summary>
    ''' Binds part J to PartJBindSrc: the amount grid, three row captions and the visibility of the
    ''' old rows. Rows J11 to J15, J21 to J25 and J31 to J35 each have six month columns named First
    ''' to Sixth, and the box suffix _0 to _5 follows that order. For example, J23_Fourth goes to
    ''' ntb23_3. Rows J41 to J44 use the naming ntbJ4_row_col, so J43_Fifth goes to ntbJ4_3_4. In
    ''' all there are 15 x 6 + 4 x 6 = 114 amount bindings, plus 3 caption bindings and 21 Visible
    ''' bindings, giving 138. Field names are plain strings, so the compiler does not check them. A
    ''' misspelled name only fails at run time inside this Try, where it stops every binding after
    ''' it.
    ''' </summary>
    Private Sub AddJBinding()
        ' One Try covers every binding. An exception from any Add keeps the bindings made before
        ' it and skips every one after it. The Catch only shows a message, so the form still opens
        ' with the rest of the grid unbound. Running this method a second time on the same form
        ' also throws at the first Add, because a control accepts only one binding per property.
        ' It must therefore run once per form instance.
        Try
            ' One variable is reused, but every Add gets a new Binding object. A Binding can
            ' belong to only one control, and adding the same instance to a second control throws
            ' ArgumentException.
            Dim jBinding As System.Windows.Forms.Binding
            'J11
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J11_First")
            ' Handlers are attached before Add because Add can push the current value into the box
            ' straight away. A Format handler attached afterwards could miss that first display.
            ' The two handlers work as a pair: text written by DoubleToCurrencyString is what
            ' CurrencyStringToDouble receives when the box is validated. A change to the display
            ' format has to be matched in the parser.
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            ' The Format handler runs whenever a value moves from PartJBindSrc into the box: on
            ' the Add below, when the current record changes, and when the source reports a change
            ' to J11_First. It receives the raw value in a ConvertEventArgs and replaces it with
            ' the text to show, so the method named here must have a signature compatible with
            ' ConvertEventHandler.
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ' This is the top-left box of the grid: row 11, month index 0. The field suffix is an
            ' ordinal word but the box suffix counts from zero, so First pairs with _0 and not _1.
            ' Binding J11_First to ntb11_1 would shift the whole row one month to the right.
            ntb11_0.DataBindings.Add(jBinding)
            ' In each month block the rows run 11 to 15, then 21 to 25, then 31 to 35. The box
            ' name repeats the two digits after J, so J12 lands on ntb12 and J31 on ntb31.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J12_First")
            ' Parse runs in the other direction, when the box's text is written back to J12_First.
            ' With this constructor that write-back waits until the box validates, usually when it
            ' loses focus, so a typed value is not in the source while the cursor is still in the
            ' box.
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb12_0.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J13_First")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb13_0.DataBindings.Add(jBinding)
            ' Row 14 is the first of the three rows that also get a Visible binding at the end of
            ' this method. Its Text binding here works the same way as the rows around it.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J14_First")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ' This box also gets a Visible binding further down. The two can coexist because they
            ' target different properties.
            ntb14_0.DataBindings.Add(jBinding)
            ' Row 15 is the only row in its group whose caption text also comes from the data,
            ' through J15RowLabel further down. Both its caption and these six amounts therefore
            ' change when the current record changes.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J15_First")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb15_0.DataBindings.Add(jBinding)
            ' The second group of rows starts here. J21_First is the sixth binding added so far:
            ' J11 to J15 take positions 1 to 5.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J21_First")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ' ntb21_0 is the sixth Text binding. If it failed, the five boxes of rows 11 to 15 in
            ' month 0 would stay bound and everything from here on would be left unbound.
            ntb21_0.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J22_First")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb22_0.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J23_First")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb23_0.DataBindings.Add(jBinding)
            ' Row 24, like row 14, is shown or hidden by OldJ4RowVisible later on. This line only
            ' wires its month-0 amount.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J24_First")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ' ntb24_0 gets a second binding later, on Visible. Removing this Text binding would
            ' leave the box hidden or shown correctly but always blank.
            ntb24_0.DataBindings.Add(jBinding)
            ' Row 25 takes its caption from J25RowLabel below, so its first month amount and its
            ' caption both follow the same record.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J25_First")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb25_0.DataBindings.Add(jBinding)
            ' The third group starts here. J31_First is the eleventh binding: two groups of five
            ' come before it.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J31_First")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb31_0.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J32_First")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb32_0.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J33_First")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb33_0.DataBindings.Add(jBinding)
            ' Row 34 is the third row that follows OldJ4RowVisible. Its amount is bound here like
            ' every other row, whether or not it is visible.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J34_First")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ' ntb34_0 ends up with two entries in its DataBindings, Text now and Visible near the
            ' end of the method.
            ntb34_0.DataBindings.Add(jBinding)
            ' J35_First is the fifteenth and last binding of the first month block. Row 35's
            ' caption comes from J35RowLabel.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J35_First")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ' After this Add, all 15 month-0 boxes are bound. Every box ending in _1 to _5 and
            ' every ntbJ4 box is still unbound at this point.
            ntb35_0.DataBindings.Add(jBinding)
            'J11
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J11_Second")
            ' Each block from here repeats the same fifteen rows for the next month: _Second to
            ' _1, _Third to _2, and so on up to _Sixth to _5. A row added to the grid needs a
            ' binding in all six blocks, or one month of that row stays unbound.
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            ' The same currency Format and Parse pair is attached to every amount field in every
            ' month. A field that needs a different display format would need its own handlers
            ' here, and its own value check in the parser.
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ' ntb11_1 is the 16th binding overall: 15 from month 0 plus this one.
            ntb11_1.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J12_Second")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb12_1.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J13_Second")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb13_1.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J14_Second")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb14_1.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J15_Second")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb15_1.DataBindings.Add(jBinding)
            ' J21_Second is binding 21 (15 plus rows 11 to 15 of this block plus this one), and it
            ' goes to ntb21_1.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J21_Second")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb21_1.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J22_Second")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb22_1.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J23_Second")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb23_1.DataBindings.Add(jBinding)
            ' Row 24's second-month amount goes to ntb24_1. That box also gets a Visible binding
            ' at the end, like every box of row 24.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J24_Second")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb24_1.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J25_Second")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb25_1.DataBindings.Add(jBinding)
            ' J31_Second is binding 26, which starts the third group of the second month block.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J31_Second")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb31_1.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J32_Second")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb32_1.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J33_Second")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb33_1.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J34_Second")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb34_1.DataBindings.Add(jBinding)
            ' Row 34, month index 1: J34_Second goes to ntb34_1. This is one of the boxes that
            ' OldJ4RowVisible hides later.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J35_Second")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ' ntb35_1 is binding 30, which closes the second month block. Each block adds exactly
            ' 15 bindings.
            ntb35_1.DataBindings.Add(jBinding)
            'J11
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J11_Third")
            ' The third month block starts with J11_Third, binding 31. Its boxes all end in _2.
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ' Third, ordinal word three, pairs with box suffix _2. The index is always one less
            ' than the ordinal.
            ntb11_2.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J12_Third")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb12_2.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J13_Third")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb13_2.DataBindings.Add(jBinding)
            ' J14_Third goes to ntb14_2, binding 34. Row 14 keeps a Text binding in each of the
            ' six months, on top of its Visible binding.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J14_Third")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb14_2.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J15_Third")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb15_2.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J21_Third")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb21_2.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J22_Third")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb22_2.DataBindings.Add(jBinding)
            ' J23_Third goes to ntb23_2, which is binding 38: 30 earlier ones, plus J11 to J22 of
            ' this block (7), plus this one.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J23_Third")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb23_2.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J24_Third")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb24_2.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J25_Third")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb25_2.DataBindings.Add(jBinding)
            ' J31_Third is binding 41, the start of the third group for month index 2.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J31_Third")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb31_2.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J32_Third")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb32_2.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J33_Third")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb33_2.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J34_Third")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb34_2.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J35_Third")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ' ntb35_2 is binding 45, which completes half of the 90 bindings in the six month
            ' blocks.
            ntb35_2.DataBindings.Add(jBinding)
            'J11
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J11_Fourth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb11_3.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J12_Fourth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb12_3.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J13_Fourth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb13_3.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J14_Fourth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb14_3.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J15_Fourth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb15_3.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J21_Fourth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb21_3.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J22_Fourth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb22_3.DataBindings.Add(jBinding)
            ' A worked failure case: if J23_Fourth were misspelled, this Add would be binding 53.
            ' The 52 bindings before it (three full blocks of 15, plus J11 to J22 of this block)
            ' would stay. Every later amount, all three captions and all 21 Visible bindings would
            ' be missing.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J23_Fourth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ' ntb23_3 is the box used as the example in the summary above: Fourth becomes index 3.
            ntb23_3.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J24_Fourth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb24_3.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J25_Fourth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb25_3.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J31_Fourth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb31_3.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J32_Fourth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb32_3.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J33_Fourth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb33_3.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J34_Fourth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb34_3.DataBindings.Add(jBinding)
            ' J35_Fourth goes to ntb35_3, binding 60, which ends the fourth block.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J35_Fourth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb35_3.DataBindings.Add(jBinding)
            'J11
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J11_Fifth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb11_4.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J12_Fifth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb12_4.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J13_Fifth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb13_4.DataBindings.Add(jBinding)
            ' Row 14's fifth-month amount goes to ntb14_4. Its visibility is still controlled only
            ' by the shared field bound later.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J14_Fifth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb14_4.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J15_Fifth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb15_4.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J21_Fifth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb21_4.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J22_Fifth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb22_4.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J23_Fifth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb23_4.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J24_Fifth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb24_4.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J25_Fifth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb25_4.DataBindings.Add(jBinding)
            ' J31_Fifth is binding 71: 60 before the block, ten for rows 11 to 25, and this one.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J31_Fifth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb31_4.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J32_Fifth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb32_4.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J33_Fifth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb33_4.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J34_Fifth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb34_4.DataBindings.Add(jBinding)
            ' J35_Fifth goes to ntb35_4, binding 75, which closes the fifth block.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J35_Fifth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb35_4.DataBindings.Add(jBinding)

            'J11
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J11_Sixth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb11_5.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J12_Sixth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb12_5.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J13_Sixth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb13_5.DataBindings.Add(jBinding)
            ' J14_Sixth goes to ntb14_5, the last amount box of row 14. ntb14_5 also gets the
            ' Visible binding added just before the end of row 14's set below.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J14_Sixth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb14_5.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J15_Sixth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb15_5.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J21_Sixth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb21_5.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J22_Sixth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb22_5.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J23_Sixth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb23_5.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J24_Sixth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb24_5.DataBindings.Add(jBinding)
            ' J25_Sixth goes to ntb25_5, the last amount of the row whose caption is bound to
            ' J25RowLabel.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J25_Sixth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb25_5.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J31_Sixth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb31_5.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J32_Sixth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb32_5.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J33_Sixth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb33_5.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J34_Sixth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntb34_5.DataBindings.Add(jBinding)
            ' J35_Sixth is binding 90. This is 15 rows times 6 months, so every box of rows 11 to
            ' 35 is now bound.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J35_Sixth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ' After ntb35_5 the 15-row grid is complete. Nothing in rows 11 to 35 is bound again
            ' on Text, so any later Add on the Text of one of these boxes would throw.
            ntb35_5.DataBindings.Add(jBinding)

            ' Rows J41 to J44 are bound as all six months of one row, then the next row, unlike
            ' the blocks above, which bind all rows of one month, then the next month. Binding
            ' order does not change the result, except for which bindings are left out when one
            ' Add fails.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J41_First")
            ' J41_First is binding 91. The same Format and Parse pair is used, so the J4 rows
            ' display and parse amounts exactly like the rows above.
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ' In ntbJ4_1_0 the middle number is the last digit of the row (J41 gives 1) and the
            ' final number is the same zero-based month index used above.
            ntbJ4_1_0.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J41_Second")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntbJ4_1_1.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J41_Third")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntbJ4_1_2.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J41_Fourth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntbJ4_1_3.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J41_Fifth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntbJ4_1_4.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J41_Sixth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ' ntbJ4_1_5 is binding 96. Row J41 is fully bound, across all six months, before any
            ' J42 field is touched.
            ntbJ4_1_5.DataBindings.Add(jBinding)

            ' Row J42 takes bindings 97 to 102, into ntbJ4_2_0 to ntbJ4_2_5.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J42_First")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntbJ4_2_0.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J42_Second")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntbJ4_2_1.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J42_Third")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntbJ4_2_2.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J42_Fourth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntbJ4_2_3.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J42_Fifth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntbJ4_2_4.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J42_Sixth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntbJ4_2_5.DataBindings.Add(jBinding)

            ' Row J43 takes bindings 103 to 108. For example, J43_Second goes to ntbJ4_3_1.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J43_First")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntbJ4_3_0.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J43_Second")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntbJ4_3_1.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J43_Third")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntbJ4_3_2.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J43_Fourth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntbJ4_3_3.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J43_Fifth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntbJ4_3_4.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J43_Sixth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntbJ4_3_5.DataBindings.Add(jBinding)

            ' Row J44 takes bindings 109 to 114, the last amount bindings.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J44_First")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntbJ4_4_0.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J44_Second")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntbJ4_4_1.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J44_Third")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntbJ4_4_2.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J44_Fourth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntbJ4_4_3.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J44_Fifth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ntbJ4_4_4.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J44_Sixth")
            AddHandler jBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler jBinding.Format, AddressOf DoubleToCurrencyString
            ' ntbJ4_4_5 is binding 114, which completes 90 + 24 amount bindings. A failure in any
            ' J4 row leaves the three captions and every Visible binding unset.
            ntbJ4_4_5.DataBindings.Add(jBinding)

            'RowLabels
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J15RowLabel")
            ' Captions for rows 15, 25 and 35 come from the data, so these labels change with the
            ' current record. They have no Format or Parse handler, so the text shows exactly as
            ' the source value converts to a string. The amount boxes on these rows keep their own
            ' Text bindings above.
            lnklbl15.DataBindings.Add(jBinding)
            ' The three caption labels do not follow one naming pattern (lnklbl15, lnklbl1025,
            ' lnklblJ35). When changing one, find it by its field name rather than by guessing a
            ' control name.
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J25RowLabel")
            ' Binding 116. Like the other captions, its text is written only when the source
            ' supplies a value, with no conversion handler in between.
            lnklbl1025.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Text", PartJBindSrc, "J35RowLabel")
            ' lnklblJ35 is binding 117, the last Text binding. Every binding after this targets
            ' Visible.
            lnklblJ35.DataBindings.Add(jBinding)

            'Old J4 row visibility
            jBinding = New System.Windows.Forms.Binding("Visible", PartJBindSrc, "OldJ4RowVisible")
            ' A single field, OldJ4RowVisible, drives all 21 controls of rows 14, 24 and 34 (the
            ' caption plus six boxes each). Those three rows therefore always show or hide
            ' together, never one alone. The value is applied to Visible, so it has to come
            ' through as a Boolean. Nothing here clears the amounts of a hidden row, and their
            ' Text bindings stay in place.
            lnklbl14.DataBindings.Add(jBinding)
            ' ntb14_0 already has a Text binding from the first month block, and this Visible
            ' binding becomes its second entry, binding 119. The same Binding object as lnklbl14
            ' cannot be reused here, because a Binding belongs to a single control.
            jBinding = New System.Windows.Forms.Binding("Visible", PartJBindSrc, "OldJ4RowVisible")
            ntb14_0.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Visible", PartJBindSrc, "OldJ4RowVisible")
            ntb14_1.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Visible", PartJBindSrc, "OldJ4RowVisible")
            ntb14_2.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Visible", PartJBindSrc, "OldJ4RowVisible")
            ntb14_3.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Visible", PartJBindSrc, "OldJ4RowVisible")
            ntb14_4.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Visible", PartJBindSrc, "OldJ4RowVisible")
            ' ntb14_5 is binding 124, which completes the seven controls of row 14.
            ntb14_5.DataBindings.Add(jBinding)

            ' Same rule as row 14: the caption and all six boxes of row 24 follow OldJ4RowVisible.
            ' Each control needs its own Binding object even though the field is the same.
            jBinding = New System.Windows.Forms.Binding("Visible", PartJBindSrc, "OldJ4RowVisible")
            ' lnklbl1024 is the caption of row 24 and binding 125. Rows 24 and 34 each need seven
            ' more bindings to match row 14.
            lnklbl1024.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Visible", PartJBindSrc, "OldJ4RowVisible")
            ' The amounts of ntb24_0 stay bound to J24_First while this box is hidden, so moving
            ' to another record still updates its hidden text.
            ntb24_0.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Visible", PartJBindSrc, "OldJ4RowVisible")
            ntb24_1.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Visible", PartJBindSrc, "OldJ4RowVisible")
            ntb24_2.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Visible", PartJBindSrc, "OldJ4RowVisible")
            ntb24_3.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Visible", PartJBindSrc, "OldJ4RowVisible")
            ntb24_4.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Visible", PartJBindSrc, "OldJ4RowVisible")
            ' ntb24_5 is binding 131, which ends row 24.
            ntb24_5.DataBindings.Add(jBinding)

            ' Row 34 completes the set. Leaving any of these 21 bindings out would leave that
            ' control showing while the rest of its row hides.
            jBinding = New System.Windows.Forms.Binding("Visible", PartJBindSrc, "OldJ4RowVisible")
            ' lnklblJ34 is binding 132 and starts row 34's set of seven.
            lnklblJ34.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Visible", PartJBindSrc, "OldJ4RowVisible")
            ntb34_0.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Visible", PartJBindSrc, "OldJ4RowVisible")
            ntb34_1.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Visible", PartJBindSrc, "OldJ4RowVisible")
            ntb34_2.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Visible", PartJBindSrc, "OldJ4RowVisible")
            ntb34_3.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Visible", PartJBindSrc, "OldJ4RowVisible")
            ntb34_4.DataBindings.Add(jBinding)
            jBinding = New System.Windows.Forms.Binding("Visible", PartJBindSrc, "OldJ4RowVisible")
            ' ntb34_5 is binding 138, the last one. If this line completes, the Try ends without
            ' an exception and no message box appears.
            ntb34_5.DataBindings.Add(jBinding)

        Catch ex As Exception
            ' Under a debugger the box shows the full detail. In String.Format, {0} is a line
            ' break, {1} the caption prefix, {2} the message and {3} the stack trace. The text
            ' reads "Add J Binding : ", then "Err: ..." and "Stack: ..." on their own lines. The
            ' OK/Cancel result is not read, so either button just continues.
            If Debugger.IsAttached Then
                ' Debugger.IsAttached is checked at the moment of the failure, so the same error
                ' gives the detailed box in a debugging session and the short one otherwise. For a
                ' misspelled field, ex.Message from WinForms usually names the member it could not
                ' bind to, which identifies the line that stopped the method.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Add J Binding ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Outside a debugger only the message is shown, after the prefix "J SetValues ".
                ' The exception is not rethrown, so the caller carries on with whatever bindings
                ' were added before the failure.
                MessageBox.Show("J SetValues " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub '.AddJBinding


#End Region '.Bindings Setup

#End Region


End Class 'partial 

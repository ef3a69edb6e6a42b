#Region "Imports"
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
#End Region

Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form
    Implements IST3Form


#Region "Bind Controls"
    ''' <summary>
    ''' Binds the I3.1 input credit grid to PartI31BindSrc. Each box gets its own Binding, and every
    ''' amount box gets the same currency Parse and Format pair. Some boxes also get a ReadOnly
    ''' binding to NotLargeTaxPayer on PartABindSrc. Everything runs inside one Try, so the first
    ''' binding that throws ends the method and leaves every later box unbound.
    ''' </summary>
    Private Sub AddI31Binding()
        ' Nothing is undone on failure. Bindings added before the failing line stay live, and the
        ' error box is the only sign that the rest were skipped.
        Try
            ' Bind1 only ever holds the most recent Binding. Reassigning it does not drop the
            ' earlier ones, because each Add stores its Binding in that control's DataBindings
            ' collection, which keeps it alive and active. The variable is declared inside the
            ' Try, so the Catch cannot tell which binding was being built when the error came.
            Dim Bind1 As System.Windows.Forms.Binding
            ' The two detail boxes have no Parse or Format handlers. Their text goes to
            ' OtherCreditTakenDetails and OtherCreditUtilizedDetails unchanged, so those fields
            ' hold plain text, not amounts.
            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "OtherCreditTakenDetails")


            ' Adding a Binding ties that object to this control. That is why Bind1 is given a new
            ' Binding before every Add below, since one Binding object cannot be added to a second
            ' control.
            txtI31OtherCreditTaken.DataBindings.Add(Bind1)

            ' A fresh Binding is needed here even though the source is the same; adding the
            ' previous Bind1 again would throw.
            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "OtherCreditUtilizedDetails")
            ' Run this method once per form instance, or clear the boxes' DataBindings first. A
            ' second run would bind Text again on a box that already has it, so the very first Add
            ' would throw and the Catch would report it while every box kept its first bindings.
            ' With no Parse handler here, the text typed into the box is written back as a plain
            ' string when the box validates. Validation is the default update mode of this
            ' three-argument Binding constructor.
            txtI31OtherCreditUtilized.DataBindings.Add(Bind1)


            'I31
            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_1_First")
            ' Parse turns the typed currency text back into a Double before it reaches the field.
            ' Format turns the stored Double into currency text for display. Both handlers are
            ' attached before the Add, because adding the binding can push the current value into
            ' the box at once and a handler attached later would miss that first display.
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            ' Both handlers must have the ConvertEventHandler shape, taking a sender and a
            ' ConvertEventArgs, and they work by replacing e.Value. The same two methods serve all
            ' 108 amount bindings in this method. Any change to how they read or write currency
            ' text therefore changes every amount box in all six columns at once.
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' Grid rule used all through this method: box ntbR_C_K shows field I3_R_C_<ordinal>,
            ' and K is the column index, 0 to 5, for First to Sixth. For example, ntb2_3_4 shows
            ' I3_2_3_Fifth. The rows 1_1 and 4 have no middle index. ntb1_1_K maps to
            ' I3_1_<ordinal> and ntb4_K maps to I3_4_<ordinal>.
            ntb1_1_0.DataBindings.Add(Bind1)


            ' Row 2 of the first column starts here. By the grid rule, box ntb2_1_0 has R = 2, C =
            ' 1 and K = 0, and K = 0 gives the ordinal First, so it reads and writes I3_2_1_First.
            ' Rows 2_1 to 2_5 come one after another, and then the method breaks off to set the
            ' ReadOnly locks.
            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_1_First")
            ' Under the default update mode, Parse runs when the box validates, usually as focus
            ' leaves it. The value it leaves in e.Value is what gets written to the field.
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            ' Parse and Format are separate events, so swapping these two AddHandler lines changes
            ' nothing. If one were left out, only that direction would lose its currency
            ' conversion, and only for this box.
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' If this Add throws, control jumps straight to the Catch. The rest of row 2, the
            ' whole lock block and all five later columns then stay unbound, while the two detail
            ' boxes and ntb1_1_0 keep working.
            ntb2_1_0.DataBindings.Add(Bind1)

            ' The field name is a plain string, so the compiler never checks it against
            ' PartI31BindSrc. A misspelt name shows up only at run time. Here R = 2, C = 2 and K =
            ' 0 give I3_2_2_First.
            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_2_First")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            ' Format runs each time a value flows from the source into the box, for example when
            ' the current row of PartI31BindSrc changes. What reaches the screen is whatever
            ' DoubleToCurrencyString leaves in e.Value.
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_2_0.DataBindings.Add(Bind1)

            ' ntb2_3_0 pairs with I3_2_3_First, the third sub-row of row 2 in column index 0.
            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_3_First")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_3_0.DataBindings.Add(Bind1)

            ' ntb2_4_0 pairs with I3_2_4_First. The box below it, ntb2_5_0, is the first box in
            ' this method that ends up with two bindings.
            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_4_First")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_4_0.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_5_First")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' ntb2_5_0 is the only box whose Text is bound before its ReadOnly. For ntb2_5_1 to
            ' ntb2_5_5 and the whole ntb3_6 row, the ReadOnly binding is added first and the Text
            ' binding follows in the later column blocks.
            ntb2_5_0.DataBindings.Add(Bind1)

            ' ntb2_5_0 now gets a second binding, on ReadOnly instead of Text. A control takes one
            ' binding per property, so Text and ReadOnly can both be bound, but a second Text
            ' binding on the same box would throw.
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ' When the current PartA row has NotLargeTaxPayer true, the box turns read-only. Its
            ' Text is still bound and still shows the amount. There is no Format handler, so the
            ' field must hold a value ReadOnly can take as a Boolean.
            ntb2_5_0.DataBindings.Add(Bind1)

            ' The rest of row 2_5 (columns 1 to 5) is locked here, before the Text bindings that
            ' come further down. The order does not matter, because each Add binds a different
            ' property.
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ' ntb2_5_1 gets its lock now and its Text binding, to I3_2_5_Second, in the
            ' second-column block. All 36 lock bindings in this method read the one
            ' NotLargeTaxPayer field of PartABindSrc. When that source moves to another row, every
            ' locked box therefore switches together.
            ntb2_5_1.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ' ntb2_5_2 is locked here. Its Text, I3_2_5_Third, is bound in the third-column block.
            ntb2_5_2.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ' ntb2_5_3 is locked here. Its Text, I3_2_5_Fourth, is bound in the fourth-column
            ' block.
            ntb2_5_3.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ' ntb2_5_4 is locked here. Its Text, I3_2_5_Fifth, is bound in the fifth-column block.
            ntb2_5_4.DataBindings.Add(Bind1)


            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ' ntb2_5_5 closes the row 2_5 locks. Together with ntb2_5_0, all six boxes of that
            ' row, K = 0 to 5, now follow the flag.
            ntb2_5_5.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ' Row 3_6 of this grid, columns 0 to 5, follows the same flag. Text for these boxes is
            ' bound later in the column blocks.
            ntb3_6_0.DataBindings.Add(Bind1)
            ' ntb3_6_1 is locked now and gets its Text, I3_3_6_Second, in the second-column block.
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ntb3_6_1.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ntb3_6_2.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ntb3_6_3.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ntb3_6_4.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ' ntb3_6_5 is the last box of this grid to be locked. Twelve boxes of this grid, all
            ' of rows 2_5 and 3_6, carry both a Text and a ReadOnly binding. Every other ntb box
            ' here has only Text.
            ntb3_6_5.DataBindings.Add(Bind1)
            ' The next 24 lock bindings go to the ntbi and ntbj grids. There the second locked row
            ' is 3_3, not 3_6 as in the ntb grid, so the two kinds of grid cannot share one row
            ' list.
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ' The ntbi grid, rows 2_5 and 3_3, columns 0 to 5, is locked by the same PartA flag.
            ' Only ReadOnly is bound for these boxes in this method.
            ntbi2_5_0.DataBindings.Add(Bind1)
            ' ntbi2_5_1 gets its lock. This method binds only ReadOnly on the ntbi and ntbj boxes,
            ' so nothing set up here carries their text to PartI31BindSrc.
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ntbi2_5_1.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ntbi2_5_2.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ntbi2_5_3.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ntbi2_5_4.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ' ntbi2_5_5 ends the ntbi row 2_5. The same six-box pattern, K = 0 to 5, repeats for
            ' ntbi3_3 next.
            ntbi2_5_5.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ' ntbi row 3_3 follows the same flag.
            ntbi3_3_0.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ntbi3_3_1.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ntbi3_3_2.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ntbi3_3_3.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ntbi3_3_4.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ' ntbi3_3_5 is the twelfth and last ntbi lock.
            ntbi3_3_5.DataBindings.Add(Bind1)
            ' From here the ntbj grid gets the same twelve locks, again with one new Binding per
            ' box.
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ' The ntbj grid, rows 2_5 and 3_3, columns 0 to 5, is locked the same way. Only
            ' ReadOnly is bound for these boxes in this method.
            ntbj2_5_0.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ntbj2_5_1.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ntbj2_5_2.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ntbj2_5_3.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ntbj2_5_4.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ' ntbj2_5_5 ends the ntbj row 2_5. Row 3_3 of the ntbj grid follows.
            ntbj2_5_5.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ' ntbj row 3_3 follows the same flag.
            ntbj3_3_0.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ntbj3_3_1.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ntbj3_3_2.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ntbj3_3_3.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ntbj3_3_4.DataBindings.Add(Bind1)
            Bind1 = New System.Windows.Forms.Binding("ReadOnly", PartABindSrc, "NotLargeTaxPayer")


            ' ntbj3_3_5 is the last of the 36 ReadOnly bindings: 6 for ntb row 2_5, 6 for ntb row
            ' 3_6, 12 for ntbi and 12 for ntbj. If any of them throws, no amount box from ntb2_6_0
            ' onward gets bound.
            ntbj3_3_5.DataBindings.Add(Bind1)


            ' Resumes the first column, index 0, with rows 2_6 and 2_7 after the lock block. Rows
            ' 2_1 to 2_5 of this column were bound above.
            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_6_First")
            ' ntb2_6_0 pairs with I3_2_6_First, since R = 2, C = 6 and K = 0.
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_6_0.DataBindings.Add(Bind1)


            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_7_First")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' ntb2_7_0 is the last sub-row of row 2. Row 2 has seven sub-rows, 2_1 to 2_7, in
            ' every column.
            ntb2_7_0.DataBindings.Add(Bind1)

            'i31-1
            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_1_First")
            ' Sub-rows 3_1 to 3_9 of the first column. ntb3_6_0 already carries a ReadOnly
            ' binding, and this adds its Text binding.
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' ntb3_1_0 pairs with I3_3_1_First, since R = 3, C = 1 and K = 0. Row 3 runs to nine
            ' sub-rows, two more than row 2.
            ntb3_1_0.DataBindings.Add(Bind1)


            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_2_First")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_2_0.DataBindings.Add(Bind1)


            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_3_First")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' ntb3_3_0 of this grid carries only a Text binding. It is the ntbi and ntbj boxes of
            ' row 3_3 that are locked, not this one.
            ntb3_3_0.DataBindings.Add(Bind1)


            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_4_First")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_4_0.DataBindings.Add(Bind1)


            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_5_First")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_5_0.DataBindings.Add(Bind1)


            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_6_First")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' With this Add, ntb3_6_0 holds both bindings. Text shows I3_3_6_First through the
            ' currency pair, and ReadOnly follows NotLargeTaxPayer on PartABindSrc. The box can
            ' therefore show an amount that the user cannot change.
            ntb3_6_0.DataBindings.Add(Bind1)


            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_7_First")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_7_0.DataBindings.Add(Bind1)


            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_8_First")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_8_0.DataBindings.Add(Bind1)


            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_9_First")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' ntb3_9_0 is the ninth and last sub-row of row 3 for column index 0.
            ntb3_9_0.DataBindings.Add(Bind1)


            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_4_First")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' Last box of the first column. The same row order, 1_1, 2_1 to 2_7, 3_1 to 3_9, then
            ' 4, repeats for each of the five columns below.
            ntb4_0.DataBindings.Add(Bind1)
            'I31_1
            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_1_Second")
            ' Second column: boxes ending in _1 pair with the _Second fields.
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' Column index 1 starts. Each column binds 18 boxes: ntb1_1, seven row-2 boxes, nine
            ' row-3 boxes and ntb4. The first column added 18 amount bindings, and this block adds
            ' 18 more.
            ntb1_1_1.DataBindings.Add(Bind1)


            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_1_Second")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' ntb2_1_1 has R = 2, C = 1 and K = 1, and K = 1 gives Second, so it shows
            ' I3_2_1_Second.
            ntb2_1_1.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_2_Second")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_2_1.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_3_Second")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_3_1.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_4_Second")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_4_1.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_5_Second")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' ntb2_5_1 already has its ReadOnly lock from the lock block, so this Add fills its
            ' other property. Had the lock block thrown, the method would never get this far.
            ntb2_5_1.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_6_Second")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_6_1.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_7_Second")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_7_1.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_1_Second")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_1_1.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_2_Second")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_2_1.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_3_Second")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_3_1.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_4_Second")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_4_1.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_5_Second")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_5_1.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_6_Second")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' ntb3_6_1 likewise gets its Text now, on top of its earlier ReadOnly lock.
            ntb3_6_1.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_7_Second")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_7_1.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_8_Second")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_8_1.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_9_Second")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_9_1.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_4_Second")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' ntb4_1 closes the second column. At this point 36 amount bindings are in place, plus
            ' the two detail boxes.
            ntb4_1.DataBindings.Add(Bind1)

            'I31_2

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_1_Third")
            ' Third column: boxes ending in _2 pair with the _Third fields.
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' Third column, K = 2. For example, ntb3_4_2 has R = 3, C = 4 and K = 2, and K = 2
            ' gives Third, so it shows I3_3_4_Third.
            ntb1_1_2.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_1_Third")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_1_2.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_2_Third")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_2_2.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_3_Third")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_3_2.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_4_Third")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_4_2.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_5_Third")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' ntb2_5_2 was locked earlier and gets its Text here.
            ntb2_5_2.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_6_Third")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_6_2.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_7_Third")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_7_2.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_1_Third")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_1_2.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_2_Third")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_2_2.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_3_Third")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_3_2.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_4_Third")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_4_2.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_5_Third")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_5_2.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_6_Third")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' ntb3_6_2 was locked earlier and gets its Text here.
            ntb3_6_2.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_7_Third")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_7_2.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_8_Third")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_8_2.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_9_Third")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_9_2.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_4_Third")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' ntb4_2 ends the third column at 54 amount bindings.
            ntb4_2.DataBindings.Add(Bind1)

            'I31_3

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_1_Fourth")
            ' Fourth column: boxes ending in _3 pair with the _Fourth fields.
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' Fourth column, K = 3, which gives Fourth. For example, ntb2_7_3 shows I3_2_7_Fourth.
            ' The field names use ordinal words, so K cannot become part of a field name by
            ' formatting the number, and each pair is written out by hand.
            ntb1_1_3.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_1_Fourth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_1_3.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_2_Fourth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_2_3.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_3_Fourth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_3_3.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_4_Fourth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_4_3.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_5_Fourth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' ntb2_5_3 was locked earlier and gets its Text here.
            ntb2_5_3.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_6_Fourth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_6_3.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_7_Fourth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_7_3.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_1_Fourth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_1_3.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_2_Fourth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_2_3.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_3_Fourth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_3_3.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_4_Fourth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_4_3.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_5_Fourth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_5_3.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_6_Fourth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' ntb3_6_3 was locked earlier and gets its Text here.
            ntb3_6_3.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_7_Fourth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_7_3.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_8_Fourth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_8_3.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_9_Fourth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_9_3.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_4_Fourth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' After ntb4_3 there are 72 amount bindings.
            ntb4_3.DataBindings.Add(Bind1)

            'I31_4

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_1_Fifth")
            ' Fifth column: boxes ending in _4 pair with the _Fifth fields.
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' Fifth column, K = 4, which gives Fifth. For example, ntb3_8_4 shows I3_3_8_Fifth.
            ntb1_1_4.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_1_Fifth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_1_4.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_2_Fifth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_2_4.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_3_Fifth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_3_4.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_4_Fifth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_4_4.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_5_Fifth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' ntb2_5_4 was locked earlier and gets its Text here.
            ntb2_5_4.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_6_Fifth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_6_4.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_7_Fifth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_7_4.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_1_Fifth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_1_4.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_2_Fifth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_2_4.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_3_Fifth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_3_4.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_4_Fifth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_4_4.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_5_Fifth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_5_4.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_6_Fifth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' ntb3_6_4 was locked earlier and gets its Text here.
            ntb3_6_4.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_7_Fifth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_7_4.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_8_Fifth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_8_4.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_9_Fifth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_9_4.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_4_Fifth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' After ntb4_4 there are 90 amount bindings.
            ntb4_4.DataBindings.Add(Bind1)

            'I31_5

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_1_Sixth")
            ' Sixth column: boxes ending in _5 pair with the _Sixth fields.
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' Sixth and last column, K = 5, which gives Sixth. For example, ntb1_1_5 shows
            ' I3_1_Sixth.
            ntb1_1_5.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_1_Sixth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_1_5.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_2_Sixth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_2_5.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_3_Sixth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_3_5.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_4_Sixth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_4_5.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_5_Sixth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' ntb2_5_5 is the last box of row 2_5 to receive its Text, so every box in that row
            ' now has both bindings.
            ntb2_5_5.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_6_Sixth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_6_5.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_2_7_Sixth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb2_7_5.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_1_Sixth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_1_5.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_2_Sixth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_2_5.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_3_Sixth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_3_5.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_4_Sixth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_4_5.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_5_Sixth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_5_5.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_6_Sixth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' ntb3_6_5 completes the twelve boxes of this grid that carry both a Text and a
            ' ReadOnly binding.
            ntb3_6_5.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_7_Sixth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_7_5.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_8_Sixth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_8_5.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_3_9_Sixth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ntb3_9_5.DataBindings.Add(Bind1)

            Bind1 = New System.Windows.Forms.Binding("Text", PartI31BindSrc, "I3_4_Sixth")
            AddHandler Bind1.Parse, AddressOf CurrencyStringToDouble
            AddHandler Bind1.Format, AddressOf DoubleToCurrencyString

            ' ntb4_5 is the last binding. Reaching the end of the Try means all 146 Adds
            ' succeeded: 110 Text bindings (2 detail boxes plus 108 amounts in 6 columns of 18)
            ' and 36 ReadOnly locks. On failure, neither branch of the Catch reads the button the
            ' user presses, and the exception is not rethrown. The caller therefore carries on as
            ' if the method had succeeded.
            ntb4_5.DataBindings.Add(Bind1)

        Catch ex As Exception
            ' The message depends on whether a debugger is attached. With a debugger, the box
            ' shows the full stack trace. Without one, it shows a short message and no trace.
            If System.Diagnostics.Debugger.IsAttached Then
                ' Placeholder 0 is the line break, 1 the label, 2 the message and 3 the stack
                ' trace. With message "X" and trace "T", the text reads "Add I31 Binding : X" on
                ' the first line with an "Err: " prefix before X, then "Stack: T" on the next
                ' line. The label ends in a space, so a space appears before the colon.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Add I31 Binding ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' The short form puts "I31 SetValues " in front of the exception message and uses
                ' an Information icon.
                MessageBox.Show("I31 SetValues " + ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub


#End Region


End Class

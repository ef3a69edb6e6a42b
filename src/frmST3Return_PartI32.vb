Partial Public Class frmST3Return
    Inherits Form
    Implements IST3Form

    ''' <summary>
    ''' Binds the I3 part's two free-text detail boxes and its amount grid to PartI32BindSrc. The
    ''' grid has 14 rows (I3_1, I3_2_1 to I3_2_7, I3_3_1 to I3_3_5, I3_4) and six columns (First to
    ''' Sixth), so there are 84 amount bindings plus 2 text ones. Each control binds its Text
    ''' property once. Calling this a second time on the same controls makes the first Add throw,
    ''' because a control cannot hold two bindings for one property, and the catch below then stops
    ''' all further binding.
    ''' </summary>
    Private Sub AddI32Binding()
        ' The Try covers only the setup of bindings. The Parse and Format handlers run later,
        ' whenever a control shows a new value from PartI32BindSrc or sends edited text back.
        ' Exceptions raised at those times occur outside this block, and its Catch does not handle
        ' them. The Adds run in sequence, so the point of failure decides how much of the form is
        ' bound. For example, a failure on the first grid cell leaves only the two detail boxes
        ' bound.
        Try
            ' One variable is reused, but every block assigns a New Binding before adding it. A
            ' Binding object can belong to only one control, so adding the same instance to a
            ' second control throws.
            Dim newBinding As Binding

            ' The detail fields hold plain text, so they get no Parse or Format handlers and the
            ' string goes to the source unchanged.
            newBinding = New Binding("Text", PartI32BindSrc, "OtherCreditTakenDetails")
            ' A Binding built with this constructor keeps the default update mode. Text typed in
            ' the box is written to OtherCreditTakenDetails when the control validates, usually as
            ' focus leaves it, rather than on every keystroke. Code that reads the source right
            ' after typing, before focus moves, may still see the older value.
            txtI32OtherCreditTaken.DataBindings.Add(newBinding)
            ' The second detail box follows the same pattern with OtherCreditUtilizedDetails. Only
            ' the property name string links a field to its control. If the two controls were
            ' swapped, no error would be raised, and each text would simply be shown in and stored
            ' from the other field.
            newBinding = New Binding("Text", PartI32BindSrc, "OtherCreditUtilizedDetails")
            ' These two text bindings are added before the grid. They stay in place even when a
            ' later grid binding fails and the Catch stops the rest.
            txtI32OtherCreditUtilized.DataBindings.Add(newBinding)

            ' From here on each control name encodes its grid cell, and the last digit is the
            ' zero-based column. For example ntbi2_3_0 is I3_2_3_First and ntbi2_3_5 is
            ' I3_2_3_Sixth. I3_1 maps to ntbi1_1_x, while I3_4 drops the middle digit and maps to
            ' ntbi4_x.
            newBinding = New Binding("Text", PartI32BindSrc, "I3_1_First")
            ' Both handlers are attached before DataBindings.Add, since Add can push the current
            ' source value into the control at once. If they were attached afterwards, that first
            ' display would bypass DoubleToCurrencyString. Format turns the stored number into
            ' currency text, and Parse turns edited text back into a number before it is written
            ' to the source.
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            ' All 84 grid bindings share DoubleToCurrencyString and CurrencyStringToDouble, and
            ' each binding holds its own subscription to both methods. A change to either method
            ' therefore changes how every amount cell displays or stores its value. The two must
            ' also stay matched: Parse has to turn the text that Format produces back into the
            ' same number. Otherwise a round trip through a cell can alter its stored amount.
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ' Every binding in this method names the same data source. Under the form's binding
            ' context they share one position, so all 86 controls show fields of the same current
            ' item of PartI32BindSrc. Moving that position refreshes all of them together.
            ntbi1_1_0.DataBindings.Add(newBinding)
            ' Row I3_2 begins here. Its seven sub-rows, I3_2_1 to I3_2_7, set the middle digit of
            ' the control name, so the sub-row number in the property equals that digit. For
            ' example, I3_2_5_First pairs with ntbi2_5_0.
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_1_First")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ' Only the literal strings tie a control to its field. If a property were paired with
            ' the wrong control, for example a cell other than ntbi2_2_0 here, no exception would
            ' occur. The amount would just appear in, and be saved from, the wrong cell.
            ntbi2_1_0.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_2_First")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_2_0.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_3_First")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_3_0.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_4_First")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_4_0.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_5_First")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_5_0.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_6_First")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_6_0.DataBindings.Add(newBinding)
            ' I3_2_7 is the last of the seven I3_2 sub-rows, and the next binding moves on to the
            ' I3_3 group.
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_7_First")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_7_0.DataBindings.Add(newBinding)
            ' The first digit of the control name is the row group inside part I3, not the 3 from
            ' the I3 prefix. I3_3 has five sub-rows, so its controls run from ntbi3_1_x to
            ' ntbi3_5_x. This method binds no ntbi3_6 or ntbi3_7 control.
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_1_First")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_1_0.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_2_First")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_2_0.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_3_First")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_3_0.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_4_First")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ' Worked mapping for this cell: property I3_3_4_First has group 3, sub-row 4 and
            ' column First, which is index 0. That gives the control ntbi3_4_0.
            ntbi3_4_0.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_5_First")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ' This is the last I3_3 sub-row. Counting the first column so far: one I3_1 cell,
            ' seven I3_2 cells and five I3_3 cells make 13, and the I3_4 cell below brings the
            ' column to 14.
            ntbi3_5_0.DataBindings.Add(newBinding)
            ' I3_4 is the last row of every column; its control name has no middle digit.
            newBinding = New Binding("Text", PartI32BindSrc, "I3_4_First")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ' This Add completes the first column. Counting the two text boxes, 16 Adds have run
            ' by this point. A failure anywhere in the later columns still leaves the whole first
            ' column bound.
            ntbi4_0.DataBindings.Add(newBinding)

            ' Second column, suffix _1, with the same 14 rows in the same order as the first. A
            ' new row has to be added to all six column blocks, or its cell stays unbound in the
            ' columns where it was left out.
            newBinding = New Binding("Text", PartI32BindSrc, "I3_1_Second")
            ' Order inside a block does not change the final result, because each binding is
            ' independent of the others. Order does decide where the Catch stops if an Add fails,
            ' since only the cells before the failing one get bound.
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ' The column digit in the name is the ordinal minus one, so Second becomes 1 and
            ' I3_1_Second pairs with ntbi1_1_1. I3_1 keeps a middle digit of 1 even though it has
            ' no other sub-rows.
            ntbi1_1_1.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_1_Second")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_1_1.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_2_Second")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_2_1.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_3_Second")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_3_1.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_4_Second")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_4_1.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_5_Second")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_5_1.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_6_Second")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_6_1.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_7_Second")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ' I3_2_7_Second closes the seven I3_2 sub-rows of the second column, just as ntbi2_7_0
            ' did in the first column.
            ntbi2_7_1.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_1_Second")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_1_1.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_2_Second")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_2_1.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_3_Second")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_3_1.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_4_Second")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ' The rule is the same as in the first column: group 3, sub-row 4 and index 1 send
            ' I3_3_4_Second to ntbi3_4_1.
            ntbi3_4_1.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_5_Second")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_5_1.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_4_Second")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ' This Add ends the second column. By now 30 Adds have run: two text bindings and 28
            ' amount bindings.
            ntbi4_1.DataBindings.Add(newBinding)

            ' Third column, suffix _2, same row order.
            newBinding = New Binding("Text", PartI32BindSrc, "I3_1_Third")
            ' Third becomes index 2. This block, like every block after the first, repeats the
            ' same pair of handlers for each cell. If either line were left out for one cell, that
            ' cell would lose the currency conversion in one direction while its neighbours kept
            ' it.
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi1_1_2.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_1_Third")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_1_2.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_2_Third")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_2_2.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_3_Third")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ' Worked mapping: I3_2_3_Third has group 2, sub-row 3 and index 2, so it goes to
            ' ntbi2_3_2.
            ntbi2_3_2.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_4_Third")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_4_2.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_5_Third")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_5_2.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_6_Third")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_6_2.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_7_Third")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_7_2.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_1_Third")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_1_2.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_2_Third")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_2_2.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_3_Third")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_3_2.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_4_Third")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_4_2.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_5_Third")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_5_2.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_4_Third")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ' This Add ends the third column, bringing the total to 44.
            ntbi4_2.DataBindings.Add(newBinding)

            ' Fourth column, suffix _3, same row order.
            newBinding = New Binding("Text", PartI32BindSrc, "I3_1_Fourth")
            ' Fourth becomes index 3, so every control in this block ends in _3.
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi1_1_3.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_1_Fourth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_1_3.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_2_Fourth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_2_3.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_3_Fourth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_3_3.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_4_Fourth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_4_3.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_5_Fourth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_5_3.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_6_Fourth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_6_3.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_7_Fourth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_7_3.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_1_Fourth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_1_3.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_2_Fourth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_2_3.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_3_Fourth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_3_3.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_4_Fourth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ' Worked mapping: I3_3_4_Fourth has group 3, sub-row 4 and index 3, so it goes to
            ' ntbi3_4_3.
            ntbi3_4_3.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_5_Fourth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_5_3.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_4_Fourth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ' This Add ends the fourth column, bringing the total to 58.
            ntbi4_3.DataBindings.Add(newBinding)

            ' Fifth column, suffix _4, same row order.
            newBinding = New Binding("Text", PartI32BindSrc, "I3_1_Fifth")
            ' Fifth becomes index 4, so every control in this block ends in _4.
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi1_1_4.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_1_Fifth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_1_4.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_2_Fifth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_2_4.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_3_Fifth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_3_4.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_4_Fifth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_4_4.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_5_Fifth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_5_4.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_6_Fifth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ' Worked mapping: I3_2_6_Fifth has group 2, sub-row 6 and index 4, so it goes to
            ' ntbi2_6_4.
            ntbi2_6_4.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_7_Fifth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_7_4.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_1_Fifth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_1_4.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_2_Fifth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_2_4.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_3_Fifth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_3_4.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_4_Fifth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_4_4.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_5_Fifth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_5_4.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_4_Fifth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ' This Add ends the fifth column, bringing the total to 72.
            ntbi4_4.DataBindings.Add(newBinding)

            ' Sixth and last column, suffix _5, same row order.
            newBinding = New Binding("Text", PartI32BindSrc, "I3_1_Sixth")
            ' Sixth becomes index 5, the highest column index used here. Nothing in this method
            ' loops over rows or columns. Adding a column therefore means writing another block of
            ' 14 bindings, each with both handlers.
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi1_1_5.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_1_Sixth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_1_5.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_2_Sixth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_2_5.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_3_Sixth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_3_5.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_4_Sixth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_4_5.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_5_Sixth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_5_5.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_6_Sixth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi2_6_5.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_2_7_Sixth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ' I3_2_7_Sixth goes to ntbi2_7_5, the last I3_2 cell of the sixth column.
            ntbi2_7_5.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_1_Sixth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_1_5.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_2_Sixth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_2_5.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_3_Sixth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_3_5.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_4_Sixth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ntbi3_4_5.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_3_5_Sixth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ' Worked mapping: I3_3_5_Sixth has group 3, sub-row 5 and index 5, so it goes to
            ' ntbi3_5_5.
            ntbi3_5_5.DataBindings.Add(newBinding)
            newBinding = New Binding("Text", PartI32BindSrc, "I3_4_Sixth")
            AddHandler newBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler newBinding.Format, AddressOf DoubleToCurrencyString
            ' This is the final Add. If it completes, all 86 bindings exist (two text bindings
            ' plus six columns of 14 amounts), and the Catch is skipped.
            ntbi4_5.DataBindings.Add(newBinding)
        Catch ex As Exception
            ' Any failure in the block above lands here, for instance a property name that
            ' PartI32BindSrc does not expose. Bindings added before the failing one stay in place
            ' and the rest are never added. The exception is not rethrown, so the caller carries
            ' on with part of the grid unbound. With a debugger attached the full details are
            ' shown; otherwise only the message is shown.
            If Debugger.IsAttached Then
                ' Placeholder {0} is the line break, {1} the label, {2} the message and {3} the
                ' stack trace. The result reads "Add I32 Binding : ", then "Err: " plus the
                ' message, then "Stack: " plus the trace, each on its own line. The OK/Cancel
                ' result is not read, so either button only closes the box.
                MessageBox.Show( _
                    String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Add I32 Binding ", ex.Message, ex.StackTrace), _
                    "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Outside the debugger the box shows the exception message behind a fixed prefix,
                ' with an information icon and a single OK button.
                MessageBox.Show("I32 SetValues " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

End Class

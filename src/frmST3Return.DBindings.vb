Imports System.IO
Imports System.Data.SqlServerCe
Imports System.Windows.Forms

Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form
    Implements IST3Form

#Region " Add DataBinding "

    ''' <summary>
    ''' Binds every cell of the payment table to PartDBindSrc. Rows D1-D8, DA1-DA6, DA4_1 and
    ''' DB1-DB8 each get six period cells plus a total. It returns True only when every binding was
    ''' added. Any exception is reported in a dialog and the method returns False.
    ''' </summary>
    Private Function AddDBinding() As Boolean
        ' One Try covers every Add. If one throws partway, the bindings added before it stay on
        ' their controls and are not removed.
        Try
            ' This variable is reused for each binding. Every Add keeps its own Binding, so
            ' overwriting the variable does not detach earlier ones.
            Dim ctlBind As Binding

            ' Control suffixes _0 to _5 pair with field suffixes First to Sixth, and _total pairs
            ' with Total. A new column or row must keep that pairing, or the cell shows another
            ' period's amount.
            ctlBind = New Binding("Text", PartDBindSrc, "D1_First")
            ' Parse runs when the control's text is written back to PartDBindSrc. This handler is
            ' what turns the displayed currency text back into a number.
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            ' Format runs when the source value is pushed into the control. Both handlers go on
            ' every Text binding so that display and write-back stay symmetric.
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' A Binding can belong to only one control's collection. That is why a fresh Binding
            ' is created for every control, even when the field is the same.
            ntbD1_0.DataBindings.Add(ctlBind)
            ' ReadOnly follows AutoFillD1Row. When the source marks the row as auto-filled, the
            ' user cannot type into it. A control accepts only one binding per property, so
            ' running this method a second time throws at the first Add.
            ctlBind = New Binding("ReadOnly", PartDBindSrc, "AutoFillD1Row")
            ' No Parse or Format handler is attached to this ReadOnly binding. AutoFillD1Row
            ' therefore reaches the ReadOnly property through the binding's default conversion and
            ' must hold a value that can become a Boolean. Adding it to ntbD1_0 next to the Text
            ' binding is allowed because the two bindings target different properties.
            ntbD1_0.DataBindings.Add(ctlBind)


            ' Rows D2 to D8 get only a Text binding. Their ReadOnly state is whatever the control
            ' already has.
            ctlBind = New Binding("Text", PartDBindSrc, "D2_First")
            ' Under the binding's default update mode, Parse runs when the cell is validated,
            ' usually when focus leaves it. Text typed into ntbD2_0 reaches D2_First only at that
            ' point, not on each keystroke.
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            ' The handlers are attached before the Add below. The first value the binding pushes
            ' into the control, once the binding is active, therefore already goes through
            ' DoubleToCurrencyString.
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' ntbD2_0 is row D2 at index 0, and index 0 pairs with First, so it shows D2_First.
            ' Unlike ntbD1_0, this cell gets no ReadOnly binding.
            ntbD2_0.DataBindings.Add(ctlBind)

            ' The field name is only a string, so a misspelt name still compiles and fails only at
            ' run time, when the binding is checked against PartDBindSrc. Any such exception ends
            ' in the Catch below and skips every binding after it.
            ctlBind = New Binding("Text", PartDBindSrc, "D3_First")
            ' One pair of handler methods serves every Text binding in this method. Each call
            ' receives the Binding as sender and a ConvertEventArgs that carries the value and the
            ' type it must become, so no handler is needed per cell.
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' Row D3, index 0: ntbD3_0 displays and edits D3_First.
            ntbD3_0.DataBindings.Add(ctlBind)

            ' Row D4 repeats the D3 steps with only the row number changed. Keeping the row number
            ' the same in the field and the control is what keeps each amount on its own row.
            ctlBind = New Binding("Text", PartDBindSrc, "D4_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' ntbD4_0 and D4_First share row number 4, and index 0 pairs with First.
            ntbD4_0.DataBindings.Add(ctlBind)

            ' D5_First goes to ntbD5_0. Both handlers are attached again because handlers belong
            ' to a Binding instance, and ctlBind now refers to a new one.
            ctlBind = New Binding("Text", PartDBindSrc, "D5_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' This Add is what connects ntbD5_0 to PartDBindSrc. Until it runs, the cell shows
            ' whatever text it had before binding.
            ntbD5_0.DataBindings.Add(ctlBind)

            ' D6_First pairs with ntbD6_0 under the suffix rule, where index 0 is First.
            ctlBind = New Binding("Text", PartDBindSrc, "D6_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' Rows D6, D7 and D8 of this period get the same Text binding with both converters and
            ' nothing else.
            ntbD6_0.DataBindings.Add(ctlBind)

            ' D7_First and ntbD7_0 share row number 7 and period index 0.
            ctlBind = New Binding("Text", PartDBindSrc, "D7_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' If this Add throws, ntbD8_0 and every later cell in the method stay unbound, while
            ' the cells already handled keep the bindings they received.
            ntbD7_0.DataBindings.Add(ctlBind)

            ' Last row of the first period: D8_First goes to ntbD8_0.
            ctlBind = New Binding("Text", PartDBindSrc, "D8_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' After this Add, every first-period cell of rows D1 to D8 is bound. The next block
            ' starts the second period at index 1.
            ntbD8_0.DataBindings.Add(ctlBind)

            ' Second period, with the same pattern as the first: Text with both converters, plus
            ' ReadOnly on the D1 cell only.
            ctlBind = New Binding("Text", PartDBindSrc, "D1_Second")
            ' Index 1 pairs with Second, so ntbD1_1 shows D1_Second.
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' The Text binding is added before the ReadOnly binding for this cell, in the same
            ' order used for ntbD1_0. The two could be swapped because they target different
            ' properties.
            ntbD1_1.DataBindings.Add(ctlBind)
            ' Each of the six D1 period cells needs its own Binding to AutoFillD1Row. One shared
            ' instance could not be added to more than one control.
            ctlBind = New Binding("ReadOnly", PartDBindSrc, "AutoFillD1Row")
            ' With ReadOnly bound to AutoFillD1Row, the D1 period cells switch together whenever
            ' PartDBindSrc reports that this field changed on its current item.
            ntbD1_1.DataBindings.Add(ctlBind)


            ' Row D2, index 1: D2_Second goes to ntbD2_1.
            ctlBind = New Binding("Text", PartDBindSrc, "D2_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' ntbD2_1 stays editable unless something outside this method sets its ReadOnly
            ' property. In this part of the table, only row D1 is tied to an auto-fill flag.
            ntbD2_1.DataBindings.Add(ctlBind)

            ' D3_Second and ntbD3_1 pair by row number 3 and period index 1.
            ctlBind = New Binding("Text", PartDBindSrc, "D3_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' Every cell binds through the same PartDBindSrc. They all read from the same current
            ' item, so the table shows one record's amounts side by side.
            ntbD3_1.DataBindings.Add(ctlBind)

            ' D4_Second goes to ntbD4_1: row 4, index 1.
            ctlBind = New Binding("Text", PartDBindSrc, "D4_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' Worked mapping: ntbD4_1 splits into row D4 and index 1. Index 1 pairs with Second,
            ' which gives D4_Second as bound here.
            ntbD4_1.DataBindings.Add(ctlBind)

            ' D5_Second goes to ntbD5_1, with the same three steps as the rows above.
            ctlBind = New Binding("Text", PartDBindSrc, "D5_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' Parse affects only the direction from control to source, and Format only the
            ' direction from source to control. A cell that is both shown and edited needs both.
            ntbD5_1.DataBindings.Add(ctlBind)

            ' D6_Second goes to ntbD6_1.
            ctlBind = New Binding("Text", PartDBindSrc, "D6_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' Rows D6 to D8 of this period follow one after another, with no ReadOnly bindings.
            ntbD6_1.DataBindings.Add(ctlBind)

            ' D7_Second goes to ntbD7_1, since field and control share row 7.
            ctlBind = New Binding("Text", PartDBindSrc, "D7_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' The handlers are attached to the object before Add. Reassigning ctlBind in the next
            ' statement therefore leaves them on this binding.
            ntbD7_1.DataBindings.Add(ctlBind)

            ' D8_Second to ntbD8_1 completes the second period for rows D1 to D8.
            ctlBind = New Binding("Text", PartDBindSrc, "D8_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' After this Add, the third period begins at index 2 with row D1, which again gets a
            ' ReadOnly binding.
            ntbD8_1.DataBindings.Add(ctlBind)

            ' Index 2 pairs with Third, so ntbD1_2 shows D1_Third.
            ctlBind = New Binding("Text", PartDBindSrc, "D1_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' The Text binding goes on before the ReadOnly one, as for the two earlier D1 cells.
            ntbD1_2.DataBindings.Add(ctlBind)
            ' Same ReadOnly rule for the third period's D1 cell.
            ctlBind = New Binding("ReadOnly", PartDBindSrc, "AutoFillD1Row")
            ' ntbD1_2 now carries two bindings, Text and ReadOnly, both fed from the same current
            ' item of PartDBindSrc.
            ntbD1_2.DataBindings.Add(ctlBind)


            ' D2_Third goes to ntbD2_2: row 2, index 2.
            ctlBind = New Binding("Text", PartDBindSrc, "D2_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' Like every cell in rows D2 to D8, ntbD2_2 gets only its Text binding.
            ntbD2_2.DataBindings.Add(ctlBind)

            ' D3_Third goes to ntbD3_2.
            ctlBind = New Binding("Text", PartDBindSrc, "D3_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' The same Format handler runs for this cell as for every other, so all D amounts
            ' appear in one currency form.
            ntbD3_2.DataBindings.Add(ctlBind)

            ' D4_Third goes to ntbD4_2: row 4, index 2.
            ctlBind = New Binding("Text", PartDBindSrc, "D4_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD4_2.DataBindings.Add(ctlBind)

            ' D5_Third goes to ntbD5_2.
            ctlBind = New Binding("Text", PartDBindSrc, "D5_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD5_2.DataBindings.Add(ctlBind)

            ' D6_Third goes to ntbD6_2.
            ctlBind = New Binding("Text", PartDBindSrc, "D6_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' A cell with both converters shows the formatted text when it loads. After the user
            ' edits it, the cell writes the parsed value back to the same field it reads from.
            ntbD6_2.DataBindings.Add(ctlBind)

            ' D7_Third goes to ntbD7_2.
            ctlBind = New Binding("Text", PartDBindSrc, "D7_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD7_2.DataBindings.Add(ctlBind)

            ' D8_Third to ntbD8_2 closes the third period.
            ctlBind = New Binding("Text", PartDBindSrc, "D8_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD8_2.DataBindings.Add(ctlBind)

            ' Index 3 pairs with Fourth, so ntbD1_3 shows D1_Fourth.
            ctlBind = New Binding("Text", PartDBindSrc, "D1_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' For the fourth D1 cell as well, the Text binding comes first and the ReadOnly
            ' binding second.
            ntbD1_3.DataBindings.Add(ctlBind)
            ' Same ReadOnly rule for the fourth period's D1 cell.
            ctlBind = New Binding("ReadOnly", PartDBindSrc, "AutoFillD1Row")
            ' This is the fourth AutoFillD1Row binding. Like the others, it uses a separate
            ' Binding created just above.
            ntbD1_3.DataBindings.Add(ctlBind)


            ' D2_Fourth goes to ntbD2_3.
            ctlBind = New Binding("Text", PartDBindSrc, "D2_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' Worked mapping: ntbD2_3 is row D2 at index 3. Counting First, Second, Third, Fourth
            ' from index 0 gives Fourth.
            ntbD2_3.DataBindings.Add(ctlBind)

            ' D3_Fourth goes to ntbD3_3.
            ctlBind = New Binding("Text", PartDBindSrc, "D3_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD3_3.DataBindings.Add(ctlBind)

            ' D4_Fourth goes to ntbD4_3.
            ctlBind = New Binding("Text", PartDBindSrc, "D4_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD4_3.DataBindings.Add(ctlBind)

            ' D5_Fourth goes to ntbD5_3.
            ctlBind = New Binding("Text", PartDBindSrc, "D5_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD5_3.DataBindings.Add(ctlBind)

            ' D6_Fourth goes to ntbD6_3.
            ctlBind = New Binding("Text", PartDBindSrc, "D6_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD6_3.DataBindings.Add(ctlBind)

            ' D7_Fourth goes to ntbD7_3.
            ctlBind = New Binding("Text", PartDBindSrc, "D7_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD7_3.DataBindings.Add(ctlBind)

            ' D8_Fourth to ntbD8_3 closes the fourth period.
            ctlBind = New Binding("Text", PartDBindSrc, "D8_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD8_3.DataBindings.Add(ctlBind)

            ' Index 4 pairs with Fifth, so ntbD1_4 shows D1_Fifth.
            ctlBind = New Binding("Text", PartDBindSrc, "D1_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' If this Add throws, the ReadOnly binding below is never added, and ntbD1_4 keeps
            ' whatever ReadOnly state it already had.
            ntbD1_4.DataBindings.Add(ctlBind)
            ' Same ReadOnly rule for the fifth period's D1 cell.
            ctlBind = New Binding("ReadOnly", PartDBindSrc, "AutoFillD1Row")
            ' This is the fifth AutoFillD1Row binding. Only ntbD1_5 remains in the D1 group.
            ntbD1_4.DataBindings.Add(ctlBind)

            ' D2_Fifth goes to ntbD2_4.
            ctlBind = New Binding("Text", PartDBindSrc, "D2_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD2_4.DataBindings.Add(ctlBind)

            ' D3_Fifth goes to ntbD3_4.
            ctlBind = New Binding("Text", PartDBindSrc, "D3_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD3_4.DataBindings.Add(ctlBind)

            ' D4_Fifth goes to ntbD4_4.
            ctlBind = New Binding("Text", PartDBindSrc, "D4_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD4_4.DataBindings.Add(ctlBind)

            ' Worked mapping: ntbD5_4 is row D5 at index 4, which pairs with Fifth, so D5_Fifth.
            ctlBind = New Binding("Text", PartDBindSrc, "D5_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD5_4.DataBindings.Add(ctlBind)

            ' D6_Fifth goes to ntbD6_4.
            ctlBind = New Binding("Text", PartDBindSrc, "D6_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD6_4.DataBindings.Add(ctlBind)

            ' D7_Fifth goes to ntbD7_4.
            ctlBind = New Binding("Text", PartDBindSrc, "D7_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD7_4.DataBindings.Add(ctlBind)

            ' D8_Fifth goes to ntbD8_4.
            ctlBind = New Binding("Text", PartDBindSrc, "D8_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' The fifth period is now done for rows D1 to D8. The sixth, at index 5, follows.
            ntbD8_4.DataBindings.Add(ctlBind)

            ' Index 5 pairs with Sixth, the last period column, so ntbD1_5 shows D1_Sixth.
            ctlBind = New Binding("Text", PartDBindSrc, "D1_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' This is the last D1 period cell to get a Text binding. The D1 total is bound further
            ' down, with the other totals.
            ntbD1_5.DataBindings.Add(ctlBind)
            ' Same ReadOnly rule for the sixth period's D1 cell. This completes the six D1 cells,
            ' _0 to _5.
            ctlBind = New Binding("ReadOnly", PartDBindSrc, "AutoFillD1Row")
            ntbD1_5.DataBindings.Add(ctlBind)

            ' D2_Sixth goes to ntbD2_5.
            ctlBind = New Binding("Text", PartDBindSrc, "D2_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD2_5.DataBindings.Add(ctlBind)

            ' D3_Sixth goes to ntbD3_5.
            ctlBind = New Binding("Text", PartDBindSrc, "D3_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD3_5.DataBindings.Add(ctlBind)

            ' D4_Sixth goes to ntbD4_5.
            ctlBind = New Binding("Text", PartDBindSrc, "D4_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD4_5.DataBindings.Add(ctlBind)

            ' D5_Sixth goes to ntbD5_5.
            ctlBind = New Binding("Text", PartDBindSrc, "D5_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD5_5.DataBindings.Add(ctlBind)

            ' D6_Sixth goes to ntbD6_5.
            ctlBind = New Binding("Text", PartDBindSrc, "D6_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD6_5.DataBindings.Add(ctlBind)

            ' D7_Sixth goes to ntbD7_5.
            ctlBind = New Binding("Text", PartDBindSrc, "D7_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD7_5.DataBindings.Add(ctlBind)

            ' D8_Sixth goes to ntbD8_5.
            ctlBind = New Binding("Text", PartDBindSrc, "D8_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' This completes the six period columns for every D row. The totals come next, one per
            ' row.
            ntbD8_5.DataBindings.Add(ctlBind)

            ' The totals use the same two-way Text binding with both converters. An edit typed
            ' into a total cell is therefore parsed and written back to the _Total field like any
            ' other cell.
            ctlBind = New Binding("Text", PartDBindSrc, "D1_Total")
            ' Each total is bound to its own _Total field. Nothing in this method adds the six
            ' period values together, so the total shown is whatever PartDBindSrc holds in that
            ' field.
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            ' The totals use the same Format handler, so they appear in the same currency form as
            ' the period cells.
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' ntbD1_total gets no ReadOnly binding. Only the six period cells of D1 follow
            ' AutoFillD1Row.
            ntbD1_total.DataBindings.Add(ctlBind)

            ' D2_Total goes to ntbD2_total. Total controls end in _total rather than a period
            ' index.
            ctlBind = New Binding("Text", PartDBindSrc, "D2_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' Row D2 now has its seven bindings: six periods and the total.
            ntbD2_total.DataBindings.Add(ctlBind)

            ' D3_Total goes to ntbD3_total.
            ctlBind = New Binding("Text", PartDBindSrc, "D3_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD3_total.DataBindings.Add(ctlBind)

            ' D4_Total goes to ntbD4_total.
            ctlBind = New Binding("Text", PartDBindSrc, "D4_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD4_total.DataBindings.Add(ctlBind)

            ' D5_Total goes to ntbD5_total.
            ctlBind = New Binding("Text", PartDBindSrc, "D5_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD5_total.DataBindings.Add(ctlBind)

            ' D6_Total goes to ntbD6_total.
            ctlBind = New Binding("Text", PartDBindSrc, "D6_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD6_total.DataBindings.Add(ctlBind)

            ' D7_Total goes to ntbD7_total.
            ctlBind = New Binding("Text", PartDBindSrc, "D7_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbD7_total.DataBindings.Add(ctlBind)

            ' D8_Total goes to ntbD8_total.
            ctlBind = New Binding("Text", PartDBindSrc, "D8_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' After this Add, the eight D rows are fully bound: seven Text bindings each, with
            ' ReadOnly bindings only on D1's period cells.
            ntbD8_total.DataBindings.Add(ctlBind)


#Region "  DA1 "


            ' The DA rows follow the D layout: First to Sixth map to _0 to _5, then Total. Their
            ' ReadOnly bindings are added in one group after all the Text bindings.
            ctlBind = New Binding("Text", PartDBindSrc, "DA1_First")
            ' The DA rows use the same handler pair as the D rows, so their amounts are displayed
            ' and parsed the same way.
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' ntbDA1_0 gets only its Text binding here. Its ReadOnly binding waits until after
            ' DA6_Total.
            ntbDA1_0.DataBindings.Add(ctlBind)

            ' DA1_Second goes to ntbDA1_1.
            ctlBind = New Binding("Text", PartDBindSrc, "DA1_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA1_1.DataBindings.Add(ctlBind)

            ' DA1_Third goes to ntbDA1_2.
            ctlBind = New Binding("Text", PartDBindSrc, "DA1_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA1_2.DataBindings.Add(ctlBind)

            ' DA1_Fourth goes to ntbDA1_3.
            ctlBind = New Binding("Text", PartDBindSrc, "DA1_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA1_3.DataBindings.Add(ctlBind)

            ' DA1_Fifth goes to ntbDA1_4.
            ctlBind = New Binding("Text", PartDBindSrc, "DA1_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA1_4.DataBindings.Add(ctlBind)

            ' DA1_Sixth goes to ntbDA1_5, the last DA1 period cell.
            ctlBind = New Binding("Text", PartDBindSrc, "DA1_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA1_5.DataBindings.Add(ctlBind)

            ' DA1_Total is left out of the AutoFillDA1Row group below, so its ReadOnly state is
            ' not driven by the source.
            ctlBind = New Binding("Text", PartDBindSrc, "DA1_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' Row DA1 now has its seven Text bindings, and its six ReadOnly bindings are still
            ' pending.
            ntbDA1_total.DataBindings.Add(ctlBind)


            ' Rows DA2 to DA6 never get a ReadOnly binding.
            ctlBind = New Binding("Text", PartDBindSrc, "DA2_First")
            ' DA2_First goes to ntbDA2_0. Row DA2 repeats DA1's Text pattern.
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA2_0.DataBindings.Add(ctlBind)

            ' DA2_Second goes to ntbDA2_1.
            ctlBind = New Binding("Text", PartDBindSrc, "DA2_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA2_1.DataBindings.Add(ctlBind)

            ' DA2_Third goes to ntbDA2_2.
            ctlBind = New Binding("Text", PartDBindSrc, "DA2_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA2_2.DataBindings.Add(ctlBind)

            ' DA2_Fourth goes to ntbDA2_3.
            ctlBind = New Binding("Text", PartDBindSrc, "DA2_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA2_3.DataBindings.Add(ctlBind)

            ' DA2_Fifth goes to ntbDA2_4.
            ctlBind = New Binding("Text", PartDBindSrc, "DA2_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA2_4.DataBindings.Add(ctlBind)

            ' DA2_Sixth goes to ntbDA2_5.
            ctlBind = New Binding("Text", PartDBindSrc, "DA2_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA2_5.DataBindings.Add(ctlBind)

            ' DA2_Total goes to ntbDA2_total, which ends row DA2.
            ctlBind = New Binding("Text", PartDBindSrc, "DA2_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA2_total.DataBindings.Add(ctlBind)

            ' DA3_First goes to ntbDA3_0.
            ctlBind = New Binding("Text", PartDBindSrc, "DA3_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA3_0.DataBindings.Add(ctlBind)

            ' DA3_Second goes to ntbDA3_1.
            ctlBind = New Binding("Text", PartDBindSrc, "DA3_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA3_1.DataBindings.Add(ctlBind)

            ' DA3_Third goes to ntbDA3_2.
            ctlBind = New Binding("Text", PartDBindSrc, "DA3_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA3_2.DataBindings.Add(ctlBind)

            ' DA3_Fourth goes to ntbDA3_3.
            ctlBind = New Binding("Text", PartDBindSrc, "DA3_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA3_3.DataBindings.Add(ctlBind)

            ' DA3_Fifth goes to ntbDA3_4.
            ctlBind = New Binding("Text", PartDBindSrc, "DA3_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA3_4.DataBindings.Add(ctlBind)

            ' DA3_Sixth goes to ntbDA3_5.
            ctlBind = New Binding("Text", PartDBindSrc, "DA3_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA3_5.DataBindings.Add(ctlBind)

            ' DA3_Total goes to ntbDA3_total.
            ctlBind = New Binding("Text", PartDBindSrc, "DA3_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA3_total.DataBindings.Add(ctlBind)

            ' This is row DA4. The similarly named row DA4_1 is bound later, after the DA1
            ' ReadOnly group.
            ctlBind = New Binding("Text", PartDBindSrc, "DA4_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' ntbDA4_0 belongs to row DA4 at index 0. It is a different control from ntbDA4_1_0.
            ntbDA4_0.DataBindings.Add(ctlBind)

            ' Here index 1 means Second, as it does in every other row.
            ctlBind = New Binding("Text", PartDBindSrc, "DA4_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA4_1.DataBindings.Add(ctlBind)

            ' DA4_Third goes to ntbDA4_2.
            ctlBind = New Binding("Text", PartDBindSrc, "DA4_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA4_2.DataBindings.Add(ctlBind)

            ' DA4_Fourth goes to ntbDA4_3.
            ctlBind = New Binding("Text", PartDBindSrc, "DA4_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA4_3.DataBindings.Add(ctlBind)

            ' DA4_Fifth goes to ntbDA4_4.
            ctlBind = New Binding("Text", PartDBindSrc, "DA4_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA4_4.DataBindings.Add(ctlBind)

            ' DA4_Sixth goes to ntbDA4_5.
            ctlBind = New Binding("Text", PartDBindSrc, "DA4_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA4_5.DataBindings.Add(ctlBind)

            ' DA4_Total goes to ntbDA4_total, the last cell of row DA4.
            ctlBind = New Binding("Text", PartDBindSrc, "DA4_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA4_total.DataBindings.Add(ctlBind)

            ' DA5_First goes to ntbDA5_0.
            ctlBind = New Binding("Text", PartDBindSrc, "DA5_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA5_0.DataBindings.Add(ctlBind)

            ' DA5_Second goes to ntbDA5_1.
            ctlBind = New Binding("Text", PartDBindSrc, "DA5_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA5_1.DataBindings.Add(ctlBind)

            ' DA5_Third goes to ntbDA5_2.
            ctlBind = New Binding("Text", PartDBindSrc, "DA5_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA5_2.DataBindings.Add(ctlBind)

            ' DA5_Fourth goes to ntbDA5_3.
            ctlBind = New Binding("Text", PartDBindSrc, "DA5_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA5_3.DataBindings.Add(ctlBind)

            ' DA5_Fifth goes to ntbDA5_4.
            ctlBind = New Binding("Text", PartDBindSrc, "DA5_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA5_4.DataBindings.Add(ctlBind)

            ' DA5_Sixth goes to ntbDA5_5.
            ctlBind = New Binding("Text", PartDBindSrc, "DA5_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA5_5.DataBindings.Add(ctlBind)

            ' DA5_Total goes to ntbDA5_total.
            ctlBind = New Binding("Text", PartDBindSrc, "DA5_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA5_total.DataBindings.Add(ctlBind)

            ' DA6_First goes to ntbDA6_0. DA6 is the last numbered DA row before the DA1 ReadOnly
            ' group.
            ctlBind = New Binding("Text", PartDBindSrc, "DA6_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA6_0.DataBindings.Add(ctlBind)

            ' DA6_Second goes to ntbDA6_1.
            ctlBind = New Binding("Text", PartDBindSrc, "DA6_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA6_1.DataBindings.Add(ctlBind)

            ' DA6_Third goes to ntbDA6_2.
            ctlBind = New Binding("Text", PartDBindSrc, "DA6_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA6_2.DataBindings.Add(ctlBind)

            ' DA6_Fourth goes to ntbDA6_3.
            ctlBind = New Binding("Text", PartDBindSrc, "DA6_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA6_3.DataBindings.Add(ctlBind)

            ' DA6_Fifth goes to ntbDA6_4.
            ctlBind = New Binding("Text", PartDBindSrc, "DA6_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA6_4.DataBindings.Add(ctlBind)

            ' DA6_Sixth goes to ntbDA6_5.
            ctlBind = New Binding("Text", PartDBindSrc, "DA6_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA6_5.DataBindings.Add(ctlBind)

            ctlBind = New Binding("Text", PartDBindSrc, "DA6_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' After this Add, rows DA1 to DA6 have all their Text bindings. Only then are the DA1
            ' ReadOnly bindings added.
            ntbDA6_total.DataBindings.Add(ctlBind)

            ' Text and ReadOnly are different properties, so adding ReadOnly after the Text
            ' binding does not conflict. Only cells _0 to _5 of DA1 are listed, and each gets a
            ' new Binding instance.
            ctlBind = New Binding("ReadOnly", PartDBindSrc, "AutoFillDA1Row")
            ' This group comes after all the DA Text bindings. An exception in any of them means
            ' DA1 never receives its ReadOnly bindings, whereas each D1 cell got its ReadOnly
            ' binding right after its Text binding.
            ntbDA1_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("ReadOnly", PartDBindSrc, "AutoFillDA1Row")
            ' AutoFillDA1Row is a different field from AutoFillD1Row, so DA1 and D1 can be locked
            ' or unlocked separately.
            ntbDA1_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("ReadOnly", PartDBindSrc, "AutoFillDA1Row")
            ' This is the third AutoFillDA1Row binding, on the Third period cell.
            ntbDA1_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("ReadOnly", PartDBindSrc, "AutoFillDA1Row")
            ' This is the fourth, on ntbDA1_3, which holds DA1_Fourth.
            ntbDA1_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("ReadOnly", PartDBindSrc, "AutoFillDA1Row")
            ' This is the fifth, on ntbDA1_4, which holds DA1_Fifth.
            ntbDA1_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("ReadOnly", PartDBindSrc, "AutoFillDA1Row")
            ' This is the sixth and last AutoFillDA1Row binding. Control then passes to row DA4_1.
            ntbDA1_5.DataBindings.Add(ctlBind)

            ' In these control names, the index after the last underscore is the period column.
            ' The _1 after DA4 is part of the row name, so ntbDA4_1_0 is the first period of row
            ' DA4_1. It is not the same control as ntbDA4_1, which is the second period of row
            ' DA4.
            ctlBind = New Binding("Text", PartDBindSrc, "DA4_1_First")
            ' Worked mapping: drop the trailing index 0 from ntbDA4_1_0 to get row DA4_1. Index 0
            ' then gives First, so DA4_1_First.
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA4_1_0.DataBindings.Add(ctlBind)

            ' DA4_1_Second goes to ntbDA4_1_1.
            ctlBind = New Binding("Text", PartDBindSrc, "DA4_1_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA4_1_1.DataBindings.Add(ctlBind)

            ' DA4_1_Third goes to ntbDA4_1_2.
            ctlBind = New Binding("Text", PartDBindSrc, "DA4_1_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA4_1_2.DataBindings.Add(ctlBind)

            ' DA4_1_Fourth goes to ntbDA4_1_3.
            ctlBind = New Binding("Text", PartDBindSrc, "DA4_1_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA4_1_3.DataBindings.Add(ctlBind)

            ' DA4_1_Fifth goes to ntbDA4_1_4.
            ctlBind = New Binding("Text", PartDBindSrc, "DA4_1_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA4_1_4.DataBindings.Add(ctlBind)

            ' DA4_1_Sixth goes to ntbDA4_1_5.
            ctlBind = New Binding("Text", PartDBindSrc, "DA4_1_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDA4_1_5.DataBindings.Add(ctlBind)

            ' Row DA4_1 has no ReadOnly binding, even though it sits next to DA4.
            ctlBind = New Binding("Text", PartDBindSrc, "DA4_1_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' This is the last DA binding. The DB block follows inside the same Try.
            ntbDA4_1_total.DataBindings.Add(ctlBind)


#End Region

#Region "  DB  "

            ' The DB block repeats the DA pattern for rows DB1 to DB8. Only row DB1 is tied to an
            ' auto-fill flag, at the end of the block.
            ctlBind = New Binding("Text", PartDBindSrc, "DB1_First")
            ' Worked mapping for this block: ntbDB1_0 is row DB1 at index 0, which pairs with
            ' DB1_First.
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' Like DA1, ntbDB1_0 gets its ReadOnly binding only at the end of the DB block.
            ntbDB1_0.DataBindings.Add(ctlBind)

            ' DB1_Second goes to ntbDB1_1.
            ctlBind = New Binding("Text", PartDBindSrc, "DB1_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB1_1.DataBindings.Add(ctlBind)

            ' DB1_Third goes to ntbDB1_2.
            ctlBind = New Binding("Text", PartDBindSrc, "DB1_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB1_2.DataBindings.Add(ctlBind)

            ' DB1_Fourth goes to ntbDB1_3.
            ctlBind = New Binding("Text", PartDBindSrc, "DB1_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB1_3.DataBindings.Add(ctlBind)

            ' DB1_Fifth goes to ntbDB1_4.
            ctlBind = New Binding("Text", PartDBindSrc, "DB1_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB1_4.DataBindings.Add(ctlBind)

            ' DB1_Sixth goes to ntbDB1_5.
            ctlBind = New Binding("Text", PartDBindSrc, "DB1_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB1_5.DataBindings.Add(ctlBind)

            ' DB1_Total goes to ntbDB1_total, which stays outside the AutoFillDB1Row group.
            ctlBind = New Binding("Text", PartDBindSrc, "DB1_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB1_total.DataBindings.Add(ctlBind)

            ' DB2_First goes to ntbDB2_0. Rows DB2 to DB8 get Text bindings only.
            ctlBind = New Binding("Text", PartDBindSrc, "DB2_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB2_0.DataBindings.Add(ctlBind)

            ' DB2_Second goes to ntbDB2_1.
            ctlBind = New Binding("Text", PartDBindSrc, "DB2_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB2_1.DataBindings.Add(ctlBind)

            ' DB2_Third goes to ntbDB2_2.
            ctlBind = New Binding("Text", PartDBindSrc, "DB2_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB2_2.DataBindings.Add(ctlBind)

            ' DB2_Fourth goes to ntbDB2_3.
            ctlBind = New Binding("Text", PartDBindSrc, "DB2_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB2_3.DataBindings.Add(ctlBind)

            ' DB2_Fifth goes to ntbDB2_4.
            ctlBind = New Binding("Text", PartDBindSrc, "DB2_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB2_4.DataBindings.Add(ctlBind)

            ' DB2_Sixth goes to ntbDB2_5.
            ctlBind = New Binding("Text", PartDBindSrc, "DB2_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB2_5.DataBindings.Add(ctlBind)

            ' DB2_Total goes to ntbDB2_total.
            ctlBind = New Binding("Text", PartDBindSrc, "DB2_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB2_total.DataBindings.Add(ctlBind)

            ' DB3_First goes to ntbDB3_0.
            ctlBind = New Binding("Text", PartDBindSrc, "DB3_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB3_0.DataBindings.Add(ctlBind)

            ' DB3_Second goes to ntbDB3_1.
            ctlBind = New Binding("Text", PartDBindSrc, "DB3_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB3_1.DataBindings.Add(ctlBind)

            ' DB3_Third goes to ntbDB3_2.
            ctlBind = New Binding("Text", PartDBindSrc, "DB3_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB3_2.DataBindings.Add(ctlBind)

            ' DB3_Fourth goes to ntbDB3_3.
            ctlBind = New Binding("Text", PartDBindSrc, "DB3_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB3_3.DataBindings.Add(ctlBind)

            ' DB3_Fifth goes to ntbDB3_4.
            ctlBind = New Binding("Text", PartDBindSrc, "DB3_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB3_4.DataBindings.Add(ctlBind)

            ' DB3_Sixth goes to ntbDB3_5.
            ctlBind = New Binding("Text", PartDBindSrc, "DB3_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB3_5.DataBindings.Add(ctlBind)

            ' DB3_Total goes to ntbDB3_total.
            ctlBind = New Binding("Text", PartDBindSrc, "DB3_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB3_total.DataBindings.Add(ctlBind)

            ' DB4_First goes to ntbDB4_0.
            ctlBind = New Binding("Text", PartDBindSrc, "DB4_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB4_0.DataBindings.Add(ctlBind)

            ' DB4_Second goes to ntbDB4_1.
            ctlBind = New Binding("Text", PartDBindSrc, "DB4_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB4_1.DataBindings.Add(ctlBind)

            ' DB4_Third goes to ntbDB4_2.
            ctlBind = New Binding("Text", PartDBindSrc, "DB4_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB4_2.DataBindings.Add(ctlBind)

            ' DB4_Fourth goes to ntbDB4_3.
            ctlBind = New Binding("Text", PartDBindSrc, "DB4_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB4_3.DataBindings.Add(ctlBind)

            ' DB4_Fifth goes to ntbDB4_4.
            ctlBind = New Binding("Text", PartDBindSrc, "DB4_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB4_4.DataBindings.Add(ctlBind)

            ' DB4_Sixth goes to ntbDB4_5.
            ctlBind = New Binding("Text", PartDBindSrc, "DB4_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB4_5.DataBindings.Add(ctlBind)

            ' DB4_Total goes to ntbDB4_total.
            ctlBind = New Binding("Text", PartDBindSrc, "DB4_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB4_total.DataBindings.Add(ctlBind)

            ' DB5_First goes to ntbDB5_0.
            ctlBind = New Binding("Text", PartDBindSrc, "DB5_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB5_0.DataBindings.Add(ctlBind)

            ' DB5_Second goes to ntbDB5_1.
            ctlBind = New Binding("Text", PartDBindSrc, "DB5_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB5_1.DataBindings.Add(ctlBind)

            ' DB5_Third goes to ntbDB5_2.
            ctlBind = New Binding("Text", PartDBindSrc, "DB5_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB5_2.DataBindings.Add(ctlBind)

            ' DB5_Fourth goes to ntbDB5_3.
            ctlBind = New Binding("Text", PartDBindSrc, "DB5_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB5_3.DataBindings.Add(ctlBind)

            ' DB5_Fifth goes to ntbDB5_4.
            ctlBind = New Binding("Text", PartDBindSrc, "DB5_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB5_4.DataBindings.Add(ctlBind)

            ' DB5_Sixth goes to ntbDB5_5.
            ctlBind = New Binding("Text", PartDBindSrc, "DB5_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB5_5.DataBindings.Add(ctlBind)

            ' DB5_Total goes to ntbDB5_total.
            ctlBind = New Binding("Text", PartDBindSrc, "DB5_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB5_total.DataBindings.Add(ctlBind)

            ' DB6_First goes to ntbDB6_0.
            ctlBind = New Binding("Text", PartDBindSrc, "DB6_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB6_0.DataBindings.Add(ctlBind)

            ' DB6_Second goes to ntbDB6_1.
            ctlBind = New Binding("Text", PartDBindSrc, "DB6_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB6_1.DataBindings.Add(ctlBind)

            ' DB6_Third goes to ntbDB6_2.
            ctlBind = New Binding("Text", PartDBindSrc, "DB6_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB6_2.DataBindings.Add(ctlBind)

            ' DB6_Fourth goes to ntbDB6_3.
            ctlBind = New Binding("Text", PartDBindSrc, "DB6_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB6_3.DataBindings.Add(ctlBind)

            ' Worked mapping: ntbDB6_4 is row DB6 at index 4, which pairs with Fifth, so
            ' DB6_Fifth.
            ctlBind = New Binding("Text", PartDBindSrc, "DB6_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB6_4.DataBindings.Add(ctlBind)

            ' DB6_Sixth goes to ntbDB6_5.
            ctlBind = New Binding("Text", PartDBindSrc, "DB6_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB6_5.DataBindings.Add(ctlBind)

            ' DB6_Total goes to ntbDB6_total.
            ctlBind = New Binding("Text", PartDBindSrc, "DB6_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB6_total.DataBindings.Add(ctlBind)

            ' DB7_First goes to ntbDB7_0.
            ctlBind = New Binding("Text", PartDBindSrc, "DB7_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB7_0.DataBindings.Add(ctlBind)

            ' DB7_Second goes to ntbDB7_1.
            ctlBind = New Binding("Text", PartDBindSrc, "DB7_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB7_1.DataBindings.Add(ctlBind)

            ' DB7_Third goes to ntbDB7_2.
            ctlBind = New Binding("Text", PartDBindSrc, "DB7_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB7_2.DataBindings.Add(ctlBind)

            ' DB7_Fourth goes to ntbDB7_3.
            ctlBind = New Binding("Text", PartDBindSrc, "DB7_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB7_3.DataBindings.Add(ctlBind)

            ' DB7_Fifth goes to ntbDB7_4.
            ctlBind = New Binding("Text", PartDBindSrc, "DB7_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB7_4.DataBindings.Add(ctlBind)

            ' DB7_Sixth goes to ntbDB7_5.
            ctlBind = New Binding("Text", PartDBindSrc, "DB7_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB7_5.DataBindings.Add(ctlBind)

            ' DB7_Total goes to ntbDB7_total.
            ctlBind = New Binding("Text", PartDBindSrc, "DB7_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB7_total.DataBindings.Add(ctlBind)

            ' DB8_First goes to ntbDB8_0. DB8 is the last row of the table.
            ctlBind = New Binding("Text", PartDBindSrc, "DB8_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB8_0.DataBindings.Add(ctlBind)

            ' DB8_Second goes to ntbDB8_1.
            ctlBind = New Binding("Text", PartDBindSrc, "DB8_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB8_1.DataBindings.Add(ctlBind)

            ' DB8_Third goes to ntbDB8_2.
            ctlBind = New Binding("Text", PartDBindSrc, "DB8_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB8_2.DataBindings.Add(ctlBind)

            ' DB8_Fourth goes to ntbDB8_3.
            ctlBind = New Binding("Text", PartDBindSrc, "DB8_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB8_3.DataBindings.Add(ctlBind)

            ' DB8_Fifth goes to ntbDB8_4.
            ctlBind = New Binding("Text", PartDBindSrc, "DB8_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB8_4.DataBindings.Add(ctlBind)

            ' DB8_Sixth goes to ntbDB8_5.
            ctlBind = New Binding("Text", PartDBindSrc, "DB8_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbDB8_5.DataBindings.Add(ctlBind)

            ctlBind = New Binding("Text", PartDBindSrc, "DB8_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' After this Add, every DB row is fully bound. Only the DB1 ReadOnly group remains
            ' before the method returns True.
            ntbDB8_total.DataBindings.Add(ctlBind)

            ' AutoFillDB1Row controls ReadOnly on DB1's six period cells. ntbDB1_total is not
            ' included.
            ctlBind = New Binding("ReadOnly", PartDBindSrc, "AutoFillDB1Row")
            ' As with the DA1 group, these ReadOnly bindings come after every DB Text binding. An
            ' exception earlier in the DB block therefore leaves DB1 without them.
            ntbDB1_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("ReadOnly", PartDBindSrc, "AutoFillDB1Row")
            ' AutoFillDB1Row is separate from the D1 and DA1 flags, so each of the three rows is
            ' locked by its own field.
            ntbDB1_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("ReadOnly", PartDBindSrc, "AutoFillDB1Row")
            ' This is the third AutoFillDB1Row binding, on the Third period cell.
            ntbDB1_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("ReadOnly", PartDBindSrc, "AutoFillDB1Row")
            ' This is the fourth, on ntbDB1_3.
            ntbDB1_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("ReadOnly", PartDBindSrc, "AutoFillDB1Row")
            ' This is the fifth, on ntbDB1_4.
            ntbDB1_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("ReadOnly", PartDBindSrc, "AutoFillDB1Row")
            ' This is the final Add. If it succeeds, the method returns True. If it throws, every
            ' earlier binding stays attached and the method returns False after the dialog.
            ntbDB1_5.DataBindings.Add(ctlBind)

#End Region

            ' This is reached only when every Add above succeeded.
            Return True
        Catch ex As Exception
            ' With a debugger attached, the dialog includes the stack trace. Without one, the user
            ' sees only the exception message. The button clicked is not read in either branch.
            If Debugger.IsAttached Then
                ' {0} is the line break. For example, with message "X", the output is "Add D
                ' Binding : " on the first line, "Err: X" on the second, and "Stack: " plus the
                ' trace on the third.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, _
                         "Add D Binding ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' The non-debug dialog shows the exception message after a fixed prefix, under an
                ' Information icon, and offers only OK.
                MessageBox.Show("D SetValues " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Finally

        End Try
        ' This line is reached only after the Catch runs, because the Try block has already
        ' returned True on success. Callers get False, with a partial set of bindings left on the
        ' controls.
        Return False

    End Function

#End Region

End Class

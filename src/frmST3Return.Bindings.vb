Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form

#Region " Add DataBinding E F G K "

    ''' <summary>
    ''' Binds every cell of Part E to PartEBindSrc: rows E1-E8, six period cells and a total each,
    ''' with the currency Parse/Format handlers. The period cells of E1 are read-only while AutoFillE1Row is set.
    ''' Returns False after a message if any binding throws.
    ''' </summary>
    Private Function AddEBinding() As Boolean
        ' Everything below sits in one Try, so the first Add that throws ends the method at that
        ' point. Bindings already attached to earlier cells are not removed on the way to the
        ' Catch. A second call on the same controls would find a Text binding already present on
        ' ntbE1_0 and throw at once. Running the method once per form instance keeps every Add
        ' valid.
        Try
            ' One variable is reused for every cell, but each step assigns a brand-new Binding.
            ' That is required because a Binding object can belong to only one control's
            ' DataBindings collection. Handing the same instance to a second text box makes Add
            ' throw, even when the property and data member are identical, as with the six
            ' AutoFillE1Row bindings below.
            Dim ctlBind As Binding
            ' The three-argument constructor leaves formatting disabled and uses
            ' DataSourceUpdateMode.OnValidation. Typed text therefore reaches E1_First on
            ' PartEBindSrc's current item only when the text box validates, typically as focus
            ' leaves it, not on every keystroke. The data member is looked up by name on the item
            ' the BindingSource exposes. A name that matches no property there can make the Add
            ' below throw.
            ctlBind = New Binding("Text", PartEBindSrc, "E1_First")
            ' Parse runs in the control-to-source direction. Before new text is written into
            ' E1_First, CurrencyStringToDouble receives it in a ConvertEventArgs and can replace
            ' the value with a number. Without this handler the raw string would be offered to the
            ' property as it stands.
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            ' Format runs the other way, each time a source value is pushed into the text box.
            ' Both handlers are attached before the Add that follows because the binding can push
            ' the current value into the control as soon as it joins the collection. A handler
            ' attached afterwards would miss that first display.
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ' Adding a second binding for the same control property throws an ArgumentException,
            ' so each text box can carry exactly one Text binding. The ReadOnly binding that
            ' follows is allowed because it targets a different property of the same control.
            ntbE1_0.DataBindings.Add(ctlBind)
            ' The period cells of row E1 get a second binding that drives their ReadOnly property
            ' from AutoFillE1Row. No Parse or Format handler is attached, because the member's
            ' value goes straight to ReadOnly, which takes a Boolean. While the flag is True the
            ' user cannot type into the cell. The Text binding above still shows whatever E1_First
            ' holds, so a value written by code stays visible.
            ctlBind = New Binding("ReadOnly", PartEBindSrc, "AutoFillE1Row")
            ntbE1_0.DataBindings.Add(ctlBind)
            ' The control suffixes count from zero while the member names count in words: _0 pairs
            ' with First, _1 with Second, and so on up to _5 with Sixth. Keep that pairing when
            ' adding or reordering columns. A mismatch binds a cell to the wrong period without
            ' raising any error.
            ctlBind = New Binding("Text", PartEBindSrc, "E1_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE1_1.DataBindings.Add(ctlBind)
            ' Each period cell needs its own ReadOnly binding instance, even though all six read
            ' the same AutoFillE1Row member. Toggling that one member therefore switches all six
            ' cells of the row together.
            ctlBind = New Binding("ReadOnly", PartEBindSrc, "AutoFillE1Row")
            ntbE1_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E1_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE1_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("ReadOnly", PartEBindSrc, "AutoFillE1Row")
            ntbE1_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E1_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE1_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("ReadOnly", PartEBindSrc, "AutoFillE1Row")
            ntbE1_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E1_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE1_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("ReadOnly", PartEBindSrc, "AutoFillE1Row")
            ntbE1_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E1_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE1_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("ReadOnly", PartEBindSrc, "AutoFillE1Row")
            ntbE1_5.DataBindings.Add(ctlBind)
            ' The row total gets the same currency handlers as the period cells but no ReadOnly
            ' binding, so AutoFillE1Row never locks it. Nothing in this method computes a total
            ' from the six periods. The text box simply shows and edits whatever E1_Total holds in
            ' the source.
            ctlBind = New Binding("Text", PartEBindSrc, "E1_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE1_total.DataBindings.Add(ctlBind)

            ' From row E2 onwards every row has the same shape: seven Text bindings, one per
            ' period cell plus the total, each with the same Parse and Format pair and no
            ' read-only link. Row E1 adds thirteen bindings, seven Text and six ReadOnly. Rows E2
            ' to E8 add seven each, so 13 + 7 × 7 = 62 bindings are in place when the method
            ' returns True.
            ctlBind = New Binding("Text", PartEBindSrc, "E2_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE2_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E2_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE2_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E2_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE2_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E2_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE2_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E2_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE2_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E2_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE2_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E2_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE2_total.DataBindings.Add(ctlBind)

            ' Row E3 follows the E2 pattern. Member names combine the row label with an ordinal
            ' word, such as E3_Fourth. Renaming a property on the item behind PartEBindSrc
            ' therefore has to be matched here. Otherwise the Add for that cell can throw, and
            ' every cell after it in this method stays unbound.
            ctlBind = New Binding("Text", PartEBindSrc, "E3_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE3_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E3_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE3_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E3_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE3_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E3_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE3_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E3_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE3_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E3_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE3_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E3_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE3_total.DataBindings.Add(ctlBind)

            ' Row E4. Every currency cell shares the same two handler methods, and each handler
            ' receives the Binding itself as its sender. That sender is the only way a handler
            ' could tell which cell a conversion belongs to, since these calls pass no other
            ' context.
            ctlBind = New Binding("Text", PartEBindSrc, "E4_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE4_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E4_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE4_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E4_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE4_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E4_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE4_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E4_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE4_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E4_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE4_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E4_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE4_total.DataBindings.Add(ctlBind)

            ' Row E5. The order of rows has no effect on how the bindings behave once attached. It
            ' only decides which cells end up bound if an exception stops the sequence part way,
            ' because everything before the failing Add stays attached.
            ctlBind = New Binding("Text", PartEBindSrc, "E5_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE5_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E5_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE5_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E5_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE5_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E5_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE5_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E5_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE5_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E5_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE5_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E5_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE5_total.DataBindings.Add(ctlBind)

            ' Row E6. As with the other rows, the total cell is an ordinary two-way binding. An
            ' amount typed into ntbE6_total is parsed by CurrencyStringToDouble and written to
            ' E6_Total on validation, exactly like a period amount.
            ctlBind = New Binding("Text", PartEBindSrc, "E6_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE6_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E6_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE6_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E6_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE6_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E6_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE6_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E6_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE6_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E6_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE6_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E6_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE6_total.DataBindings.Add(ctlBind)

            ' Row E7 is bound the same way. All its cells read from whatever item is current in
            ' PartEBindSrc. If that BindingSource moves to a different item, every bound cell in
            ' Part E switches to that item's values together.
            ctlBind = New Binding("Text", PartEBindSrc, "E7_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE7_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E7_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE7_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E7_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE7_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E7_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE7_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E7_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE7_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E7_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE7_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E7_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE7_total.DataBindings.Add(ctlBind)

            ' Row E8 is the last row of Part E. After its total cell the method reports success.
            ' Up to this point 55 bindings exist, and this row's seven bring the count to 62.
            ctlBind = New Binding("Text", PartEBindSrc, "E8_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE8_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E8_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE8_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E8_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE8_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E8_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE8_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E8_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE8_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E8_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE8_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartEBindSrc, "E8_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbE8_total.DataBindings.Add(ctlBind)

            ' This line is reached only when all 62 Add calls above completed without an
            ' exception, so every Part E cell has its Text binding and the six E1 period cells
            ' have their ReadOnly binding.
            Return True
        Catch ex As Exception
            ' Debugger.IsAttached is checked at run time. The detailed message therefore depends
            ' on whether a debugger is attached to the running process, not on how the program was
            ' built.
            If Debugger.IsAttached Then
                ' With a debugger attached, argument {0} is the line break, so the text reads "Add
                ' E Binding : " followed by a new line with "Err: " and the exception message,
                ' then a new line with "Stack: " and the stack trace. The dialog offers OK and
                ' Cancel. The button chosen does not change what happens next, because the method
                ' returns False either way.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Add E Binding ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger the user sees only "Part E set Values " followed by the
                ' exception message, with an Information icon and a single OK button. The stack
                ' trace is not shown on this path.
                MessageBox.Show("Part E set Values " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' False tells the caller that Part E is not fully bound. Cells bound before the
            ' failing Add keep their bindings, so the form can be left partly bound at this point.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Binds every cell of Part F to PartFBindSrc: rows F1-F8, six period cells and a total each,
    ''' with the currency Parse/Format handlers. The period cells of F1 are read-only while AutoFillF1Row is set.
    ''' Returns False after a message if any binding throws.
    ''' </summary>
    Private Function AddFBinding() As Boolean
        ' Part F has the same structure as Part E but uses its own BindingSource, PartFBindSrc.
        ' The two parts are independent. Moving the current item of one source, or changing
        ' AutoFillE1Row, has no effect on Part F's cells. A failure here does not undo any binding
        ' already made for Part E.
        Try
            ' A fresh Binding per cell is needed here too. The variable only holds the most recent
            ' one between steps, and no reference to any earlier Binding is kept by this method.
            Dim ctlBind As Binding
            ' F1_First is written back when ntbF1_0 validates, after CurrencyStringToDouble has
            ' converted the typed text. On the way in, DoubleToCurrencyString turns the source
            ' value into the displayed text.
            ctlBind = New Binding("Text", PartFBindSrc, "F1_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF1_0.DataBindings.Add(ctlBind)
            ' AutoFillF1Row locks the six period cells of F1 in the same way AutoFillE1Row locks
            ' those of E1. The two flags are separate members on separate sources, so one part can
            ' be auto-filled while the other stays editable.
            ctlBind = New Binding("ReadOnly", PartFBindSrc, "AutoFillF1Row")
            ntbF1_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F1_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF1_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("ReadOnly", PartFBindSrc, "AutoFillF1Row")
            ntbF1_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F1_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF1_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("ReadOnly", PartFBindSrc, "AutoFillF1Row")
            ntbF1_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F1_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF1_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("ReadOnly", PartFBindSrc, "AutoFillF1Row")
            ntbF1_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F1_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF1_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("ReadOnly", PartFBindSrc, "AutoFillF1Row")
            ntbF1_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F1_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF1_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("ReadOnly", PartFBindSrc, "AutoFillF1Row")
            ntbF1_5.DataBindings.Add(ctlBind)
            ' As in Part E, the F1 total is not tied to the read-only flag. It is bound as a
            ' normal editable currency cell.
            ctlBind = New Binding("Text", PartFBindSrc, "F1_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF1_total.DataBindings.Add(ctlBind)

            ' Rows F2 to F8 repeat the seven-binding pattern without read-only links. The part
            ' adds 13 bindings for F1 and 7 × 7 = 49 for the rest, 62 in all, the same count as
            ' Part E.
            ctlBind = New Binding("Text", PartFBindSrc, "F2_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF2_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F2_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF2_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F2_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF2_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F2_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF2_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F2_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF2_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F2_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF2_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F2_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF2_total.DataBindings.Add(ctlBind)

            ' Row F3. As elsewhere, suffixes _0 to _5 pair with First to Sixth and _total pairs
            ' with Total. A wrong pairing would bind silently to the wrong period.
            ctlBind = New Binding("Text", PartFBindSrc, "F3_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF3_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F3_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF3_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F3_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF3_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F3_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF3_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F3_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF3_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F3_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF3_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F3_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF3_total.DataBindings.Add(ctlBind)

            ' Row F4. The Text bindings use OnValidation, so a value typed into a cell is not in
            ' the source until that cell validates, for example on losing focus. Code that reads
            ' PartFBindSrc while the user is still inside a cell sees the previous value of that
            ' member.
            ctlBind = New Binding("Text", PartFBindSrc, "F4_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF4_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F4_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF4_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F4_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF4_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F4_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF4_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F4_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF4_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F4_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF4_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F4_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF4_total.DataBindings.Add(ctlBind)

            ' Row F5 follows the same pattern. Its handlers are the same two methods used by every
            ' currency cell of Parts E, F and G. Any change to the conversion therefore applies to
            ' all three parts at once.
            ctlBind = New Binding("Text", PartFBindSrc, "F5_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF5_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F5_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF5_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F5_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF5_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F5_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF5_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F5_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF5_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F5_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF5_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F5_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF5_total.DataBindings.Add(ctlBind)

            ' Row F6. Binding does not check that the total equals the sum of the six periods.
            ' Nothing in this method keeps those values consistent with each other.
            ctlBind = New Binding("Text", PartFBindSrc, "F6_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF6_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F6_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF6_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F6_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF6_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F6_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF6_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F6_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF6_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F6_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF6_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F6_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF6_total.DataBindings.Add(ctlBind)

            ' Row F7. If any Add in this row throws, the F7 and F8 cells after that point stay
            ' unbound, while F1 to F6 keep the bindings they already received.
            ctlBind = New Binding("Text", PartFBindSrc, "F7_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF7_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F7_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF7_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F7_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF7_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F7_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF7_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F7_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF7_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F7_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF7_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F7_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF7_total.DataBindings.Add(ctlBind)

            ' Row F8 closes Part F. Its seven bindings raise the count from 55 to 62.
            ctlBind = New Binding("Text", PartFBindSrc, "F8_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF8_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F8_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF8_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F8_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF8_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F8_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF8_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F8_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF8_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F8_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF8_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartFBindSrc, "F8_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbF8_total.DataBindings.Add(ctlBind)

            ' This line is reached after all 62 Part F bindings are attached, including the six
            ' ReadOnly links on row F1.
            Return True
        Catch ex As Exception
            ' The run-time debugger check works as in Part E. Only the section text in the two
            ' messages differs.
            If Debugger.IsAttached Then
                ' Worked text for the debugger path: "Add F Binding : ", a line break, "Err: "
                ' plus the exception message, another line break, then "Stack: " plus the trace.
                ' The OK or Cancel choice does not alter the returned value.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Add F Binding ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' The user-facing message starts with "Part F set Values ", so the failing part
                ' can be told apart from the others even without a stack trace.
                MessageBox.Show("Part F set Values " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Part F may be left partly bound at this point. Bindings attached before the
            ' exception remain on their controls.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Binds every cell of Part G to PartGBindSrc: rows G1-G21, six period cells and a total each,
    ''' with the currency Parse/Format handlers.
    ''' Returns False after a message if any binding throws.
    ''' </summary>
    Private Function AddGBinding() As Boolean
        ' Part G has no auto-fill flag, so each of its cells, period and total alike, carries
        ' exactly one binding, on Text. With 21 rows of seven cells, the method attaches 21 × 7 =
        ' 147 bindings when it runs to the end.
        Try
            ' As in the other parts, a new Binding is created for each cell. Sharing one instance
            ' across text boxes would make Add throw because the binding already belongs to
            ' another control.
            Dim ctlBind As Binding
            ' G1_First goes through the same conversions as Parts E and F. CurrencyStringToDouble
            ' runs on the way to the source and DoubleToCurrencyString on the way to the screen.
            ' The source is updated when the text box validates.
            ctlBind = New Binding("Text", PartGBindSrc, "G1_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG1_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G1_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG1_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G1_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG1_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G1_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG1_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G1_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG1_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G1_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG1_5.DataBindings.Add(ctlBind)
            ' The G1 total is editable like the period cells. This binding neither sums the row
            ' nor locks the cell.
            ctlBind = New Binding("Text", PartGBindSrc, "G1_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG1_total.DataBindings.Add(ctlBind)

            ' Row G2 repeats the pattern. Row numbers in member and control names grow together,
            ' so G2_Sixth belongs to ntbG2_5 and G2_Total belongs to ntbG2_total.
            ctlBind = New Binding("Text", PartGBindSrc, "G2_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG2_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G2_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG2_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G2_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG2_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G2_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG2_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G2_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG2_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G2_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG2_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G2_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG2_total.DataBindings.Add(ctlBind)

            ' Row G3. All of Part G hangs off PartGBindSrc, so changing which item that source has
            ' current refreshes all 147 cells at once.
            ctlBind = New Binding("Text", PartGBindSrc, "G3_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG3_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G3_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG3_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G3_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG3_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G3_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG3_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G3_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG3_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G3_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG3_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G3_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG3_total.DataBindings.Add(ctlBind)

            ' Row G4. A member missing from the source item shows up as an exception on this row's
            ' Add. The method then ends with every row from that point on left unbound.
            ctlBind = New Binding("Text", PartGBindSrc, "G4_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG4_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G4_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG4_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G4_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG4_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G4_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG4_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G4_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG4_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G4_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG4_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G4_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG4_total.DataBindings.Add(ctlBind)

            ' Row G5. Because the handlers are shared, any change to the currency conversion
            ' affects every cell of Parts E, F and G together, not just this part.
            ctlBind = New Binding("Text", PartGBindSrc, "G5_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG5_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G5_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG5_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G5_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG5_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G5_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG5_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G5_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG5_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G5_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG5_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G5_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG5_total.DataBindings.Add(ctlBind)

            ' Row G6 follows. Its values are read from the source whenever the binding pushes
            ' data, which includes the moment the source raises a change notification for the
            ' bound member.
            ctlBind = New Binding("Text", PartGBindSrc, "G6_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG6_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G6_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG6_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G6_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG6_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G6_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG6_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G6_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG6_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G6_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG6_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G6_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG6_total.DataBindings.Add(ctlBind)

            ' Row G7 is bound in the same shape. Nothing in it depends on G6 having been bound
            ' first, apart from the shared Try that stops the whole sequence on the first
            ' exception.
            ctlBind = New Binding("Text", PartGBindSrc, "G7_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG7_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G7_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG7_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G7_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG7_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G7_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG7_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G7_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG7_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G7_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG7_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G7_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG7_total.DataBindings.Add(ctlBind)

            ' Row G8. Once its total is added, the running count reaches 8 × 7 = 56 bindings for
            ' Part G.
            ctlBind = New Binding("Text", PartGBindSrc, "G8_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG8_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G8_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG8_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G8_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG8_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G8_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG8_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G8_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG8_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G8_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG8_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G8_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG8_total.DataBindings.Add(ctlBind)

            ' Row G9. At the end of this row 9 × 7 = 63 bindings are attached.
            ctlBind = New Binding("Text", PartGBindSrc, "G9_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG9_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G9_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG9_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G9_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG9_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G9_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG9_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G9_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG9_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G9_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG9_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G9_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG9_total.DataBindings.Add(ctlBind)

            ' From row G10 on, the row number has two digits in both the member name, G10_First,
            ' and the control name, ntbG10_0. The underscore keeps G1_ and G10_ distinct, so
            ' G1_First and G10_First cannot be mistaken for each other by name.
            ctlBind = New Binding("Text", PartGBindSrc, "G10_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG10_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G10_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG10_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G10_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG10_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G10_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG10_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G10_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG10_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G10_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG10_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G10_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG10_total.DataBindings.Add(ctlBind)

            ' Row G11. After its total, 77 bindings are attached.
            ctlBind = New Binding("Text", PartGBindSrc, "G11_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG11_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G11_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG11_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G11_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG11_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G11_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG11_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G11_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG11_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G11_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG11_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G11_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG11_total.DataBindings.Add(ctlBind)

            ' Row G12. If an Add in this row throws, the 77 bindings of rows G1 to G11 stay in
            ' place and this row is left part-bound.
            ctlBind = New Binding("Text", PartGBindSrc, "G12_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG12_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G12_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG12_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G12_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG12_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G12_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG12_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G12_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG12_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G12_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG12_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G12_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG12_total.DataBindings.Add(ctlBind)

            ' Row G13. Completing it brings the count to 91.
            ctlBind = New Binding("Text", PartGBindSrc, "G13_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG13_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G13_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG13_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G13_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG13_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G13_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG13_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G13_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG13_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G13_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG13_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G13_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG13_total.DataBindings.Add(ctlBind)

            ' Row G14. Like every other G row, it uses OnValidation, so ntbG14_0 to ntbG14_total
            ' write back only when each box validates.
            ctlBind = New Binding("Text", PartGBindSrc, "G14_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG14_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G14_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG14_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G14_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG14_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G14_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG14_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G14_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG14_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G14_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG14_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G14_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG14_total.DataBindings.Add(ctlBind)

            ' Row G15. After this row 105 bindings are attached.
            ctlBind = New Binding("Text", PartGBindSrc, "G15_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG15_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G15_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG15_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G15_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG15_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G15_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG15_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G15_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG15_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G15_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG15_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G15_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG15_total.DataBindings.Add(ctlBind)

            ' Row G16. Its seven cells, like all in this part, take amounts through
            ' CurrencyStringToDouble before they reach the source.
            ctlBind = New Binding("Text", PartGBindSrc, "G16_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG16_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G16_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG16_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G16_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG16_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G16_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG16_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G16_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG16_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G16_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG16_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G16_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG16_total.DataBindings.Add(ctlBind)

            ' Row G17. After this row the count stands at 119.
            ctlBind = New Binding("Text", PartGBindSrc, "G17_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG17_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G17_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG17_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G17_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG17_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G17_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG17_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G17_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG17_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G17_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG17_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G17_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG17_total.DataBindings.Add(ctlBind)

            ' Row G18. The member names from First to Sixth and Total again pair with control
            ' suffixes _0 to _5 and _total.
            ctlBind = New Binding("Text", PartGBindSrc, "G18_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG18_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G18_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG18_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G18_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG18_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G18_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG18_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G18_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG18_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G18_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG18_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G18_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG18_total.DataBindings.Add(ctlBind)

            ' Row G19. After this row 133 bindings are attached.
            ctlBind = New Binding("Text", PartGBindSrc, "G19_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG19_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G19_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG19_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G19_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG19_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G19_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG19_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G19_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG19_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G19_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG19_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G19_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG19_total.DataBindings.Add(ctlBind)

            ' Row G20. After this row 140 bindings are attached, leaving only G21.
            ctlBind = New Binding("Text", PartGBindSrc, "G20_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG20_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G20_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG20_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G20_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG20_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G20_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG20_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G20_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG20_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G20_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG20_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G20_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG20_total.DataBindings.Add(ctlBind)

            ' Row G21 is the last row of Part G. Its seven bindings complete 21 × 7 = 147.
            ctlBind = New Binding("Text", PartGBindSrc, "G21_First")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG21_0.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G21_Second")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG21_1.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G21_Third")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG21_2.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G21_Fourth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG21_3.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G21_Fifth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG21_4.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G21_Sixth")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG21_5.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartGBindSrc, "G21_Total")
            AddHandler ctlBind.Parse, AddressOf CurrencyStringToDouble
            AddHandler ctlBind.Format, AddressOf DoubleToCurrencyString
            ntbG21_total.DataBindings.Add(ctlBind)

            ' This line is reached only after all 147 Part G bindings were added without an
            ' exception.
            Return True
        Catch ex As Exception
            ' The same run-time check on an attached debugger selects between the detailed and the
            ' short message.
            If Debugger.IsAttached Then
                ' On the debugger path the text reads "Add G Binding : ", then "Err: " with the
                ' message and "Stack: " with the trace on their own lines. The button pressed does
                ' not change the result.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Add G Binding ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Users without a debugger see "Part G set Values " followed by the exception
                ' message, with an OK button only.
                MessageBox.Show("Part G set Values " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' False reports that Part G is not fully bound. Rows bound before the exception keep
            ' their bindings.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Binds Part K, the declaration: the five clauses, the name, place and date of filing, and
    ''' the Service Tax Return Preparer's identification number and name.
    ''' </summary>
    Private Function AddKBinding() As Boolean
        ' Part K mixes three kinds of binding. Check boxes update the source on every change.
        ' Plain text boxes update it on validation without any conversion. A date picker binds
        ' with formatting enabled. None of these use the currency handlers, and in all ten
        ' bindings are attached when the method returns True.
        Try
            Dim ctlBind As Binding
            ' The five-argument constructor passes False for formatting and OnPropertyChanged for
            ' the update mode. Ticking or clearing chkA therefore writes A_ClasueChecked at once,
            ' without waiting for the check box to lose focus. The members are spelled
            ' A_ClasueChecked through E_ClasueChecked and must be used exactly as they stand.
            ctlBind = New Binding("Checked", PartKBindSrc, "A_ClasueChecked", False, DataSourceUpdateMode.OnPropertyChanged)
            chkA.DataBindings.Add(ctlBind)
            ' chkB to chkE follow the same rule, one member per clause with matching letters: chkB
            ' goes with B_ClasueChecked, and so on up to chkE with E_ClasueChecked.
            ctlBind = New Binding("Checked", PartKBindSrc, "B_ClasueChecked", False, DataSourceUpdateMode.OnPropertyChanged)
            chkB.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Checked", PartKBindSrc, "C_ClasueChecked", False, DataSourceUpdateMode.OnPropertyChanged)
            chkC.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Checked", PartKBindSrc, "D_ClasueChecked", False, DataSourceUpdateMode.OnPropertyChanged)
            chkD.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Checked", PartKBindSrc, "E_ClasueChecked", False, DataSourceUpdateMode.OnPropertyChanged)
            chkE.DataBindings.Add(ctlBind)

            ' Name and place use the three-argument constructor, so there is no Parse or Format
            ' handler and the default OnValidation mode applies. The text is stored exactly as
            ' typed when the text box validates.
            ctlBind = New Binding("Text", PartKBindSrc, "AssesseeName")
            txtName.DataBindings.Add(ctlBind)
            ctlBind = New Binding("Text", PartKBindSrc, "AssesseePlace")
            txtPlace.DataBindings.Add(ctlBind)
            ' The date picker binds Value rather than Text and passes True for formatting. That
            ' lets the binding convert between AssessmentDate's type and the DateTime the picker
            ' works with. OnPropertyChanged pushes each date the user picks straight into the
            ' source.
            ctlBind = New Binding("Value", PartKBindSrc, "AssessmentDate", True, DataSourceUpdateMode.OnPropertyChanged)
            dtpDate.DataBindings.Add(ctlBind)

            ' The identification number is bound as plain text, like the name and place. No format
            ' check is applied in this method.
            ctlBind = New Binding("Text", PartKBindSrc, "STRP_CFC_IdNo")
            txtIDNo.DataBindings.Add(ctlBind)
            ' STRP_CFC_Name gets the same plain-text binding. It is updated on validation of
            ' txtNameSTRP.
            ctlBind = New Binding("Text", PartKBindSrc, "STRP_CFC_Name")
            txtNameSTRP.DataBindings.Add(ctlBind)
            ' This line is reached after all ten Part K bindings are attached: five check boxes,
            ' three name, place and date bindings, and two identification bindings.
            Return True
        Catch ex As Exception
            ' On failure the same debugger check chooses between the detailed and the short
            ' message.
            If Debugger.IsAttached Then
                ' The detailed text begins "Add K Binding : ", followed by the exception message
                ' and the stack trace on their own lines.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Add K Binding ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' The short message begins "Part K set Values ".
                MessageBox.Show("Part K set Values " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' False leaves any Part K bindings made before the exception in place.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Binds the column heading labels of every sheet (period, six periods, total) to the return's
    ''' sheet headings, so they follow the return period.
    ''' </summary>
    Private Function AddColHeadBinding() As Boolean
        ' One BindingSource, SheetColumnsBindSrc, feeds the heading labels of every sheet, so all
        ' of them change together when its current item changes. Each label needs its own Binding,
        ' created inline here because no handlers are attached and no reference is kept. The
        ' method attaches 61 bindings: eight in each of five label groups and seven in each of
        ' three more.
        Try
            ' The unsuffixed labels carry the full set of eight headings: the period, six column
            ' captions and the total caption. Labels take no input, so in practice values flow
            ' only from the source to the screen. No Parse or Format handler is needed because
            ' text maps to text.
            lblPeriod.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "Period"))
            lblFirst.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFirst"))
            lblSecond.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnSecond"))
            lblThird.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnThird"))
            lblFourth.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFourth"))
            lblFifth.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFifth"))
            lblSixth.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnSixth"))
            lblTotal.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnTotal"))

            ' The B2 group repeats the same eight bindings. One source member, such as Period, can
            ' feed many labels because each label holds a separate Binding object.
            lblPeriodB2.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "Period"))
            lblFirstB2.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFirst"))
            lblSecondB2.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnSecond"))
            lblThirdB2.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnThird"))
            lblFourthB2.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFourth"))
            lblFifthB2.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFifth"))
            lblSixthB2.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnSixth"))
            lblTotalB2.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnTotal"))

            ' The C group takes the same eight headings, bringing the count to 24.
            lblPeriodC.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "Period"))
            lblFirstC.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFirst"))
            lblSecondC.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnSecond"))
            lblThirdC.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnThird"))
            lblFourthC.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFourth"))
            lblFifthC.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFifth"))
            lblSixthC.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnSixth"))
            lblTotalC.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnTotal"))

            ' The D group follows with eight more, 32 in all.
            lblPeriodD.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "Period"))
            lblFirstD.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFirst"))
            lblSecondD.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnSecond"))
            lblThirdD.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnThird"))
            lblFourthD.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFourth"))
            lblFifthD.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFifth"))
            lblSixthD.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnSixth"))
            lblTotalD.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnTotal"))

            ' The G group completes the five full groups at 40 bindings.
            lblPeriodG.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "Period"))
            lblFirstG.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFirst"))
            lblSecondG.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnSecond"))
            lblThirdG.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnThird"))
            lblFourthG.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFourth"))
            lblFifthG.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFifth"))
            lblSixthG.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnSixth"))
            lblTotalG.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnTotal"))

            lblPeriodI.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "Period"))
            lblFirstI.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFirst"))
            lblSecondI.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnSecond"))
            lblThirdI.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnThird"))
            lblFourthI.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFourth"))
            lblFifthI.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFifth"))
            lblSixthI.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnSixth"))

            ' The INew group has the same seven labels as I, fed from the same members.
            lblPeriodINew.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "Period"))
            lblFirstINew.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFirst"))
            lblSecondINew.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnSecond"))
            lblThirdINew.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnThird"))
            lblFourthINew.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFourth"))
            lblFifthINew.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFifth"))
            lblSixthINew.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnSixth"))

            ' The J group also has seven labels and no total, which brings the count to 40 + 3 × 7
            ' = 61.
            lblPeriodJ.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "Period"))
            lblFirstJ.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFirst"))
            lblSecondJ.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnSecond"))
            lblThirdJ.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnThird"))
            lblFourthJ.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFourth"))
            lblFifthJ.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnFifth"))
            lblSixthJ.DataBindings.Add(New Binding("Text", SheetColumnsBindSrc, "ColumnSixth"))

            ' This line is reached after all 61 heading bindings are attached.
            Return True
        Catch ex As Exception
            ' On failure the same debugger check selects the detailed or the short message.
            If Debugger.IsAttached Then
                ' The detailed text starts "Add Column Heading Binding : " and lists the exception
                ' message and the stack trace on separate lines.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Add Column Heading Binding ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' The short message starts "Column headings ", followed by the exception text.
                MessageBox.Show("Column headings " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' False reports that some heading labels may be unbound. Those bound before the
            ' exception keep their bindings.
            Return False
        End Try
    End Function

#End Region

End Class

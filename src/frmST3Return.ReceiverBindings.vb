Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form
    Implements IST3Form

#Region "Private Methods"

  
    ''' <summary>
    ''' Binds the receiver's tax-payable figures in ReceiverBindSrc to the grid views and fields on
    ''' this form. Returns True only when every binding has been added. If any step throws, it shows
    ''' a message and returns False. Bindings added before the failing step stay in place and the
    ''' later ones are never added, so a False result leaves the form partly bound.
    ''' </summary>
    Private Function AddReceiverBinding() As Boolean
        ' Run this only once for a given set of controls. A control accepts one binding per
        ' property, so a second call throws ArgumentException at the first DataBindings.Add and
        ' returns False before reaching any later binding.
        Try 'Assign Source to datagridviews
            ' The two grid views take their rows from their own list sources, not from
            ' ReceiverBindSrc, so their contents follow those lists separately from the fields
            ' below.
            dgvAdvaloremRateB2.DataSource = B2AdvaloremListBindSrc
            ' A repeated DataBindings.Add throws, but assigning DataSource again does not. On a
            ' second call both grid assignments still run, and the failure comes only at the first
            ' field binding below. Once execution is past this line, a failure in any field
            ' binding still leaves both grids assigned.
            dgvSpecificRateB2.DataSource = B2SpecificListBindSrc

            ' One variable is reused for every binding. Each New Binding is a separate object, and
            ' DataBindings keeps it after the Add, so reassigning b does not affect bindings
            ' already added. The handlers for a binding must be attached between its New and its
            ' Add, because once b is reassigned that binding can no longer be reached through it.
            Dim b As Binding
            ' This field gets no currency handlers, unlike every amount field below, so its text
            ' goes to and from B12_Specification without the currency conversion.
            b = New Binding("Text", ReceiverBindSrc, "B12_Specification")
            ' This is the first DataBindings.Add in the method, so a repeated call fails here. The
            ' member is B12_Specification even though the field name carries B2, so this pairing
            ' won't turn up in a search for the B2_row_column member pattern used by every other
            ' field.
            txtOtherDeductionB2.DataBindings.Add(b)

            'Receiver payable under each rate tab
          
            'First rate tab
            b = New Binding("Text", ReceiverBindSrc, "B2_1_First")
            ' Parse turns the typed text back into a Double for the member, and Format turns the
            ' stored value into currency text for display. Both are attached before the Add so the
            ' value pushed into the field when the binding is added already goes through Format.
            ' The pair has to round-trip: text produced by DoubleToCurrencyString must parse back
            ' to the same figure, or editing a field could store a value different from the one
            ' shown. With the default update mode, Parse runs when the field validates, not on
            ' each keystroke. Field suffixes _0 to _5 map to the members ending First to Sixth,
            ' and _total maps to Total. Rows run 1 to 14 and then 17 to 21 in every column.
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            ' Format gets a ConvertEventArgs whose Value holds the member's value and whose
            ' DesiredType is the property's type, here String. Whatever the handler leaves in
            ' e.Value is what the field shows. Parse runs the other way, with DesiredType set to
            ' the member's type. Every amount field below uses these same two handler methods, so
            ' a change to either one changes how all of them display and store their figures.
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' Every binding in this method uses ReceiverBindSrc as its data source. As long as the
            ' fields inherit the form's BindingContext, they share one binding manager. When that
            ' manager's current item changes, all of them refresh through Format together rather
            ' than one by one.
            ntbB2_1_0.DataBindings.Add(b)
            ' Field names follow ntbB2_row_column, and the member is B2_row_ plus the column word.
            ' This field is row 2, suffix 0, bound to B2_2_First. For example, ntbB2_13_0 reads
            ' and writes B2_13_First. The row number is the same on both sides for every row
            ' except 22.
            b = New Binding("Text", ReceiverBindSrc, "B2_2_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_2_0.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_3_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_3_0.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_4_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_4_0.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_5_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_5_0.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_6_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_6_0.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_7_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_7_0.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_8_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_8_0.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_9_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_9_0.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_10_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_10_0.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_11_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_11_0.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_12_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_12_0.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_13_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_13_0.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_14_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' Rows 1 to 14 get no ReadOnly binding in any column or in Total. Their ReadOnly keeps
            ' whatever value it had when this method ran, and the auto-calculation flags have no
            ' effect on them.
            ntbB2_14_0.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_17_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' ntbB2_17_0 takes two bindings, this Text binding and the ReadOnly one that follows.
            ' They target different properties, so the second Add on the same field does not
            ' collide with the first.
            ntbB2_17_0.DataBindings.Add(b)
            ' ReadOnly follows the Boolean AutoCalcSTPayable, so row 17 can't be edited while that
            ' flag is True. The same flag drives row 17 in all six columns, so they lock and
            ' unlock together. The row 17 Total field gets no ReadOnly binding here.
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSTPayable")
            ' With AutoCalcSTPayable True, the binding sets ReadOnly to True and the user can't
            ' type into ntbB2_17_0. With it False, the field becomes editable. A change to the
            ' flag on the current item reaches the field only when the source raises a change
            ' notification for that member or the bindings are refreshed.
            ntbB2_17_0.DataBindings.Add(b)
            ' Row 18 gets its ReadOnly binding further down, from NotLargeTaxPayer. It must not
            ' also be bound to an auto-calculation flag here, since a second ReadOnly binding on
            ' the same field throws.
            b = New Binding("Text", ReceiverBindSrc, "B2_18_First")
            ' ntbB2_18_0 shows B2_18_First through DoubleToCurrencyString. Whether a typed value
            ' can reach B2_18_First depends on the NotLargeTaxPayer ReadOnly binding added near
            ' the end of the method.
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_18_0.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_19_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' Row 19 gets no ReadOnly binding from any flag in any column. Among rows 17 to 21, it
            ' alone keeps whatever ReadOnly value it had before this method ran.
            ntbB2_19_0.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_20_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_20_0.DataBindings.Add(b)
            ' Row 20 locks on AutoCalcEduCessPayable and row 21 on AutoCalcSHECPayable. Each flag
            ' drives its row in all six columns at once.
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcEduCessPayable")
            ' With AutoCalcEduCessPayable True and AutoCalcSHECPayable False, ntbB2_20_0 becomes
            ' read-only while ntbB2_21_0 just below stays editable. Each row follows only its own
            ' flag, so neighbouring rows can be locked and open at the same time.
            ntbB2_20_0.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_21_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_21_0.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSHECPayable")
            ' Once this Add succeeds, the first column holds 22 bindings. That is 19 Text bindings
            ' for rows 1 to 14 and 17 to 21, plus ReadOnly bindings on rows 17, 20 and 21. Every
            ' later column adds the same 22.
            ntbB2_21_0.DataBindings.Add(b)

            'Second rate tab
            b = New Binding("Text", ReceiverBindSrc, "B2_1_Second")
            ' Each later column repeats the first with the next field suffix and member ending,
            ' and the same rows and ReadOnly flags. A row added or changed in one column needs the
            ' same change in all six and in Total, or the columns stop lining up.
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' Suffix 1 is the second column, so ntbB2_1_1 is row 1 bound to B2_1_Second. The field
            ' suffix counts from 0, while the member ending counts from First.
            ntbB2_1_1.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_2_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_2_1.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_3_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_3_1.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_4_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_4_1.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_5_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_5_1.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_6_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_6_1.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_7_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_7_1.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_8_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_8_1.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_9_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_9_1.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_10_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_10_1.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_11_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_11_1.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_12_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_12_1.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_13_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_13_1.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_14_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_14_1.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_17_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_17_1.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSTPayable")
            ntbB2_17_1.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_18_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_18_1.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_19_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_19_1.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_20_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_20_1.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcEduCessPayable")
            ntbB2_20_1.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_21_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_21_1.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSHECPayable")
            ntbB2_21_1.DataBindings.Add(b)

            'Third rate tab
            b = New Binding("Text", ReceiverBindSrc, "B2_1_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' Suffix 2 maps to members ending Third. For example, ntbB2_14_2 reads and writes
            ' B2_14_Third.
            ntbB2_1_2.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_2_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_2_2.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_3_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_3_2.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_4_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_4_2.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_5_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_5_2.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_6_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_6_2.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_7_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_7_2.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_8_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_8_2.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_9_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_9_2.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_10_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_10_2.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_11_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_11_2.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_12_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_12_2.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_13_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_13_2.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_14_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_14_2.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_17_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_17_2.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSTPayable")
            ntbB2_17_2.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_18_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_18_2.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_19_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_19_2.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_20_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_20_2.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcEduCessPayable")
            ntbB2_20_2.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_21_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_21_2.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSHECPayable")
            ntbB2_21_2.DataBindings.Add(b)

            'Fourth rate tab
            b = New Binding("Text", ReceiverBindSrc, "B2_1_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' Suffix 3 maps to members ending Fourth for rows 1 to 21, as with ntbB2_19_3 and
            ' B2_19_Fourth. The same suffix maps to B2_SBCess_Fourth in row 22 but to members
            ' ending Forth in rows 23 to 27. The fourth column therefore uses both spellings
            ' depending on the row.
            ntbB2_1_3.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_2_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_2_3.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_3_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_3_3.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_4_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_4_3.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_5_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_5_3.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_6_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_6_3.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_7_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_7_3.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_8_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_8_3.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_9_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_9_3.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_10_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_10_3.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_11_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_11_3.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_12_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_12_3.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_13_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_13_3.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_14_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_14_3.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_17_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_17_3.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSTPayable")
            ntbB2_17_3.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_18_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_18_3.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_19_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_19_3.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_20_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_20_3.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcEduCessPayable")
            ntbB2_20_3.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_21_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_21_3.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSHECPayable")
            ntbB2_21_3.DataBindings.Add(b)

            'Fifth rate tab
            b = New Binding("Text", ReceiverBindSrc, "B2_1_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' Suffix 4 maps to members ending Fifth, for example ntbB2_7_4 and B2_7_Fifth. Fifth
            ' is spelled the same in every row, including row 22's B2_SBCess_Fifth.
            ntbB2_1_4.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_2_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_2_4.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_3_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_3_4.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_4_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_4_4.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_5_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_5_4.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_6_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_6_4.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_7_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_7_4.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_8_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_8_4.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_9_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_9_4.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_10_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_10_4.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_11_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_11_4.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_12_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_12_4.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_13_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_13_4.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_14_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_14_4.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_17_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_17_4.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSTPayable")
            ntbB2_17_4.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_18_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_18_4.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_19_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_19_4.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_20_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_20_4.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcEduCessPayable")
            ntbB2_20_4.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_21_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_21_4.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSHECPayable")
            ntbB2_21_4.DataBindings.Add(b)

            'Sixth rate tab
            b = New Binding("Text", ReceiverBindSrc, "B2_1_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' Suffix 5 maps to members ending Sixth. This is the last numbered column. The Total
            ' fields after it use the suffix total instead of a number and bind members ending
            ' Total.
            ntbB2_1_5.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_2_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_2_5.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_3_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_3_5.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_4_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_4_5.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_5_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_5_5.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_6_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_6_5.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_7_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_7_5.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_8_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_8_5.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_9_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_9_5.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_10_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_10_5.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_11_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_11_5.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_12_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_12_5.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_13_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_13_5.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_14_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_14_5.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_17_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_17_5.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSTPayable")
            ntbB2_17_5.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_18_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_18_5.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_19_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_19_5.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_20_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_20_5.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcEduCessPayable")
            ntbB2_20_5.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_21_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_21_5.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSHECPayable")
            ntbB2_21_5.DataBindings.Add(b)

            'Total
            b = New Binding("Text", ReceiverBindSrc, "B2_1_Total")
            ' Totals use the same currency handlers but get no ReadOnly binding in this method, so
            ' whether they can be edited is not set here.
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' ntbB2_1_total reads and writes B2_1_Total directly. Nothing in this method derives
            ' it from the six column values, so the field shows and stores whatever the member
            ' holds.
            ntbB2_1_total.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_2_Total")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_2_total.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_3_Total")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_3_total.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_4_Total")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_4_total.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_5_Total")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_5_total.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_6_Total")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_6_total.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_7_Total")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_7_total.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_8_Total")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_8_total.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_9_Total")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_9_total.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_10_Total")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_10_total.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_11_Total")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_11_total.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_12_Total")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_12_total.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_13_Total")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_13_total.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_14_Total")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_14_total.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_17_Total")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_17_total.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_18_Total")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_18_total.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_19_Total")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_19_total.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_20_Total")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_20_total.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_21_Total")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' When this Add succeeds, the method has added 151 bindings for rows 1 to 21: 22 in
            ' each of the six columns and 19 on the Totals. There is also the one on
            ' txtOtherDeductionB2.
            ntbB2_21_total.DataBindings.Add(b)

            'Set Read Only for Large tax payer data fields
            b = New Binding("ReadOnly", ReceiverBindSrc, "NotLargeTaxPayer")
            ' These six bindings come after every Total binding. If an Add between the row 18 Text
            ' bindings and this block throws, the row 18 fields keep their Text binding but never
            ' get this ReadOnly binding. With NotLargeTaxPayer True, ReadOnly becomes True and all
            ' six row 18 fields lock. With it False, they stay editable. ntbB2_18_total gets no
            ' ReadOnly binding.
            ntbB2_18_0.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "NotLargeTaxPayer")
            ntbB2_18_1.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "NotLargeTaxPayer")
            ntbB2_18_2.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "NotLargeTaxPayer")
            ntbB2_18_3.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "NotLargeTaxPayer")
            ntbB2_18_4.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "NotLargeTaxPayer")
            ' Each of these six ReadOnly bindings is a separate Binding object even though all
            ' read the same member. A Binding can belong to only one control, so b must be given a
            ' new Binding before each Add.
            ntbB2_18_5.DataBindings.Add(b)

            'Swachha Bharat Cess Amount for above entries
            b = New Binding("Text", ReceiverBindSrc, "B2_SBCess_First")
            ' Row 22 fields are bound to members named B2_SBCess_ followed by the column, not
            ' B2_22_, so trace these values by member name rather than by field number. ReadOnly
            ' follows AutoCalcSBCessPayable in all six columns.
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' Row 22 traces by member name: ntbB2_22_0 reads B2_SBCess_First, ntbB2_22_3 reads
            ' B2_SBCess_Fourth with that spelling, and ntbB2_22_total reads B2_SBCess_Total.
            ntbB2_22_0.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSBCessPayable")
            ' With AutoCalcSBCessPayable True, ntbB2_22_0 becomes read-only. With it False, the
            ' field is editable. The other five row 22 fields follow the same flag in the lines
            ' below.
            ntbB2_22_0.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_SBCess_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_22_1.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSBCessPayable")
            ntbB2_22_1.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_SBCess_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_22_2.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSBCessPayable")
            ntbB2_22_2.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_SBCess_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_22_3.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSBCessPayable")
            ntbB2_22_3.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_SBCess_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_22_4.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSBCessPayable")
            ntbB2_22_4.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_SBCess_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_22_5.DataBindings.Add(b)
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSBCessPayable")
            ntbB2_22_5.DataBindings.Add(b)

            ' The row 22 Total field gets no ReadOnly binding.
            b = New Binding("Text", ReceiverBindSrc, "B2_SBCess_Total")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' Row 22 ends with 13 bindings: six Text and six ReadOnly across the columns, and one
            ' Text on the Total.
            ntbB2_22_total.DataBindings.Add(b)

            'Swachha Bharat Cess Payable for above entries
            b = New Binding("Text", ReceiverBindSrc, "B2_23_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' ntbB2_23_0 binds B2_23_First, so row 23 returns to the B2_row_ naming that row 22
            ' does not use. Its Total at the end of this group gets no ReadOnly binding, the same
            ' as row 22's.
            ntbB2_23_0.DataBindings.Add(b)

            ' Row 23 locks on the same AutoCalcSBCessPayable flag as row 22, so both rows lock and
            ' unlock together in every column.
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSBCessPayable")
            ntbB2_23_0.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_23_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_23_1.DataBindings.Add(b)

            ' In rows 22 and 23, each column's ReadOnly binding is added right after its Text
            ' binding. Rows 25 and 26 instead get all their ReadOnly bindings in a separate run
            ' after every Text binding in their block. The order differs, but the result per field
            ' is the same.
            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSBCessPayable")
            ntbB2_23_1.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_23_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_23_2.DataBindings.Add(b)

            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSBCessPayable")
            ntbB2_23_2.DataBindings.Add(b)
            ' The fourth-column member for rows 23 to 27 ends in Forth, not the Fourth used for
            ' rows 1 to 21. Each member string must match the source's property name exactly. An
            ' unknown name makes the Add throw and stops every binding after it.
            b = New Binding("Text", ReceiverBindSrc, "B2_23_Forth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' ntbB2_23_3 reads and writes B2_23_Forth, while ntbB2_22_3 just above it uses
            ' B2_SBCess_Fourth. Copying a line from row 22 into row 23 therefore needs the
            ' member's ending changed as well as its prefix.
            ntbB2_23_3.DataBindings.Add(b)

            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSBCessPayable")
            ntbB2_23_3.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_23_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_23_4.DataBindings.Add(b)

            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSBCessPayable")
            ntbB2_23_4.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_23_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_23_5.DataBindings.Add(b)

            b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcSBCessPayable")
            ntbB2_23_5.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_23_Total")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' Row 23 ends with 13 bindings, as row 22 does: six Text and six ReadOnly in the
            ' columns, and one Text on the Total.
            ntbB2_23_total.DataBindings.Add(b)

            ' Row 24 gets no ReadOnly binding in any column or in Total, so its editability is not
            ' set by this method.
            b = New Binding("Text", ReceiverBindSrc, "B2_24_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' Row 24 fields bind members named with the row number, B2_24_ plus the column word,
            ' unlike row 22's B2_SBCess_ members.
            ntbB2_24_0.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_24_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_24_1.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_24_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_24_2.DataBindings.Add(b)
            ' Like row 23, row 24's fourth column binds the Forth member, here B2_24_Forth, not a
            ' member ending Fourth.
            b = New Binding("Text", ReceiverBindSrc, "B2_24_Forth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_24_3.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_24_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_24_4.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_24_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbB2_24_5.DataBindings.Add(b)
            b = New Binding("Text", ReceiverBindSrc, "B2_24_Total")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' This is the last binding added unconditionally. A call that skips the optional block
            ' below has now added 191 bindings in all, counting the one on txtOtherDeductionB2.
            ntbB2_24_total.DataBindings.Add(b)

            ' Rows 25 to 27 are bound only if KrishiKalyanRegionVisible is True when this runs. If
            ' it is False, these fields get no bindings at all. A later call can't fill them in,
            ' because it throws at the first repeated binding and returns before reaching this
            ' block.
            If KrishiKalyanRegionVisible Then
                'load krishi kalyan cess amount
                b = New Binding("Text", ReceiverBindSrc, "B2_25_First")
                AddHandler b.Parse, AddressOf CurrencyStringToDouble
                AddHandler b.Format, AddressOf DoubleToCurrencyString
                ' Inside this block, each row's seven Text bindings are added in full before the
                ' next row starts. The ReadOnly bindings for rows 25 and 26 come only after row
                ' 27's Total, so a failure among the Text bindings leaves rows 25 and 26 with no
                ' ReadOnly binding.
                ntbB2_25_0.DataBindings.Add(b)
                b = New Binding("Text", ReceiverBindSrc, "B2_25_Second")
                AddHandler b.Parse, AddressOf CurrencyStringToDouble
                AddHandler b.Format, AddressOf DoubleToCurrencyString
                ntbB2_25_1.DataBindings.Add(b)
                b = New Binding("Text", ReceiverBindSrc, "B2_25_Third")
                AddHandler b.Parse, AddressOf CurrencyStringToDouble
                AddHandler b.Format, AddressOf DoubleToCurrencyString
                ntbB2_25_2.DataBindings.Add(b)
                b = New Binding("Text", ReceiverBindSrc, "B2_25_Forth")
                AddHandler b.Parse, AddressOf CurrencyStringToDouble
                AddHandler b.Format, AddressOf DoubleToCurrencyString
                ' B2_25_Forth follows the Forth spelling used for the fourth column from row 23
                ' on.
                ntbB2_25_3.DataBindings.Add(b)
                b = New Binding("Text", ReceiverBindSrc, "B2_25_Fifth")
                AddHandler b.Parse, AddressOf CurrencyStringToDouble
                AddHandler b.Format, AddressOf DoubleToCurrencyString
                ntbB2_25_4.DataBindings.Add(b)
                b = New Binding("Text", ReceiverBindSrc, "B2_25_Sixth")
                AddHandler b.Parse, AddressOf CurrencyStringToDouble
                AddHandler b.Format, AddressOf DoubleToCurrencyString
                ntbB2_25_5.DataBindings.Add(b)
                b = New Binding("Text", ReceiverBindSrc, "B2_25_Total")
                AddHandler b.Parse, AddressOf CurrencyStringToDouble
                AddHandler b.Format, AddressOf DoubleToCurrencyString
                ntbB2_25_total.DataBindings.Add(b)

                b = New Binding("Text", ReceiverBindSrc, "B2_26_First")
                AddHandler b.Parse, AddressOf CurrencyStringToDouble
                AddHandler b.Format, AddressOf DoubleToCurrencyString
                ntbB2_26_0.DataBindings.Add(b)
                b = New Binding("Text", ReceiverBindSrc, "B2_26_Second")
                AddHandler b.Parse, AddressOf CurrencyStringToDouble
                AddHandler b.Format, AddressOf DoubleToCurrencyString
                ntbB2_26_1.DataBindings.Add(b)
                b = New Binding("Text", ReceiverBindSrc, "B2_26_Third")
                AddHandler b.Parse, AddressOf CurrencyStringToDouble
                AddHandler b.Format, AddressOf DoubleToCurrencyString
                ntbB2_26_2.DataBindings.Add(b)
                b = New Binding("Text", ReceiverBindSrc, "B2_26_Forth")
                AddHandler b.Parse, AddressOf CurrencyStringToDouble
                AddHandler b.Format, AddressOf DoubleToCurrencyString
                ntbB2_26_3.DataBindings.Add(b)
                b = New Binding("Text", ReceiverBindSrc, "B2_26_Fifth")
                AddHandler b.Parse, AddressOf CurrencyStringToDouble
                AddHandler b.Format, AddressOf DoubleToCurrencyString
                ntbB2_26_4.DataBindings.Add(b)

                b = New Binding("Text", ReceiverBindSrc, "B2_26_Sixth")
                AddHandler b.Parse, AddressOf CurrencyStringToDouble
                AddHandler b.Format, AddressOf DoubleToCurrencyString
                ntbB2_26_5.DataBindings.Add(b)

                b = New Binding("Text", ReceiverBindSrc, "B2_26_Total")
                AddHandler b.Parse, AddressOf CurrencyStringToDouble
                AddHandler b.Format, AddressOf DoubleToCurrencyString
                ntbB2_26_total.DataBindings.Add(b)

                b = New Binding("Text", ReceiverBindSrc, "B2_27_First")
                AddHandler b.Parse, AddressOf CurrencyStringToDouble
                AddHandler b.Format, AddressOf DoubleToCurrencyString
                ' With AutoCalcKrishiKalyanPayable True, ntbB2_25_0 and ntbB2_26_0 become
                ' read-only, but ntbB2_27_0 below them does not change. Row 27 follows no flag in
                ' this method.
                ntbB2_27_0.DataBindings.Add(b)
                b = New Binding("Text", ReceiverBindSrc, "B2_27_Second")
                AddHandler b.Parse, AddressOf CurrencyStringToDouble
                AddHandler b.Format, AddressOf DoubleToCurrencyString
                ntbB2_27_1.DataBindings.Add(b)
                b = New Binding("Text", ReceiverBindSrc, "B2_27_Third")
                AddHandler b.Parse, AddressOf CurrencyStringToDouble
                AddHandler b.Format, AddressOf DoubleToCurrencyString
                ntbB2_27_2.DataBindings.Add(b)
                b = New Binding("Text", ReceiverBindSrc, "B2_27_Forth")
                AddHandler b.Parse, AddressOf CurrencyStringToDouble
                AddHandler b.Format, AddressOf DoubleToCurrencyString
                ntbB2_27_3.DataBindings.Add(b)
                b = New Binding("Text", ReceiverBindSrc, "B2_27_Fifth")
                AddHandler b.Parse, AddressOf CurrencyStringToDouble
                AddHandler b.Format, AddressOf DoubleToCurrencyString
                ntbB2_27_4.DataBindings.Add(b)

                b = New Binding("Text", ReceiverBindSrc, "B2_27_Sixth")
                AddHandler b.Parse, AddressOf CurrencyStringToDouble
                AddHandler b.Format, AddressOf DoubleToCurrencyString
                ntbB2_27_5.DataBindings.Add(b)

                b = New Binding("Text", ReceiverBindSrc, "B2_27_Total")
                AddHandler b.Parse, AddressOf CurrencyStringToDouble
                AddHandler b.Format, AddressOf DoubleToCurrencyString
                ntbB2_27_total.DataBindings.Add(b)

                ' Rows 25 and 26 lock on AutoCalcKrishiKalyanPayable in all six columns. These
                ' ReadOnly bindings target a different property than the Text bindings above, so
                ' adding them after the Text bindings is fine. Row 27 and the three Total fields
                ' in this block get no ReadOnly binding.
                b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcKrishiKalyanPayable")
                ' With AutoCalcKrishiKalyanPayable True, all twelve column fields of rows 25 and
                ' 26 become read-only at once. With it False, all twelve are editable. The flag is
                ' read from the same current item as every other binding here.
                ntbB2_25_0.DataBindings.Add(b)
                b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcKrishiKalyanPayable")
                ntbB2_25_1.DataBindings.Add(b)
                b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcKrishiKalyanPayable")
                ntbB2_25_2.DataBindings.Add(b)
                b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcKrishiKalyanPayable")
                ntbB2_25_3.DataBindings.Add(b)
                b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcKrishiKalyanPayable")
                ntbB2_25_4.DataBindings.Add(b)
                b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcKrishiKalyanPayable")
                ntbB2_25_5.DataBindings.Add(b)

                b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcKrishiKalyanPayable")
                ntbB2_26_0.DataBindings.Add(b)
                b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcKrishiKalyanPayable")
                ntbB2_26_1.DataBindings.Add(b)
                b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcKrishiKalyanPayable")
                ntbB2_26_2.DataBindings.Add(b)
                b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcKrishiKalyanPayable")
                ntbB2_26_3.DataBindings.Add(b)
                b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcKrishiKalyanPayable")
                ntbB2_26_4.DataBindings.Add(b)
                b = New Binding("ReadOnly", ReceiverBindSrc, "AutoCalcKrishiKalyanPayable")
                ' When the optional block runs to this point, it has added 33 bindings: 21 Text
                ' bindings over rows 25 to 27 and 12 ReadOnly bindings over rows 25 and 26. That
                ' brings the whole call to 224. Nothing in this method removes them if
                ' KrishiKalyanRegionVisible later turns False.
                ntbB2_26_5.DataBindings.Add(b)

            End If
            ' This is reached only when every Add above succeeded, including the optional block.
            Return True
        Catch ex As Exception
            ' With a debugger attached, the message shows the label, the error text and the stack
            ' trace. {0} is the line break, so it reads "Add Receiver  Binding : ", then "Err: "
            ' plus the message on the next line, then "Stack: " plus the trace on the line after.
            If Debugger.IsAttached Then
                ' Debugger.IsAttached is checked when the error is caught, so the same failure
                ' shows the long message with the stack trace under a debugger and only the short
                ' one otherwise. The button the user picks is not read, so OK and Cancel both lead
                ' to the same Return False below.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Add Receiver  Binding ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger, only the exception message is shown, prefixed with "Receiver
                ' SetValues ".
                MessageBox.Show("Receiver SetValues " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' False tells the caller the form is only partly bound. Nothing here removes the
            ' bindings added before the exception.
            Return False
        End Try
    End Function

  
#End Region

End Class

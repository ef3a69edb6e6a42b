' Binds the B1 section of the return form to ProviderBindSrc. One long method first gives the two
' rate grids their binding sources, then binds each B1 text box, cell by cell, to a named member
' of the provider record. Every amount cell gets a Text binding whose Parse and Format events run
' through CurrencyStringToDouble and DoubleToCurrencyString, so values cross between screen text
' and the source only through those two handlers. Cells of auto-calculable rows also get a
' ReadOnly binding to a flag member on the same source, which locks the cell while the flag is
' set. The method reads KrishiKalyanRegionVisible once, can succeed only once per set of controls,
' and reports the outcome through its Boolean result.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Security.Cryptography

Partial Public Class frmST3Return
    Inherits Form
    Implements IST3Form

#Region "Constructor and Initialization"

#Region "Provider"
    ''' <summary>
    ''' Returns True once every binding has been added, and False if any step threw; the failure has
    ''' already been shown in a message box, so callers need only the flag. The work runs in a fixed
    ''' order: the grids first, then the six value columns of rows 1 to 14 and 17 to 21 from First
    ''' to Sixth, then their totals, then the NotLargeTaxPayer locks, then rows 22 to 24, and rows
    ''' 25 to 27 only when KrishiKalyanRegionVisible is True.
    ''' </summary>
    Private Function AddProviderBinding() As Boolean
        ' Everything sits in one Try, so the first exception stops all later bindings and nothing
        ' made before it is undone. For example, a throw while binding ntbB1_9_3 leaves the first
        ' three columns bound and the fourth only partly bound. A second call on the same controls
        ' throws at the first DataBindings.Add, because a control may hold only one binding per
        ' property, and that call returns False.
        Try
            ' The advalorem rate grid takes its rows from B1AdvaloremListBindSrc, not
            ' ProviderBindSrc, so its rows come from a binding source separate from the provider
            ' fields bound below; this assignment replaces whatever DataSource the grid had
            ' before.
            dgvAdvaloremRateB1.DataSource = B1AdvaloremListBindSrc

            ' Both grid sources are set before any text box binding, so a failure later in the
            ' text bindings still leaves the two grids populated.
            dgvSpecificRateB1.DataSource = B1SpecificListBindSrc


            ' One variable is reused for every binding, but each assignment below creates a new
            ' Binding object. That is needed because a Binding is attached to exactly one control,
            ' so the same instance cannot be added to a second text box.
            Dim textBinding As Binding

            ' The specification text is bound with no Parse or Format handlers, so the control
            ' text is copied to and from B12_Specification unchanged, unlike every amount cell
            ' below, which goes through the currency converters.
            textBinding = New Binding("Text", ProviderBindSrc, "B12_Specification")
            txtOtherDeductionB1.DataBindings.Add(textBinding) 'B12 Used in both EduSR, ExciseSED and spec rate


            'B1_1
            textBinding = New Binding("Text", ProviderBindSrc, "B1_1_First")
            ' Parse fires when the text box pushes its edited text back to ProviderBindSrc, on
            ' validation by default for this constructor. Whatever CurrencyStringToDouble leaves
            ' in the event's Value is what B1_1_First receives.
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            ' Format fires whenever the source value is pushed to the control, including straight
            ' after the binding is added; DoubleToCurrencyString produces the displayed text. The
            ' two handlers must agree so that a shown value, parsed back without edits, stores the
            ' same number.
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ' The handlers are attached before Add so the very first display already passes
            ' through Format. Control suffix _0 is the First column, then _1 Second, _2 Third, _3
            ' Fourth, _4 Fifth and _5 Sixth; for example, member B1_9_Fourth is shown in
            ' ntbB1_9_3.
            ntbB1_1_0.DataBindings.Add(textBinding)

            'B1_2
            textBinding = New Binding("Text", ProviderBindSrc, "B1_2_First")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ' Within each column block the rows are bound in numeric order. When adding a row,
            ' copy all three statements and the control name together, because a Text binding
            ' without the two handlers would show and store the value without the currency
            ' conversion.
            ntbB1_2_0.DataBindings.Add(textBinding)

            'B1_3
            textBinding = New Binding("Text", ProviderBindSrc, "B1_3_First")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_3_0.DataBindings.Add(textBinding)

            'B1_4
            textBinding = New Binding("Text", ProviderBindSrc, "B1_4_First")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_4_0.DataBindings.Add(textBinding)

            'B1_5
            textBinding = New Binding("Text", ProviderBindSrc, "B1_5_First")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_5_0.DataBindings.Add(textBinding)

            'B1_6
            textBinding = New Binding("Text", ProviderBindSrc, "B1_6_First")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_6_0.DataBindings.Add(textBinding)

            'B1_7
            textBinding = New Binding("Text", ProviderBindSrc, "B1_7_First")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_7_0.DataBindings.Add(textBinding)

            'B1_8
            textBinding = New Binding("Text", ProviderBindSrc, "B1_8_First")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_8_0.DataBindings.Add(textBinding)

            'B1_9
            textBinding = New Binding("Text", ProviderBindSrc, "B1_9_First")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_9_0.DataBindings.Add(textBinding)

            'B1_10
            textBinding = New Binding("Text", ProviderBindSrc, "B1_10_First")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_10_0.DataBindings.Add(textBinding)

            'B1_11
            textBinding = New Binding("Text", ProviderBindSrc, "B1_11_First")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_11_0.DataBindings.Add(textBinding)

            'B1_12
            textBinding = New Binding("Text", ProviderBindSrc, "B1_12_First")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ' Row 12 here is the B1_12 amount row, a member distinct from B12_Specification bound
            ' to txtOtherDeductionB1 above.
            ntbB1_12_0.DataBindings.Add(textBinding)


            'B1_13
            textBinding = New Binding("Text", ProviderBindSrc, "B1_13_First")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ' After row 14 each column block jumps to row 17. Rows 15 and 16 have no B1_n_
            ' bindings in any column or in the totals, so each value column holds nineteen amount
            ' cells: rows 1 to 14 plus 17 to 21.
            ntbB1_13_0.DataBindings.Add(textBinding)

            'B1_14
            textBinding = New Binding("Text", ProviderBindSrc, "B1_14_First")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_14_0.DataBindings.Add(textBinding)

            'B1_17
            textBinding = New Binding("Text", ProviderBindSrc, "B1_17_First")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_17_0.DataBindings.Add(textBinding)
            ' Row 17 also gets a second binding, on ReadOnly. While AutoCalcSTPayable is True the
            ' cell cannot be edited, and the lock is refreshed each time the binding re-reads the
            ' flag from the current provider item.
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSTPayable")
            ' Text and ReadOnly are different properties, so both bindings can sit on ntbB1_17_0.
            ' The ReadOnly binding has no handlers, so AutoCalcSTPayable must already hold a value
            ' the ReadOnly property accepts, that is, a Boolean.
            ntbB1_17_0.DataBindings.Add(textBinding)

            'B1_18
            textBinding = New Binding("Text", ProviderBindSrc, "B1_18_First")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ' Row 18 is bound for Text only here; its ReadOnly binding to NotLargeTaxPayer is
            ' added later for all six columns, after the totals.
            ntbB1_18_0.DataBindings.Add(textBinding)

            'B1_19
            textBinding = New Binding("Text", ProviderBindSrc, "B1_19_First")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_19_0.DataBindings.Add(textBinding)

            'B1_20
            textBinding = New Binding("Text", ProviderBindSrc, "B1_20_First")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_20_0.DataBindings.Add(textBinding)
            ' Row 20 cells are locked by AutoCalcEduCessPayable, a different flag from row 17, so
            ' the two rows can switch between typed and automatic values independently.
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcEduCessPayable")
            ntbB1_20_0.DataBindings.Add(textBinding)

            'B1_21
            textBinding = New Binding("Text", ProviderBindSrc, "B1_21_First")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_21_0.DataBindings.Add(textBinding)
            ' Row 21 has its own flag, AutoCalcSHECPayable. Among rows 1 to 21, only rows 17, 20
            ' and 21 get an auto-calculation lock in this method, besides row 18's
            ' NotLargeTaxPayer lock.
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSHECPayable")
            ntbB1_21_0.DataBindings.Add(textBinding)


            'B1_1
            textBinding = New Binding("Text", ProviderBindSrc, "B1_1_Second")
            ' The second column repeats the first block, with member suffix _Second and control
            ' suffix _1. Each locked row must use the same flag in every column, or the six cells
            ' of one row would lock differently.
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_1_1.DataBindings.Add(textBinding)

            'B1_2
            textBinding = New Binding("Text", ProviderBindSrc, "B1_2_Second")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ' The control index is the column, not the row: ntbB1_2_1 is row 2 in the second
            ' column.
            ntbB1_2_1.DataBindings.Add(textBinding)

            'B1_3
            textBinding = New Binding("Text", ProviderBindSrc, "B1_3_Second")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_3_1.DataBindings.Add(textBinding)

            'B1_4
            textBinding = New Binding("Text", ProviderBindSrc, "B1_4_Second")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_4_1.DataBindings.Add(textBinding)

            'B1_5
            textBinding = New Binding("Text", ProviderBindSrc, "B1_5_Second")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_5_1.DataBindings.Add(textBinding)

            'B1_6
            textBinding = New Binding("Text", ProviderBindSrc, "B1_6_Second")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_6_1.DataBindings.Add(textBinding)

            'B1_7
            textBinding = New Binding("Text", ProviderBindSrc, "B1_7_Second")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_7_1.DataBindings.Add(textBinding)

            'B1_8
            textBinding = New Binding("Text", ProviderBindSrc, "B1_8_Second")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_8_1.DataBindings.Add(textBinding)

            'B1_9
            textBinding = New Binding("Text", ProviderBindSrc, "B1_9_Second")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_9_1.DataBindings.Add(textBinding)

            'B1_10
            textBinding = New Binding("Text", ProviderBindSrc, "B1_10_Second")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_10_1.DataBindings.Add(textBinding)

            'B1_11
            textBinding = New Binding("Text", ProviderBindSrc, "B1_11_Second")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_11_1.DataBindings.Add(textBinding)

            'B1_12
            textBinding = New Binding("Text", ProviderBindSrc, "B1_12_Second")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_12_1.DataBindings.Add(textBinding)


            'B1_13
            textBinding = New Binding("Text", ProviderBindSrc, "B1_13_Second")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_13_1.DataBindings.Add(textBinding)

            'B1_14
            textBinding = New Binding("Text", ProviderBindSrc, "B1_14_Second")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_14_1.DataBindings.Add(textBinding)

            'B1_17
            textBinding = New Binding("Text", ProviderBindSrc, "B1_17_Second")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_17_1.DataBindings.Add(textBinding)
            ' This AutoCalcSTPayable binding is a separate Binding object from the one on
            ' ntbB1_17_0, yet all six row-17 cells follow the same flag value.
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSTPayable")
            ntbB1_17_1.DataBindings.Add(textBinding)

            'B1_18
            textBinding = New Binding("Text", ProviderBindSrc, "B1_18_Second")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_18_1.DataBindings.Add(textBinding)

            'B1_19
            textBinding = New Binding("Text", ProviderBindSrc, "B1_19_Second")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_19_1.DataBindings.Add(textBinding)

            'B1_20
            textBinding = New Binding("Text", ProviderBindSrc, "B1_20_Second")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_20_1.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcEduCessPayable")
            ntbB1_20_1.DataBindings.Add(textBinding)

            'B1_21
            textBinding = New Binding("Text", ProviderBindSrc, "B1_21_Second")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_21_1.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSHECPayable")
            ntbB1_21_1.DataBindings.Add(textBinding)


            'B1_1
            textBinding = New Binding("Text", ProviderBindSrc, "B1_1_Third")
            ' Third column: _Third members go to _2 controls. Rows 17, 20 and 21 take the same
            ' flag bindings as in the first two columns.
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_1_2.DataBindings.Add(textBinding)

            'B1_2
            textBinding = New Binding("Text", ProviderBindSrc, "B1_2_Third")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_2_2.DataBindings.Add(textBinding)

            'B1_3
            textBinding = New Binding("Text", ProviderBindSrc, "B1_3_Third")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_3_2.DataBindings.Add(textBinding)

            'B1_4
            textBinding = New Binding("Text", ProviderBindSrc, "B1_4_Third")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_4_2.DataBindings.Add(textBinding)

            'B1_5
            textBinding = New Binding("Text", ProviderBindSrc, "B1_5_Third")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_5_2.DataBindings.Add(textBinding)

            'B1_6
            textBinding = New Binding("Text", ProviderBindSrc, "B1_6_Third")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_6_2.DataBindings.Add(textBinding)

            'B1_7
            textBinding = New Binding("Text", ProviderBindSrc, "B1_7_Third")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_7_2.DataBindings.Add(textBinding)

            'B1_8
            textBinding = New Binding("Text", ProviderBindSrc, "B1_8_Third")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_8_2.DataBindings.Add(textBinding)

            'B1_9
            textBinding = New Binding("Text", ProviderBindSrc, "B1_9_Third")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_9_2.DataBindings.Add(textBinding)

            'B1_10
            textBinding = New Binding("Text", ProviderBindSrc, "B1_10_Third")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_10_2.DataBindings.Add(textBinding)

            'B1_11
            textBinding = New Binding("Text", ProviderBindSrc, "B1_11_Third")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_11_2.DataBindings.Add(textBinding)

            'B1_12
            textBinding = New Binding("Text", ProviderBindSrc, "B1_12_Third")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_12_2.DataBindings.Add(textBinding)


            'B1_13
            textBinding = New Binding("Text", ProviderBindSrc, "B1_13_Third")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_13_2.DataBindings.Add(textBinding)

            'B1_14
            textBinding = New Binding("Text", ProviderBindSrc, "B1_14_Third")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_14_2.DataBindings.Add(textBinding)

            'B1_17
            textBinding = New Binding("Text", ProviderBindSrc, "B1_17_Third")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_17_2.DataBindings.Add(textBinding)
            ' Row 17 again reads AutoCalcSTPayable, keeping the third cell of the row in step with
            ' the first two.
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSTPayable")
            ntbB1_17_2.DataBindings.Add(textBinding)

            'B1_18
            textBinding = New Binding("Text", ProviderBindSrc, "B1_18_Third")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_18_2.DataBindings.Add(textBinding)

            'B1_19
            textBinding = New Binding("Text", ProviderBindSrc, "B1_19_Third")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_19_2.DataBindings.Add(textBinding)

            'B1_20
            textBinding = New Binding("Text", ProviderBindSrc, "B1_20_Third")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_20_2.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcEduCessPayable")
            ntbB1_20_2.DataBindings.Add(textBinding)

            'B1_21
            textBinding = New Binding("Text", ProviderBindSrc, "B1_21_Third")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_21_2.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSHECPayable")
            ntbB1_21_2.DataBindings.Add(textBinding)


            'B1_1
            textBinding = New Binding("Text", ProviderBindSrc, "B1_1_Fourth")
            ' Fourth column: here the members end in _Fourth, the spelling used for rows 1 to 22,
            ' while rows 23 to 27 use _Forth. Each member string has to match the provider
            ' property name exactly.
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_1_3.DataBindings.Add(textBinding)

            'B1_2
            textBinding = New Binding("Text", ProviderBindSrc, "B1_2_Fourth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_2_3.DataBindings.Add(textBinding)

            'B1_3
            textBinding = New Binding("Text", ProviderBindSrc, "B1_3_Fourth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_3_3.DataBindings.Add(textBinding)

            'B1_4
            textBinding = New Binding("Text", ProviderBindSrc, "B1_4_Fourth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_4_3.DataBindings.Add(textBinding)

            'B1_5
            textBinding = New Binding("Text", ProviderBindSrc, "B1_5_Fourth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_5_3.DataBindings.Add(textBinding)

            'B1_6
            textBinding = New Binding("Text", ProviderBindSrc, "B1_6_Fourth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_6_3.DataBindings.Add(textBinding)

            'B1_7
            textBinding = New Binding("Text", ProviderBindSrc, "B1_7_Fourth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_7_3.DataBindings.Add(textBinding)

            'B1_8
            textBinding = New Binding("Text", ProviderBindSrc, "B1_8_Fourth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_8_3.DataBindings.Add(textBinding)

            'B1_9
            textBinding = New Binding("Text", ProviderBindSrc, "B1_9_Fourth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_9_3.DataBindings.Add(textBinding)

            'B1_10
            textBinding = New Binding("Text", ProviderBindSrc, "B1_10_Fourth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_10_3.DataBindings.Add(textBinding)

            'B1_11
            textBinding = New Binding("Text", ProviderBindSrc, "B1_11_Fourth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_11_3.DataBindings.Add(textBinding)

            'B1_12
            textBinding = New Binding("Text", ProviderBindSrc, "B1_12_Fourth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_12_3.DataBindings.Add(textBinding)

            'B1_13
            textBinding = New Binding("Text", ProviderBindSrc, "B1_13_Fourth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_13_3.DataBindings.Add(textBinding)

            'B1_14
            textBinding = New Binding("Text", ProviderBindSrc, "B1_14_Fourth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_14_3.DataBindings.Add(textBinding)

            'B1_17
            textBinding = New Binding("Text", ProviderBindSrc, "B1_17_Fourth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_17_3.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSTPayable")
            ntbB1_17_3.DataBindings.Add(textBinding)

            'B1_18
            textBinding = New Binding("Text", ProviderBindSrc, "B1_18_Fourth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_18_3.DataBindings.Add(textBinding)

            'B1_19
            textBinding = New Binding("Text", ProviderBindSrc, "B1_19_Fourth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_19_3.DataBindings.Add(textBinding)

            'B1_20
            textBinding = New Binding("Text", ProviderBindSrc, "B1_20_Fourth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_20_3.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcEduCessPayable")
            ntbB1_20_3.DataBindings.Add(textBinding)

            'B1_21
            textBinding = New Binding("Text", ProviderBindSrc, "B1_21_Fourth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_21_3.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSHECPayable")
            ntbB1_21_3.DataBindings.Add(textBinding)


            'B1_1
            textBinding = New Binding("Text", ProviderBindSrc, "B1_1_Fifth")
            ' Fifth column: _Fifth members go to _4 controls, in the same row order as the earlier
            ' columns.
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_1_4.DataBindings.Add(textBinding)

            'B1_2
            textBinding = New Binding("Text", ProviderBindSrc, "B1_2_Fifth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_2_4.DataBindings.Add(textBinding)

            'B1_3
            textBinding = New Binding("Text", ProviderBindSrc, "B1_3_Fifth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_3_4.DataBindings.Add(textBinding)

            'B1_4
            textBinding = New Binding("Text", ProviderBindSrc, "B1_4_Fifth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_4_4.DataBindings.Add(textBinding)

            'B1_5
            textBinding = New Binding("Text", ProviderBindSrc, "B1_5_Fifth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_5_4.DataBindings.Add(textBinding)

            'B1_6
            textBinding = New Binding("Text", ProviderBindSrc, "B1_6_Fifth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_6_4.DataBindings.Add(textBinding)

            'B1_7
            textBinding = New Binding("Text", ProviderBindSrc, "B1_7_Fifth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_7_4.DataBindings.Add(textBinding)

            'B1_8
            textBinding = New Binding("Text", ProviderBindSrc, "B1_8_Fifth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_8_4.DataBindings.Add(textBinding)

            'B1_9
            textBinding = New Binding("Text", ProviderBindSrc, "B1_9_Fifth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_9_4.DataBindings.Add(textBinding)

            'B1_10
            textBinding = New Binding("Text", ProviderBindSrc, "B1_10_Fifth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_10_4.DataBindings.Add(textBinding)

            'B1_11
            textBinding = New Binding("Text", ProviderBindSrc, "B1_11_Fifth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_11_4.DataBindings.Add(textBinding)

            'B1_12
            textBinding = New Binding("Text", ProviderBindSrc, "B1_12_Fifth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_12_4.DataBindings.Add(textBinding)

            'B1_13
            textBinding = New Binding("Text", ProviderBindSrc, "B1_13_Fifth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_13_4.DataBindings.Add(textBinding)

            'B1_14
            textBinding = New Binding("Text", ProviderBindSrc, "B1_14_Fifth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_14_4.DataBindings.Add(textBinding)

            'B1_17
            textBinding = New Binding("Text", ProviderBindSrc, "B1_17_Fifth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_17_4.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSTPayable")
            ntbB1_17_4.DataBindings.Add(textBinding)

            'B1_18
            textBinding = New Binding("Text", ProviderBindSrc, "B1_18_Fifth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_18_4.DataBindings.Add(textBinding)

            'B1_19
            textBinding = New Binding("Text", ProviderBindSrc, "B1_19_Fifth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_19_4.DataBindings.Add(textBinding)

            'B1_20
            textBinding = New Binding("Text", ProviderBindSrc, "B1_20_Fifth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_20_4.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcEduCessPayable")
            ntbB1_20_4.DataBindings.Add(textBinding)

            'B1_21
            textBinding = New Binding("Text", ProviderBindSrc, "B1_21_Fifth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_21_4.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSHECPayable")
            ntbB1_21_4.DataBindings.Add(textBinding)


            'B1_1
            textBinding = New Binding("Text", ProviderBindSrc, "B1_1_Sixth")
            ' Sixth and last value column: _Sixth members go to _5 controls. The block after it
            ' binds the totals.
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_1_5.DataBindings.Add(textBinding)

            'B1_2
            textBinding = New Binding("Text", ProviderBindSrc, "B1_2_Sixth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_2_5.DataBindings.Add(textBinding)

            'B1_3
            textBinding = New Binding("Text", ProviderBindSrc, "B1_3_Sixth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_3_5.DataBindings.Add(textBinding)

            'B1_4
            textBinding = New Binding("Text", ProviderBindSrc, "B1_4_Sixth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_4_5.DataBindings.Add(textBinding)

            'B1_5
            textBinding = New Binding("Text", ProviderBindSrc, "B1_5_Sixth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_5_5.DataBindings.Add(textBinding)

            'B1_6
            textBinding = New Binding("Text", ProviderBindSrc, "B1_6_Sixth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_6_5.DataBindings.Add(textBinding)

            'B1_7
            textBinding = New Binding("Text", ProviderBindSrc, "B1_7_Sixth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_7_5.DataBindings.Add(textBinding)

            'B1_8
            textBinding = New Binding("Text", ProviderBindSrc, "B1_8_Sixth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_8_5.DataBindings.Add(textBinding)

            'B1_9
            textBinding = New Binding("Text", ProviderBindSrc, "B1_9_Sixth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_9_5.DataBindings.Add(textBinding)

            'B1_10
            textBinding = New Binding("Text", ProviderBindSrc, "B1_10_Sixth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_10_5.DataBindings.Add(textBinding)

            'B1_11
            textBinding = New Binding("Text", ProviderBindSrc, "B1_11_Sixth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_11_5.DataBindings.Add(textBinding)

            'B1_12
            textBinding = New Binding("Text", ProviderBindSrc, "B1_12_Sixth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_12_5.DataBindings.Add(textBinding)


            'B1_13
            textBinding = New Binding("Text", ProviderBindSrc, "B1_13_Sixth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_13_5.DataBindings.Add(textBinding)

            'B1_14
            textBinding = New Binding("Text", ProviderBindSrc, "B1_14_Sixth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_14_5.DataBindings.Add(textBinding)

            'B1_17
            textBinding = New Binding("Text", ProviderBindSrc, "B1_17_Sixth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_17_5.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSTPayable")
            ntbB1_17_5.DataBindings.Add(textBinding)

            'B1_18
            textBinding = New Binding("Text", ProviderBindSrc, "B1_18_Sixth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_18_5.DataBindings.Add(textBinding)

            'B1_19
            textBinding = New Binding("Text", ProviderBindSrc, "B1_19_Sixth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_19_5.DataBindings.Add(textBinding)

            'B1_20
            textBinding = New Binding("Text", ProviderBindSrc, "B1_20_Sixth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_20_5.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcEduCessPayable")
            ntbB1_20_5.DataBindings.Add(textBinding)

            'B1_21
            textBinding = New Binding("Text", ProviderBindSrc, "B1_21_Sixth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_21_5.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSHECPayable")
            ntbB1_21_5.DataBindings.Add(textBinding)


            'Totals
            'B1_1
            textBinding = New Binding("Text", ProviderBindSrc, "B1_1_Total")
            ' Totals bind B1_n_Total to the _total controls with the same currency handlers. No
            ' total gets a ReadOnly binding in this method, so whether a total can be edited
            ' depends on the control's own settings; if it can, a typed total is parsed and
            ' written to B1_n_Total like any other cell.
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_1_total.DataBindings.Add(textBinding)

            'B1_2
            textBinding = New Binding("Text", ProviderBindSrc, "B1_2_Total")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_2_total.DataBindings.Add(textBinding)

            'B1_3
            textBinding = New Binding("Text", ProviderBindSrc, "B1_3_Total")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_3_total.DataBindings.Add(textBinding)

            'B1_4
            textBinding = New Binding("Text", ProviderBindSrc, "B1_4_Total")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_4_total.DataBindings.Add(textBinding)

            'B1_5
            textBinding = New Binding("Text", ProviderBindSrc, "B1_5_Total")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_5_total.DataBindings.Add(textBinding)

            'B1_6
            textBinding = New Binding("Text", ProviderBindSrc, "B1_6_Total")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_6_total.DataBindings.Add(textBinding)

            'B1_7
            textBinding = New Binding("Text", ProviderBindSrc, "B1_7_Total")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_7_total.DataBindings.Add(textBinding)

            'B1_8
            textBinding = New Binding("Text", ProviderBindSrc, "B1_8_Total")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_8_total.DataBindings.Add(textBinding)

            'B1_9
            textBinding = New Binding("Text", ProviderBindSrc, "B1_9_Total")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_9_total.DataBindings.Add(textBinding)

            'B1_10
            textBinding = New Binding("Text", ProviderBindSrc, "B1_10_Total")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_10_total.DataBindings.Add(textBinding)

            'B1_11
            textBinding = New Binding("Text", ProviderBindSrc, "B1_11_Total")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_11_total.DataBindings.Add(textBinding)

            'B1_12
            textBinding = New Binding("Text", ProviderBindSrc, "B1_12_Total")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_12_total.DataBindings.Add(textBinding)

            'B1_13
            textBinding = New Binding("Text", ProviderBindSrc, "B1_13_Total")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_13_total.DataBindings.Add(textBinding)

            'B1_14
            textBinding = New Binding("Text", ProviderBindSrc, "B1_14_Total")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_14_total.DataBindings.Add(textBinding)

            'B1_17
            textBinding = New Binding("Text", ProviderBindSrc, "B1_17_Total")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ' The row 17 total is not tied to AutoCalcSTPayable, so setting that flag locks the
            ' six row cells but does not change this box.
            ntbB1_17_total.DataBindings.Add(textBinding)

            'B1_18
            textBinding = New Binding("Text", ProviderBindSrc, "B1_18_Total")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_18_total.DataBindings.Add(textBinding)

            'B1_19
            textBinding = New Binding("Text", ProviderBindSrc, "B1_19_Total")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_19_total.DataBindings.Add(textBinding)

            'B1_20
            textBinding = New Binding("Text", ProviderBindSrc, "B1_20_Total")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_20_total.DataBindings.Add(textBinding)

            'B1_21
            textBinding = New Binding("Text", ProviderBindSrc, "B1_21_Total")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ' This ends the nineteen totals, one for each row bound in the value columns.
            ntbB1_21_total.DataBindings.Add(textBinding)

            'Support for Not Large Tax payer
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "NotLargeTaxPayer")
            ' ReadOnly on the six row-18 cells follows NotLargeTaxPayer, so those cells accept
            ' typing only while the flag is False. These bindings come long after the Text
            ' bindings on the same controls; the order does not matter because the two bind
            ' different properties.
            ntbB1_18_0.DataBindings.Add(textBinding)
            ' Each control gets a new Binding even though all six read the same member, because
            ' one Binding cannot serve two controls.
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "NotLargeTaxPayer")
            ntbB1_18_1.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "NotLargeTaxPayer")
            ntbB1_18_2.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "NotLargeTaxPayer")
            ntbB1_18_3.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "NotLargeTaxPayer")
            ntbB1_18_4.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "NotLargeTaxPayer")
            ' The sixth row-18 cell ends the NotLargeTaxPayer block; ntbB1_18_total gets no such
            ' binding, in line with the other totals.
            ntbB1_18_5.DataBindings.Add(textBinding)


            'SBCess
            'First Column
            'B1_22
            textBinding = New Binding("Text", ProviderBindSrc, "B1_SBCess_First")
            ' Row 22 uses members B1_SBCess_First to B1_SBCess_Sixth and B1_SBCess_Total instead
            ' of the B1_22_ pattern, while its controls still follow ntbB1_22_n; renaming either
            ' side means keeping this pairing.
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_22_0.DataBindings.Add(textBinding)
            ' While AutoCalcSBCessPayable is True, each row-22 value cell is read-only; the
            ' pattern repeats for all six columns below.
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSBCessPayable")
            ntbB1_22_0.DataBindings.Add(textBinding)


            'Second Column
            'B1_22
            textBinding = New Binding("Text", ProviderBindSrc, "B1_SBCess_Second")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_22_1.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSBCessPayable")
            ntbB1_22_1.DataBindings.Add(textBinding)

            'Third Column
            'B1_22
            textBinding = New Binding("Text", ProviderBindSrc, "B1_SBCess_Third")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_22_2.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSBCessPayable")
            ntbB1_22_2.DataBindings.Add(textBinding)

            'Fourth Column
            'B1_22
            textBinding = New Binding("Text", ProviderBindSrc, "B1_SBCess_Fourth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_22_3.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSBCessPayable")
            ntbB1_22_3.DataBindings.Add(textBinding)

            'Fifth Column
            'B1_22
            textBinding = New Binding("Text", ProviderBindSrc, "B1_SBCess_Fifth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_22_4.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSBCessPayable")
            ntbB1_22_4.DataBindings.Add(textBinding)

            'Sixth Column
            'B1_22
            textBinding = New Binding("Text", ProviderBindSrc, "B1_SBCess_Sixth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_22_5.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSBCessPayable")
            ntbB1_22_5.DataBindings.Add(textBinding)

            'Total Column for SBCess
            'B1_22
            textBinding = New Binding("Text", ProviderBindSrc, "B1_SBCess_Total")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ' The row 22 total is bound for Text only, like every other total.
            ntbB1_22_total.DataBindings.Add(textBinding)


            'KKCess

            'First Column
            'B1_23
            textBinding = New Binding("Text", ProviderBindSrc, "B1_23_First")
            ' Row 23 returns to the B1_23_ member pattern and uses the same Parse and Format pair
            ' as every other amount.
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_23_0.DataBindings.Add(textBinding)
            ' Row 23's lock binds to AutoCalcSBCessPayable, the same member as row 22, so one flag
            ' value locks or unlocks all twelve value cells of rows 22 and 23 together.
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSBCessPayable")
            ntbB1_23_0.DataBindings.Add(textBinding)


            'Second Column
            'B1_23

            textBinding = New Binding("Text", ProviderBindSrc, "B1_23_Second")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_23_1.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSBCessPayable")
            ntbB1_23_1.DataBindings.Add(textBinding)

            'Third Column
            'B1_23
            textBinding = New Binding("Text", ProviderBindSrc, "B1_23_Third")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_23_2.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSBCessPayable")
            ntbB1_23_2.DataBindings.Add(textBinding)

            'Fourth Column
            'B1_23
            textBinding = New Binding("Text", ProviderBindSrc, "B1_23_Forth")
            ' Member B1_23_Forth is spelled Forth, not Fourth; the string is matched against the
            ' provider's property name, so it must stay identical to that property.
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_23_3.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSBCessPayable")
            ntbB1_23_3.DataBindings.Add(textBinding)

            'Fifth Column
            'B1_23
            textBinding = New Binding("Text", ProviderBindSrc, "B1_23_Fifth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_23_4.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSBCessPayable")
            ntbB1_23_4.DataBindings.Add(textBinding)

            'Sixth Column
            'B1_23
            textBinding = New Binding("Text", ProviderBindSrc, "B1_23_Sixth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_23_5.DataBindings.Add(textBinding)
            textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcSBCessPayable")
            ntbB1_23_5.DataBindings.Add(textBinding)

            'Total Column for KKCess
            'B1_23
            textBinding = New Binding("Text", ProviderBindSrc, "B1_23_Total")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ' The row 23 total gets a Text binding only; the shared flag does not reach it.
            ntbB1_23_total.DataBindings.Add(textBinding)

            'Excise SED

            'First Column
            'B1_24
            textBinding = New Binding("Text", ProviderBindSrc, "B1_24_First")
            ' Row 24 gets Text bindings in all six columns and its total but no ReadOnly binding,
            ' so this method never changes whether those seven boxes can be edited.
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_24_0.DataBindings.Add(textBinding)

            'Second Column
            'B1_24
            textBinding = New Binding("Text", ProviderBindSrc, "B1_24_Second")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_24_1.DataBindings.Add(textBinding)

            'Third Column
            'B1_24
            textBinding = New Binding("Text", ProviderBindSrc, "B1_24_Third")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_24_2.DataBindings.Add(textBinding)

            'Fourth Column
            'B1_24
            textBinding = New Binding("Text", ProviderBindSrc, "B1_24_Forth")
            ' The fourth column of row 24 also uses the Forth spelling in its member name.
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_24_3.DataBindings.Add(textBinding)

            'Fifth Column
            'B1_24
            textBinding = New Binding("Text", ProviderBindSrc, "B1_24_Fifth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_24_4.DataBindings.Add(textBinding)

            'Sixth Column
            'B1_24
            textBinding = New Binding("Text", ProviderBindSrc, "B1_24_Sixth")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ntbB1_24_5.DataBindings.Add(textBinding)

            'Total
            'B1_24
            textBinding = New Binding("Text", ProviderBindSrc, "B1_24_Total")
            AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
            ' Row 24's total completes the rows that are always bound; everything after this
            ' depends on KrishiKalyanRegionVisible.
            ntbB1_24_total.DataBindings.Add(textBinding)

            'KrishiKalyan Rows
            'B1_25
            If KrishiKalyanRegionVisible Then
                ' Rows 25 to 27 are bound only if KrishiKalyanRegionVisible is True when this
                ' method runs. The property is read once, so changing it later neither adds nor
                ' removes these bindings; when it is False, the 21 boxes of those rows get no
                ' binding and show nothing from ProviderBindSrc.
                textBinding = New Binding("Text", ProviderBindSrc, "B1_25_First")
                AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
                AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
                ntbB1_25_0.DataBindings.Add(textBinding)

                'B1_25
                textBinding = New Binding("Text", ProviderBindSrc, "B1_25_Second")
                AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
                AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
                ntbB1_25_1.DataBindings.Add(textBinding)

                'B1_25
                textBinding = New Binding("Text", ProviderBindSrc, "B1_25_Third")
                AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
                AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
                ntbB1_25_2.DataBindings.Add(textBinding)

                'B1_25
                textBinding = New Binding("Text", ProviderBindSrc, "B1_25_Forth")
                AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
                AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
                ' Row 25 also uses the Forth spelling for its fourth member, as rows 23 and 24 do.
                ntbB1_25_3.DataBindings.Add(textBinding)

                'B1_25
                textBinding = New Binding("Text", ProviderBindSrc, "B1_25_Fifth")
                AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
                AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
                ntbB1_25_4.DataBindings.Add(textBinding)

                'B1_25
                textBinding = New Binding("Text", ProviderBindSrc, "B1_25_Sixth")
                AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
                AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
                ntbB1_25_5.DataBindings.Add(textBinding)

                'B1_25
                textBinding = New Binding("Text", ProviderBindSrc, "B1_25_Total")
                AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
                AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
                ' The row 25 total is left out of the ReadOnly block at the end, so the flag does
                ' not lock it.
                ntbB1_25_total.DataBindings.Add(textBinding)

                'AbatementKrishiKalyan
                'B1_26
                textBinding = New Binding("Text", ProviderBindSrc, "B1_26_First")
                ' Row 26 mirrors row 25 with B1_26_ members and ntbB1_26_ controls, Forth spelling
                ' included.
                AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
                AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
                ntbB1_26_0.DataBindings.Add(textBinding)

                'B1_26
                textBinding = New Binding("Text", ProviderBindSrc, "B1_26_Second")
                AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
                AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
                ntbB1_26_1.DataBindings.Add(textBinding)

                'B1_26
                textBinding = New Binding("Text", ProviderBindSrc, "B1_26_Third")
                AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
                AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
                ntbB1_26_2.DataBindings.Add(textBinding)

                'B1_26
                textBinding = New Binding("Text", ProviderBindSrc, "B1_26_Forth")
                AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
                AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
                ntbB1_26_3.DataBindings.Add(textBinding)

                'B1_26
                textBinding = New Binding("Text", ProviderBindSrc, "B1_26_Fifth")
                AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
                AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
                ntbB1_26_4.DataBindings.Add(textBinding)

                'B1_26
                textBinding = New Binding("Text", ProviderBindSrc, "B1_26_Sixth")
                AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
                AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
                ntbB1_26_5.DataBindings.Add(textBinding)

                'B1_26
                textBinding = New Binding("Text", ProviderBindSrc, "B1_26_Total")
                AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
                AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
                ntbB1_26_total.DataBindings.Add(textBinding)

                'AbatementKrishiKalyan
                'B1_27
                textBinding = New Binding("Text", ProviderBindSrc, "B1_27_First")
                ' Row 27 is bound for Text only; the ReadOnly block below covers rows 25 and 26
                ' but none of the row 27 boxes.
                AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
                AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
                ntbB1_27_0.DataBindings.Add(textBinding)

                'B1_27
                textBinding = New Binding("Text", ProviderBindSrc, "B1_27_Second")
                AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
                AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
                ntbB1_27_1.DataBindings.Add(textBinding)

                'B1_27
                textBinding = New Binding("Text", ProviderBindSrc, "B1_27_Third")
                AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
                AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
                ntbB1_27_2.DataBindings.Add(textBinding)

                'B1_27
                textBinding = New Binding("Text", ProviderBindSrc, "B1_27_Forth")
                AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
                AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
                ntbB1_27_3.DataBindings.Add(textBinding)

                'B1_27
                textBinding = New Binding("Text", ProviderBindSrc, "B1_27_Fifth")
                AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
                AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
                ntbB1_27_4.DataBindings.Add(textBinding)

                'B1_27
                textBinding = New Binding("Text", ProviderBindSrc, "B1_27_Sixth")
                AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
                AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
                ntbB1_27_5.DataBindings.Add(textBinding)

                'B1_27
                textBinding = New Binding("Text", ProviderBindSrc, "B1_27_Total")
                AddHandler textBinding.Parse, AddressOf CurrencyStringToDouble
                AddHandler textBinding.Format, AddressOf DoubleToCurrencyString
                ntbB1_27_total.DataBindings.Add(textBinding)

                ' The ReadOnly bindings for rows 25 and 26 are added only after all three rows
                ' have their Text bindings. With AutoCalcKrishiKalyanPayable True, these twelve
                ' value cells lock together, while their totals and row 27 stay as the controls
                ' were configured.
                textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcKrishiKalyanPayable")
                ntbB1_25_0.DataBindings.Add(textBinding)

                textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcKrishiKalyanPayable")
                ntbB1_25_1.DataBindings.Add(textBinding)

                textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcKrishiKalyanPayable")
                ntbB1_25_2.DataBindings.Add(textBinding)

                textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcKrishiKalyanPayable")
                ntbB1_25_3.DataBindings.Add(textBinding)

                textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcKrishiKalyanPayable")
                ntbB1_25_4.DataBindings.Add(textBinding)

                textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcKrishiKalyanPayable")
                ntbB1_25_5.DataBindings.Add(textBinding)

                ' The same flag is now applied to the six row-26 cells, each with its own Binding
                ' instance.
                textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcKrishiKalyanPayable")
                ntbB1_26_0.DataBindings.Add(textBinding)

                textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcKrishiKalyanPayable")
                ntbB1_26_1.DataBindings.Add(textBinding)

                textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcKrishiKalyanPayable")
                ntbB1_26_2.DataBindings.Add(textBinding)

                textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcKrishiKalyanPayable")
                ntbB1_26_3.DataBindings.Add(textBinding)

                textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcKrishiKalyanPayable")
                ntbB1_26_4.DataBindings.Add(textBinding)

                textBinding = New Binding("ReadOnly", ProviderBindSrc, "AutoCalcKrishiKalyanPayable")
                ' This is the last of the twelve AutoCalcKrishiKalyanPayable bindings.
                ntbB1_26_5.DataBindings.Add(textBinding)
            End If

            ' Reached only when every Add above succeeded, so True means every binding in this
            ' call is in place.
            Return True

        Catch ex As Exception
            ' With a debugger attached, the full message and stack trace are shown; otherwise only
            ' the exception message appears.
            If Debugger.IsAttached Then
                ' Placeholder {0} is the newline and {1} the label, so a failure reads Add
                ' Provider Binding, then Err with the message and Stack with the trace on separate
                ' lines. OKCancel is offered, but the button pressed is ignored and the method
                ' still returns False.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Add Provider Binding ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' The message shown without a debugger starts with Provider SetValues, not the
                ' label used in the debug branch, and uses an information icon, so the same
                ' failure looks different in the two cases.
                MessageBox.Show("Provider SetValues " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If


            ' False tells the caller the form may be only partly bound, since no binding added
            ' before the exception is removed.
            Return False
        End Try

    End Function

#End Region 'Provider


#End Region 'Constructor and Initialization


End Class

Imports System.Windows
Imports Microsoft.Reporting.WinForms

Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form

    Private Sub AddI12Binding()
        ' A failure at any step skips every binding after it. Bindings already added stay live, so
        ' the form can open half-bound with only a message shown.
        Try

            ' A fresh Binding is made for every control and property, because one Binding object
            ' can be attached to a single control only.
            Dim b As Binding
            '----------------------combo box

            b = New Binding("DataSource", PartIBindSrc, "I1_1List")
            ' The list binding goes on before the Text binding so the items are in place when the
            ' stored answer is applied to Text. Each combo below follows the same order.
            cmbI1_1.DataBindings.Add(b)
            ' OnPropertyChanged writes the chosen answer into the model as soon as the text
            ' changes. The default mode would wait until the combo validates. Formatting is off,
            ' so no Format or Parse handlers run on this value.
            b = New Binding("Text", PartIBindSrc, "I1_1", False, DataSourceUpdateMode.OnPropertyChanged)
            ' The Binding now sits in cmbI1_1's collection, so b is only a scratch variable.
            ' Pointing it at a new Binding on the next line leaves this one attached and working.
            cmbI1_1.DataBindings.Add(b)

            ' cmbI1_2 repeats the list-then-answer pair with I1_2List and I1_2. Like cmbI1_1 it
            ' gets no Enabled binding, so its enabled state is not taken from the model here.
            b = New Binding("DataSource", PartIBindSrc, "I1_2List")
            cmbI1_2.DataBindings.Add(b)
            b = New Binding("Text", PartIBindSrc, "I1_2", False, DataSourceUpdateMode.OnPropertyChanged)
            cmbI1_2.DataBindings.Add(b)

            ' cmbI1_3 is the first combo with three bindings, on DataSource, Text and Enabled.
            ' They target different properties of one control, so they can coexist. A second
            ' binding to any one of those properties on this combo would throw.
            b = New Binding("DataSource", PartIBindSrc, "I1_3List")
            cmbI1_3.DataBindings.Add(b)
            b = New Binding("Text", PartIBindSrc, "I1_3", False, DataSourceUpdateMode.OnPropertyChanged)
            cmbI1_3.DataBindings.Add(b)

            ' The Enabled state comes from the model. Nothing here clears I1_3 when the combo is
            ' disabled, so its last answer stays bound.
            b = New Binding("Enabled", PartIBindSrc, "I1_3ListEnabled", False, DataSourceUpdateMode.OnPropertyChanged)
            ' Enabled is bound last for this combo. If I1_3ListEnabled does not resolve, cmbI1_3
            ' keeps its list and answer bindings while every control after it in this method stays
            ' unbound.
            cmbI1_3.DataBindings.Add(b)

            ' cmbI1_3_1 writes its answer to I1_3_1, while the ReadOnly lock at the end of the
            ' method reads I1_3_1_IsYes. Nothing in this method connects those two members, so any
            ' link between the answer and the lock has to come from PartIBindSrc's side.
            b = New Binding("DataSource", PartIBindSrc, "I1_3_1List")
            cmbI1_3_1.DataBindings.Add(b)
            b = New Binding("Text", PartIBindSrc, "I1_3_1", False, DataSourceUpdateMode.OnPropertyChanged)
            cmbI1_3_1.DataBindings.Add(b)

            b = New Binding("Enabled", PartIBindSrc, "I1_3_1ListEnabled", False, DataSourceUpdateMode.OnPropertyChanged)
            ' cmbI1_3_1 takes the same three bindings in the same order as cmbI1_3. Its enabled
            ' state follows I1_3_1ListEnabled, a member of its own, separate from cmbI1_3's flag.
            cmbI1_3_1.DataBindings.Add(b)

            ' Member names are looked up by text at run time and must match the model's properties
            ' exactly as spelled here. A name that does not resolve throws when the binding is
            ' added.
            b = New Binding("DataSource", PartIBindSrc, "ExcemptedOrNonTaxableList")
            ' From here the members drop the I1 prefix. A List suffix names the items and an Item
            ' suffix the chosen text, so for cmbExcemptedOrNonTaxable the pair is
            ' ExcemptedOrNonTaxableList and ExcemptedOrNonTaxableItem.
            cmbExcemptedOrNonTaxable.DataBindings.Add(b)
            b = New Binding("Text", PartIBindSrc, "ExcemptedOrNonTaxableItem", False, DataSourceUpdateMode.OnPropertyChanged)
            ' With OnPropertyChanged, if the combo lets the user type, the text after each
            ' keystroke reaches ExcemptedOrNonTaxableItem, not only a finished choice from the
            ' list.
            cmbExcemptedOrNonTaxable.DataBindings.Add(b)

            ' cmbExcemptedOrNonTaxable and cmbExcemptedExcisableGoods get no Enabled binding. Only
            ' the four combos after them take one.
            b = New Binding("DataSource", PartIBindSrc, "ExcemptedExcisableGoodsList")
            cmbExcemptedExcisableGoods.DataBindings.Add(b)
            b = New Binding("Text", PartIBindSrc, "ExcemptedExcisableGoodsItem", False, DataSourceUpdateMode.OnPropertyChanged)
            cmbExcemptedExcisableGoods.DataBindings.Add(b)

            ' The last four combos each take three bindings in one order: the List member, then
            ' the Item member with OnPropertyChanged, then an Enabled member named as the list
            ' plus Enabled, for example MaintainingSepAccListEnabled.
            b = New Binding("DataSource", PartIBindSrc, "MaintainingSepAccList")
            cmbMaintainingSepAcc.DataBindings.Add(b)
            b = New Binding("Text", PartIBindSrc, "MaintainingSepAccItem", False, DataSourceUpdateMode.OnPropertyChanged)
            cmbMaintainingSepAcc.DataBindings.Add(b)

            ' Each of the four Enabled bindings reads a member of its own, so the dependent combos
            ' can be switched on and off separately rather than by one shared flag.
            b = New Binding("Enabled", PartIBindSrc, "MaintainingSepAccListEnabled", False, DataSourceUpdateMode.OnPropertyChanged)
            cmbMaintainingSepAcc.DataBindings.Add(b)

            ' cmbPayingAmntEqualTo6Perc takes its three bindings in the same order as
            ' cmbMaintainingSepAcc, using PayingAmntEqualTo6PercList, PayingAmntEqualTo6PercItem
            ' and PayingAmntEqualTo6PercListEnabled.
            b = New Binding("DataSource", PartIBindSrc, "PayingAmntEqualTo6PercList")
            cmbPayingAmntEqualTo6Perc.DataBindings.Add(b)
            b = New Binding("Text", PartIBindSrc, "PayingAmntEqualTo6PercItem", False, DataSourceUpdateMode.OnPropertyChanged)
            cmbPayingAmntEqualTo6Perc.DataBindings.Add(b)

            b = New Binding("Enabled", PartIBindSrc, "PayingAmntEqualTo6PercListEnabled", False, DataSourceUpdateMode.OnPropertyChanged)
            cmbPayingAmntEqualTo6Perc.DataBindings.Add(b)

            ' cmbPayingAmntEqualToCenvat follows the same three-step pattern. Its Enabled member,
            ' PayingAmntEqualToCenvatListEnabled, is independent of the flag on the 6Perc combo
            ' above.
            b = New Binding("DataSource", PartIBindSrc, "PayingAmntEqualToCenvatList")
            cmbPayingAmntEqualToCenvat.DataBindings.Add(b)
            b = New Binding("Text", PartIBindSrc, "PayingAmntEqualToCenvatItem", False, DataSourceUpdateMode.OnPropertyChanged)
            cmbPayingAmntEqualToCenvat.DataBindings.Add(b)

            b = New Binding("Enabled", PartIBindSrc, "PayingAmntEqualToCenvatListEnabled", False, DataSourceUpdateMode.OnPropertyChanged)
            cmbPayingAmntEqualToCenvat.DataBindings.Add(b)

            ' CenvatMainainSepAcc is the tenth and last combo. Its Enabled binding closes the
            ' combo section with 26 bindings in all.
            b = New Binding("DataSource", PartIBindSrc, "CenvatMainainSepAccList")
            cmbCenvatMainainSepAcc.DataBindings.Add(b)
            b = New Binding("Text", PartIBindSrc, "CenvatMainainSepAccItem", False, DataSourceUpdateMode.OnPropertyChanged)
            cmbCenvatMainainSepAcc.DataBindings.Add(b)

            ' A failure on any combo binding, this one included, leaves all 79 amount boxes below
            ' without a Text binding, since they are added later in the same Try.
            b = New Binding("Enabled", PartIBindSrc, "CenvatMainainSepAccListEnabled", False, DataSourceUpdateMode.OnPropertyChanged)
            cmbCenvatMainainSepAcc.DataBindings.Add(b)

            '-------------------------------Text Fields

            b = New Binding("Text", PartIBindSrc, "I2_1_First")
            ' Both handlers are attached before DataBindings.Add, because adding the binding
            ' formats the current value straight away. If they were attached later, the first
            ' display would skip DoubleToCurrencyString.
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            ' Format runs each time a value is pushed from the model into the box, and Parse each
            ' time the box writes its text back. These two handlers therefore sit between the
            ' stored amount and the text the user sees.
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' These bindings use the default update mode. CurrencyStringToDouble runs, and the
            ' model is written, when the box validates, typically on leaving it rather than on
            ' each keystroke.
            ntb12_1_0.DataBindings.Add(b)

            ' Boxes are named ntb12_<row>_<column> with a zero-based column and map to
            ' I2_<row>_<ordinal>. For example, ntb12_3_2 binds I2_3_Third, since column 2 is the
            ' third.
            b = New Binding("Text", PartIBindSrc, "I2_2_First")
            ' The grid is bound column by column: all five rows of First, then all five of Second,
            ' up to Sixth. Suppose I2_3_Second failed to resolve. Column First would then be fully
            ' bound, column Second only in rows 1 and 2, and no box after it would be bound.
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' AddHandler subscribes the same two methods on every Binding, so a change to
            ' CurrencyStringToDouble or DoubleToCurrencyString affects all 79 amount boxes in this
            ' method at once.
            ntb12_2_0.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I2_3_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_3_0.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I2_4_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_4_0.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I2_5_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_5_0.DataBindings.Add(b)

            ' Column 1 of the grid begins here: ntb12_1_1 to ntb12_5_1 bind I2_1_Second to
            ' I2_5_Second.
            b = New Binding("Text", PartIBindSrc, "I2_1_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_1_1.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I2_2_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_2_1.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I2_3_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_3_1.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I2_4_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_4_1.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I2_5_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_5_1.DataBindings.Add(b)

            ' Column 2: ntb12_<row>_2 binds I2_<row>_Third for rows 1 to 5.
            b = New Binding("Text", PartIBindSrc, "I2_1_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_1_2.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I2_2_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_2_2.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I2_3_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_3_2.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I2_4_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_4_2.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I2_5_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_5_2.DataBindings.Add(b)

            ' Column 3: ntb12_<row>_3 binds I2_<row>_Fourth.
            b = New Binding("Text", PartIBindSrc, "I2_1_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_1_3.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I2_2_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_2_3.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I2_3_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_3_3.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I2_4_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_4_3.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I2_5_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_5_3.DataBindings.Add(b)

            ' Column 4: ntb12_<row>_4 binds I2_<row>_Fifth.
            b = New Binding("Text", PartIBindSrc, "I2_1_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_1_4.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I2_2_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_2_4.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I2_3_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_3_4.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I2_4_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_4_4.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I2_5_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_5_4.DataBindings.Add(b)

            ' Column 5, the last column of the grid: ntb12_<row>_5 binds I2_<row>_Sixth.
            b = New Binding("Text", PartIBindSrc, "I2_1_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_1_5.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I2_2_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_2_5.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I2_3_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_3_5.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I2_4_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntb12_4_5.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I2_5_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' ntb12_5_5 completes the grid of 5 rows by 6 columns, 30 boxes. The next group binds
            ' I1_ members rather than I2_.
            ntb12_5_5.DataBindings.Add(b)

            '------------------ Currency Boxes

            b = New Binding("Text", PartIBindSrc, "I1_4")
            ' Single amount boxes, one per property. For example, txtI1_4 binds I1_4 through the
            ' same currency conversion as the grid above.
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            ' The currency pair is subscribed per Binding. A box added later without these two
            ' lines would show and store its amount without the conversion that every other amount
            ' box here has.
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' txtI1_4 to txtI1_10 are seven boxes bound in numeric order with no gaps. Unlike the
            ' groups around them, their names carry no column suffix.
            txtI1_4.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_5")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            txtI1_5.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_6")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            txtI1_6.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_7")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            txtI1_7.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_8")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            txtI1_8.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_9")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            txtI1_9.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_10")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' txtI1_10 is the last single box. The grouped amounts after it switch to the ntb
            ' prefix with zero-based column suffixes.
            txtI1_10.DataBindings.Add(b)

            ' Zero-based suffixes again: ntbI11_0 is I1_11_First and ntbI11_5 is I1_11_Sixth.
            b = New Binding("Text", PartIBindSrc, "I1_11_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' ntbI11_0 to ntbI11_5 hold the I1_11 row itself. The five rows after it add one more
            ' level, I1_11_1 to I1_11_5, each of six boxes.
            ntbI11_0.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_1.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_2.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_3.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_4.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' With ntbI11_5 bound, 43 amount boxes have their Text binding: 30 grid boxes, 7
            ' single boxes and these 6.
            ntbI11_5.DataBindings.Add(b)

            '-------------

            b = New Binding("Text", PartIBindSrc, "I1_11_1_First")
            ' ntbI11_<k>_<c> binds I1_11_<k> with the ordinal of c+1. For example, ntbI11_1_0
            ' binds I1_11_1_First and ntbI11_2_5 binds I1_11_2_Sixth.
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' ntbI11_1_0 is the first of 30 boxes in the nested rows, five rows of six each.
            ntbI11_1_0.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_1_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_1_1.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_1_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_1_2.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_1_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_1_3.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_1_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_1_4.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_1_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_1_5.DataBindings.Add(b)

            ' Row I1_11_2 starts here: ntbI11_2_0 binds I1_11_2_First, through ntbI11_2_5 for
            ' I1_11_2_Sixth.
            b = New Binding("Text", PartIBindSrc, "I1_11_2_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_2_0.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_2_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_2_1.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_2_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_2_2.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_2_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_2_3.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_2_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_2_4.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_2_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_2_5.DataBindings.Add(b)

            '-------------------
            b = New Binding("Text", PartIBindSrc, "I1_11_3_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_3_0.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_3_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_3_1.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_3_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_3_2.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_3_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_3_3.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_3_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_3_4.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_3_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_3_5.DataBindings.Add(b)

            ' Row I1_11_4 follows the same pattern. For example, ntbI11_4_3 binds I1_11_4_Fourth.
            b = New Binding("Text", PartIBindSrc, "I1_11_4_First")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_4_0.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_4_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_4_1.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_4_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_4_2.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_4_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_4_3.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_4_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_4_4.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_4_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_4_5.DataBindings.Add(b)

            '------------------------

            b = New Binding("Text", PartIBindSrc, "I1_11_5_First")
            ' Row I1_11_5 is the last nested row. ntbI11_5_5 binds I1_11_5_Sixth.
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_5_0.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_5_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_5_1.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_5_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_5_2.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_5_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_5_3.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_5_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI11_5_4.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_11_5_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' After ntbI11_5_5, 73 amount boxes are bound. The six I1_12 boxes below bring the
            ' total to 79.
            ntbI11_5_5.DataBindings.Add(b)

            '---------------------------------------

            b = New Binding("Text", PartIBindSrc, "I1_12_First")
            ' ntbI12_<c> binds I1_12 with the ordinal of c+1, giving six columns from First to
            ' Sixth.
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI12_0.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_12_Second")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI12_1.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_12_Third")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI12_2.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_12_Fourth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI12_3.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_12_Fifth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ntbI12_4.DataBindings.Add(b)

            b = New Binding("Text", PartIBindSrc, "I1_12_Sixth")
            AddHandler b.Parse, AddressOf CurrencyStringToDouble
            AddHandler b.Format, AddressOf DoubleToCurrencyString
            ' Every Text binding is in place by here. The ReadOnly bindings come only after all of
            ' them, so a failure anywhere above leaves no box locked. The boxes meant to be locked
            ' would then accept typing whatever I1_3_1_IsYes holds.
            ntbI12_5.DataBindings.Add(b)

            ' While I1_3_1_IsYes is true these boxes refuse typing, but their Text bindings still
            ' show whatever value the model holds. This is a second binding on each box, on
            ' ReadOnly rather than Text, which a control allows.
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ' txtI1_6, txtI1_9 and txtI1_10 get no ReadOnly binding, so they stay editable
            ' whatever I1_3_1_IsYes holds.
            txtI1_4.DataBindings.Add(b)
            ' Unlike the Text bindings on the same boxes, these ReadOnly bindings use the short
            ' constructor with no Format or Parse handlers. I1_3_1_IsYes is therefore applied to
            ' ReadOnly without the currency conversion.
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            txtI1_5.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            txtI1_7.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ' Every ReadOnly Add names the same source member but uses a new Binding. If one
            ' failed, the boxes listed before it would be locked and those after it would stay
            ' unlocked.
            txtI1_8.DataBindings.Add(b)

            ' The lock covers only the ntbI11, ntbI11_1, ntbI11_2 and ntbI12 rows. The ntbI11_3 to
            ' ntbI11_5 rows and the ntb12 grid stay editable.
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ' All 28 ReadOnly bindings read the one member I1_3_1_IsYes. Whenever PartIBindSrc
            ' reports a change to it, every locked box follows together rather than box by box.
            ntbI11_0.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ntbI11_1.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ntbI11_2.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ntbI11_3.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ntbI11_4.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ntbI11_5.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ' ntbI11_1_0 to ntbI11_1_5 bring the whole I1_11_1 row under the lock.
            ntbI11_1_0.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ntbI11_1_1.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ntbI11_1_2.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ntbI11_1_3.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ntbI11_1_4.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ntbI11_1_5.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ' The six I1_11_2 boxes are locked in the same way, column 0 to column 5.
            ntbI11_2_0.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ntbI11_2_1.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ntbI11_2_2.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ntbI11_2_3.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ntbI11_2_4.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ntbI11_2_5.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ' The six ntbI12 boxes close the lock. With the 4 single boxes and the 18 I1_11 boxes
            ' above, that makes 28.
            ntbI12_0.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ntbI12_1.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ntbI12_2.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ntbI12_3.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ntbI12_4.DataBindings.Add(b)
            b = New Binding("ReadOnly", PartIBindSrc, "I1_3_1_IsYes")
            ' Reaching the end of the Try means all 133 bindings are attached: 26 on the combos,
            ' 79 Text bindings on amount boxes and 28 ReadOnly bindings.
            ntbI12_5.DataBindings.Add(b)

        Catch ex As Exception

            ' With a debugger attached, the message includes the full stack. Otherwise only the
            ' exception text is shown.
            If Debugger.IsAttached Then
                ' The placeholders are {0} for a line break, {1} for the step label, {2} for the
                ' message and {3} for the stack. This gives "Add I12 Binding : " followed by "Err:
                ' ..." and "Stack: ..." on their own lines. The button pressed is not read, so OK
                ' and Cancel both just close the box.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Add I12 Binding ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' The exception is not rethrown. After this message the form keeps running with
                ' whatever bindings were added before the failure.
                MessageBox.Show("I12 SetValues " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End Try
    End Sub

End Class

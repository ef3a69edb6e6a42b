Imports System.Data.SqlServerCe
Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form
    Implements IST3Form

    Private Sub AddI33Binding()
        ' Every binding below sits in this one Try, so the first one that throws skips all the
        ' bindings after it, while those already added stay live. Two things fail at their
        ' DataBindings.Add: a data member name that PartI33BindSrc does not expose, and a second
        ' Text binding on the same box. Either leaves the rest of the section unbound, including
        ' the panel visibility bindings at the end.
        Try
            'Part I section 3 
            Dim b_OtherCreditTakenDetails As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "OtherCreditTakenDetails")
            ' These two boxes have no Parse or Format handlers, so the Text goes to and from the
            ' source as a plain string. The currency conversion below applies only to the amount
            ' boxes.
            txtI33OtherCreditTaken.DataBindings.Add(b_OtherCreditTakenDetails)
            ' This is the second plain-text binding. It has no Parse handler, so whatever is typed
            ' goes to OtherCreditUtilizedDetails as the box text. It has no Format handler either,
            ' so no currency formatting is applied in either direction.
            Dim b_OtherCreditUtilizedDetails As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "OtherCreditUtilizedDetails")
            ' The box name drops the Details part of the data member name. This Add is the only
            ' place that pairs txtI33OtherCreditUtilized with OtherCreditUtilizedDetails, so
            ' renaming either side means editing this line. After it, no plain string binding
            ' comes until the two details boxes that follow the row blocks.
            txtI33OtherCreditUtilized.DataBindings.Add(b_OtherCreditUtilizedDetails)

            '------First row binding
            Dim b_1_1_First As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_1_First")
            ' Parse turns the box text back into the stored value when the box pushes to
            ' PartI33BindSrc. With this Binding constructor that happens on validation, so the
            ' value reaches the source when focus leaves the box. Format turns the stored value
            ' into the shown text each time the box is filled from the source. Both handlers are
            ' attached before the Add below, so no value is ever shown in or read from the box
            ' without them.
            AddHandler b_1_1_First.Parse, AddressOf CurrencyStringToDouble
            ' Both handlers take the ConvertEventHandler shape: a sender and a ConvertEventArgs
            ' whose Value they replace. In Format, Value arrives as the stored value and
            ' DesiredType is String, the type of Text. In Parse, Value is the box text and
            ' DesiredType is the type of the data member. The sender is the Binding itself, so a
            ' handler that needs to know which box it is serving can get that from the Binding.
            AddHandler b_1_1_First.Format, AddressOf DoubleToCurrencyString
            ' Box suffixes count rows from zero, while data members name them in words: _0 is
            ' First, _1 Second, up to _5 Sixth. So I3_1_First goes to ntbj1_1_0 and I3_1_Sixth to
            ' ntbj1_1_5. The middle digits match the data member, for example I3_2_3_Fourth binds
            ' ntbj2_3_3. Nothing checks that a box gets the matching member, so keep to this
            ' pattern when adding a box.
            ntbj1_1_0.DataBindings.Add(b_1_1_First)
            '---Sl no.1---
            Dim b_2_1_First As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_1_First")
            ' Group 2 has seven data members, I3_2_1 to I3_2_7, bound here in ascending order.
            ' Parse and Format belong to each Binding instance, not to the box or the source, so
            ' every binding needs its own two AddHandler lines. A binding added without them gets
            ' none of the currency conversion.
            AddHandler b_2_1_First.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_1_First.Format, AddressOf DoubleToCurrencyString
            ' b_2_1_First is a local, but the Binding stays alive in ntbj2_1_0.DataBindings after
            ' the method returns. No field of the form keeps it. Code that later needs this
            ' binding, for instance to remove or replace it, must find it through that box's
            ' DataBindings collection.
            ntbj2_1_0.DataBindings.Add(b_2_1_First)
            '---Sl no.2---
            Dim b_2_2_First As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_2_First")
            AddHandler b_2_2_First.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_2_First.Format, AddressOf DoubleToCurrencyString
            ' The Sl no. comments number the group members. Sl no.2 here is data member
            ' I3_2_2_First and box ntbj2_2_0, so the serial number equals the middle digit of both
            ' names.
            ntbj2_2_0.DataBindings.Add(b_2_2_First)
            '---Sl no.3---
            Dim b_2_3_First As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_3_First")
            AddHandler b_2_3_First.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_3_First.Format, AddressOf DoubleToCurrencyString
            ntbj2_3_0.DataBindings.Add(b_2_3_First)
            '---Sl no.4---
            Dim b_2_4_First As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_4_First")
            AddHandler b_2_4_First.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_4_First.Format, AddressOf DoubleToCurrencyString
            ' The variable names follow b_<group>_<member>_<row word>, but they matter only inside
            ' this method. Each one goes out of scope at End Sub, and the binding is reached
            ' afterwards only through its box.
            ntbj2_4_0.DataBindings.Add(b_2_4_First)
            '---Sl no.5---
            Dim b_2_5_First As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_5_First")
            AddHandler b_2_5_First.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_5_First.Format, AddressOf DoubleToCurrencyString
            ntbj2_5_0.DataBindings.Add(b_2_5_First)
            '---Sl no.6---
            Dim b_2_6_First As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_6_First")
            AddHandler b_2_6_First.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_6_First.Format, AddressOf DoubleToCurrencyString
            ' Only the member name string passed to the Binding constructor ties a box to its
            ' column. A mistyped member such as I3_2_6_Frist still builds, and shows up only at
            ' run time, when the Add throws and the rest of the section stays unbound.
            ntbj2_6_0.DataBindings.Add(b_2_6_First)
            '---Sl no.7---
            Dim b_2_7_First As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_7_First")
            AddHandler b_2_7_First.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_7_First.Format, AddressOf DoubleToCurrencyString
            ' With I3_2_7 the first row holds eight bindings: I3_1 and the seven group 2 members.
            ' An exception at this point would leave those eight live and everything from group 3
            ' onward unbound.
            ntbj2_7_0.DataBindings.Add(b_2_7_First)

            '---Sl no.1---
            Dim b_3_1_First As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_1_First")
            ' Group 3 has five data members, I3_3_1 to I3_3_5, two fewer than group 2. Its boxes
            ' stop at ntbj3_5_x, and this method binds no ntbj3_6 or ntbj3_7 box in any row.
            AddHandler b_3_1_First.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_1_First.Format, AddressOf DoubleToCurrencyString
            ntbj3_1_0.DataBindings.Add(b_3_1_First)
            '---Sl no.2---
            Dim b_3_2_First As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_2_First")
            ' Group membership shows in the first digit after ntbj: ntbj2_ boxes carry I3_2_
            ' members and ntbj3_ boxes carry I3_3_ members. So ntbj2_2_0 and ntbj3_2_0 sit in the
            ' same row but hold different values.
            AddHandler b_3_2_First.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_2_First.Format, AddressOf DoubleToCurrencyString
            ntbj3_2_0.DataBindings.Add(b_3_2_First)
            '---Sl no.3---
            Dim b_3_3_First As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_3_First")
            AddHandler b_3_3_First.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_3_First.Format, AddressOf DoubleToCurrencyString
            ntbj3_3_0.DataBindings.Add(b_3_3_First)
            '---Sl no.4---
            Dim b_3_4_First As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_4_First")
            AddHandler b_3_4_First.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_4_First.Format, AddressOf DoubleToCurrencyString
            ntbj3_4_0.DataBindings.Add(b_3_4_First)
            '---Sl no.5---
            Dim b_3_5_First As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_5_First")
            AddHandler b_3_5_First.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_5_First.Format, AddressOf DoubleToCurrencyString
            ' After group 3 the first row has 13 bindings (1 + 7 + 5). I3_4 below makes the
            ' fourteenth.
            ntbj3_5_0.DataBindings.Add(b_3_5_First)

            '---Sl no.4---
            Dim b_4_First As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_First")
            ' I3_4_First closes the first row. The same member layout repeats in the next five
            ' blocks, with only the row word and the box suffix changing.
            AddHandler b_4_First.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_4_First.Format, AddressOf DoubleToCurrencyString
            ' I3_4 has no sub number, so its boxes carry only the row index, ntbj4_0 to ntbj4_5,
            ' unlike the three-part names above.
            ntbj4_0.DataBindings.Add(b_4_First)

            '------Second row binding
            Dim b_1_1_Second As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_1_Second")
            ' Each row block repeats the same 14 bindings as the first row: I3_1, I3_2_1 to
            ' I3_2_7, I3_3_1 to I3_3_5 and I3_4. That gives 14 x 6 = 84 amount boxes for the six
            ' rows. A new column must be added to all six blocks, and a new row needs all 14
            ' bindings with the next box suffix. This row uses suffix _1.
            AddHandler b_1_1_Second.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_1_1_Second.Format, AddressOf DoubleToCurrencyString
            ' In the second row, I3_2_5_Second binds ntbj2_5_1 and I3_4_Second binds ntbj4_1. When
            ' this block completes, 28 amount bindings are live, 14 per row.
            ntbj1_1_1.DataBindings.Add(b_1_1_Second)
            '---Sl no.1---
            Dim b_2_1_Second As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_1_Second")
            AddHandler b_2_1_Second.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_1_Second.Format, AddressOf DoubleToCurrencyString
            ' Parse on this box runs when the box validates, which happens as focus moves on.
            ' Tabbing across a row therefore pushes each amount into PartI33BindSrc one box at a
            ' time, not the whole row at once.
            ntbj2_1_1.DataBindings.Add(b_2_1_Second)
            '---Sl no.2---
            Dim b_2_2_Second As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_2_Second")
            AddHandler b_2_2_Second.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_2_Second.Format, AddressOf DoubleToCurrencyString
            ntbj2_2_1.DataBindings.Add(b_2_2_Second)
            '---Sl no.3---
            Dim b_2_3_Second As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_3_Second")
            AddHandler b_2_3_Second.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_3_Second.Format, AddressOf DoubleToCurrencyString
            ntbj2_3_1.DataBindings.Add(b_2_3_Second)
            '---Sl no.4---
            Dim b_2_4_Second As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_4_Second")
            AddHandler b_2_4_Second.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_4_Second.Format, AddressOf DoubleToCurrencyString
            ntbj2_4_1.DataBindings.Add(b_2_4_Second)
            '---Sl no.5---
            Dim b_2_5_Second As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_5_Second")
            AddHandler b_2_5_Second.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_5_Second.Format, AddressOf DoubleToCurrencyString
            ntbj2_5_1.DataBindings.Add(b_2_5_Second)
            '---Sl no.6---
            Dim b_2_6_Second As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_6_Second")
            AddHandler b_2_6_Second.Parse, AddressOf CurrencyStringToDouble
            ' Each box here is named directly as a field of the form. Removing or renaming a box
            ' such as ntbj2_6_1 in the designer makes this line fail to build, not just leave a
            ' value unbound.
            AddHandler b_2_6_Second.Format, AddressOf DoubleToCurrencyString
            ntbj2_6_1.DataBindings.Add(b_2_6_Second)
            '---Sl no.7---
            Dim b_2_7_Second As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_7_Second")
            AddHandler b_2_7_Second.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_7_Second.Format, AddressOf DoubleToCurrencyString
            ntbj2_7_1.DataBindings.Add(b_2_7_Second)

            '---Sl no.1---
            Dim b_3_1_Second As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_1_Second")
            AddHandler b_3_1_Second.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_1_Second.Format, AddressOf DoubleToCurrencyString
            ntbj3_1_1.DataBindings.Add(b_3_1_Second)
            '---Sl no.2---
            Dim b_3_2_Second As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_2_Second")
            AddHandler b_3_2_Second.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_2_Second.Format, AddressOf DoubleToCurrencyString
            ntbj3_2_1.DataBindings.Add(b_3_2_Second)
            '---Sl no.3---
            Dim b_3_3_Second As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_3_Second")
            AddHandler b_3_3_Second.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_3_Second.Format, AddressOf DoubleToCurrencyString
            ntbj3_3_1.DataBindings.Add(b_3_3_Second)
            '---Sl no.4---
            Dim b_3_4_Second As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_4_Second")
            AddHandler b_3_4_Second.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_4_Second.Format, AddressOf DoubleToCurrencyString
            ntbj3_4_1.DataBindings.Add(b_3_4_Second)
            '---Sl no.5---
            Dim b_3_5_Second As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_5_Second")
            AddHandler b_3_5_Second.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_5_Second.Format, AddressOf DoubleToCurrencyString
            ntbj3_5_1.DataBindings.Add(b_3_5_Second)

            '---Sl no.4---
            Dim b_4_Second As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_Second")
            AddHandler b_4_Second.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_4_Second.Format, AddressOf DoubleToCurrencyString
            ' ntbj4_1 ends the second row. Its member I3_4_Second is distinct from I3_4_1_Second
            ' further down, which binds ntbI3_4_1_1. Two boxes with the suffix _1 and similar
            ' names therefore hold different values.
            ntbj4_1.DataBindings.Add(b_4_Second)

            '------Third row binding
            Dim b_1_1_Third As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_1_Third")
            ' This row uses box suffix _2 throughout.
            AddHandler b_1_1_Third.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_1_1_Third.Format, AddressOf DoubleToCurrencyString
            ' Format can run as soon as an Add completes, if the source already has a current
            ' item. DoubleToCurrencyString therefore sees whatever the source holds at load time,
            ' before the user types anything.
            ntbj1_1_2.DataBindings.Add(b_1_1_Third)
            '---Sl no.1---
            Dim b_2_1_Third As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_1_Third")
            AddHandler b_2_1_Third.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_1_Third.Format, AddressOf DoubleToCurrencyString
            ntbj2_1_2.DataBindings.Add(b_2_1_Third)
            '---Sl no.2---
            Dim b_2_2_Third As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_2_Third")
            AddHandler b_2_2_Third.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_2_Third.Format, AddressOf DoubleToCurrencyString
            ntbj2_2_2.DataBindings.Add(b_2_2_Third)
            '---Sl no.3---
            Dim b_2_3_Third As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_3_Third")
            AddHandler b_2_3_Third.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_3_Third.Format, AddressOf DoubleToCurrencyString
            ntbj2_3_2.DataBindings.Add(b_2_3_Third)
            '---Sl no.4---
            Dim b_2_4_Third As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_4_Third")
            AddHandler b_2_4_Third.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_4_Third.Format, AddressOf DoubleToCurrencyString
            ntbj2_4_2.DataBindings.Add(b_2_4_Third)
            '---Sl no.5---
            Dim b_2_5_Third As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_5_Third")
            AddHandler b_2_5_Third.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_5_Third.Format, AddressOf DoubleToCurrencyString
            ntbj2_5_2.DataBindings.Add(b_2_5_Third)
            '---Sl no.6---
            Dim b_2_6_Third As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_6_Third")
            AddHandler b_2_6_Third.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_6_Third.Format, AddressOf DoubleToCurrencyString
            ntbj2_6_2.DataBindings.Add(b_2_6_Third)
            '---Sl no.7---
            Dim b_2_7_Third As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_7_Third")
            AddHandler b_2_7_Third.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_7_Third.Format, AddressOf DoubleToCurrencyString
            ' The third row's seven group 2 values are the separate members I3_2_1_Third to
            ' I3_2_7_Third. Nothing in this method sums them or checks them against one another.
            ntbj2_7_2.DataBindings.Add(b_2_7_Third)

            '---Sl no.1---
            Dim b_3_1_Third As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_1_Third")
            AddHandler b_3_1_Third.Parse, AddressOf CurrencyStringToDouble
            ' Because updates wait for validation, the amount in the last box edited may still be
            ' only in that box. Code that reads or saves PartI33BindSrc sees the new amount only
            ' after that box has validated.
            AddHandler b_3_1_Third.Format, AddressOf DoubleToCurrencyString
            ntbj3_1_2.DataBindings.Add(b_3_1_Third)
            '---Sl no.2---
            Dim b_3_2_Third As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_2_Third")
            AddHandler b_3_2_Third.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_2_Third.Format, AddressOf DoubleToCurrencyString
            ntbj3_2_2.DataBindings.Add(b_3_2_Third)
            '---Sl no.3---
            Dim b_3_3_Third As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_3_Third")
            AddHandler b_3_3_Third.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_3_Third.Format, AddressOf DoubleToCurrencyString
            ntbj3_3_2.DataBindings.Add(b_3_3_Third)
            '---Sl no.4---
            Dim b_3_4_Third As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_4_Third")
            AddHandler b_3_4_Third.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_4_Third.Format, AddressOf DoubleToCurrencyString
            ntbj3_4_2.DataBindings.Add(b_3_4_Third)
            '---Sl no.5---
            Dim b_3_5_Third As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_5_Third")
            AddHandler b_3_5_Third.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_5_Third.Format, AddressOf DoubleToCurrencyString
            ntbj3_5_2.DataBindings.Add(b_3_5_Third)

            '---Sl no.4---
            Dim b_4_Third As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_Third")
            AddHandler b_4_Third.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_4_Third.Format, AddressOf DoubleToCurrencyString
            ' After ntbj4_2, 42 of the 84 row bindings exist (3 rows x 14), half of the row
            ' section.
            ntbj4_2.DataBindings.Add(b_4_Third)

            '------Fourth row binding
            Dim b_1_1_Fourth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_1_Fourth")
            ' This row uses box suffix _3 throughout.
            AddHandler b_1_1_Fourth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_1_1_Fourth.Format, AddressOf DoubleToCurrencyString
            ' Rows are spelled out as words in the data members (Fourth) but as digits in the box
            ' names (3). When tracing a value, search for both I3_x_Fourth and the box with suffix
            ' _3, because a search for one form will not find the other.
            ntbj1_1_3.DataBindings.Add(b_1_1_Fourth)
            '---Sl no.1---
            Dim b_2_1_Fourth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_1_Fourth")
            AddHandler b_2_1_Fourth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_1_Fourth.Format, AddressOf DoubleToCurrencyString
            ntbj2_1_3.DataBindings.Add(b_2_1_Fourth)
            '---Sl no.2---
            Dim b_2_2_Fourth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_2_Fourth")
            AddHandler b_2_2_Fourth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_2_Fourth.Format, AddressOf DoubleToCurrencyString
            ntbj2_2_3.DataBindings.Add(b_2_2_Fourth)
            '---Sl no.3---
            Dim b_2_3_Fourth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_3_Fourth")
            AddHandler b_2_3_Fourth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_3_Fourth.Format, AddressOf DoubleToCurrencyString
            ntbj2_3_3.DataBindings.Add(b_2_3_Fourth)
            '---Sl no.4---
            Dim b_2_4_Fourth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_4_Fourth")
            AddHandler b_2_4_Fourth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_4_Fourth.Format, AddressOf DoubleToCurrencyString
            ntbj2_4_3.DataBindings.Add(b_2_4_Fourth)
            '---Sl no.5---
            Dim b_2_5_Fourth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_5_Fourth")
            AddHandler b_2_5_Fourth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_5_Fourth.Format, AddressOf DoubleToCurrencyString
            ntbj2_5_3.DataBindings.Add(b_2_5_Fourth)
            '---Sl no.6---
            Dim b_2_6_Fourth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_6_Fourth")
            AddHandler b_2_6_Fourth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_6_Fourth.Format, AddressOf DoubleToCurrencyString
            ntbj2_6_3.DataBindings.Add(b_2_6_Fourth)
            '---Sl no.7---
            Dim b_2_7_Fourth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_7_Fourth")
            AddHandler b_2_7_Fourth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_7_Fourth.Format, AddressOf DoubleToCurrencyString
            ntbj2_7_3.DataBindings.Add(b_2_7_Fourth)

            '---Sl no.1---
            Dim b_3_1_Fourth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_1_Fourth")
            AddHandler b_3_1_Fourth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_1_Fourth.Format, AddressOf DoubleToCurrencyString
            ntbj3_1_3.DataBindings.Add(b_3_1_Fourth)
            '---Sl no.2---
            Dim b_3_2_Fourth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_2_Fourth")
            AddHandler b_3_2_Fourth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_2_Fourth.Format, AddressOf DoubleToCurrencyString
            ntbj3_2_3.DataBindings.Add(b_3_2_Fourth)
            '---Sl no.3---
            Dim b_3_3_Fourth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_3_Fourth")
            AddHandler b_3_3_Fourth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_3_Fourth.Format, AddressOf DoubleToCurrencyString
            ntbj3_3_3.DataBindings.Add(b_3_3_Fourth)
            '---Sl no.4---
            Dim b_3_4_Fourth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_4_Fourth")
            AddHandler b_3_4_Fourth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_4_Fourth.Format, AddressOf DoubleToCurrencyString
            ntbj3_4_3.DataBindings.Add(b_3_4_Fourth)
            '---Sl no.5---
            Dim b_3_5_Fourth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_5_Fourth")
            AddHandler b_3_5_Fourth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_5_Fourth.Format, AddressOf DoubleToCurrencyString
            ntbj3_5_3.DataBindings.Add(b_3_5_Fourth)

            '---Sl no.4---
            Dim b_4_Fourth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_Fourth")
            AddHandler b_4_Fourth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_4_Fourth.Format, AddressOf DoubleToCurrencyString
            ' After this Add, 56 row bindings exist: four rows of 14.
            ntbj4_3.DataBindings.Add(b_4_Fourth)

            '------Fifth row binding
            Dim b_1_1_Fifth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_1_Fifth")
            ' This row uses box suffix _4 throughout.
            AddHandler b_1_1_Fifth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_1_1_Fifth.Format, AddressOf DoubleToCurrencyString
            ' Every amount binding in this row uses the same two methods as all the others. A
            ' change to CurrencyStringToDouble or DoubleToCurrencyString therefore alters all 138
            ' amount boxes at once, both in the rows and in the 3_4 groups.
            ntbj1_1_4.DataBindings.Add(b_1_1_Fifth)
            '---Sl no.1---
            Dim b_2_1_Fifth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_1_Fifth")
            AddHandler b_2_1_Fifth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_1_Fifth.Format, AddressOf DoubleToCurrencyString
            ntbj2_1_4.DataBindings.Add(b_2_1_Fifth)
            '---Sl no.2---
            Dim b_2_2_Fifth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_2_Fifth")
            AddHandler b_2_2_Fifth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_2_Fifth.Format, AddressOf DoubleToCurrencyString
            ntbj2_2_4.DataBindings.Add(b_2_2_Fifth)
            '---Sl no.3---
            Dim b_2_3_Fifth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_3_Fifth")
            AddHandler b_2_3_Fifth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_3_Fifth.Format, AddressOf DoubleToCurrencyString
            ntbj2_3_4.DataBindings.Add(b_2_3_Fifth)
            '---Sl no.4---
            Dim b_2_4_Fifth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_4_Fifth")
            AddHandler b_2_4_Fifth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_4_Fifth.Format, AddressOf DoubleToCurrencyString
            ntbj2_4_4.DataBindings.Add(b_2_4_Fifth)
            '---Sl no.5---
            Dim b_2_5_Fifth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_5_Fifth")
            AddHandler b_2_5_Fifth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_5_Fifth.Format, AddressOf DoubleToCurrencyString
            ntbj2_5_4.DataBindings.Add(b_2_5_Fifth)
            '---Sl no.6---
            Dim b_2_6_Fifth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_6_Fifth")
            AddHandler b_2_6_Fifth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_6_Fifth.Format, AddressOf DoubleToCurrencyString
            ntbj2_6_4.DataBindings.Add(b_2_6_Fifth)
            '---Sl no.7---
            Dim b_2_7_Fifth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_7_Fifth")
            AddHandler b_2_7_Fifth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_7_Fifth.Format, AddressOf DoubleToCurrencyString
            ntbj2_7_4.DataBindings.Add(b_2_7_Fifth)

            '---Sl no.1---
            Dim b_3_1_Fifth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_1_Fifth")
            AddHandler b_3_1_Fifth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_1_Fifth.Format, AddressOf DoubleToCurrencyString
            ntbj3_1_4.DataBindings.Add(b_3_1_Fifth)
            '---Sl no.2---
            Dim b_3_2_Fifth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_2_Fifth")
            AddHandler b_3_2_Fifth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_2_Fifth.Format, AddressOf DoubleToCurrencyString
            ntbj3_2_4.DataBindings.Add(b_3_2_Fifth)
            '---Sl no.3---
            Dim b_3_3_Fifth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_3_Fifth")
            AddHandler b_3_3_Fifth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_3_Fifth.Format, AddressOf DoubleToCurrencyString
            ntbj3_3_4.DataBindings.Add(b_3_3_Fifth)
            '---Sl no.4---
            Dim b_3_4_Fifth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_4_Fifth")
            AddHandler b_3_4_Fifth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_4_Fifth.Format, AddressOf DoubleToCurrencyString
            ntbj3_4_4.DataBindings.Add(b_3_4_Fifth)
            '---Sl no.5---
            Dim b_3_5_Fifth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_5_Fifth")
            AddHandler b_3_5_Fifth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_5_Fifth.Format, AddressOf DoubleToCurrencyString
            ntbj3_5_4.DataBindings.Add(b_3_5_Fifth)

            '---Sl no.4---
            Dim b_4_Fifth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_Fifth")
            AddHandler b_4_Fifth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_4_Fifth.Format, AddressOf DoubleToCurrencyString
            ' With ntbj4_4 the fifth row is done and 70 row bindings are live. Only the sixth
            ' row's 14 remain.
            ntbj4_4.DataBindings.Add(b_4_Fifth)

            '------Sixth row binding
            Dim b_1_1_Sixth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_1_Sixth")
            ' This row uses box suffix _5, the last row index any box takes in this section.
            AddHandler b_1_1_Sixth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_1_1_Sixth.Format, AddressOf DoubleToCurrencyString
            ' Suffix _5 matches Sixth. Nothing in this method loops over rows, so a seventh row
            ' would need 14 new data members with the word Seventh and 14 new boxes with suffix
            ' _6, each written out in full.
            ntbj1_1_5.DataBindings.Add(b_1_1_Sixth)
            '---Sl no.1---
            Dim b_2_1_Sixth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_1_Sixth")
            AddHandler b_2_1_Sixth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_1_Sixth.Format, AddressOf DoubleToCurrencyString
            ntbj2_1_5.DataBindings.Add(b_2_1_Sixth)
            '---Sl no.2---
            Dim b_2_2_Sixth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_2_Sixth")
            AddHandler b_2_2_Sixth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_2_Sixth.Format, AddressOf DoubleToCurrencyString
            ntbj2_2_5.DataBindings.Add(b_2_2_Sixth)
            '---Sl no.3---
            Dim b_2_3_Sixth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_3_Sixth")
            AddHandler b_2_3_Sixth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_3_Sixth.Format, AddressOf DoubleToCurrencyString
            ntbj2_3_5.DataBindings.Add(b_2_3_Sixth)
            '---Sl no.4---
            Dim b_2_4_Sixth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_4_Sixth")
            AddHandler b_2_4_Sixth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_4_Sixth.Format, AddressOf DoubleToCurrencyString
            ntbj2_4_5.DataBindings.Add(b_2_4_Sixth)
            '---Sl no.5---
            Dim b_2_5_Sixth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_5_Sixth")
            AddHandler b_2_5_Sixth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_5_Sixth.Format, AddressOf DoubleToCurrencyString
            ntbj2_5_5.DataBindings.Add(b_2_5_Sixth)
            '---Sl no.6---
            Dim b_2_6_Sixth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_6_Sixth")
            AddHandler b_2_6_Sixth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_6_Sixth.Format, AddressOf DoubleToCurrencyString
            ntbj2_6_5.DataBindings.Add(b_2_6_Sixth)
            '---Sl no.7---
            Dim b_2_7_Sixth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_2_7_Sixth")
            AddHandler b_2_7_Sixth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_2_7_Sixth.Format, AddressOf DoubleToCurrencyString
            ntbj2_7_5.DataBindings.Add(b_2_7_Sixth)

            '---Sl no.1---
            Dim b_3_1_Sixth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_1_Sixth")
            AddHandler b_3_1_Sixth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_1_Sixth.Format, AddressOf DoubleToCurrencyString
            ntbj3_1_5.DataBindings.Add(b_3_1_Sixth)
            '---Sl no.2---
            Dim b_3_2_Sixth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_2_Sixth")
            AddHandler b_3_2_Sixth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_2_Sixth.Format, AddressOf DoubleToCurrencyString
            ntbj3_2_5.DataBindings.Add(b_3_2_Sixth)
            '---Sl no.3---
            Dim b_3_3_Sixth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_3_Sixth")
            AddHandler b_3_3_Sixth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_3_Sixth.Format, AddressOf DoubleToCurrencyString
            ntbj3_3_5.DataBindings.Add(b_3_3_Sixth)
            '---Sl no.4---
            Dim b_3_4_Sixth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_4_Sixth")
            AddHandler b_3_4_Sixth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_4_Sixth.Format, AddressOf DoubleToCurrencyString
            ntbj3_4_5.DataBindings.Add(b_3_4_Sixth)
            '---Sl no.5---
            Dim b_3_5_Sixth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_3_5_Sixth")
            AddHandler b_3_5_Sixth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_3_5_Sixth.Format, AddressOf DoubleToCurrencyString
            ntbj3_5_5.DataBindings.Add(b_3_5_Sixth)

            '---Sl no.4---
            Dim b_4_Sixth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_Sixth")
            AddHandler b_4_Sixth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_4_Sixth.Format, AddressOf DoubleToCurrencyString
            ' With ntbj4_5 all 84 row bindings are in place. The bindings that remain belong to
            ' the two details fields, the 3_4 groups and the three panels.
            ntbj4_5.DataBindings.Add(b_4_Sixth)

            '3_4 binding----------------------------------------------------------------
            Dim b_I3_4_2_3_Details As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_3_Details")
            ' Like the two boxes at the top, the details fields are plain strings with no currency
            ' handlers. Their names pair them with the I3_4_2_3 and I3_4_3_2 amount groups below.
            txtI3_4_2_3_Details.DataBindings.Add(b_I3_4_2_3_Details)
            ' The I3_4_3_2 details binding mirrors the line above: a plain Text binding to
            ' txtI3_4_3_2_Details with no handlers. Neither details box has a row suffix, so each
            ' holds one string for the whole section rather than one per row.
            Dim b_I3_4_3_2_Details As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_3_2_Details")
            ' These are the last plain-text bindings. Every Text binding after this point carries
            ' the currency handlers.
            txtI3_4_3_2_Details.DataBindings.Add(b_I3_4_3_2_Details)

            '3_4_1 first
            Dim b_I3_4_1_First As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_1_First")
            ' The 3_4 groups are bound group by group, each running through its six row words
            ' before the next group starts. The row blocks above work the other way, going row by
            ' row across all 14 members.
            AddHandler b_I3_4_1_First.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_1_First.Format, AddressOf DoubleToCurrencyString
            ' I3_4_First, bound to the ntbj4 boxes, and I3_4_1_First here are different data
            ' members and must stay apart. The 3_4 boxes use the prefix ntbI3_4_ with the full sub
            ' number and the same _0 to _5 row suffix, so I3_4_1_Third binds ntbI3_4_1_2. There
            ' are nine groups of six boxes each, 54 in all: 3_4_1, 3_4_2_1 to 3_4_2_4, 3_4_3_1 to
            ' 3_4_3_3 and 3_4_4.
            ntbI3_4_1_0.DataBindings.Add(b_I3_4_1_First)
            '3_4_1 second
            Dim b_I3_4_1_Second As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_1_Second")
            AddHandler b_I3_4_1_Second.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_1_Second.Format, AddressOf DoubleToCurrencyString
            ' I3_4_1_Second binds ntbI3_4_1_1. The suffix is one less than the row word's
            ' position, just as in the ntbj boxes.
            ntbI3_4_1_1.DataBindings.Add(b_I3_4_1_Second)
            '3_4_1 third
            Dim b_I3_4_1_Third As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_1_Third")
            AddHandler b_I3_4_1_Third.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_1_Third.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_1_2.DataBindings.Add(b_I3_4_1_Third)
            '3_4_1 fourth
            Dim b_I3_4_1_Fourth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_1_Fourth")
            AddHandler b_I3_4_1_Fourth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_1_Fourth.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_1_3.DataBindings.Add(b_I3_4_1_Fourth)
            '3_4_1 fifth
            Dim b_I3_4_1_Fifth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_1_Fifth")
            AddHandler b_I3_4_1_Fifth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_1_Fifth.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_1_4.DataBindings.Add(b_I3_4_1_Fifth)
            '3_4_1 sixth
            Dim b_I3_4_1_Sixth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_1_Sixth")
            AddHandler b_I3_4_1_Sixth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_1_Sixth.Format, AddressOf DoubleToCurrencyString
            ' This ends group 3_4_1 with six bindings, leaving 48 of the 54 3_4 bindings still to
            ' add.
            ntbI3_4_1_5.DataBindings.Add(b_I3_4_1_Sixth)

            '3_4_2 Taxable output as per his first option but not covered under the first half of section 3
            '3_4_2 Taxable output as per his first option but not covered under the first half of section 3 /3_4_2_1 4b
            '3_4_2_1 first
            Dim b_I3_4_2_1_First As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_1_First")
            ' 3_4_2 holds four groups, 3_4_2_1 to 3_4_2_4, each with one data member and one box
            ' per row.
            AddHandler b_I3_4_2_1_First.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_1_First.Format, AddressOf DoubleToCurrencyString
            ' In the four-part names, I3_4_2_1_First binds ntbI3_4_2_1_0. In every 3_4 binding
            ' here, the trailing digit of the box name is the row index and the digits before it
            ' repeat the data member's sub number.
            ntbI3_4_2_1_0.DataBindings.Add(b_I3_4_2_1_First)
            '3_4_2_1 second
            Dim b_I3_4_2_1_Second As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_1_Second")
            AddHandler b_I3_4_2_1_Second.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_1_Second.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_2_1_1.DataBindings.Add(b_I3_4_2_1_Second)
            '3_4_2_1 third
            Dim b_I3_4_2_1_Third As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_1_Third")
            AddHandler b_I3_4_2_1_Third.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_1_Third.Format, AddressOf DoubleToCurrencyString
            ' The 3_4 bindings use the same three-argument Binding constructor as the rows, with
            ' Text as the property and no formatting flag. Only the two handlers decide what these
            ' boxes show and store.
            ntbI3_4_2_1_2.DataBindings.Add(b_I3_4_2_1_Third)
            '3_4_2_1 fourth
            Dim b_I3_4_2_1_Fourth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_1_Fourth")
            AddHandler b_I3_4_2_1_Fourth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_1_Fourth.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_2_1_3.DataBindings.Add(b_I3_4_2_1_Fourth)
            '3_4_2_1 fifth
            Dim b_I3_4_2_1_Fifth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_1_Fifth")
            AddHandler b_I3_4_2_1_Fifth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_1_Fifth.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_2_1_4.DataBindings.Add(b_I3_4_2_1_Fifth)
            '3_4_2_1 sixth
            Dim b_I3_4_2_1_Sixth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_1_Sixth")
            AddHandler b_I3_4_2_1_Sixth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_1_Sixth.Format, AddressOf DoubleToCurrencyString
            ' Group 3_4_2_1 is complete after this Add. 3_4_2_2 starts the same six-box pattern
            ' with its own members.
            ntbI3_4_2_1_5.DataBindings.Add(b_I3_4_2_1_Sixth)

            '3_4_2_2 5b
            '3_4_2_2 first
            Dim b_I3_4_2_2_First As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_2_First")
            AddHandler b_I3_4_2_2_First.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_2_First.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_2_2_0.DataBindings.Add(b_I3_4_2_2_First)
            '3_4_2_2 second
            Dim b_I3_4_2_2_Second As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_2_Second")
            AddHandler b_I3_4_2_2_Second.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_2_Second.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_2_2_1.DataBindings.Add(b_I3_4_2_2_Second)
            '3_4_2_2 third
            Dim b_I3_4_2_2_Third As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_2_Third")
            AddHandler b_I3_4_2_2_Third.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_2_Third.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_2_2_2.DataBindings.Add(b_I3_4_2_2_Third)
            '3_4_2_2 fourth
            Dim b_I3_4_2_2_Fourth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_2_Fourth")
            AddHandler b_I3_4_2_2_Fourth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_2_Fourth.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_2_2_3.DataBindings.Add(b_I3_4_2_2_Fourth)
            '3_4_2_2 fifth
            Dim b_I3_4_2_2_Fifth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_2_Fifth")
            AddHandler b_I3_4_2_2_Fifth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_2_Fifth.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_2_2_4.DataBindings.Add(b_I3_4_2_2_Fifth)
            '3_4_2_2 sixth
            Dim b_I3_4_2_2_Sixth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_2_Sixth")
            AddHandler b_I3_4_2_2_Sixth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_2_Sixth.Format, AddressOf DoubleToCurrencyString
            ' Twelve bindings now cover 3_4_2, halfway through its four groups.
            ntbI3_4_2_2_5.DataBindings.Add(b_I3_4_2_2_Sixth)

            '3_4_2_3 bind
            '3_4_2_3 first
            Dim b_I3_4_2_3_First As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_3_First")
            AddHandler b_I3_4_2_3_First.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_3_First.Format, AddressOf DoubleToCurrencyString
            ' 3_4_2_3 is the group whose name matches txtI3_4_2_3_Details, which is bound as plain
            ' text above. The six amounts here and that single string are separate members, and
            ' this method does not link them.
            ntbI3_4_2_3_0.DataBindings.Add(b_I3_4_2_3_First)
            '3_4_2_3 second
            Dim b_I3_4_2_3_Second As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_3_Second")
            AddHandler b_I3_4_2_3_Second.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_3_Second.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_2_3_1.DataBindings.Add(b_I3_4_2_3_Second)
            '3_4_2_3 third
            Dim b_I3_4_2_3_Third As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_3_Third")
            AddHandler b_I3_4_2_3_Third.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_3_Third.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_2_3_2.DataBindings.Add(b_I3_4_2_3_Third)
            '3_4_2_3 fourth
            Dim b_I3_4_2_3_Fourth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_3_Fourth")
            AddHandler b_I3_4_2_3_Fourth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_3_Fourth.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_2_3_3.DataBindings.Add(b_I3_4_2_3_Fourth)
            '3_4_2_3 fifth
            Dim b_I3_4_2_3_Fifth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_3_Fifth")
            AddHandler b_I3_4_2_3_Fifth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_3_Fifth.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_2_3_4.DataBindings.Add(b_I3_4_2_3_Fifth)
            '3_4_2_3 sixth
            Dim b_I3_4_2_3_Sixth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_3_Sixth")
            AddHandler b_I3_4_2_3_Sixth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_3_Sixth.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_2_3_5.DataBindings.Add(b_I3_4_2_3_Sixth)
            '3_4_2_4
            Dim b_I3_4_2_4_First As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_4_First")
            AddHandler b_I3_4_2_4_First.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_4_First.Format, AddressOf DoubleToCurrencyString
            ' 3_4_2_4 is the last of the four 3_4_2 groups. After its six bindings, 3_4_2 holds 24
            ' boxes.
            ntbI3_4_2_4_0.DataBindings.Add(b_I3_4_2_4_First)
            '3_4_2_4 second
            Dim b_I3_4_2_4_Second As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_4_Second")
            AddHandler b_I3_4_2_4_Second.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_4_Second.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_2_4_1.DataBindings.Add(b_I3_4_2_4_Second)
            '3_4_2_4 third
            Dim b_I3_4_2_4_Third As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_4_Third")
            AddHandler b_I3_4_2_4_Third.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_4_Third.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_2_4_2.DataBindings.Add(b_I3_4_2_4_Third)
            '3_4_2_4 fourth
            Dim b_I3_4_2_4_Fourth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_4_Fourth")
            AddHandler b_I3_4_2_4_Fourth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_4_Fourth.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_2_4_3.DataBindings.Add(b_I3_4_2_4_Fourth)
            '3_4_2_4 fifth
            Dim b_I3_4_2_4_Fifth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_4_Fifth")
            AddHandler b_I3_4_2_4_Fifth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_4_Fifth.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_2_4_4.DataBindings.Add(b_I3_4_2_4_Fifth)
            '3_4_2_4 sixth
            Dim b_I3_4_2_4_Sixth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_2_4_Sixth")
            AddHandler b_I3_4_2_4_Sixth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_2_4_Sixth.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_2_4_5.DataBindings.Add(b_I3_4_2_4_Sixth)
            '3_4_3_1
            Dim b_I3_4_3_1_First As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_3_1_First")
            ' 3_4_3 holds three groups, 3_4_3_1 to 3_4_3_3, laid out like the 3_4_2 groups above.
            AddHandler b_I3_4_3_1_First.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_3_1_First.Format, AddressOf DoubleToCurrencyString
            ' With 3_4_1 and the four 3_4_2 groups done, 30 of the 54 3_4 bindings exist. This Add
            ' starts the remaining 18.
            ntbI3_4_3_1_0.DataBindings.Add(b_I3_4_3_1_First)
            '3_4_3_1 second
            Dim b_I3_4_3_1_Second As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_3_1_Second")
            AddHandler b_I3_4_3_1_Second.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_3_1_Second.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_3_1_1.DataBindings.Add(b_I3_4_3_1_Second)
            '3_4_3_1 third
            Dim b_I3_4_3_1_Third As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_3_1_Third")
            AddHandler b_I3_4_3_1_Third.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_3_1_Third.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_3_1_2.DataBindings.Add(b_I3_4_3_1_Third)
            '3_4_3_1 fourth
            Dim b_I3_4_3_1_Fourth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_3_1_Fourth")
            AddHandler b_I3_4_3_1_Fourth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_3_1_Fourth.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_3_1_3.DataBindings.Add(b_I3_4_3_1_Fourth)
            '3_4_3_1 fifth
            Dim b_I3_4_3_1_Fifth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_3_1_Fifth")
            AddHandler b_I3_4_3_1_Fifth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_3_1_Fifth.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_3_1_4.DataBindings.Add(b_I3_4_3_1_Fifth)
            '3_4_3_1 sixth
            Dim b_I3_4_3_1_Sixth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_3_1_Sixth")
            AddHandler b_I3_4_3_1_Sixth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_3_1_Sixth.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_3_1_5.DataBindings.Add(b_I3_4_3_1_Sixth)
            '3_4_3_2
            Dim b_I3_4_3_2_First As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_3_2_First")
            AddHandler b_I3_4_3_2_First.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_3_2_First.Format, AddressOf DoubleToCurrencyString
            ' 3_4_3_2 pairs with txtI3_4_3_2_Details by name only, just as 3_4_2_3 pairs with its
            ' details box.
            ntbI3_4_3_2_0.DataBindings.Add(b_I3_4_3_2_First)
            '3_4_3_2 second
            Dim b_I3_4_3_2_Second As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_3_2_Second")
            AddHandler b_I3_4_3_2_Second.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_3_2_Second.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_3_2_1.DataBindings.Add(b_I3_4_3_2_Second)
            '3_4_3_2 third
            Dim b_I3_4_3_2_Third As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_3_2_Third")
            AddHandler b_I3_4_3_2_Third.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_3_2_Third.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_3_2_2.DataBindings.Add(b_I3_4_3_2_Third)
            '3_4_3_2 fourth
            Dim b_I3_4_3_2_Fourth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_3_2_Fourth")
            AddHandler b_I3_4_3_2_Fourth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_3_2_Fourth.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_3_2_3.DataBindings.Add(b_I3_4_3_2_Fourth)
            '3_4_3_2 fifth
            Dim b_I3_4_3_2_Fifth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_3_2_Fifth")
            AddHandler b_I3_4_3_2_Fifth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_3_2_Fifth.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_3_2_4.DataBindings.Add(b_I3_4_3_2_Fifth)
            '3_4_3_2 sixth
            Dim b_I3_4_3_2_Sixth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_3_2_Sixth")
            AddHandler b_I3_4_3_2_Sixth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_3_2_Sixth.Format, AddressOf DoubleToCurrencyString
            ' 3_4_3_2 ends here. One 3_4_3 group remains.
            ntbI3_4_3_2_5.DataBindings.Add(b_I3_4_3_2_Sixth)

            '3_4_3_3
            Dim b_I3_4_3_3_First As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_3_3_First")
            AddHandler b_I3_4_3_3_First.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_3_3_First.Format, AddressOf DoubleToCurrencyString
            ' 3_4_3_3 completes 3_4_3 with the six boxes ntbI3_4_3_3_0 to ntbI3_4_3_3_5, bringing
            ' 3_4_3 to 18 boxes.
            ntbI3_4_3_3_0.DataBindings.Add(b_I3_4_3_3_First)
            '3_4_3_3 second
            Dim b_I3_4_3_3_Second As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_3_3_Second")
            AddHandler b_I3_4_3_3_Second.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_3_3_Second.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_3_3_1.DataBindings.Add(b_I3_4_3_3_Second)
            '3_4_3_3 third
            Dim b_I3_4_3_3_Third As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_3_3_Third")
            AddHandler b_I3_4_3_3_Third.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_3_3_Third.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_3_3_2.DataBindings.Add(b_I3_4_3_3_Third)
            '3_4_3_3 fourth
            Dim b_I3_4_3_3_Fourth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_3_3_Fourth")
            AddHandler b_I3_4_3_3_Fourth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_3_3_Fourth.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_3_3_3.DataBindings.Add(b_I3_4_3_3_Fourth)
            '3_4_3_3 fifth
            Dim b_I3_4_3_3_Fifth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_3_3_Fifth")
            AddHandler b_I3_4_3_3_Fifth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_3_3_Fifth.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_3_3_4.DataBindings.Add(b_I3_4_3_3_Fifth)
            '3_4_3_3 sixth
            Dim b_I3_4_3_3_Sixth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_3_3_Sixth")
            AddHandler b_I3_4_3_3_Sixth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_3_3_Sixth.Format, AddressOf DoubleToCurrencyString
            ' After this Add, 48 of the 54 3_4 bindings exist. Only the six for 3_4_4 follow.
            ntbI3_4_3_3_5.DataBindings.Add(b_I3_4_3_3_Sixth)
            '3_4_4 i.e. 7
            Dim b_I3_4_4_First As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_4_First")
            ' 3_4_4 is the last group bound to PartI33BindSrc; only the panel visibility bindings
            ' follow.
            AddHandler b_I3_4_4_First.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_4_First.Format, AddressOf DoubleToCurrencyString
            ' 3_4_4 has no third-level number, so its boxes are ntbI3_4_4_0 to ntbI3_4_4_5, the
            ' same shape as those of 3_4_1.
            ntbI3_4_4_0.DataBindings.Add(b_I3_4_4_First)
            '3_4_4 second
            Dim b_I3_4_4_Second As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_4_Second")
            AddHandler b_I3_4_4_Second.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_4_Second.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_4_1.DataBindings.Add(b_I3_4_4_Second)
            '3_4_4 third
            Dim b_I3_4_4_Third As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_4_Third")
            AddHandler b_I3_4_4_Third.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_4_Third.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_4_2.DataBindings.Add(b_I3_4_4_Third)
            '3_4_4 fourth
            Dim b_I3_4_4_Fourth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_4_Fourth")
            AddHandler b_I3_4_4_Fourth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_4_Fourth.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_4_3.DataBindings.Add(b_I3_4_4_Fourth)
            '3_4_4 fifth
            Dim b_I3_4_4_Fifth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_4_Fifth")
            AddHandler b_I3_4_4_Fifth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_4_Fifth.Format, AddressOf DoubleToCurrencyString
            ntbI3_4_4_4.DataBindings.Add(b_I3_4_4_Fifth)
            '3_4_4 sixth
            Dim b_I3_4_4_Sixth As New System.Windows.Forms.Binding("Text", PartI33BindSrc, "I3_4_4_Sixth")
            AddHandler b_I3_4_4_Sixth.Parse, AddressOf CurrencyStringToDouble
            AddHandler b_I3_4_4_Sixth.Format, AddressOf DoubleToCurrencyString
            ' This is the 138th amount binding (84 + 54) and the last Text binding. An exception
            ' anywhere before this point leaves all three panels with no Visible binding.
            ntbI3_4_4_5.DataBindings.Add(b_I3_4_4_Sixth)

            ' The panel bindings read from ReturnBindSrc, not PartI33BindSrc, so they follow the
            ' return's current item rather than the section row. Visible is a Boolean property, so
            ' PartI_OldVisible and PartI_NewVisible must give values that convert to Boolean.
            ' Nothing here keeps the old and new flags exclusive; each panel shows or hides only
            ' by what the source reports for its own flag.
            Dim b_TableLayoutPanelIChild1_vis As New System.Windows.Forms.Binding("Visible", ReturnBindSrc, "PartI_OldVisible")
            ' TableLayoutPanelIChild1 is the only panel that follows PartI_OldVisible. The source
            ' pushes Visible to the panel whenever the return's current item changes, so a Visible
            ' value set in code on this panel can be overwritten at that point.
            TableLayoutPanelIChild1.DataBindings.Add(b_TableLayoutPanelIChild1_vis)
            ' TableLayoutPanelIChild2 and TableLayoutPanelIChild2Second both follow
            ' PartI_NewVisible. They show and hide together as long as only these bindings set
            ' their Visible.
            Dim b_TableLayoutPanelIChild2_vis As New System.Windows.Forms.Binding("Visible", ReturnBindSrc, "PartI_NewVisible")
            ' Each binding reads only its own member. If the source reports true for both flags,
            ' TableLayoutPanelIChild1 and both IChild2 panels show; if it reports false for both,
            ' all three hide.
            TableLayoutPanelIChild2.DataBindings.Add(b_TableLayoutPanelIChild2_vis)
            ' A Binding object can belong to only one control's collection. The second panel
            ' therefore gets its own Binding to the same member instead of reusing the one above.
            Dim b_TableLayoutPanelIChild2Second_vis As New System.Windows.Forms.Binding("Visible", ReturnBindSrc, "PartI_NewVisible")
            ' This is the last Add in the Try, so getting past this line means all 145 bindings
            ' were added. The Catch runs only if one of them, or a Binding constructor before it,
            ' threw.
            TableLayoutPanelIChild2Second.DataBindings.Add(b_TableLayoutPanelIChild2Second_vis)
        Catch ex As Exception
            ' The exception is shown, not rethrown, so the form keeps loading with whatever
            ' bindings were added before the failure. Only under a debugger does the box carry the
            ' stack trace.
            If System.Diagnostics.Debugger.IsAttached Then
                ' {0} is the line break, {1} the title text, {2} the message and {3} the stack
                ' trace. The box thus reads "Add I33 Binding : ", then "Err: " plus the message on
                ' the next line, then "Stack: " plus the trace. The OK or Cancel result is not
                ' read; either button only closes the box.
                System.Windows.Forms.MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Add I33 Binding ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Outside the debugger the text is "I33 SetValues " followed directly by
                ' ex.Message. That prefix, not the method name, is what a user's report will
                ' carry.
                System.Windows.Forms.MessageBox.Show("I33 SetValues " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
    End Sub

End Class

' Wires the Part C controls of the return form to their data. A grid gets the challan list binding
' source, and a set of text boxes each get a two-way "Text" binding to one named member of
' PartCBindSrc. AddCBinding does all of this in one pass: a three-by-six block of entries, its
' three totals, and two further six-entry groups with their own totals, 35 text bindings in all.
' Every binding routes values through the same pair of handlers on its Parse and Format events, so
' edits in a box flow back to PartCBindSrc and source values are run through Format before
' display. The method returns True on success, or False after showing a message if anything
' throws.
Imports Microsoft.Reporting.WinForms
Imports System.Globalization.CultureInfo
Imports System.Diagnostics.Debug
Partial Public Class frmST3Return
    Inherits System.Windows.Forms.Form
    Implements IST3Form
    'this is partial class of full form specific to Part C related functions
#Region "Part C Elements"


#Region "Part C Grid events"

#End Region
#Region "Part C TextBoxes"
#End Region
#Region "Part C Scroll buttons"


#End Region
#Region "Part C private functions"
    'add databindings to Part C elements
    Private Function AddCBinding() As Boolean
        ' Must run only once per form instance. A control's DataBindings collection rejects a
        ' second binding to the same "Text" property with an ArgumentException, so a repeat call
        ' would fall into the Catch and return False. Bindings added before a failure stay in
        ' place; nothing is rolled back.
        Try
            ' The grid takes its rows straight from CChallanListBindSrc. Because it is set first,
            ' an error here leaves no text boxes bound.
            Me.dgvC4Challans.DataSource = Me.CChallanListBindSrc
            ' One local is reused for every binding, but each assignment below creates a fresh
            ' Binding object. A single Binding can belong to only one control's collection.
            Dim aBinding As Binding
            ' The box-name suffix is a zero-based column index matching the ordinal in the member
            ' name: "First" goes to suffix 0 and "Sixth" to suffix 5, so "C2_Fourth" is shown in
            ' ntbC2_3. Changing one side of this pairing without the other would put a value in
            ' the wrong box.
            aBinding = New Binding("Text", Me.PartCBindSrc, "C1_First")
            ' Parse fires when the box's text is pushed back into PartCBindSrc, so the handler's
            ' result is what gets stored in the member.
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            ' Format fires when the member's value is pulled into the box, on load and whenever
            ' the current item or the value changes.
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            ' Adding the binding to the control is what makes it live; until this line the
            ' handlers above are attached but never invoked.
            Me.ntbC1_0.DataBindings.Add(aBinding)

            ' The same three steps repeat for every box: create the binding, attach Parse and
            ' Format, then add it. Leaving out either handler would make that one box convert
            ' differently from all the others.
            aBinding = New Binding("Text", Me.PartCBindSrc, "C2_First")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC2_0.DataBindings.Add(aBinding)

            aBinding = New Binding("Text", Me.PartCBindSrc, "C3_First")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC3_0.DataBindings.Add(aBinding)

            '=======================================
            aBinding = New Binding("Text", Me.PartCBindSrc, "C1_Second")
            ' This starts the second column of the block, with the same three rows as above and
            ' the same handler pair.
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC1_1.DataBindings.Add(aBinding)

            aBinding = New Binding("Text", Me.PartCBindSrc, "C2_Second")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC2_1.DataBindings.Add(aBinding)

            aBinding = New Binding("Text", Me.PartCBindSrc, "C3_Second")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC3_1.DataBindings.Add(aBinding)

            '=============================================================================

            aBinding = New Binding("Text", Me.PartCBindSrc, "C1_Third")
            ' Each group of three follows the C1, C2, C3 row order, so box ntbCr_c always shows
            ' member Cr of column c+1.
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC1_2.DataBindings.Add(aBinding)

            aBinding = New Binding("Text", Me.PartCBindSrc, "C2_Third")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC2_2.DataBindings.Add(aBinding)

            aBinding = New Binding("Text", Me.PartCBindSrc, "C3_Third")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC3_2.DataBindings.Add(aBinding)

            '=============================================================================

            aBinding = New Binding("Text", Me.PartCBindSrc, "C1_Fourth")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC1_3.DataBindings.Add(aBinding)

            aBinding = New Binding("Text", Me.PartCBindSrc, "C2_Fourth")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC2_3.DataBindings.Add(aBinding)

            aBinding = New Binding("Text", Me.PartCBindSrc, "C3_Fourth")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC3_3.DataBindings.Add(aBinding)

            '==================================================================================================

            aBinding = New Binding("Text", Me.PartCBindSrc, "C1_Fifth")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC1_4.DataBindings.Add(aBinding)

            aBinding = New Binding("Text", Me.PartCBindSrc, "C2_Fifth")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC2_4.DataBindings.Add(aBinding)

            aBinding = New Binding("Text", Me.PartCBindSrc, "C3_Fifth")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC3_4.DataBindings.Add(aBinding)


            '=================================================================================================

            aBinding = New Binding("Text", Me.PartCBindSrc, "C1_Sixth")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC1_5.DataBindings.Add(aBinding)

            aBinding = New Binding("Text", Me.PartCBindSrc, "C2_Sixth")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC2_5.DataBindings.Add(aBinding)

            aBinding = New Binding("Text", Me.PartCBindSrc, "C3_Sixth")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC3_5.DataBindings.Add(aBinding)

            '========================================== total rows' textboxes

            aBinding = New Binding("Text", Me.PartCBindSrc, "C1_Total")
            ' The block's totals are bound like any entry. Whatever the source holds in C1_Total
            ' through C3_Total is displayed, and text changed in these boxes is parsed back into
            ' those members.
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC1_Total.DataBindings.Add(aBinding)

            aBinding = New Binding("Text", Me.PartCBindSrc, "C2_Total")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC2_Total.DataBindings.Add(aBinding)

            aBinding = New Binding("Text", Me.PartCBindSrc, "C3_Total")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC3_Total.DataBindings.Add(aBinding)


            '=================================================================================
            '================ Ct-1 part C1. ==================================================
            '=================================================================================

            aBinding = New Binding("Text", Me.PartCBindSrc, "C1_1_First")
            ' Member names in this group add a second index, C1_1_First through C1_1_Sixth. They
            ' map to boxes ntbC1_1_0 through ntbC1_1_5 by the same zero-based rule.
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC1_1_0.DataBindings.Add(aBinding)

            aBinding = New Binding("Text", Me.PartCBindSrc, "C1_1_Second")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC1_1_1.DataBindings.Add(aBinding)

            aBinding = New Binding("Text", Me.PartCBindSrc, "C1_1_Third")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC1_1_2.DataBindings.Add(aBinding)

            aBinding = New Binding("Text", Me.PartCBindSrc, "C1_1_Fourth")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC1_1_3.DataBindings.Add(aBinding)

            aBinding = New Binding("Text", Me.PartCBindSrc, "C1_1_Fifth")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC1_1_4.DataBindings.Add(aBinding)

            aBinding = New Binding("Text", Me.PartCBindSrc, "C1_1_Sixth")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC1_1_5.DataBindings.Add(aBinding)


            ' This group's total box ends in lower-case "total", unlike the block totals above.
            ' The member it binds to is still C1_1_Total.
            aBinding = New Binding("Text", Me.PartCBindSrc, "C1_1_Total")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC1_1_total.DataBindings.Add(aBinding)

            '=================================================================================
            '================ Ct-1 part C2. ==================================================
            '=================================================================================
            aBinding = New Binding("Text", Me.PartCBindSrc, "C1_2_First")
            ' This group has the same seven-binding shape as the one above, against the C1_2
            ' members, ending with ntbC1_2_total.
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC1_2_0.DataBindings.Add(aBinding)

            aBinding = New Binding("Text", Me.PartCBindSrc, "C1_2_Second")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC1_2_1.DataBindings.Add(aBinding)

            aBinding = New Binding("Text", Me.PartCBindSrc, "C1_2_Third")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC1_2_2.DataBindings.Add(aBinding)

            aBinding = New Binding("Text", Me.PartCBindSrc, "C1_2_Fourth")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC1_2_3.DataBindings.Add(aBinding)

            aBinding = New Binding("Text", Me.PartCBindSrc, "C1_2_Fifth")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC1_2_4.DataBindings.Add(aBinding)

            aBinding = New Binding("Text", Me.PartCBindSrc, "C1_2_Sixth")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC1_2_5.DataBindings.Add(aBinding)


            aBinding = New Binding("Text", Me.PartCBindSrc, "C1_2_Total")
            AddHandler aBinding.Parse, AddressOf CurrencyStringToDouble
            AddHandler aBinding.Format, AddressOf DoubleToCurrencyString
            Me.ntbC1_2_total.DataBindings.Add(aBinding)

            ' Reached only when every binding above was added without an exception.
            Return True
        Catch ex As Exception
            ' With a debugger attached, the dialog carries the message and the stack trace;
            ' otherwise only the message is shown. Neither branch reads which button the user
            ' pressed.
            If Debugger.IsAttached Then
                ' Argument 0 is the line break, so the text reads "Add C Binding : ", then a new
                ' line with "Err: " and the message, then a new line with "Stack: " and the trace.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "Add C Binding ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' The short form prefixes the exception message with a fixed label and offers a
                ' single OK button.
                MessageBox.Show("C SetValues " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returning False lets the caller tell that setup failed. Any controls already bound
            ' before the exception keep their bindings.
            Return False
        Finally

        End Try
    End Function
#End Region
#End Region
End Class

' Turns numeric fields of the class into arrays of period-tagged items for four amount groups,
' read from the B2_5, B2_6, B2_7 and B2_8 fields. Each method checks m_ReturnUnitPeriod: Monthly
' yields six period items plus a Total item, and any other value yields two period items plus a
' Total item. Amounts are written as whole-number text. The methods only read shared fields and
' write none, so the order in which they are called does not change their results. On an exception
' each one shows a message box and returns the items built so far.
Partial Public Class clsPartB2

    ''' <summary>
    ''' Builds the B2_5 items. In the Monthly case the result has seven items: AprOct, MayNov,
    ''' JunDec, JulJan, AugFeb and SepMar from B2_5_First through B2_5_Sixth, then the Total item
    ''' from B2_5_Total. Otherwise it has three items. The Total value is read from its own field
    ''' and is not summed here, so it matches the period values only if whatever sets B2_5_Total
    ''' keeps it so.
    ''' </summary>
    Friend Function V6_getNonTaxableTerritoryAmounts() As V6.T_GENERAL_DATA_PAYABLE()
        ' The list is declared outside the Try so the Catch block can still return the items added
        ' before a failure.
        Dim arrData As New List(Of V6.T_GENERAL_DATA_PAYABLE)
        Try
            ' One variable is reused for every item, but each step assigns a fresh New object
            ' before filling it. Dropping a New would make the next With block overwrite an item
            ' already added, and the list would hold the same object more than once.
            Dim dataitem As V6.T_GENERAL_DATA_PAYABLE = Nothing

            ' Only the Monthly value is tested; every other enReturnUnitPeriod value falls to the
            ' three-item layout in the Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    ' Each period item sets Duration with DurationSpecified True and
                    ' DescriptionSpecified False, so exactly one of the two flags is True; the
                    ' Total item reverses this pairing.
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    ' Format "F0" gives fixed-point text with no decimal part and no group
                    ' separators, so an amount of 1234.4 becomes "1234" and a negative amount
                    ' keeps its minus sign.
                    .Value = B2_5_First.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.MayNov : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_5_Second.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JunDec : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_5_Third.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_5_Fourth.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AugFeb : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_5_Fifth.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.SepMar : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_5_Sixth.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    ' The Total item leaves Duration unassigned and marks it not specified. Its
                    ' meaning comes only from Description, so the flags alone tell it apart from
                    ' the period items.
                    .DurationSpecified = False
                    ' Description Total is added last in both layouts, after all the period items.
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total : .DescriptionSpecified = True
                    .Value = B2_5_Total.ToString("F0")
                End With
                arrData.Add(dataitem)
            Else
                ' The non-Monthly layout starts with the same AprOct tag and the same First field
                ' as the Monthly layout.
                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_5_First.ToString("F0")
                End With
                arrData.Add(dataitem)

                ' Here B2_5_Second is tagged JulJan, whereas in the Monthly layout JulJan holds
                ' B2_5_Fourth. MayNov, JunDec, AugFeb and SepMar never appear in this layout, and
                ' the Third to Sixth fields are not read at all.
                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_5_Second.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total : .DescriptionSpecified = True
                    .Value = B2_5_Total.ToString("F0")
                End With
                arrData.Add(dataitem)
            End If

            ' ToArray copies the list into a new array, so the caller gets 7 or 3 items in the
            ' order they were added, ending with Total.
            Return arrData.ToArray
        Catch ex As Exception
            Dim msg As String
            ' With a debugger attached, the dialog shows the method label, the message and the
            ' stack trace, with OK and Cancel buttons and an error icon. Without one, it shows
            ' only the label and the message, with an OK button and an information icon. The
            ' button pressed is not read, so every choice leads to the same return.
            If Debugger.IsAttached Then
                ' In the format string {0} is the line break, {1} the label, {2} the message and
                ' {3} the stack trace, so "Err:" and "Stack:" each start their own line after the
                ' label line.
                msg = String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getNonTaxableTerritoryAmounts ",
                                    ex.Message, ex.StackTrace)
                Windows.Forms.MessageBox.Show(msg, "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OKCancel, Windows.Forms.MessageBoxIcon.Error)
            Else
                ' The label ends in a space, so + joins it to ex.Message as one readable line.
                Windows.Forms.MessageBox.Show("V6.getNonTaxableTerritoryAmounts " + ex.Message, "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Asterisk)
            End If
            ' MessageBox.Show blocks until the dialog closes. The array returned after that holds
            ' only the items added before the exception, anywhere from none to the full set; a
            ' complete array is one whose last item is the Total.
            Return arrData.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the B2_6 items with the same layouts and tags as the B2_5 method. When Monthly, it
    ''' returns seven items from B2_6_First through B2_6_Sixth plus B2_6_Total; otherwise it returns
    ''' three items from B2_6_First, B2_6_Second and B2_6_Total.
    ''' </summary>
    Friend Function V6_getOtherThanImportNonTaxable() As V6.T_GENERAL_DATA_PAYABLE()
        Dim arrData As New List(Of V6.T_GENERAL_DATA_PAYABLE)
        Try
            Dim dataitem As V6.T_GENERAL_DATA_PAYABLE = Nothing

            ' The branch decides both the item count and which fields are read, so a wrong
            ' m_ReturnUnitPeriod changes the output shape rather than just its values.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_6_First.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.MayNov : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_6_Second.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JunDec : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_6_Third.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_6_Fourth.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AugFeb : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_6_Fifth.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.SepMar : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_6_Sixth.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total : .DescriptionSpecified = True
                    ' The Total item is read straight from B2_6_Total rather than summed from the
                    ' six values above it.
                    .Value = B2_6_Total.ToString("F0")
                End With
                arrData.Add(dataitem)
            Else
                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_6_First.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    ' As in the B2_5 method, B2_6_Second feeds the JulJan tag in this layout, so
                    ' the two period items hold the first and second fields rather than the first
                    ' and fourth.
                    .Value = B2_6_Second.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total : .DescriptionSpecified = True
                    .Value = B2_6_Total.ToString("F0")
                End With
                arrData.Add(dataitem)
            End If

            Return arrData.ToArray
        Catch ex As Exception
            Dim msg As String
            If Debugger.IsAttached Then
                ' The label names the method in the dialog, because the dialog text is otherwise
                ' built the same way in all four methods.
                msg = String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getOtherThanImportNonTaxable ",
                                    ex.Message, ex.StackTrace)
                Windows.Forms.MessageBox.Show(msg, "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OKCancel, Windows.Forms.MessageBoxIcon.Error)
            Else
                Windows.Forms.MessageBox.Show("V6.getOtherThanImportNonTaxable " + ex.Message, "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Asterisk)
            End If
            ' The partial list is returned as an array here too, possibly empty if the first item
            ' failed.
            Return arrData.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the B2_7 items from B2_7_First through B2_7_Sixth and B2_7_Total, using the same
    ''' seven-item Monthly layout and three-item other layout as the methods above.
    ''' </summary>
    Friend Function V6_getAmountPayableUnderPartialRevCharge() As V6.T_GENERAL_DATA_PAYABLE()
        Dim arrData As New List(Of V6.T_GENERAL_DATA_PAYABLE)
        Try
            Dim dataitem As V6.T_GENERAL_DATA_PAYABLE = Nothing

            ' Only in Monthly mode are all six period fields read. In the other layout only First,
            ' Second and Total are read, so values left in B2_7_Third through B2_7_Sixth have no
            ' effect on the result.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_7_First.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.MayNov : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_7_Second.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JunDec : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_7_Third.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_7_Fourth.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AugFeb : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_7_Fifth.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.SepMar : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_7_Sixth.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total : .DescriptionSpecified = True
                    ' The Total value comes from B2_7_Total as stored; no arithmetic on the period
                    ' fields happens in this method.
                    .Value = B2_7_Total.ToString("F0")
                End With
                arrData.Add(dataitem)
            Else
                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_7_First.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_PAYABLEDuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    ' B2_7_Second goes under JulJan here, matching the two-item pattern of the
                    ' other methods.
                    .Value = B2_7_Second.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_PAYABLE
                With dataitem
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_PAYABLEDescription.Total : .DescriptionSpecified = True
                    .Value = B2_7_Total.ToString("F0")
                End With
                arrData.Add(dataitem)
            End If

            Return arrData.ToArray
        Catch ex As Exception
            Dim msg As String
            If Debugger.IsAttached Then
                msg = String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getAmountPayableUnderPartialRevCharge ",
                                    ex.Message, ex.StackTrace)
                Windows.Forms.MessageBox.Show(msg, "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OKCancel, Windows.Forms.MessageBoxIcon.Error)
            Else
                Windows.Forms.MessageBox.Show("V6.getAmountPayableUnderPartialRevCharge " + ex.Message, "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Asterisk)
            End If
            ' Whatever was added before the exception is returned once the dialog closes.
            Return arrData.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Follows the same two layouts for the B2_8 fields, but returns T_GENERAL_DATA_TWO items.
    ''' Their Duration and Description values come from the separate T_GENERAL_DATA_TWODuration and
    ''' T_GENERAL_DATA_TWODescription enums, so a tag change made in the other three methods does
    ''' not carry over here.
    ''' </summary>
    Friend Function V6_getGrossTaxableAmount() As V6.T_GENERAL_DATA_TWO()
        Dim arrData As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim dataitem As V6.T_GENERAL_DATA_TWO = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                dataitem = New V6.T_GENERAL_DATA_TWO
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    ' Amounts use the same "F0" whole-number text as the other groups.
                    .Value = B2_8_First.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_TWO
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_8_Second.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_TWO
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_8_Third.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_TWO
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_8_Fourth.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_TWO
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_8_Fifth.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_TWO
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_8_Sixth.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_TWO
                With dataitem
                    .DurationSpecified = False
                    ' The Total tag here is from the T_GENERAL_DATA_TWODescription enum, and
                    ' DurationSpecified stays False, as in the other Total items.
                    .Description = V6.T_GENERAL_DATA_TWODescription.Total : .DescriptionSpecified = True
                    .Value = B2_8_Total.ToString("F0")
                End With
                arrData.Add(dataitem)
            Else
                dataitem = New V6.T_GENERAL_DATA_TWO
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = B2_8_First.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_TWO
                With dataitem
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    ' As elsewhere, the second field maps to JulJan when the period is not
                    ' Monthly.
                    .Value = B2_8_Second.ToString("F0")
                End With
                arrData.Add(dataitem)

                dataitem = New V6.T_GENERAL_DATA_TWO
                With dataitem
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_TWODescription.Total : .DescriptionSpecified = True
                    .Value = B2_8_Total.ToString("F0")
                End With
                arrData.Add(dataitem)
            End If

            ' On success the array holds 7 items for Monthly or 3 otherwise, with Total last.
            Return arrData.ToArray
        Catch ex As Exception
            Dim msg As String
            If Debugger.IsAttached Then
                msg = String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getGrossTaxableAmount ",
                                    ex.Message, ex.StackTrace)
                Windows.Forms.MessageBox.Show(msg, "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OKCancel, Windows.Forms.MessageBoxIcon.Error)
            Else
                Windows.Forms.MessageBox.Show("V6.getGrossTaxableAmount " + ex.Message, "Dortaza easy to e-file ST3", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Asterisk)
            End If
            ' On failure the returned array may be shorter than 3 or 7 items, or empty.
            Return arrData.ToArray
        End Try
    End Function
End Class

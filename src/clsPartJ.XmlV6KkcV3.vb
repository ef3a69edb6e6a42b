' Builds the arrays of period/value records that two XML schema classes expect, one array per
' balance or credit line, from values already held by the class. V6_getKK_CESS_CENVATCRS fills all
' five arrays of a V6.KKCESSCENVATCRS itself. getServiceTaxDistributed_Ver3 fills an
' ST3V3.STCECENVATCRS by calling one getter per array, getOpeningBalance_Ver3 among them. In every
' array the number of entries and their Duration values depend on whether m_ReturnUnitPeriod is
' Monthly, and each value is written as a whole-number string. Errors inside the Try blocks are
' reported in a message box instead of reaching the caller, and the partly built result is still
' returned.
Imports System.Linq
Imports System.Collections.Generic
Imports Microsoft.VisualBasic
Partial Public Class clsPartJ

#Region "Variables"
#End Region

    ''' <summary>
    ''' Builds five arrays in a fixed order: J41_* for the opening balance, J42_* for input
    ''' services, J43_* for the distributed line, constant zeros for the not-distributed line, and
    ''' J44_* for closing balances. In Monthly mode the members First through Sixth map in order to
    ''' AprOct, MayNov, JunDec, JulJan, AugFeb and SepMar. In any other mode only First (AprOct) and
    ''' Second (JulJan) are emitted, so the Third to Sixth members are not read at all.
    ''' </summary>
    Friend Function V6_getKK_CESS_CENVATCRS() As V6.KKCESSCENVATCRS
        ' Created before the Try so it can be returned even when building fails; any array not yet
        ' assigned when an exception occurs is left unset on the returned object.
        Dim result As New V6.KKCESSCENVATCRS
        ' lst is replaced by a new list before each array so entries never leak between arrays;
        ' item is only a scratch reference, and a fresh instance is created for every entry.
        Dim lst As List(Of V6.T_GENERAL_DATA_TWO)
        Dim item As V6.T_GENERAL_DATA_TWO
        Try
            lst = New List(Of V6.T_GENERAL_DATA_TWO)
            With lst
                ' Any period value other than Monthly, not one particular alternative, takes the
                ' two-entry Else branch.
                If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                    item = New V6.T_GENERAL_DATA_TWO
                    ' "F0" writes the number with no decimal places, so a fractional value is
                    ' rounded, e.g. 1234.6 gives "1235" and 1234.4 gives "1234"; with no culture
                    ' passed, the current culture's number format applies.
                    item.Value = J41_First.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    ' Each entry sets its Duration flag to True and its Description flag to False,
                    ' so it is described only by its period and value.
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J41_Second.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J41_Third.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J41_Fourth.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J41_Fifth.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J41_Sixth.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                Else
                    ' Two entries only, e.g. J41_First = 100 and J41_Second = 250 give [AprOct
                    ' "100", JulJan "250"].
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J41_First.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J41_Second.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                End If
            End With
            ' ToArray copies the list into a new array, so assigning a new list to lst below
            ' leaves this field untouched.
            result.OPBALKKCESSCRS = lst.ToArray()

            ' Same layout as the block above, read from the J42_* members for the input-service
            ' array.
            lst = New List(Of V6.T_GENERAL_DATA_TWO)
            With lst
                If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J42_First.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J42_Second.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J42_Third.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J42_Fourth.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J42_Fifth.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J42_Sixth.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                Else
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J42_First.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J42_Second.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                End If
            End With
            result.INPUTSERVICEKKCESSCRS = lst.ToArray()

            ' Same layout again, read from the J43_* members for the distributed array.
            lst = New List(Of V6.T_GENERAL_DATA_TWO)
            With lst
                If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J43_First.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J43_Second.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J43_Third.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J43_Fourth.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J43_Fifth.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J43_Sixth.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                Else
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J43_First.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J43_Second.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                End If
            End With
            result.KKCESSDSTRBTDCRS = lst.ToArray()

            ' Every entry holds the literal "0" whatever the class state; only the count and the
            ' durations follow the period mode, giving six zeros when Monthly and two otherwise.
            lst = New List(Of V6.T_GENERAL_DATA_TWO)
            With lst
                If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = "0"
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = "0"
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = "0"
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = "0"
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = "0"
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = "0"
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                Else
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = "0"
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = "0"
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                End If
            End With
            result.KKCESSNODSTRBTDCRS = lst.ToArray()

            ' Same layout, read from the J44_* members for the closing-balance array.
            lst = New List(Of V6.T_GENERAL_DATA_TWO)
            With lst
                If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J44_First.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J44_Second.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J44_Third.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J44_Fourth.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J44_Fifth.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J44_Sixth.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                Else
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J44_First.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                    item = New V6.T_GENERAL_DATA_TWO
                    item.Value = J44_Second.ToString("F0")
                    item.Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    item.DurationSpecified = True
                    item.DescriptionSpecified = False
                    .Add(item)
                End If
            End With
            ' Reaching this assignment means all five arrays were set without error.
            result.KKCLOSINGBALANCES = lst.ToArray()
        Catch ex As Exception
            ' When a debugger is attached, the dialog adds the stack trace and offers OK and
            ' Cancel buttons, but the button pressed is ignored; both branches fall through to the
            ' same Return.
            If Debugger.IsAttached Then
                ' Placeholders: {0} is the line break, {1} the method label, {2} the message and
                ' {3} the stack trace, giving the label, then "Err: " plus the message, then
                ' "Stack: " plus the trace on separate lines.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.V6_getKK_CESS_CENVATCRS ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Hand)
            Else
                MessageBox.Show("V6.V6_getKK_CESS_CENVATCRS " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
        End Try
        ' Returned after success and after an error alike, so callers must allow for arrays that
        ' were never assigned.
        Return result
    End Function

    ''' <summary>
    ''' Assigns the five fields in order: opening balance, input services, distributed credits,
    ''' non-distributable credits and closing balances. If a getter lets an exception out, the
    ''' fields assigned before it keep their arrays and the later ones stay unset. The partial
    ''' object is then returned after the message box. getOpeningBalance_Ver3 catches its own errors
    ''' and always returns an array, so the first field is set even when it fails internally.
    ''' </summary>
    Public Function getServiceTaxDistributed_Ver3() As ST3V3.STCECENVATCRS
        Dim result As New ST3V3.STCECENVATCRS
        Try
            With result
                ' Evaluated first; whatever entries it produced, possibly none, become the opening
                ' balance.
                .OPBALCENVATCRS = getOpeningBalance_Ver3()
                .INPUTSERVICECRS = getInputServices_Ver3()
                .DITRIBUTEDCREDITS = getDistributedCredits_Ver3()
                .CREDITNOTELIGIBLEDISTRIBUTIONS = getNonDistributableCredits_Ver3()
                .CLOSINGBALANCES = getClosingBalance_Ver3()
            End With
            ' Return inside the Try on success; the Catch returns the same object, so the caller
            ' cannot tell the two outcomes apart.
            Return result
        Catch ex As Exception
            ' Reports only the message with a generic caption; the result is whatever had been
            ' assigned before the failure.
            MessageBox.Show("getServiceTaxDistributed_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Return result
        End Try
    End Function

    ''' <summary>
    ''' Covers only the later windows, unlike the V6 builder. In Monthly mode it gives JulJan,
    ''' AugFeb and SepMar from J11_Fourth, J11_Fifth and J11_Sixth. In any other mode it gives a
    ''' single JulJan entry from J11_Second. J11_First and J11_Third are never read here; e.g.
    ''' monthly values 10, 20 and 30 yield three entries "10", "20" and "30".
    ''' </summary>
    Public Function getOpeningBalance_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        Dim lst As New List(Of ST3V3.T_GENERAL_DATA_TWO)
        Dim item As ST3V3.T_GENERAL_DATA_TWO
        Try
            item = Nothing
            ' The same Monthly test as the V6 builder, so both kinds of output switch mode
            ' together when m_ReturnUnitPeriod changes.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New ST3V3.T_GENERAL_DATA_TWO
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Assigning Value last inside the With is harmless, because the item is added
                    ' to the list only after the With block ends.
                    .Value = J11_Fourth.ToString("F0")
                End With
                lst.Add(item)
                item = New ST3V3.T_GENERAL_DATA_TWO
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J11_Fifth.ToString("F0")
                End With
                lst.Add(item)
                item = New ST3V3.T_GENERAL_DATA_TWO
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J11_Sixth.ToString("F0")
                End With
                lst.Add(item)
            Else
                ' Non-monthly mode pairs Second with JulJan, the same pairing used in the
                ' two-entry branches of the V6 builder.
                item = New ST3V3.T_GENERAL_DATA_TWO
                With item
                    .Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J11_Second.ToString("F0")
                End With
                lst.Add(item)
            End If
            ' On success the array always has at least one entry, since both branches add at least
            ' one item.
            Return lst.ToArray()
        Catch ex As Exception
            MessageBox.Show("getOpeningBalance_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            ' On failure, returns the entries added before the exception, which can be an empty
            ' array but not Nothing.
            Return lst.ToArray()
        End Try
    End Function

End Class

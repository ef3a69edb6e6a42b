Imports System.ComponentModel

Partial Public Class clsPartI31
    Implements INotifyPropertyChanged

#Region "For V5 Getters "
    ''' <summary>
    ''' Builds the entries for the I3_2_7 amounts. For Monthly it builds six entries, mapping First
    ''' to Sixth onto AprOct, MayNov, JunDec, JulJan, AugFeb and SepMar in that order. For any other
    ''' period it builds two entries, First under AprOct and Second under JulJan, and never reads
    ''' Third to Sixth. Example: with I3_2_7_Second = 1500, Monthly gives a MayNov entry with Value
    ''' "1500", while any other period puts the same amount under JulJan.
    ''' </summary>
    Private Function V5_getTotalCreditTaken() As EvsaTia.V5.T_GENERAL_DATA_FOUR()
        ' The list is declared outside the Try so the Return after the Catch can still hand back
        ' whatever entries were added before an exception.
        Dim lst As New List(Of EvsaTia.V5.T_GENERAL_DATA_FOUR)
        Try

            Dim elem As EvsaTia.V5.T_GENERAL_DATA_FOUR = Nothing

            ' Only the exact Monthly value takes the six-entry path, and every other
            ' enReturnUnitPeriod value falls to the two-entry branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                elem = New EvsaTia.V5.T_GENERAL_DATA_FOUR
                With elem
                    ' Under XmlSerializer's Specified pattern, DurationSpecified must be True or
                    ' the value-type Duration member would be left out when the entry is
                    ' serialized.
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_FOURDuration.AprOct : .DurationSpecified = True
                    ' The "F0" format string writes a numeric amount with no decimal places, so
                    ' any fraction does not appear in the Value text.
                    .Value = I3_2_7_First.ToString("F0")
                End With
                lst.Add(elem)
                ' Clearing the local only drops this variable's reference, and the list still
                ' holds the element. The next block must create a new instance, because reusing
                ' this one would make two list slots point at one object.
                elem = Nothing

                elem = New EvsaTia.V5.T_GENERAL_DATA_FOUR
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_FOURDuration.MayNov : .DurationSpecified = True
                    .Value = I3_2_7_Second.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing


                elem = New EvsaTia.V5.T_GENERAL_DATA_FOUR
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_FOURDuration.JunDec : .DurationSpecified = True
                    .Value = I3_2_7_Third.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing


                elem = New EvsaTia.V5.T_GENERAL_DATA_FOUR
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_FOURDuration.JulJan : .DurationSpecified = True
                    .Value = I3_2_7_Fourth.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing

                elem = New EvsaTia.V5.T_GENERAL_DATA_FOUR
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_FOURDuration.AugFeb : .DurationSpecified = True
                    .Value = I3_2_7_Fifth.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing

                elem = New EvsaTia.V5.T_GENERAL_DATA_FOUR
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_FOURDuration.SepMar : .DurationSpecified = True
                    .Value = I3_2_7_Sixth.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing
            Else
                ' The non-monthly branch has only two slots. The Second amount is tagged JulJan
                ' here, not MayNov as in the monthly path, so the same property lands under a
                ' different Duration depending on the period.
                elem = New EvsaTia.V5.T_GENERAL_DATA_FOUR
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_FOURDuration.AprOct : .DurationSpecified = True
                    .Value = I3_2_7_First.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing

                elem = New EvsaTia.V5.T_GENERAL_DATA_FOUR
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_FOURDuration.JulJan : .DurationSpecified = True
                    .Value = I3_2_7_Second.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing
            End If

            ' ToArray returns a new array holding the entries in the order they were added, which
            ' is the Duration order set above.
            Return lst.ToArray

        Catch ex As Exception
            ' With a debugger attached, the box shows the method label, the message and the stack
            ' trace on separate lines. Otherwise it shows only the label and the message. Either
            ' way the box blocks until dismissed, and the clicked button is not used.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getTotalCreditTaken ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getTotalCreditTaken " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try

        ' This line is reached only after a caught exception and returns the partial list.
        ' Example: a failure while reading I3_2_7_Third in Monthly mode yields a two-entry array
        ' (AprOct, MayNov).
        Return lst.ToArray
    End Function
    ''' <summary>
    ''' Assembles the CREDITUTILIZED object by assigning each member from its own getter in this
    ''' order. The payment getters in this file catch their own exceptions and still return an
    ''' array, so a failure inside one of them does not stop the members after it from being filled.
    ''' </summary>
    Private Function V5_getCenvatCREDITUTILIZED() As EvsaTia.V5.CREDITUTILIZED
        ' Created before the Try so the Return after the Catch can return a partly filled object.
        ' Members assigned before an exception keep their values, and the rest stay at whatever
        ' the constructor left.
        Dim credits As New EvsaTia.V5.CREDITUTILIZED
        Try
            With credits
                ' STPYMNTS, EDCESSPYMNTS and SHECCESSPYMNTS get arrays from getters that share the
                ' Monthly/other split. Their length is six or two, or fewer after a caught
                ' exception.
                .STPYMNTS = V5_getSTaxPayments()
                .EDCESSPYMNTS = V5_getEduCessPayments()
                .SHECCESSPYMNTS = V5_getSHECPayments()
                .EXCISEPYMNTS = V5_getExcisePayments()
                .IPCAPITALGOODSREMCLEARANCES = V5_getClearanceOfInputGoodsCapGoods()
                .INTERUNITTRANSFERLTUS = V5_getUtilizedLtuInterUnitTransfer()
                .FIVEBPAYMENTRULESIXS = V5_getRule6_3Payment()
                .PLEASESPECIFYS = V5_getUtilizedSpecifys()
                .CENVATUTILISEDOTHERS = V5_getOtherCREDITUTILIZED()
                .TOTALUTCRS = V5_getTotalCREDITUTILIZED()
            End With

            Return credits
        Catch ex As Exception
            ' An exception reaching this handler came from a getter call or an assignment that did
            ' not handle it itself. It is reported, and control falls through to the final Return.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getCenvatCREDITUTILIZED ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getCenvatCREDITUTILIZED " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try

        ' Returns the object even after an error, so the caller cannot tell a complete result from
        ' a partial one by the return value alone.
        Return credits
    End Function
    ''' <summary>
    ''' Builds the entries for the I3_3_1 amounts with the same Duration mapping as the I3_2_7
    ''' getter, but uses T_GENERAL_DATA_TWO, which also has a Description member. Example: a
    ''' non-monthly period with I3_3_1_First = 200 and I3_3_1_Second = 300 gives two entries, AprOct
    ''' "200" then JulJan "300".
    ''' </summary>
    Private Function V5_getSTaxPayments() As EvsaTia.V5.T_GENERAL_DATA_TWO()
        ' Declared outside the Try for the same reason as in the getter above: the Return after
        ' the Catch needs the entries collected so far.
        Dim lst As New List(Of EvsaTia.V5.T_GENERAL_DATA_TWO)
        Try

            Dim elem As EvsaTia.V5.T_GENERAL_DATA_TWO = Nothing

            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True
                    ' DescriptionSpecified = False keeps Description out of the serialized entry
                    ' under the same Specified pattern, so only Duration and Value are written.
                    .DescriptionSpecified = False
                    .Value = I3_3_1_First.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing

                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.MayNov : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Second.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing

                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.JunDec : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Third.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing

                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Fourth.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing

                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.AugFeb : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Fifth.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing

                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.SepMar : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Sixth.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing
            Else
                ' In the non-monthly path only First and Second are read, and Second goes under
                ' JulJan. Changing the slot order here changes which amount is exported under each
                ' Duration.
                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_First.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing

                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Second.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing
            End If

            ' Normal exit, returning six entries for Monthly and two otherwise.
            Return lst.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSTaxPayments ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSTaxPayments " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try

        ' Reached only after a caught exception, returning the entries built before the failure.
        Return lst.ToArray
    End Function
    ''' <summary>
    ''' Same structure and Duration mapping as V5_getSTaxPayments, but it reads the I3_3_2 family,
    ''' and its array fills EDCESSPYMNTS. Example: Monthly with I3_3_2_Fourth = 40 puts "40" in the
    ''' fourth entry, tagged JulJan.
    ''' </summary>
    Private Function V5_getEduCessPayments() As EvsaTia.V5.T_GENERAL_DATA_TWO()
        Dim lst As New List(Of EvsaTia.V5.T_GENERAL_DATA_TWO)
        Try

            Dim elem As EvsaTia.V5.T_GENERAL_DATA_TWO = Nothing

            ' Only the exact Monthly value gives six entries, and any other period gives the
            ' two-entry result below.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_First.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing

                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.MayNov : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Second.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing

                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.JunDec : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Third.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing

                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Fourth.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing

                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.AugFeb : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Fifth.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing

                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.SepMar : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Sixth.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing
            Else
                ' Two-slot path: First goes under AprOct and Second under JulJan, and I3_3_2_Third
                ' to Sixth are ignored.
                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_First.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing

                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Second.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing
            End If

            ' Normal exit, returning the array in Duration order.
            Return lst.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getEduCessPayments ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getEduCessPayments " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try

        ' Reached only after a caught exception, returning the partial list.
        Return lst.ToArray
    End Function
    ''' <summary>
    ''' Same structure and mapping as the two getters above, but it reads the I3_3_3 family, and its
    ''' array fills SHECCESSPYMNTS. A change to the period mapping has to be made in all these
    ''' getters alike, or the arrays in CREDITUTILIZED would disagree on which Duration holds which
    ''' slot.
    ''' </summary>
    Private Function V5_getSHECPayments() As EvsaTia.V5.T_GENERAL_DATA_TWO()
        Dim lst As New List(Of EvsaTia.V5.T_GENERAL_DATA_TWO)
        Try

            Dim elem As EvsaTia.V5.T_GENERAL_DATA_TWO = Nothing

            ' Monthly builds six entries from I3_3_3_First to I3_3_3_Sixth, and every other period
            ' value builds the two-entry result.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_First.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing

                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.MayNov : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Second.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing

                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.JunDec : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Third.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing

                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Fourth.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing

                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.AugFeb : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Fifth.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing


                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.SepMar : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Sixth.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing
            Else
                ' Non-monthly path: I3_3_3_Second is tagged JulJan, matching the other getters'
                ' two-slot mapping.
                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_First.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing

                elem = New EvsaTia.V5.T_GENERAL_DATA_TWO
                With elem
                    .Duration = EvsaTia.V5.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Second.ToString("F0")
                End With
                lst.Add(elem)
                elem = Nothing
            End If

            ' Normal exit, returning six or two entries.
            Return lst.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSHECPayments ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSHECPayments " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try

        ' Reached only after a caught exception, returning the entries built before the failure.
        ' The array may therefore be shorter than six or two.
        Return lst.ToArray
    End Function
#End Region

End Class

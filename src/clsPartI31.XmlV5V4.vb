' Builds the period-tagged amount arrays and nested credit records that fill V5 and V4 return
' objects, reading amounts from the class's I3_* members. Each array builder checks
' m_ReturnUnitPeriod. Monthly yields six entries tagged AprOct, MayNov, JunDec, JulJan, AugFeb and
' SepMar, taken from the First to Sixth members. Any other value yields two entries tagged AprOct
' and JulJan, taken from First and Second only. Amounts are written as strings with no decimal
' digits. V4_getCenvatTakenAndUtilised is the public entry that assembles one record from lower
' builders, and V4_getCenvatCreditTaken does the same one level down. Each method here catches its
' own exceptions, shows a message box and returns what it had built instead of rethrowing.
Partial Public Class clsPartI31

    Implements System.ComponentModel.INotifyPropertyChanged

#Region " V5 "
    ''' <summary>
    ''' Returns one T_GENERAL_DATA_TWO per period slot, holding the I3_3_8 amounts. The caller gets
    ''' an array even on failure, possibly shorter than six or two, because the catch block returns
    ''' the list as filled up to the point of the throw.
    ''' </summary>
    Private Function V5_getOtherCREDITUTILIZED() As V5.T_GENERAL_DATA_TWO()
        Dim mList As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim mData As V5.T_GENERAL_DATA_TWO = Nothing
            ' Only the exact Monthly value takes the six-entry path; any other period value falls
            ' to the two-entry branch below.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' A fresh instance is created before each With block; reusing one object would
                ' leave every list slot pointing at the same entry, all holding the last values
                ' set.
                mData = New V5.T_GENERAL_DATA_TWO
                With mData

                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    ' DurationSpecified True marks Duration as set, while DescriptionSpecified
                    ' False leaves Description marked as absent, so the entry carries only a
                    ' period tag and an amount.
                    .DescriptionSpecified = False
                    ' F0 writes the amount with no decimal digits, so a fraction is rounded away;
                    ' for example 1234.4 becomes the string 1234.
                    .Value = I3_3_8_First.ToString("F0")
                End With
                mList.Add(mData)

                mData = New V5.T_GENERAL_DATA_TWO
                With mData

                    ' The order of the Add calls fixes the order of entries in the returned array,
                    ' from AprOct through SepMar.
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_8_Second.ToString("F0")
                End With
                mList.Add(mData)

                mData = New V5.T_GENERAL_DATA_TWO
                With mData

                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_8_Third.ToString("F0")
                End With
                mList.Add(mData)

                mData = New V5.T_GENERAL_DATA_TWO
                With mData

                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_8_Fourth.ToString("F0")
                End With
                mList.Add(mData)

                mData = New V5.T_GENERAL_DATA_TWO
                With mData
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_8_Fifth.ToString("F0")
                End With
                mList.Add(mData)

                mData = New V5.T_GENERAL_DATA_TWO
                With mData
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_8_Sixth.ToString("F0")
                End With
                mList.Add(mData)

            Else
                ' Non-monthly returns take two slots. First goes under AprOct and Second under
                ' JulJan, so Second lands in a different slot than in the monthly branch, where it
                ' is tagged MayNov. Third to Sixth are not read here.
                mData = New V5.T_GENERAL_DATA_TWO
                With mData

                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_8_First.ToString("F0")
                End With
                mList.Add(mData)

                mData = New V5.T_GENERAL_DATA_TWO
                With mData
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_8_Second.ToString("F0")
                End With
                mList.Add(mData)

            End If
            ' ToArray yields exactly the entries added: six for Monthly, two otherwise.
            Return mList.ToArray

        Catch ex As Exception
            ' With a debugger attached, the message adds the stack trace and offers OK and Cancel.
            ' The button pressed is not read, so both paths reach the same return.
            If Debugger.IsAttached Then
                ' In the format string, index 0 is the newline inserted before the Err and Stack
                ' parts, and index 1 is the method label that heads the message.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getOtherCREDITUTILIZED ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show("V5.getOtherCREDITUTILIZED " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the entries added before the exception rather than Nothing, so the result of
            ' this method is never Nothing.
            Return mList.ToArray

        End Try

    End Function

    ''' <summary>
    ''' Uses the same slot layout as the I3_3_8 builder, but reads the I3_3_9 amounts into
    ''' T_GENERAL_DATA_FOUR entries. Only Duration, its flag and Value are set on each entry; no
    ''' Description flag is touched.
    ''' </summary>
    Private Function V5_getTotalCREDITUTILIZED() As V5.T_GENERAL_DATA_FOUR()
        Dim mList As New List(Of V5.T_GENERAL_DATA_FOUR)
        Try
            Dim mData As V5.T_GENERAL_DATA_FOUR = Nothing
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                mData = New V5.T_GENERAL_DATA_FOUR
                With mData

                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = I3_3_9_First.ToString("F0")
                End With
                mList.Add(mData)

                mData = New V5.T_GENERAL_DATA_FOUR
                With mData

                    .Duration = V5.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = I3_3_9_Second.ToString("F0")
                End With
                mList.Add(mData)

                mData = New V5.T_GENERAL_DATA_FOUR
                With mData

                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = I3_3_9_Third.ToString("F0")
                End With
                mList.Add(mData)

                mData = New V5.T_GENERAL_DATA_FOUR
                With mData

                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_3_9_Fourth.ToString("F0")
                End With
                mList.Add(mData)

                mData = New V5.T_GENERAL_DATA_FOUR
                With mData
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = I3_3_9_Fifth.ToString("F0")
                End With
                mList.Add(mData)

                mData = New V5.T_GENERAL_DATA_FOUR
                With mData
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = I3_3_9_Sixth.ToString("F0")
                End With
                mList.Add(mData)

            Else
                ' Two-slot layout again: I3_3_9_First goes under AprOct and I3_3_9_Second under
                ' JulJan.
                mData = New V5.T_GENERAL_DATA_FOUR
                With mData

                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = I3_3_9_First.ToString("F0")
                End With
                mList.Add(mData)

                mData = New V5.T_GENERAL_DATA_FOUR
                With mData
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_3_9_Second.ToString("F0")
                End With
                mList.Add(mData)

            End If
            Return mList.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getTotalCREDITUTILIZED ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show("V5.getTotalCREDITUTILIZED " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return mList.ToArray

        End Try

    End Function

    ''' <summary>
    ''' Builds entries from the I3_4 amounts, with the same Monthly six-slot and otherwise two-slot
    ''' rules. On failure it also returns whatever was added before the exception.
    ''' </summary>
    Private Function V5_getClosingBalance() As V5.T_GENERAL_DATA_FOUR()
        Dim mList As New List(Of V5.T_GENERAL_DATA_FOUR)
        Try
            Dim mData As V5.T_GENERAL_DATA_FOUR = Nothing
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                mData = New V5.T_GENERAL_DATA_FOUR
                With mData

                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = I3_4_First.ToString("F0")
                End With
                mList.Add(mData)

                mData = New V5.T_GENERAL_DATA_FOUR
                With mData

                    .Duration = V5.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = I3_4_Second.ToString("F0")
                End With
                mList.Add(mData)

                mData = New V5.T_GENERAL_DATA_FOUR
                With mData

                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = I3_4_Third.ToString("F0")
                End With
                mList.Add(mData)

                mData = New V5.T_GENERAL_DATA_FOUR
                With mData

                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_4_Fourth.ToString("F0")
                End With
                mList.Add(mData)

                mData = New V5.T_GENERAL_DATA_FOUR
                With mData
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = I3_4_Fifth.ToString("F0")
                End With
                mList.Add(mData)

                mData = New V5.T_GENERAL_DATA_FOUR
                With mData
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = I3_4_Sixth.ToString("F0")
                End With
                mList.Add(mData)

            Else
                ' For a non-Monthly period with I3_4_First = 100 and I3_4_Second = 250, this
                ' branch returns AprOct "100" and JulJan "250".
                mData = New V5.T_GENERAL_DATA_FOUR
                With mData

                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = I3_4_First.ToString("F0")
                End With
                mList.Add(mData)

                mData = New V5.T_GENERAL_DATA_FOUR
                With mData
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_4_Second.ToString("F0")
                End With
                mList.Add(mData)

            End If
            Return mList.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getClosingBalance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop)
            Else
                MessageBox.Show("V5.getClosingBalance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return mList.ToArray

        End Try

    End Function

#End Region

#Region " V4 "


    ''' <summary>
    ''' Fills the four parts of the V4 record from four builder calls, in the order written. Each
    ''' call reads the current amounts and period when it runs.
    ''' </summary>
    Public Function V4_getCenvatTakenAndUtilised() As EvsaTia.V4.CENVATCRSTCE
        Dim mData As New EvsaTia.V4.CENVATCRSTCE
        Try
            With mData
                .OPENINGBALANCES = V4_getOpeningBalance()
                .CREDITTAKENON = V4_getCenvatCreditTaken()
                .CREDITUTILIZED = V4_getCenvatCreditUtilized()
                .CENVATCLOBALS = V4_getClosingBalance()
            End With
            ' The same object created at the top is returned on both paths, so callers always
            ' receive a record instance.
            Return mData
        Catch ex As Exception
            ' The V4 catch blocks show a short message with no stack trace and no debugger check,
            ' unlike the V5 builders.
            MessageBox.Show("getCenvatTakenAndUtilised " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Parts assigned before the exception keep their values, and the rest stay as the new
            ' object started.
            Return mData
        End Try
    End Function

    ''' <summary>
    ''' Reads the I3_1 amounts into EvsaTia.V4.T_GENERAL_DATA_TWO entries, using the same six-slot
    ''' Monthly and two-slot otherwise layout as the V5 builders.
    ''' </summary>
    Private Function V4_getOpeningBalance() As EvsaTia.V4.T_GENERAL_DATA_TWO()
        Dim mList As New List(Of EvsaTia.V4.T_GENERAL_DATA_TWO)
        Try
            Dim mData As EvsaTia.V4.T_GENERAL_DATA_TWO = Nothing
            ' m_ReturnUnitPeriod is read afresh in each builder. If it changes between the calls
            ' that fill one record, parts of that record can end up with different slot counts.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                mData = New EvsaTia.V4.T_GENERAL_DATA_TWO
                With mData
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_First.ToString("F0")
                End With
                mList.Add(mData)

                mData = New EvsaTia.V4.T_GENERAL_DATA_TWO
                With mData
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Second.ToString("F0")
                End With
                mList.Add(mData)

                mData = New EvsaTia.V4.T_GENERAL_DATA_TWO
                With mData
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Third.ToString("F0")
                End With
                mList.Add(mData)

                mData = New EvsaTia.V4.T_GENERAL_DATA_TWO
                With mData
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Fourth.ToString("F0")
                End With
                mList.Add(mData)

                mData = New EvsaTia.V4.T_GENERAL_DATA_TWO
                With mData
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Fifth.ToString("F0")
                End With
                mList.Add(mData)

                mData = New EvsaTia.V4.T_GENERAL_DATA_TWO
                With mData
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Sixth.ToString("F0")
                End With
                mList.Add(mData)

            Else
                ' Two-slot layout: I3_1_First goes under AprOct and I3_1_Second under JulJan.
                mData = New EvsaTia.V4.T_GENERAL_DATA_TWO
                With mData
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_First.ToString("F0")
                End With
                mList.Add(mData)

                mData = New EvsaTia.V4.T_GENERAL_DATA_TWO
                With mData
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_1_Second.ToString("F0")
                End With
                mList.Add(mData)

            End If
            Return mList.ToArray

        Catch ex As Exception
            MessageBox.Show("getOpeningBalance " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return mList.ToArray

        End Try

    End Function

    ''' <summary>
    ''' Assembles the nested credit-taken record from eight builder results, assigning each to its
    ''' matching property in the fixed order written. Like the outer record, it is returned partly
    ''' filled if a call throws into the catch.
    ''' </summary>
    Private Function V4_getCenvatCreditTaken() As EvsaTia.V4.CREDITTAKENON
        Dim mData As New EvsaTia.V4.CREDITTAKENON
        Try
            With mData
                .INPUTS = V4_getInputs()
                .CAPITALGOODS = V4_getCapitalGoods()
                .DIRECTINPUTSERVICESRECDS = V4_getDirectInputServices()
                .INPUTSERVICEDISTRIBUTORRECDS = V4_getInputServiceDistributor()
                .LTUINTERUNITTRANSFERS = V4_getPaymentLtuInterUnitTransfer()
                .CREDITTAKENOTHERS = V4_getOtherCreditTaken()
                .PLEASESPECIFYS = V4_getTakenSpecifys()
                .TOTALS = V4_getTotalCreditTaken()
            End With
            Return mData
        Catch ex As Exception
            MessageBox.Show("getCenvatCreditTaken " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return mData
        End Try
    End Function

    ''' <summary>
    ''' Builds entries from the I3_2_1 amounts, with the same layout as the other array builders.
    ''' For example, with a non-Monthly period, I3_2_1_First = 500 and I3_2_1_Second = 750, it
    ''' returns two entries: AprOct with "500" and JulJan with "750".
    ''' </summary>
    Private Function V4_getInputs() As EvsaTia.V4.T_GENERAL_DATA_TWO()
        Dim mList As New List(Of EvsaTia.V4.T_GENERAL_DATA_TWO)
        Try
            Dim mData As EvsaTia.V4.T_GENERAL_DATA_TWO = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                mData = New EvsaTia.V4.T_GENERAL_DATA_TWO
                With mData
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_First.ToString("F0")
                End With
                mList.Add(mData)

                mData = New EvsaTia.V4.T_GENERAL_DATA_TWO
                With mData
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Second.ToString("F0")
                End With
                mList.Add(mData)

                mData = New EvsaTia.V4.T_GENERAL_DATA_TWO
                With mData
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Third.ToString("F0")
                End With
                mList.Add(mData)

                mData = New EvsaTia.V4.T_GENERAL_DATA_TWO
                With mData
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Fourth.ToString("F0")
                End With
                mList.Add(mData)

                mData = New EvsaTia.V4.T_GENERAL_DATA_TWO
                With mData
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Fifth.ToString("F0")
                End With
                mList.Add(mData)

                mData = New EvsaTia.V4.T_GENERAL_DATA_TWO
                With mData
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Sixth.ToString("F0")
                End With
                mList.Add(mData)

            Else
                mData = New EvsaTia.V4.T_GENERAL_DATA_TWO
                With mData
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_First.ToString("F0")
                End With
                mList.Add(mData)

                mData = New EvsaTia.V4.T_GENERAL_DATA_TWO
                With mData
                    .Duration = EvsaTia.V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_2_1_Second.ToString("F0")
                End With
                mList.Add(mData)

            End If
            ' The array holds six entries for Monthly and two otherwise, in the order added above.
            Return mList.ToArray

        Catch ex As Exception
            ' A failure here still returns the entries added so far, so the array may be shorter
            ' than usual but is not Nothing.
            MessageBox.Show("getOpeningBalance " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return mList.ToArray

        End Try

    End Function

#End Region

End Class

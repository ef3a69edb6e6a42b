' Builds arrays of period-tagged amounts for the V6 return, one array per group of six I3_3_N
' fields, with N from 3 to 7. Each method reads m_ReturnUnitPeriod when it is called. Monthly
' gives six entries in the order AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar, taken from the
' First through Sixth fields. Any other period gives two entries: AprOct from First and JulJan
' from Second. Amounts are written as whole-number strings, and Description is left out. If an
' exception occurs, the method shows a message box and returns the entries built so far instead of
' throwing, so the caller may get a shorter array.
Imports System.ComponentModel
Imports EvsaTia.DortazaException

Partial Public Class clsPartI31
    Implements INotifyPropertyChanged


#Region "RETURN DATA MAPPING"
#Region "V6 MAPPING"

    ''' <summary>
    ''' Maps the I3_3_3 amounts into V6 period entries. Example: with Monthly and I3_3_3_First
    ''' through Sixth holding 100, 200, 300, 400, 500 and 600, the result is AprOct "100", MayNov
    ''' "200", JunDec "300", JulJan "400", AugFeb "500" and SepMar "600". For any other period the
    ''' result is AprOct "100" and JulJan "200".
    ''' </summary>
    Friend Function V6_getSHECPayments() As V6.T_GENERAL_DATA_TWO()

        ' Declared outside the Try so that the Catch block can still return the entries added
        ' before a failure. Because ToArray always returns an array, the function never returns
        ' Nothing.
        Dim MasterList_of_GenDatas As New List(Of V6.T_GENERAL_DATA_TWO)

        Try

            'set the datas
            Dim aData As V6.T_GENERAL_DATA_TWO = Nothing

            ' Only the exact Monthly value takes this branch. Every other value of
            ' m_ReturnUnitPeriod, not only a quarterly one, goes to the two-entry branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                'New First
                aData = New V6.T_GENERAL_DATA_TWO
                ' A new instance is created before each With block. The list holds references, so
                ' reusing one object would leave every entry showing the last period and value
                ' assigned.
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    ' Duration is an enum value, so its Specified flag must be True for a
                    ' serializer that follows the Specified convention to write it. Setting
                    ' DescriptionSpecified to False keeps Description out of every entry.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 formats the amount as fixed-point with no decimals and no group
                    ' separators, rounding off any fraction. For example, 1234.6 becomes "1235"
                    ' and 1234.4 becomes "1234".
                    .Value = I3_3_3_First.ToString("F0")
                End With
                ' The order of the Add calls sets the order of the array. A consumer that reads
                ' entries by position therefore relies on this sequence of Duration values.
                MasterList_of_GenDatas.Add(aData)

                'New Second
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Second.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Third
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Third.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Fourth
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Fourth.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Fifth
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Fifth.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Sixth
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Sixth.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

            Else
                'Quartely
                'New First
                aData = New V6.T_GENERAL_DATA_TWO
                ' In this layout only First and Second are read. Third to Sixth are ignored here,
                ' even if they hold non-zero amounts.
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_First.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Second
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    ' Here Second is paired with JulJan, not MayNov as in the monthly branch. The
                    ' same field therefore lands on a different period depending on
                    ' m_ReturnUnitPeriod.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Second.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)
            End If

            ' Reached only when every entry was added, so the array has six elements for Monthly
            ' and two otherwise.
            Return MasterList_of_GenDatas.ToArray


        Catch ex As Exception
            ' When a debugger is attached, the dialog shows the label, the message and the stack
            ' trace on separate lines. Otherwise it shows only the label and the message.
            If Debugger.IsAttached Then
                ' In the format string, {0} is the line break, {1} the label, {2} the exception
                ' message and {3} the stack trace. The OK or Cancel result is not read, so either
                ' button lets the method continue to the return.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSHECPayments ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", System.Windows.Forms.MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' The dialog uses an OK button and an Information icon. The exception is handled
                ' here and is not rethrown to the caller.
                MessageBox.Show("V6.getSHECPayments " & ex.Message, "Dortaza easy to e-file ST3", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the partial list. For example, if evaluating I3_3_3_Third throws in the
            ' monthly branch, the caller gets only the AprOct and MayNov entries.
            Return MasterList_of_GenDatas.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Applies the same period layout to the I3_3_4 field set. Only the source fields and the
    ''' dialog label differ from V6_getSHECPayments, so any change to period order or formatting
    ''' must be repeated in all five methods to keep them aligned.
    ''' </summary>
    Friend Function V6_getExcisePayments() As V6.T_GENERAL_DATA_TWO()

        Dim MasterList_of_GenDatas As New List(Of V6.T_GENERAL_DATA_TWO)

        Try

            'set the datas
            Dim aData As V6.T_GENERAL_DATA_TWO = Nothing

            ' The branch is chosen once per call. Changing m_ReturnUnitPeriod later does not
            ' change an array already returned, so callers must set the period before mapping.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                'New First
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Zero amounts are not skipped. If I3_3_4_First is 0, there is still an AprOct
                    ' entry with Value "0", so a successful monthly call always returns six
                    ' entries.
                    .Value = I3_3_4_First.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Second
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_Second.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Third
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_Third.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Fourth
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_Fourth.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Fifth
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_Fifth.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Sixth
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_Sixth.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

            Else
                'Quartely
                'New First
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Quarterly example: if I3_3_4_First is 5000 and I3_3_4_Second is 7000, the
                    ' result is AprOct "5000" followed by JulJan "7000".
                    .Value = I3_3_4_First.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Second
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_Second.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)
            End If

            ' Every call creates new entry objects, so a caller can change the returned entries
            ' without affecting the result of a later call.
            Return MasterList_of_GenDatas.ToArray


        Catch ex As Exception
            ' The label V6.getExcisePayments in both dialogs tells which amount group failed,
            ' because all five methods share the same dialog title.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getExcisePayments ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", System.Windows.Forms.MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getExcisePayments " & ex.Message, "Dortaza easy to e-file ST3", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' On failure the returned array can even be empty, when the very first entry could not
            ' be built.
            Return MasterList_of_GenDatas.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Maps the I3_3_5 field set using the same monthly and quarterly layouts, through its own list
    ''' and its own error dialog.
    ''' </summary>
    Friend Function V6_getClearanceOfInputGoodsCapGoods() As V6.T_GENERAL_DATA_TWO()

        Dim MasterList_of_GenDatas As New List(Of V6.T_GENERAL_DATA_TWO)

        Try

            'set the datas
            Dim aData As V6.T_GENERAL_DATA_TWO = Nothing

            ' Each monthly entry uses a different Duration value, so no period appears twice in
            ' the result. The quarterly branch uses only two of the six values.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                'New First
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Amounts are not checked for sign or range before output. A negative amount
                    ' such as -12.7 formats with F0 as a minus sign followed by "13".
                    .Value = I3_3_5_First.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Second
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_5_Second.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Third
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_5_Third.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Fourth
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_5_Fourth.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Fifth
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_5_Fifth.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Sixth
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_5_Sixth.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

            Else
                'Quartely
                'New First
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    ' Both branches start with AprOct taken from First. The first element
                    ' therefore has the same period and source in either layout.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_5_First.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Second
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_5_Second.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)
            End If

            ' The array has six elements for Monthly and two otherwise, unless the Catch path
            ' returned early.
            Return MasterList_of_GenDatas.ToArray


        Catch ex As Exception
            ' Same debugger-dependent dialog as the other methods, labelled with this method's
            ' name so the message can be traced to the I3_3_5 group.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getClearanceOfInputGoodsCapGoods ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", System.Windows.Forms.MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getClearanceOfInputGoodsCapGoods " & ex.Message, "Dortaza easy to e-file ST3", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The caller cannot tell a shortened array from a complete one except by checking its
            ' length against six or two.
            Return MasterList_of_GenDatas.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Maps the I3_3_6 field set with the same layout. Its result is built independently of the
    ''' other four methods, and none of them changes any field.
    ''' </summary>
    Friend Function V6_getUtilizedLtuInterUnitTransfer() As V6.T_GENERAL_DATA_TWO()

        Dim MasterList_of_GenDatas As New List(Of V6.T_GENERAL_DATA_TWO)

        Try

            'set the datas
            Dim aData As V6.T_GENERAL_DATA_TWO = Nothing

            ' Re-reads m_ReturnUnitPeriod rather than relying on any earlier call, so each method
            ' decides its own layout separately.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                'New First
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The value is formatted when the method is called. A later change to
                    ' I3_3_6_First is not reflected in an array that has already been returned.
                    .Value = I3_3_6_First.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Second
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_6_Second.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Third
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_6_Third.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Fourth
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_6_Fourth.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Fifth
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_6_Fifth.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Sixth
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_6_Sixth.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

            Else
                'Quartely
                'New First
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_6_First.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Second
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    ' Quarterly output pairs I3_3_6_Second with JulJan, which matches the fourth
                    ' monthly slot's period even though the monthly branch fills that slot from
                    ' Fourth.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_6_Second.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)
            End If

            ' Normal return after all entries were added in order.
            Return MasterList_of_GenDatas.ToArray


        Catch ex As Exception
            If Debugger.IsAttached Then
                ' The stack trace appears only in this debugger-attached form. The release form
                ' below omits it.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getUtilizedLtuInterUnitTransfer ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", System.Windows.Forms.MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getUtilizedLtuInterUnitTransfer " & ex.Message, "Dortaza easy to e-file ST3", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The partial list is returned even if the user chose Cancel in the debugger dialog.
            Return MasterList_of_GenDatas.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Maps the I3_3_7 field set into period entries with the same layout as the other four
    ''' methods.
    ''' </summary>
    Friend Function V6_getRule6_3Payment() As V6.T_GENERAL_DATA_TWO()

        Dim MasterList_of_GenDatas As New List(Of V6.T_GENERAL_DATA_TWO)

        Try

            'set the datas
            Dim aData As V6.T_GENERAL_DATA_TWO = Nothing

            ' If m_ReturnUnitPeriod is Monthly, six entries are built from I3_3_7_First through
            ' Sixth. Any other value builds two.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                'New First
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Rounding example: 999.5 rounds to a four-digit string such as "1000", so a
                    ' whole-number target may not match the sum of the source fractions.
                    .Value = I3_3_7_First.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Second
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_7_Second.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Third
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_7_Third.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Fourth
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_7_Fourth.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Fifth
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_7_Fifth.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Sixth
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_7_Sixth.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

            Else
                'Quartely
                'New First
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_7_First.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)

                'New Second
                aData = New V6.T_GENERAL_DATA_TWO
                With aData
                    ' JulJan is the second quarterly slot and is filled from Second, not from
                    ' Fourth as in the monthly branch.
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_7_Second.ToString("F0")
                End With
                MasterList_of_GenDatas.Add(aData)
            End If

            ' Returns two or six entries in the order they were added.
            Return MasterList_of_GenDatas.ToArray


        Catch ex As Exception
            If Debugger.IsAttached Then
                ' Uses the same title and format as the other four methods; only the label
                ' V6.getRule6_3Payment identifies the failing group.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getRule6_3Payment ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", System.Windows.Forms.MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getRule6_3Payment " & ex.Message, "Dortaza easy to e-file ST3", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' As in the other methods, failures end here with a possibly shorter array and are not
            ' rethrown.
            Return MasterList_of_GenDatas.ToArray
        End Try

    End Function

#End Region
#End Region

End Class

' Builds the arrear rows for this part as arrays of generated schema row objects, with one
' function per figure group and two schema versions, V5 and V4. Each function checks
' m_ReturnUnitPeriod to choose a row layout. It then turns a group of G-numbered properties into
' rows tagged with a month-pair Duration, followed by one row tagged with the Total Description.
' The Specified flags on each row choose whether Duration or Description is written to the XML.
' Under the usual XmlSerializer convention for ...Specified members, a False flag leaves that
' member out. No class state is changed. On an exception a message box is shown and the rows built
' so far are returned instead of throwing, so callers get an array that may be short but is not
' Nothing.
Partial Public Class clsPartG
    Implements System.ComponentModel.INotifyPropertyChanged

    ' Modified: 20 Feb 2019, 0930 hours

#Region "Properties"

    'Has to be a single declaration for serialization purposes

#End Region

    ''' <summary>
    ''' Builds the V5 rows from the G16 properties. The Monthly layout gives seven rows in this
    ''' order: AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar, Total, filled from G16_First through
    ''' G16_Sixth and then G16_Total. Any other period gives three rows: AprOct from G16_First,
    ''' JulJan from G16_Second, then Total. The order of the Add calls is the order of elements in
    ''' the returned array, so moving a block moves its row in the output.
    ''' </summary>
    Public Function V5_getSBCTotalPaid() As V5.T_GENERAL_DATA_THREE()
        ' Rows are collected in a list that is created before the Try, so the Catch block can
        ' still return whatever was added before a failure.
        Dim lst As New List(Of V5.T_GENERAL_DATA_THREE)
        ' gd is pointed at a fresh object before every row. Reusing one instance would put the
        ' same reference into the list several times, and every entry would then show the last
        ' row's values.
        Dim gd As V5.T_GENERAL_DATA_THREE = Nothing

        Try
            ' Only the Monthly value selects the six-period layout. Every other value of
            ' m_ReturnUnitPeriod falls through to the two-period layout in the Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                gd = New V5.T_GENERAL_DATA_THREE
                With gd
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AprOct
                    ' Setting DurationSpecified to True and DescriptionSpecified to False writes
                    ' the Duration element and leaves Description out, so a period row never
                    ' carries a description.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' For a numeric value, F0 formats as fixed-point with no decimal places, so
                    ' fractions are rounded away in the string. For example, 1234.6 gives "1235"
                    ' and 1234.4 gives "1234", with no group separators.
                    .Value = G16_First.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V5.T_GENERAL_DATA_THREE
                With gd
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G16_Second.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V5.T_GENERAL_DATA_THREE
                With gd
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G16_Third.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V5.T_GENERAL_DATA_THREE
                With gd
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G16_Fourth.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V5.T_GENERAL_DATA_THREE
                With gd
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G16_Fifth.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V5.T_GENERAL_DATA_THREE
                With gd
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G16_Sixth.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V5.T_GENERAL_DATA_THREE
                With gd
                    ' The total row reverses the flags. Duration is left at its default and not
                    ' written, while Description is set to Total and written, which is what tells
                    ' this row apart from the period rows.
                    .DurationSpecified = False
                    .Description = V5.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    ' G16_Total is taken as it is stored, not summed from the six period values
                    ' here. If it disagrees with them, the output carries both figures unchanged.
                    .Value = G16_Total.ToString("F0")
                End With
                lst.Add(gd)

            Else
                ' In the non-monthly layout, G16_First fills the AprOct slot and G16_Second fills
                ' the JulJan slot. Rows for MayNov, JunDec, AugFeb and SepMar are not produced,
                ' and G16_Third through G16_Sixth are not read.
                gd = New V5.T_GENERAL_DATA_THREE
                With gd
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G16_First.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V5.T_GENERAL_DATA_THREE
                With gd
                    .Duration = V5.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G16_Second.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V5.T_GENERAL_DATA_THREE
                With gd
                    .DurationSpecified = False
                    ' As in the monthly branch, the Total row is added last, so it is the final
                    ' element in both layouts: index 6 for Monthly and index 2 otherwise.
                    .Description = V5.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G16_Total.ToString("F0")
                End With
                lst.Add(gd)

            End If

            ' ToArray copies the list into a new array, so the caller gets its own array and the
            ' list is dropped on return.
            Return lst.ToArray

        Catch ex As Exception
            ' With a debugger attached, the message includes the stack trace and offers OK and
            ' Cancel. Otherwise only the tag and the exception text are shown with an information
            ' icon. The button pressed is not read, so both paths reach the same return.
            If Debugger.IsAttached Then
                ' In the format string, {0} is the newline, {1} the method tag, {2} the exception
                ' message and {3} the stack trace, giving three lines that start with the tag,
                ' then Err, then Stack.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", System.Environment.NewLine, "V5.getSBCTotalPaid ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSBCTotalPaid " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the rows added before the failure instead of rethrowing. A failure while
            ' building the third monthly row yields an array of two rows, and a failure on the
            ' first row yields an empty array rather than Nothing.
            Return lst.ToArray

        End Try

    End Function

    ''' <summary>
    ''' V4 counterpart for the G1 properties, producing V4.T_GENERAL_DATA_ONE rows with the same
    ''' layouts as the V5 method: seven rows for Monthly and three otherwise, with the Total row
    ''' last in both.
    ''' </summary>
    Public Function V4_getRevCashArrears() As V4.T_GENERAL_DATA_ONE()
        Dim lst As New List(Of V4.T_GENERAL_DATA_ONE)
        Dim gd As V4.T_GENERAL_DATA_ONE = Nothing

        Try
            ' Same period test as the other builders. The four V4 methods differ only in which
            ' group (G1 to G4) they read and in the tag text of their error message.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G1_First.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G1_Second.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G1_Third.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G1_Fourth.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G1_Fifth.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G1_Sixth.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    ' DurationSpecified is False here, so the default Duration value of this new
                    ' object is not written even though it is never assigned.
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G1_Total.ToString("F0")
                End With
                lst.Add(gd)
            Else
                ' The two-row layout again maps G1_Second to the JulJan slot, not MayNov, and
                ' leaves G1_Third through G1_Sixth unread.
                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G1_First.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G1_Second.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G1_Total.ToString("F0")
                End With
                lst.Add(gd)
            End If

            Return lst.ToArray

        Catch ex As Exception
            ' Unlike the V5 method, there is no debugger check here. Every failure shows the short
            ' message with an information icon under the caption eMsg.
            MessageBox.Show("getRevCashArrears " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' As in the V5 method, the partly filled list is returned. A caller can only tell a
            ' failed build from a complete one by the array length: fewer than seven rows for
            ' Monthly, or fewer than three otherwise.
            Return lst.ToArray

        End Try

    End Function

    ''' <summary>
    ''' Builds the V4 rows from the G2 properties, with the same row order and flag rules as
    ''' V4_getRevCashArrears.
    ''' </summary>
    Public Function V4_getRevCreditArrears() As V4.T_GENERAL_DATA_ONE()
        Dim lst As New List(Of V4.T_GENERAL_DATA_ONE)
        Dim gd As V4.T_GENERAL_DATA_ONE = Nothing

        Try
            ' Monthly gives seven rows, G2_First through G2_Sixth and then G2_Total. Any other
            ' period gives three rows.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G2_First.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G2_Second.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G2_Third.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G2_Fourth.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G2_Fifth.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G2_Sixth.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' The total is copied from G2_Total as stored, with no check against the six
                    ' period values above.
                    .Value = G2_Total.ToString("F0")
                End With
                lst.Add(gd)
            Else
                ' In the non-monthly layout, AprOct comes from G2_First, JulJan from G2_Second,
                ' and Total from G2_Total.
                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G2_First.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G2_Second.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G2_Total.ToString("F0")
                End With
                lst.Add(gd)
            End If

            Return lst.ToArray

        Catch ex As Exception
            ' The error path matches the other V4 builders apart from the tag at the start of the
            ' message. The rows added so far are returned.
            MessageBox.Show("getRevCreditArrears " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lst.ToArray

        End Try

    End Function

    ''' <summary>
    ''' Builds the V4 rows from the G3 properties. Each of the five methods repeats its blocks in
    ''' full, so a layout change made in one method is not picked up by the others.
    ''' </summary>
    Public Function V4_getEduCessCashArrears() As V4.T_GENERAL_DATA_ONE()
        Dim lst As New List(Of V4.T_GENERAL_DATA_ONE)
        Dim gd As V4.T_GENERAL_DATA_ONE = Nothing

        Try
            ' Monthly reads G3_First through G3_Sixth into the six period rows. Any other period
            ' reads only G3_First and G3_Second.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G3_First.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G3_Second.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G3_Third.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G3_Fourth.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G3_Fifth.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G3_Sixth.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    ' As in the other builders, the Total row reads G3_Total directly and comes
                    ' last in the array.
                    .Value = G3_Total.ToString("F0")
                End With
                lst.Add(gd)
            Else
                ' In the non-monthly layout, the first value goes to AprOct and the second to
                ' JulJan, followed by the total.
                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G3_First.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G3_Second.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G3_Total.ToString("F0")
                End With
                lst.Add(gd)
            End If

            Return lst.ToArray

        Catch ex As Exception
            ' A failure shows the tag and exception text once, then the method returns the partial
            ' array instead of raising the exception to the caller.
            MessageBox.Show("getEduCessCashArrears " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lst.ToArray

        End Try

    End Function

    ''' <summary>
    ''' Builds the V4 rows from the G4 properties, with the same two layouts, row order and
    ''' Specified flag rules as the other V4 builders.
    ''' </summary>
    Public Function V4_getEduCessCreditArrears() As V4.T_GENERAL_DATA_ONE()
        Dim lst As New List(Of V4.T_GENERAL_DATA_ONE)
        Dim gd As V4.T_GENERAL_DATA_ONE = Nothing

        Try
            ' Monthly emits the period rows from G4_First to G4_Sixth in month-pair order, AprOct
            ' through SepMar, and then the G4_Total row.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G4_First.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G4_Second.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G4_Third.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G4_Fourth.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G4_Fifth.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G4_Sixth.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G4_Total.ToString("F0")
                End With
                lst.Add(gd)
            Else
                ' Non-monthly rows: AprOct from G4_First, JulJan from G4_Second, then Total from
                ' G4_Total. G4_Third to G4_Sixth are ignored.
                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G4_First.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .Duration = V4.T_GENERAL_DATA_ONEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = G4_Second.ToString("F0")
                End With
                lst.Add(gd)

                gd = New V4.T_GENERAL_DATA_ONE
                With gd
                    .DurationSpecified = False
                    .Description = V4.T_GENERAL_DATA_ONEDescription.Total
                    .DescriptionSpecified = True
                    .Value = G4_Total.ToString("F0")
                End With
                lst.Add(gd)
            End If

            Return lst.ToArray

        Catch ex As Exception
            ' The last builder's error path: the message is shown and the rows built before the
            ' exception are returned, so an exception on the first row gives an empty array.
            MessageBox.Show("getEduCessCreditArrears " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lst.ToArray

        End Try

    End Function

End Class

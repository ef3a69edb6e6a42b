Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.IO.IsolatedStorage
Imports System.Data.SqlServerCe

Partial Public Class clsPartI12

#Region "ST3 V4.0 - XML CREATION"

    ''' <summary>
    ''' Builds the period entries for amounts paid from credit, taken from the I2_3 fields. All four
    ''' V4_ builders share one period layout, so a change to the periods must be made in each of
    ''' them alike.
    ''' </summary>
    Private Function V4_getAmtPaidUnderCenvatCredit() As V4.T_GENERAL_DATA_TWO()

        ' lstAmount is declared outside the Try so that the Catch block can still return whatever
        ' entries were added before the failure.
        Dim lstAmount As New List(Of V4.T_GENERAL_DATA_TWO)

        ' objTWO only ever points at the entry being filled at that moment. Each period block
        ' assigns it a fresh object before setting any member.
        Dim objTWO As V4.T_GENERAL_DATA_TWO = Nothing

        ' An exception raised while reading an I2_3 field or formatting its value is handled by
        ' the Catch below rather than passed on to the caller.
        Try

            ' Monthly mode emits six entries in a fixed order, AprOct through SepMar, read from
            ' the First to Sixth fields. The array order is the order the periods appear in the
            ' XML.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' Every entry needs a new instance. The list stores references, so reusing one
                ' object would leave every entry holding the last period's values.
                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    ' XmlSerializer writes an optional member only when its Specified flag is
                    ' True. Duration is therefore always emitted for these entries and Description
                    ' never.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 writes a whole number with no decimals and no group separators, rounding
                    ' any fraction: 1234.6 becomes "1235".
                    .Value = I2_3_First.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_3_Second.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_3_Third.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_3_Fourth.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_3_Fifth.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_3_Sixth.ToString("F0")
                End With
                lstAmount.Add(objTWO)

            Else
                ' Any mode other than Monthly writes two half-year entries. First goes under
                ' AprOct and Second under JulJan, so in this mode Second holds the second
                ' half-year, not the MayNov slot it fills in monthly mode.
                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_3_First.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_3_Second.ToString("F0")
                End With
                lstAmount.Add(objTWO)
            End If

            ' ToArray copies the list into a new array, in the order the entries were added. The
            ' result has six entries in Monthly mode and two in any other mode.
            Return lstAmount.ToArray

        Catch ex As Exception
            ' The message box is modal, so the Return below runs only after the user dismisses it.
            ' The text starts with the method name without its V4_ prefix, which makes it hard to
            ' tell apart from a similar message.
            MessageBox.Show("getAmtPaidUnderCenvatCredit " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' On failure the entries added before the exception are returned. The array can then
            ' be shorter than six or two, and the caller gets no sign of this beyond the message
            ' box.
            Return lstAmount.ToArray
        End Try

    End Function
    ''' <summary>
    ''' Same period layout as V4_getAmtPaidUnderCenvatCredit, fed from the I2_4 fields.
    ''' </summary>
    Private Function V4_getAmtPaidByCenvatCash() As V4.T_GENERAL_DATA_TWO()

        ' lstAmount plays the same role as in V4_getAmtPaidUnderCenvatCredit. It sits outside the
        ' Try so the Catch can return the partial list.
        Dim lstAmount As New List(Of V4.T_GENERAL_DATA_TWO)

        Dim objTWO As V4.T_GENERAL_DATA_TWO = Nothing

        Try

            ' The mode is tested once per call. In any mode other than Monthly, I2_4_Third through
            ' I2_4_Sixth are never read, so values left in them do not reach the output.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' F0 drops the fraction and writes no separators. For example, -12.3 is
                    ' written as "-12" and 1000000 as "1000000".
                    .Value = I2_4_First.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    ' In monthly mode I2_4_Second goes under MayNov. In the other branch the same
                    ' field is written under JulJan, so its meaning depends on m_ReturnUnitPeriod.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_4_Second.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_4_Third.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_4_Fourth.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_4_Fifth.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_4_Sixth.ToString("F0")
                End With
                lstAmount.Add(objTWO)

            Else
                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_4_First.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    ' Worked case in a non-Monthly mode: with I2_4_First = 500.2 and I2_4_Second =
                    ' 750.8, the result is two entries, AprOct "500" and JulJan "751".
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_4_Second.ToString("F0")
                End With
                lstAmount.Add(objTWO)
            End If

            Return lstAmount.ToArray

        Catch ex As Exception
            ' Failure handling matches the other builders. The user sees the message, and the
            ' entries built so far are returned, possibly fewer than the mode calls for.
            MessageBox.Show("getAmtPaidByCenvatCash " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstAmount.ToArray
        End Try

    End Function
    ''' <summary>
    ''' Same period layout, fed from the I2_5 fields. No Description flag is set on these entries.
    ''' </summary>
    Private Function V4_getTotalAmtPaidUnderCenvat() As V4.T_GENERAL_DATA_FOUR()

        ' The list holds T_GENERAL_DATA_FOUR entries, a different type from the TWO entries the
        ' other builders return. Code that expects one type cannot take the other's array
        ' directly.
        Dim lstAmount As New List(Of V4.T_GENERAL_DATA_FOUR)

        ' Despite its name, objTWO here holds a T_GENERAL_DATA_FOUR entry.
        Dim objTWO As V4.T_GENERAL_DATA_FOUR = Nothing

        Try

            ' The period slots come from T_GENERAL_DATA_FOURDuration, a separate enumeration from
            ' T_GENERAL_DATA_TWODuration. The code uses the same six member names in the same
            ' order, so a change to the period layout must touch both enumerations' uses.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                objTWO = New V4.T_GENERAL_DATA_FOUR()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    ' The I2_5 value is formatted with F0 just as in the other builders, so 99.7
                    ' becomes "100".
                    .Value = I2_5_First.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_FOUR()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = I2_5_Second.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_FOUR()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = I2_5_Third.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_FOUR()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I2_5_Fourth.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_FOUR()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = I2_5_Fifth.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_FOUR()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = I2_5_Sixth.ToString("F0")
                End With
                lstAmount.Add(objTWO)

            Else
                objTWO = New V4.T_GENERAL_DATA_FOUR()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = I2_5_First.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_FOUR()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I2_5_Second.ToString("F0")
                End With
                lstAmount.Add(objTWO)
            End If

            ' The array holds six entries in Monthly mode, AprOct to SepMar, and two otherwise,
            ' AprOct then JulJan.
            Return lstAmount.ToArray

        Catch ex As Exception
            ' The Catch returns only the entries completed before the exception.
            MessageBox.Show("getTotalAmtPaidUnderCenvat " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstAmount.ToArray
        End Try

    End Function
    ''' <summary>
    ''' V4_getOpeningBalance catches its own exceptions and still returns an array. A failure there
    ''' yields a shorter OPENINGBALANCES rather than reaching this handler.
    ''' </summary>
    Private Function V4_getCenvatTakenAndUtilised() As V4.CENVATCRSTCE

        ' The object is created before the Try, so the Catch returns this same instance. If the
        ' assignment below did not finish, OPENINGBALANCES may be left unset.
        Dim ObjCenvatUtilized As New V4.CENVATCRSTCE

        Try

            With ObjCenvatUtilized
                ' OPENINGBALANCES is the only member assigned here. Every other member of the
                ' returned CENVATCRSTCE keeps its default value.
                .OPENINGBALANCES = V4_getOpeningBalance()
            End With

            ' The object goes back to the caller filled only with the opening-balance periods from
            ' the I2_1 fields.
            Return ObjCenvatUtilized

        Catch ex As Exception
            MessageBox.Show("getCenvatTakenAndUtilised " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return ObjCenvatUtilized
        End Try

    End Function
    ''' <summary>
    ''' Opening balances per period from the I2_1 fields, in the same layout as the amount builders.
    ''' </summary>
    Private Function V4_getOpeningBalance() As V4.T_GENERAL_DATA_TWO()

        ' lstAmount collects the opening-balance entries and is visible to the Catch block for a
        ' partial return.
        Dim lstAmount As New List(Of V4.T_GENERAL_DATA_TWO)

        Dim objTWO As V4.T_GENERAL_DATA_TWO = Nothing

        Try

            ' In any mode other than Monthly, I2_1_Third through I2_1_Sixth are never read.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' For example, an opening balance of 2500.49 in I2_1_First is written under
                    ' AprOct as "2500".
                    .Value = I2_1_First.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_1_Second.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_1_Third.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_1_Fourth.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_1_Fifth.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' SepMar is the last monthly slot, so the monthly array always ends with the
                    ' I2_1_Sixth value when the branch completes.
                    .Value = I2_1_Sixth.ToString("F0")
                End With
                lstAmount.Add(objTWO)

            Else
                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_1_First.ToString("F0")
                End With
                lstAmount.Add(objTWO)

                objTWO = New V4.T_GENERAL_DATA_TWO()
                With objTWO
                    ' In the non-Monthly branch, I2_1_Second is placed under JulJan, matching how
                    ' the amount builders map their Second field in this mode.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I2_1_Second.ToString("F0")
                End With
                lstAmount.Add(objTWO)
            End If

            ' The opening-balance array has the same length and order as the amount arrays built
            ' for the same m_ReturnUnitPeriod.
            Return lstAmount.ToArray

        Catch ex As Exception
            ' After the message, the partial list is returned. V4_getCenvatTakenAndUtilised then
            ' stores it as OPENINGBALANCES without any sign that it is short.
            MessageBox.Show("getOpeningBalance " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstAmount.ToArray
        End Try

    End Function

#End Region


End Class

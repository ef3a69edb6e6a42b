' Builds the rows of four V6 e-filing tables from the G18 to G21 figures held on the class, one
' method per figure group, each returning an array of V6.T_GENERAL_DATA_THREE for XML
' serialization. All four methods share one shape. Each reads m_ReturnUnitPeriod and emits six
' period rows plus a Total row when it is Monthly, or two period rows plus a Total row otherwise,
' formatting every amount with "F0". Each row sets exactly one of Duration or Description and
' marks the other as unspecified, so the serializer writes only that one. m_ReturnUnitPeriod and
' the G fields must be filled before these methods run, since nothing here computes or checks
' them.
Imports System.ComponentModel
Imports System.IO
Imports System.Security.Cryptography
Imports System.Xml.Serialization

Partial Public Class clsPartG
    Implements INotifyPropertyChanged
    '#####################    CLass variables #############################

    '#####################    V6 E-filing  #############################

#Region "V6 fields are start"


    ''' <summary>
    ''' Returns the G18 figures as table rows. A monthly return gets seven rows in this order:
    ''' AprOct, MayNov, JunDec, JulJan, AugFeb, SepMar, Total. Any other period gets three rows:
    ''' AprOct, JulJan, Total. The order of elements in the returned array follows the order of the
    ''' Add calls below.
    ''' </summary>
    Friend Function V6_getKKCCessCrArrears() As V6.T_GENERAL_DATA_THREE()
        ' Rows are collected in a List so they can be appended one at a time, and so the rows
        ' built so far can still be returned if a later step throws.
        Dim retItems As New List(Of V6.T_GENERAL_DATA_THREE)
        Try


            ' Each row is a fresh object created with New before its With block, which keeps the
            ' list entries distinct. Reusing one instance would leave every entry pointing at the
            ' last values written.
            Dim item As V6.T_GENERAL_DATA_THREE = Nothing
            ' Any value of m_ReturnUnitPeriod other than Monthly falls to the Else branch and
            ' yields the shorter three-row layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    ' This follows the XmlSerializer Specified convention. DurationSpecified =
                    ' True writes the Duration element and DescriptionSpecified = False omits
                    ' Description, so each period row carries only its period.
                    .DescriptionSpecified = False


                    ' F0 produces a fixed-point string with no decimal places, so any fraction is
                    ' rounded away; for example, 1234.4 is written as "1234".
                    .Value = G18_First.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    ' The second figure goes to MayNov here but to JulJan in the non-monthly
                    ' branch, so the same field maps to a different period depending on the return
                    ' period.
                    .Value = G18_Second.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G18_Third.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G18_Fourth.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G18_Fifth.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G18_Sixth.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    ' The Total row reverses the flags: no Duration is written and Description is
                    ' set to Total instead, which lets the receiver tell it apart from the period
                    ' rows.
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True

                    ' G18_Total is used as stored, not summed from the six rows above, so the rows
                    ' and the total agree only if the class keeps them in step.
                    .Value = G18_Total.ToString("F0")

                End With
                retItems.Add(item)
            Else
                ' In the non-monthly layout only G18_First and G18_Second are read, as AprOct and
                ' JulJan, followed by the Total row; G18_Third to G18_Sixth are ignored in this
                ' branch.
                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G18_First.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    ' For example, with G18_First = 500 and G18_Second = 700.2, this branch
                    ' returns three rows: AprOct "500", JulJan "700", and Total from G18_Total.
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G18_Second.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True

                    .Value = G18_Total.ToString("F0")

                End With
                retItems.Add(item)
            End If


        Catch ex As Exception
            ' When a debugger is attached, the message shows the exception text and stack trace;
            ' otherwise the user sees only the method label and the exception message.
            If Debugger.IsAttached Then
                ' Placeholder {0} is the newline, so the label, Err and Stack parts appear on
                ' separate lines. The OKCancel result is not read, so either button continues to
                ' the return below.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                                          Environment.NewLine,
                                          "V6.V6_getKKCCessCrArrears ",
                                          ex.Message,
                                          ex.StackTrace),
                                    "Dortaza easy to e-file ST3",
                                    MessageBoxButtons.OKCancel,
                                    MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.V6_getKKCCessCrArrears " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
        End Try

        ' This line is reached both after success and after a caught exception. In the second case
        ' the array holds only the rows added before the failure, possibly none.
        Return retItems.ToArray()
    End Function

    ''' <summary>
    ''' Same layout and flag rules as V6_getKKCCessCrArrears, but fed from the G19 figures: seven
    ''' rows when monthly, three otherwise, each amount formatted with F0.
    ''' </summary>
    Friend Function V6_getKKCInterestPaid() As V6.T_GENERAL_DATA_THREE()
        Dim retItems As New List(Of V6.T_GENERAL_DATA_THREE)


        Try

            Dim item As V6.T_GENERAL_DATA_THREE = Nothing
            ' The branch depends only on m_ReturnUnitPeriod, so tables built from the same state
            ' have matching row counts, unless one of them stops early on an exception.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G19_First.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G19_Second.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G19_Third.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G19_Fourth.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G19_Fifth.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G19_Sixth.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True

                    ' The Total row takes G19_Total as stored; it is not compared with the six
                    ' period values written above it.
                    .Value = G19_Total.ToString("F0")

                End With
                retItems.Add(item)
            Else
                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G19_First.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    ' In the non-monthly layout, JulJan again takes the second figure, here
                    ' G19_Second, matching the mapping used for the G18 table.
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G19_Second.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True

                    .Value = G19_Total.ToString("F0")

                End With
                retItems.Add(item)
            End If


        Catch ex As Exception
            ' The error label names the method without the underscore used in its declaration, so
            ' a search of messages by method name needs the dotted form shown here.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                                          Environment.NewLine,
                                          "V6.getKKCInterestPaid ",
                                          ex.Message,
                                          ex.StackTrace),
                                    "Dortaza easy to e-file ST3",
                                    MessageBoxButtons.OKCancel,
                                    MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getKKCInterestPaid " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
        End Try

        ' Returns the rows collected so far; a caught exception leaves a shorter array rather than
        ' Nothing.
        Return retItems.ToArray()
    End Function

    ''' <summary>
    ''' Builds the G20 rows in the same shape as the other three methods. A change to the period
    ''' layout must be made in all four to keep the tables aligned row by row.
    ''' </summary>
    Friend Function V6_getKKCPenaltyPaid() As V6.T_GENERAL_DATA_THREE()
        Dim retItems As New List(Of V6.T_GENERAL_DATA_THREE)


        Try

            Dim item As V6.T_GENERAL_DATA_THREE = Nothing
            ' Monthly returns produce element indexes 0 to 5 for the six periods and index 6 for
            ' the Total row.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G20_First.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G20_Second.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G20_Third.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G20_Fourth.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G20_Fifth.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G20_Sixth.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True

                    ' G20_Total is written after the six periods, so in the monthly layout it is
                    ' always the last element, at index 6.
                    .Value = G20_Total.ToString("F0")

                End With
                retItems.Add(item)
            Else
                ' In the non-monthly layout, index 0 is AprOct from G20_First, index 1 is JulJan
                ' from G20_Second, and index 2 is the Total row.
                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G20_First.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G20_Second.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True

                    .Value = G20_Total.ToString("F0")

                End With
                retItems.Add(item)
            End If


        Catch ex As Exception
            ' Same reporting as the other methods: detail with the stack trace under a debugger, a
            ' short information box otherwise, and then execution continues to the return.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                                          Environment.NewLine,
                                          "V6.getKKCPenaltyPaid ",
                                          ex.Message,
                                          ex.StackTrace),
                                    "Dortaza easy to e-file ST3",
                                    MessageBoxButtons.OKCancel,
                                    MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getKKCPenaltyPaid " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
        End Try

        Return retItems.ToArray()
    End Function

    ''' <summary>
    ''' Builds the G21 rows. Like the others, it does not derive its values from the G18 to G20
    ''' tables; it only formats the stored G21 fields.
    ''' </summary>
    Friend Function V6_getKKCTotalPaid() As V6.T_GENERAL_DATA_THREE()
        Dim retItems As New List(Of V6.T_GENERAL_DATA_THREE)


        Try

            Dim item As V6.T_GENERAL_DATA_THREE = Nothing
            ' A non-Monthly period gives three rows here as well; for example, G21_First = 0
            ' becomes an AprOct row with value "0" rather than being left out.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G21_First.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G21_Second.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G21_Third.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G21_Fourth.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G21_Fifth.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G21_Sixth.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True

                    ' As in every table, the Total row has no Duration, so a consumer that reads
                    ' rows by period must handle it separately by its Description.
                    .Value = G21_Total.ToString("F0")

                End With
                retItems.Add(item)
            Else
                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G21_First.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .Duration = V6.T_GENERAL_DATA_THREEDuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False


                    .Value = G21_Second.ToString("F0")

                End With
                retItems.Add(item)

                item = New V6.T_GENERAL_DATA_THREE
                With item
                    .DurationSpecified = False
                    .Description = V6.T_GENERAL_DATA_THREEDescription.Total
                    .DescriptionSpecified = True

                    ' In the non-monthly branch, the total is again taken from the stored
                    ' G21_Total, not from G21_First plus G21_Second.
                    .Value = G21_Total.ToString("F0")

                End With
                retItems.Add(item)
            End If


        Catch ex As Exception
            ' The label passed into the message is the only part that differs between the four
            ' error handlers.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}",
                                          Environment.NewLine,
                                          "V6.getKKCTotalPaid ",
                                          ex.Message,
                                          ex.StackTrace),
                                    "Dortaza easy to e-file ST3",
                                    MessageBoxButtons.OKCancel,
                                    MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getKKCTotalPaid " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
        End Try

        ' Callers receive an array even when the build failed part way. Apart from the message box
        ' already shown, an empty or short array is the only sign of that failure.
        Return retItems.ToArray()
    End Function
#End Region
End Class

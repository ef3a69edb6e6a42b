' Builds the ST3V3 arrays and container objects for the clsPartJ section of the XML output from
' the class's J-numbered members, such as J12_Fourth or J25_Second. The shape of each array
' depends on m_ReturnUnitPeriod. When it is Monthly, a getter emits three entries tagged JulJan,
' AugFeb and SepMar, taken from the row's _Fourth, _Fifth and _Sixth members. For any other period
' it emits a single JulJan entry from _Second. getEduCessDistributed_Ver3 and
' getSHECDistributed_Ver3 each call five getters in a fixed order and collect the results in one
' object. Nothing is cached, so m_ReturnUnitPeriod and the J members must be set before any getter
' is called, and each call reads their current values.
Imports System.Data.SqlServerCe
Partial Public Class clsPartJ
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Turns the J12 row into an array of T_GENERAL_DATA_TWO holding 3 entries for Monthly and 1
    ''' otherwise. The list is created before the Try, so even the error path returns an array and
    ''' never Nothing. Every array getter below follows this same template and differs only in the J
    ''' row it reads and in the element type.
    ''' </summary>
    Public Function getInputServices_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        Dim lstInputSer As New List(Of ST3V3.T_GENERAL_DATA_TWO)
        Try
            Dim inputser As ST3V3.T_GENERAL_DATA_TWO = Nothing
            ' Only an exact Monthly value takes this branch. Every other enReturnUnitPeriod value
            ' falls through to the single-entry Else branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' Setting DurationSpecified to True makes the serializer write Duration, and
                ' DescriptionSpecified = False leaves Description out, per the XmlSerializer
                ' Specified convention. "F0" formats with no decimals, so 1234.4 becomes "1234",
                ' with no group separators.
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J12_Fourth.ToString("F0")}
                lstInputSer.Add(inputser)
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J12_Fifth.ToString("F0")}
                lstInputSer.Add(inputser)
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J12_Sixth.ToString("F0")}
                lstInputSer.Add(inputser)
            Else
                ' The non-monthly case reads the _Second member rather than _Fourth, yet still
                ' tags the entry JulJan, the same tag as the first monthly entry.
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J12_Second.ToString("F0")}
                lstInputSer.Add(inputser)
            End If

            ' The order of the Add calls fixes the array order: JulJan, AugFeb, then SepMar.
            Return lstInputSer.ToArray
        Catch ex As Exception
            ' Errors are reported in a message box instead of being thrown, and the caller gets
            ' whatever was added before the failure. For example, if building the AugFeb entry
            ' throws, the result is a one-element array holding only JulJan.
            MessageBox.Show("getInputServices_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstInputSer.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Same template as getInputServices_Ver3, reading J13_Fourth, J13_Fifth and J13_Sixth for
    ''' Monthly, or J13_Second otherwise.
    ''' </summary>
    Public Function getDistributedCredits_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        Dim lstInputSer As New List(Of ST3V3.T_GENERAL_DATA_TWO)
        Try
            Dim inputser As ST3V3.T_GENERAL_DATA_TWO = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J13_Fourth.ToString("F0")}
                lstInputSer.Add(inputser)
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J13_Fifth.ToString("F0")}
                lstInputSer.Add(inputser)
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J13_Sixth.ToString("F0")}
                lstInputSer.Add(inputser)
            Else
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J13_Second.ToString("F0")}
                lstInputSer.Add(inputser)
            End If
            ' The result holds three entries for Monthly and one otherwise, or fewer if the Catch
            ' path returns a partial list.
            Return lstInputSer.ToArray
        Catch ex As Exception
            MessageBox.Show("getDistributedCredits_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstInputSer.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Same template, reading the J14 row: three monthly entries from _Fourth to _Sixth, or one
    ''' JulJan entry from J14_Second.
    ''' </summary>
    Public Function getNonDistributableCredits_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        Dim lstInputSer As New List(Of ST3V3.T_GENERAL_DATA_TWO)
        Try
            Dim inputser As ST3V3.T_GENERAL_DATA_TWO = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J14_Fourth.ToString("F0")}
                lstInputSer.Add(inputser)
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J14_Fifth.ToString("F0")}
                lstInputSer.Add(inputser)
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J14_Sixth.ToString("F0")}
                lstInputSer.Add(inputser)
            Else
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J14_Second.ToString("F0")}
                lstInputSer.Add(inputser)
            End If
            ' Entries come out in the same order as the Add calls above.
            Return lstInputSer.ToArray
        Catch ex As Exception
            MessageBox.Show("getNonDistributableCredits_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstInputSer.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Uses T_GENERAL_DATA_FOUR, which is set up with only Duration, DurationSpecified and Value,
    ''' so unlike the TWO arrays there is no Description flag to clear.
    ''' </summary>
    Public Function getClosingBalance_Ver3() As ST3V3.T_GENERAL_DATA_FOUR()
        Dim lstInputSer As New List(Of ST3V3.T_GENERAL_DATA_FOUR)
        Try
            Dim inputser As ST3V3.T_GENERAL_DATA_FOUR = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' The value is formatted with "F0" like the other rows, so J15_Fourth = 99.6 gives
                ' "100".
                inputser = New ST3V3.T_GENERAL_DATA_FOUR With {.Duration = ST3V3.T_GENERAL_DATA_FOURDuration.JulJan, .DurationSpecified = True, .Value = J15_Fourth.ToString("F0")}
                lstInputSer.Add(inputser)
                inputser = New ST3V3.T_GENERAL_DATA_FOUR With {.Duration = ST3V3.T_GENERAL_DATA_FOURDuration.AugFeb, .DurationSpecified = True, .Value = J15_Fifth.ToString("F0")}
                lstInputSer.Add(inputser)
                inputser = New ST3V3.T_GENERAL_DATA_FOUR With {.Duration = ST3V3.T_GENERAL_DATA_FOURDuration.SepMar, .DurationSpecified = True, .Value = J15_Sixth.ToString("F0")}
                lstInputSer.Add(inputser)
            Else
                inputser = New ST3V3.T_GENERAL_DATA_FOUR With {.Duration = ST3V3.T_GENERAL_DATA_FOURDuration.JulJan, .DurationSpecified = True, .Value = J15_Second.ToString("F0")}
                lstInputSer.Add(inputser)
            End If
            ' The result holds three entries for Monthly and one otherwise, built from the J15
            ' row.
            Return lstInputSer.ToArray
        Catch ex As Exception
            MessageBox.Show("getClosingBalance_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstInputSer.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Fills an EDUCESSCENVATCRS object by calling the five EduCess getters in order: opening
    ''' balance, input services, distributed, non-distributable, then closing balance. Each of these
    ''' getters catches its own exceptions and still returns an array, so a failure inside one
    ''' yields a short array rather than reaching this Catch.
    ''' </summary>
    Public Function getEduCessDistributed_Ver3() As ST3V3.EDUCESSCENVATCRS
        Dim objPartJ As New ST3V3.EDUCESSCENVATCRS
        Try
            With objPartJ
                ' Opening balance comes from the J21 row and fills OPBALEDUCESSCRS.
                .OPBALEDUCESSCRS = getEduCessOpeningBalance_Ver3()
                .INPUTSERVICEEDUCESSCRS = getEduCessInputServices_Ver3()
                .EDUCESSDSTRBTDCRS = getEduCessDistributedCredits_Ver3()
                .EDUCESSNODSTRBTDCRS = getEduCessNonDistributableCredits_Ver3()
                ' The closing balance is the T_GENERAL_DATA_FOUR array built from the J25 row.
                .EDUCLOSINGBALANCES = getEduCessClosingBalance_Ver3()
            End With
            Return objPartJ
        Catch ex As Exception
            ' If an assignment itself throws, the object is still returned. Slots not yet assigned
            ' keep whatever value the new EDUCESSCENVATCRS started with.
            MessageBox.Show("getEduCessDistributed_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return objPartJ
        End Try
    End Function
    ''' <summary>
    ''' Builds the J21 row in the TWO template: JulJan, AugFeb and SepMar from J21_Fourth to
    ''' J21_Sixth for Monthly, or one JulJan entry from J21_Second.
    ''' </summary>
    Public Function getEduCessOpeningBalance_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        Dim lstInputSer As New List(Of ST3V3.T_GENERAL_DATA_TWO)
        Try
            Dim inputser As ST3V3.T_GENERAL_DATA_TWO = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' With J21_Fourth = 0, the JulJan entry's Value is the string "0", not an omitted
                ' element.
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J21_Fourth.ToString("F0")}
                lstInputSer.Add(inputser)
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J21_Fifth.ToString("F0")}
                lstInputSer.Add(inputser)
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J21_Sixth.ToString("F0")}
                lstInputSer.Add(inputser)
            Else
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J21_Second.ToString("F0")}
                lstInputSer.Add(inputser)
            End If

            ' The array length tracks m_ReturnUnitPeriod at the moment of the call, 3 or 1.
            Return lstInputSer.ToArray
        Catch ex As Exception
            MessageBox.Show("getEduCessOpeningBalance_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstInputSer.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Builds the J22 row with the same three-or-one entry rule and feeds INPUTSERVICEEDUCESSCRS.
    ''' </summary>
    Public Function getEduCessInputServices_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        Dim lstInputSer As New List(Of ST3V3.T_GENERAL_DATA_TWO)
        Try
            Dim inputser As ST3V3.T_GENERAL_DATA_TWO = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J22_Fourth.ToString("F0")}
                lstInputSer.Add(inputser)
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J22_Fifth.ToString("F0")}
                lstInputSer.Add(inputser)
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J22_Sixth.ToString("F0")}
                lstInputSer.Add(inputser)
            Else
                ' The non-monthly path reads J22_Second only. J22_Fourth to J22_Sixth are ignored
                ' here.
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J22_Second.ToString("F0")}
                lstInputSer.Add(inputser)
            End If

            Return lstInputSer.ToArray
        Catch ex As Exception
            MessageBox.Show("getEduCessInputServices_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstInputSer.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Builds the J23 row for EDUCESSDSTRBTDCRS, with three entries for Monthly and one JulJan
    ''' entry otherwise.
    ''' </summary>
    Public Function getEduCessDistributedCredits_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        Dim lstInputSer As New List(Of ST3V3.T_GENERAL_DATA_TWO)
        Try
            Dim inputser As ST3V3.T_GENERAL_DATA_TWO = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J23_Fourth.ToString("F0")}
                lstInputSer.Add(inputser)
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J23_Fifth.ToString("F0")}
                lstInputSer.Add(inputser)
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J23_Sixth.ToString("F0")}
                lstInputSer.Add(inputser)
            Else
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J23_Second.ToString("F0")}
                lstInputSer.Add(inputser)
            End If
            ' A partial list is possible only through the Catch path. On success the count is
            ' exactly 3 or 1.
            Return lstInputSer.ToArray
        Catch ex As Exception
            MessageBox.Show("getEduCessDistributedCredits_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstInputSer.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Builds the J24 row for EDUCESSNODSTRBTDCRS, following the same Monthly versus single-entry
    ''' split.
    ''' </summary>
    Public Function getEduCessNonDistributableCredits_Ver3() As ST3V3.T_GENERAL_DATA_TWO()
        Dim lstInputSer As New List(Of ST3V3.T_GENERAL_DATA_TWO)
        Try
            Dim inputser As ST3V3.T_GENERAL_DATA_TWO = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J24_Fourth.ToString("F0")}
                lstInputSer.Add(inputser)
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J24_Fifth.ToString("F0")}
                lstInputSer.Add(inputser)
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J24_Sixth.ToString("F0")}
                lstInputSer.Add(inputser)
            Else
                ' Other period values use J24_Second under the JulJan tag.
                inputser = New ST3V3.T_GENERAL_DATA_TWO With {.Duration = ST3V3.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J24_Second.ToString("F0")}
                lstInputSer.Add(inputser)
            End If
            Return lstInputSer.ToArray
        Catch ex As Exception
            MessageBox.Show("getEduCessNonDistributableCredits_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstInputSer.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Builds the J25 row as T_GENERAL_DATA_FOUR, setting no Description flag, for
    ''' EDUCLOSINGBALANCES.
    ''' </summary>
    Public Function getEduCessClosingBalance_Ver3() As ST3V3.T_GENERAL_DATA_FOUR()
        Dim lstInputSer As New List(Of ST3V3.T_GENERAL_DATA_FOUR)
        Try
            Dim inputser As ST3V3.T_GENERAL_DATA_FOUR = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' "F0" rounds to a whole number, so J25_Fourth = 10.5 is written with no
                ' fractional part.
                inputser = New ST3V3.T_GENERAL_DATA_FOUR With {.Duration = ST3V3.T_GENERAL_DATA_FOURDuration.JulJan, .DurationSpecified = True, .Value = J25_Fourth.ToString("F0")}
                lstInputSer.Add(inputser)
                inputser = New ST3V3.T_GENERAL_DATA_FOUR With {.Duration = ST3V3.T_GENERAL_DATA_FOURDuration.AugFeb, .DurationSpecified = True, .Value = J25_Fifth.ToString("F0")}
                lstInputSer.Add(inputser)
                inputser = New ST3V3.T_GENERAL_DATA_FOUR With {.Duration = ST3V3.T_GENERAL_DATA_FOURDuration.SepMar, .DurationSpecified = True, .Value = J25_Sixth.ToString("F0")}
                lstInputSer.Add(inputser)
            Else
                inputser = New ST3V3.T_GENERAL_DATA_FOUR With {.Duration = ST3V3.T_GENERAL_DATA_FOURDuration.JulJan, .DurationSpecified = True, .Value = J25_Second.ToString("F0")}
                lstInputSer.Add(inputser)
            End If
            ' The result holds three entries for Monthly and one otherwise, in the same order as
            ' the Add calls.
            Return lstInputSer.ToArray
        Catch ex As Exception
            ' The message text shown here reads getClosingBalance_Ver3, the same text
            ' getClosingBalance_Ver3 shows, so this popup alone does not tell the two methods
            ' apart.
            MessageBox.Show("getClosingBalance_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lstInputSer.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Fills a SHECESSCENVATCRS object with the same five-slot layout as
    ''' getEduCessDistributed_Ver3, calling the SHEC getters in order: opening balance, input
    ''' services, distributed, non-distributable, then closing balance.
    ''' </summary>
    Public Function getSHECDistributed_Ver3() As ST3V3.SHECESSCENVATCRS
        Dim objPartJ As New ST3V3.SHECESSCENVATCRS
        Try
            With objPartJ
                ' Each slot is assigned from the return value of a getter, so every array's length
                ' depends on m_ReturnUnitPeriod as read during that call.
                .OPBALSHECESSCRS = getSHECOpeningBalance_Ver3()
                .INPUTSERVICESHECESSCRS = getSHECInputServices_Ver3()
                .SHECESSDSTRBTDCRS = getSHECDistributedCredits_Ver3()
                .SHECESSNODSTRBTDCRS = getSHECNonDistributableCredits_Ver3()
                .SHECLOSINGBALANCES = getSHECClosingBalance_Ver3()
            End With
            Return objPartJ
        Catch ex As Exception
            ' If any call in the With block throws, the later slots stay unassigned. The partly
            ' filled object is returned once the message box is closed.
            MessageBox.Show("getSHECDistributed_Ver3 " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return objPartJ
        End Try
    End Function
End Class

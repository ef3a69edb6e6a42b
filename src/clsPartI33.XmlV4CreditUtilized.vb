' Builds the credit-utilized section of a V4 return object from numeric and text fields held on
' the class, producing one array per row of the section. V4_getCenvatCreditUtilized creates the
' V4.SHECCREDITUTILIZED object and fills each of its properties by calling one row builder. Every
' numeric row builder branches on m_ReturnUnitPeriod. When it is Monthly, the builder emits six
' entries tagged AprOct, MayNov, JunDec, JulJan, AugFeb and SepMar, in that order; for any other
' value it emits two entries tagged AprOct and JulJan. Amounts are written as text with "F0", so
' they carry no decimals and no group separators. Each builder catches its own exceptions, shows a
' message box, and returns whatever it had built up to the failure instead of rethrowing.
Imports System
Imports System.ComponentModel
Imports System.Data.SqlServerCe
Imports System.Windows.Forms

Partial Public Class clsPartI33
    Implements INotifyPropertyChanged
    ''' <summary>
    ''' Assembles the whole section by calling each row builder once and storing its array in the
    ''' matching property. The builders only read class fields and do not depend on one another, so
    ''' the assignment order only matters when something fails. In that case, properties assigned
    ''' before the failure keep their arrays and later ones stay at the object's defaults.
    ''' </summary>
    Private Function V4_getCenvatCreditUtilized() As V4.SHECCREDITUTILIZED
        ' Created before the Try so that the Catch block can still return the same, partly filled
        ' object.
        Dim RetValue As New V4.SHECCREDITUTILIZED
        Try
            With RetValue
                ' Each numeric property receives an array whose length depends on the period: six
                ' entries for Monthly, two otherwise.
                .PYMNTSHECCESSGOODSSERVICES = V4_getEduCessGoodsServicePayments()
                .SHECIPCAPITALGOODSREMCLEARANCES = V4_getInputCapitalGoodsPayments()
                .SHECINTERUNITTRANSFERLTUS = V4_getInterUnitTransferLtu()
                ' This is the only text row; it uses T_GENERAL_DATA_SPEC and always holds a single
                ' AprOct entry, whatever the period.
                .PLEASESPECIFYS = V4_getUtilizedSpecifys()
                .SHECCENVATUTILISEDOTHERS = V4_getOtherCreditUtilized()
                ' The total row is read from its own I3_3_5_* fields and is not summed from the
                ' rows above, so keeping it consistent with those rows depends on whatever sets
                ' those fields.
                .SHECTOTALUTCRS = V4_getTotalCreditUtilized()
            End With
            Return RetValue
        Catch ex As Exception
            ' The error is reported on screen and is not rethrown, so a caller receives an object
            ' that may be incomplete and has no return value that signals the failure.
            MessageBox.Show("getCenvatCreditUtilized " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return RetValue
        End Try
    End Function

    ''' <summary>
    ''' Turns the I3_3_1_* fields into period-tagged entries. For example, with a non-Monthly
    ''' period, I3_3_1_First = 1500 and I3_3_1_Second = 0, the result is two entries: AprOct "1500"
    ''' and JulJan "0". The four remaining fields are not read at all in that case.
    ''' </summary>
    Private Function V4_getEduCessGoodsServicePayments() As V4.T_GENERAL_DATA_TWO()
        ' A list is used because the entry count (six or two) is only known once the period is
        ' checked; it is turned into an array on return.
        Dim RetValue As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim ObjFieldDetails As V4.T_GENERAL_DATA_TWO = Nothing
            ' Only an exact match with Monthly selects the six-entry layout; every other period
            ' value falls through to the two-entry layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    ' In the Monthly layout the fields pair with tags by position: First with
                    ' AprOct, Second with MayNov, and so on up to Sixth with SepMar.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    ' Under the XmlSerializer "Specified" convention, Duration is written only
                    ' when this flag is True, and Description is left out because its flag is
                    ' False.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" rounds any fraction to a whole number, so for example 1234.6 is written
                    ' as "1235".
                    .Value = I3_3_1_First.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Second.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Third.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Fourth.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Fifth.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Sixth.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)
            Else
                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_First.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_1_Second.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)
            End If
            ' Each call builds new entry objects, so repeated calls never share entries between
            ' result arrays.
            Return RetValue.ToArray()
        Catch ex As Exception
            ' Any exception while reading or formatting a field lands here after a message box is
            ' shown.
            MessageBox.Show("getEduCessGoodsServicePayments " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The partial list is returned. For example, if formatting the fourth Monthly field
            ' throws, the array holds only the first three entries.
            Return RetValue.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Same layout rules as the education-cess row, but reading the I3_3_2_* fields, with the same
    ''' six-or-two entry count and the same tag pairing.
    ''' </summary>
    Private Function V4_getInputCapitalGoodsPayments() As V4.T_GENERAL_DATA_TWO()
        Dim RetValue As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim ObjFieldDetails As V4.T_GENERAL_DATA_TWO = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The value is rounded with "F0" in the same way as the other numeric rows.
                    .Value = I3_3_2_First.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Second.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Third.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Fourth.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Fifth.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Sixth.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)
            Else
                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_First.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_2_Second.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)
            End If
            ' The returned array is one entry shorter for each field that failed, counting from
            ' the first failure onward.
            Return RetValue.ToArray()
        Catch ex As Exception
            ' The message names the row so the failing builder can be told apart from the others.
            MessageBox.Show("getInputCapitalGoodsPayments " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return RetValue.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Builds the inter-unit transfer row from the I3_3_3_* fields, using the same period-dependent
    ''' layout as the rows before it.
    ''' </summary>
    Private Function V4_getInterUnitTransferLtu() As V4.T_GENERAL_DATA_TWO()
        Dim RetValue As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim ObjFieldDetails As V4.T_GENERAL_DATA_TWO = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' If this field holds a fraction, it is rounded to a whole number as text.
                    .Value = I3_3_3_First.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Second.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Third.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Fourth.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Fifth.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Sixth.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)
            Else
                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_First.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_3_Second.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)
            End If
            ' The result has six entries for Monthly and two otherwise, unless an exception cut
            ' the list short.
            Return RetValue.ToArray()
        Catch ex As Exception
            MessageBox.Show("getInterUnitTransferLtu " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return RetValue.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Builds the free-text row as a single AprOct entry. Unlike the numeric rows it does not look
    ''' at m_ReturnUnitPeriod, so the array always has one entry when nothing fails.
    ''' </summary>
    Private Function V4_getUtilizedSpecifys() As V4.T_GENERAL_DATA_SPEC()
        Dim RetValue As New List(Of V4.T_GENERAL_DATA_SPEC)
        Try
            Dim ObjFieldDetails As V4.T_GENERAL_DATA_SPEC
            ObjFieldDetails = Nothing
            ' A new instance is created for each call, so the returned entry is never shared with
            ' an earlier result.
            ObjFieldDetails = New V4.T_GENERAL_DATA_SPEC
            With ObjFieldDetails
                .Duration = V4.T_GENERAL_DATA_SPECDuration.AprOct
                ' The Duration flag is set so that the AprOct tag is serialized, while Description
                ' is left out.
                .DurationSpecified = True
                .DescriptionSpecified = False
                ' Trim drops surrounding spaces, so text made only of spaces is sent as an empty
                ' value.
                .Value = OtherCreditUtilizedDetails.Trim()
            End With
            ' The entry is added to the list only after its value is set. So if Trim fails on a
            ' Nothing string, the list stays empty and the Catch block returns an empty array.
            RetValue.Add(ObjFieldDetails)
            Return RetValue.ToArray()
        Catch ex As Exception
            ' A Nothing value for the details text ends up here through the NullReferenceException
            ' that Trim raises.
            MessageBox.Show("getUtilizedSpecifys " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return RetValue.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Builds the other-credit row from the I3_3_4_* fields, using the same six-or-two entry layout
    ''' as the rows before it.
    ''' </summary>
    Private Function V4_getOtherCreditUtilized() As V4.T_GENERAL_DATA_TWO()
        Dim RetValue As New List(Of V4.T_GENERAL_DATA_TWO)
        Try
            Dim ObjFieldDetails As V4.T_GENERAL_DATA_TWO = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' The value is written as whole-number text, matching the other numeric rows.
                    .Value = I3_3_4_First.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_Second.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_Third.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_Fourth.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_Fifth.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_Sixth.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)
            Else
                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_First.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_TWO
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = I3_3_4_Second.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)
            End If
            ' The count and order of entries match the other numeric rows for the same period.
            Return RetValue.ToArray()
        Catch ex As Exception
            MessageBox.Show("getOtherCreditUtilized " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return RetValue.ToArray()
        End Try
    End Function

    ''' <summary>
    ''' Builds the total row from the I3_3_5_* fields. It uses T_GENERAL_DATA_FOUR, on which only
    ''' Duration and Value are set and no Description flag is touched.
    ''' </summary>
    Private Function V4_getTotalCreditUtilized() As V4.T_GENERAL_DATA_FOUR()
        Dim RetValue As New List(Of V4.T_GENERAL_DATA_FOUR)
        Try
            Dim ObjFieldDetails As V4.T_GENERAL_DATA_FOUR = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ObjFieldDetails = New V4.T_GENERAL_DATA_FOUR
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    ' The flag must be True or the XmlSerializer leaves the Duration tag out of
                    ' the output.
                    .DurationSpecified = True
                    ' Whatever total is stored in the field is sent as is after rounding; it is
                    ' not checked against the rows above.
                    .Value = I3_3_5_First.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_FOUR
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = I3_3_5_Second.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_FOUR
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = I3_3_5_Third.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_FOUR
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_3_5_Fourth.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_FOUR
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = I3_3_5_Fifth.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_FOUR
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = I3_3_5_Sixth.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)
            Else
                ObjFieldDetails = New V4.T_GENERAL_DATA_FOUR
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = I3_3_5_First.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)

                ObjFieldDetails = New V4.T_GENERAL_DATA_FOUR
                With ObjFieldDetails
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = I3_3_5_Second.ToString("F0")
                End With
                RetValue.Add(ObjFieldDetails)
            End If
            ' Every numeric row uses the same period test, so for a given period all of them
            ' return arrays of equal length when nothing fails.
            Return RetValue.ToArray()
        Catch ex As Exception
            MessageBox.Show("getTotalCreditUtilized " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' After a failure the total row can be shorter than the other rows, and the arrays
            ' then no longer line up entry for entry.
            Return RetValue.ToArray()
        End Try
    End Function
End Class

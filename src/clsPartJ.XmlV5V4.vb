Imports System.Xml
Imports System.Xml.Serialization
Imports V5 = EvsaTia.V5
Imports V4 = EvsaTia.V4
Imports System.Data.SqlServerCe
Imports SD = System.Diagnostics
Imports System.Windows.Forms
Imports System.ComponentModel
Imports DS = System.Data.SqlServerCe
Imports System.IO
Imports CGA = EvsaTia.clsGlobalApp
Imports DMI = System.Drawing.Imaging
Imports System.Drawing

Partial Public Class clsPartJ
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "Define"
#Region "Properties"
#End Region
#End Region

#Region "V5 XML"
#Region "ServiceTax"
    ''' <summary>
    ''' Builds the distributed-credit rows from the J33 values in filing order: AprOct, MayNov,
    ''' JunDec, JulJan, AugFeb, SepMar. Non-monthly returns use only J33_First and J33_Second.
    ''' </summary>
    Private Function V5_getSHECDistributedCredits() As V5.T_GENERAL_DATA_TWO()
        ' The list is created before the Try so that the Catch block can still reach it and return
        ' the rows added so far.
        Dim lst As New List(Of V5.T_GENERAL_DATA_TWO)

        ' Anything thrown while reading a J33 value, formatting it, or adding a row lands in the
        ' Catch below. No exception leaves this method.
        Try
            ' One variable is reused for every row. Each block assigns it a new instance before
            ' filling it, so the rows already in the list are separate objects and are not changed
            ' when m moves on.
            Dim m As V5.T_GENERAL_DATA_TWO = Nothing
            ' Only the Monthly value selects the six-row branch. Every other value of
            ' m_ReturnUnitPeriod, including any value added to the enum later, falls through to
            ' the two-row branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' Each monthly block pairs one period with one ordinal value: AprOct/First,
                ' MayNov/Second, JunDec/Third, JulJan/Fourth, AugFeb/Fifth, SepMar/Sixth. Adding
                ' or reordering a period means changing both the Duration and the J33 property
                ' together.
                m = New V5.T_GENERAL_DATA_TWO
                With m
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    ' XmlSerializer writes Duration only when DurationSpecified is True. Setting
                    ' DescriptionSpecified to False keeps Description out of the output.
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' "F0" writes a whole number with no decimal or group separator, so 1234.6
                    ' becomes "1235".
                    .Value = J33_First.ToString("F0")
                End With
                ' Rows are appended in period order, and the returned array keeps that order. Any
                ' serialization of the array therefore lists AprOct first and SepMar last.
                lst.Add(m)

                m = New V5.T_GENERAL_DATA_TWO
                With m
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_Second.ToString("F0")
                End With
                lst.Add(m)

                m = New V5.T_GENERAL_DATA_TWO
                With m
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_Third.ToString("F0")
                End With
                lst.Add(m)

                m = New V5.T_GENERAL_DATA_TWO
                With m
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_Fourth.ToString("F0")
                End With
                lst.Add(m)

                m = New V5.T_GENERAL_DATA_TWO
                With m
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_Fifth.ToString("F0")
                End With
                lst.Add(m)

                m = New V5.T_GENERAL_DATA_TWO
                With m
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_Sixth.ToString("F0")
                End With
                lst.Add(m)

            Else
                ' In this branch J33_Third through J33_Sixth are never read. Whatever they hold
                ' does not reach the returned rows for a non-monthly return.
                m = New V5.T_GENERAL_DATA_TWO
                With m
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_First.ToString("F0")
                End With
                lst.Add(m)

                m = New V5.T_GENERAL_DATA_TWO
                With m
                    ' In the two-row layout the second value is filed under JulJan, not MayNov.
                    ' That is the slot J33_Fourth fills for monthly returns, so both layouts keep
                    ' AprOct and JulJan as their anchor periods.
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J33_Second.ToString("F0")
                End With
                lst.Add(m)
            End If

            ' ToArray copies the list into a new array of exactly six or two elements. Later
            ' changes to lst could not affect what the caller received.
            Return lst.ToArray

        Catch ex As Exception

            ' Only with a debugger attached does the message carry the stack trace. In both cases
            ' the exception is not rethrown, and the dialog button chosen does not change what is
            ' returned.
            If Debugger.IsAttached Then
                ' The placeholders are not in argument order. {1} is the method label, {0} the
                ' newline, {2} the message and {3} the stack trace. For example, an "Overflow"
                ' message gives "V5.getSHECDistributedCredits : ", then "Err: Overflow" on the
                ' next line, then "Stack: ..." on the line after. The space before the colon comes
                ' from the trailing space inside the label.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSHECDistributedCredits ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger the text is just the label followed directly by the exception
                ' message. It uses the Information icon even though this is the failure path.
                MessageBox.Show("V5.getSHECDistributedCredits " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the rows added before the failure, so a caller can get fewer than six (or
            ' two) rows instead of an exception.
            Return lst.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Same layout as V5_getSHECDistributedCredits, filled from the J34 values.
    ''' </summary>
    Private Function V5_getSHECNonDistributableCredits() As V5.T_GENERAL_DATA_TWO()
        ' Declared outside the Try for the same reason as in the distributed builder: the Catch
        ' returns this list.
        Dim lst As New List(Of V5.T_GENERAL_DATA_TWO)

        Try
            Dim m As V5.T_GENERAL_DATA_TWO = Nothing
            ' The branch choice and the period order match V5_getSHECDistributedCredits exactly. A
            ' change to the layout in one builder should be mirrored in the other to keep the
            ' sections aligned.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' Six rows are built from J34_First through J34_Sixth, one per period in the same
                ' order as the other monthly builders.
                m = New V5.T_GENERAL_DATA_TWO
                With m
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_First.ToString("F0")
                End With
                lst.Add(m)

                m = New V5.T_GENERAL_DATA_TWO
                With m
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_Second.ToString("F0")
                End With
                lst.Add(m)

                m = New V5.T_GENERAL_DATA_TWO
                With m
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_Third.ToString("F0")
                End With
                lst.Add(m)

                m = New V5.T_GENERAL_DATA_TWO
                With m
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_Fourth.ToString("F0")
                End With
                lst.Add(m)

                m = New V5.T_GENERAL_DATA_TWO
                With m
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_Fifth.ToString("F0")
                End With
                lst.Add(m)

                m = New V5.T_GENERAL_DATA_TWO
                With m
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_Sixth.ToString("F0")
                End With
                lst.Add(m)

            Else
                ' As in the other two-row branches, only J34_First and J34_Second are read, and
                ' J34_Third to J34_Sixth are ignored.
                m = New V5.T_GENERAL_DATA_TWO
                With m
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_First.ToString("F0")
                End With
                lst.Add(m)

                m = New V5.T_GENERAL_DATA_TWO
                With m
                    ' Same slot choice as the distributed rows: the second value goes under JulJan
                    ' in the two-row layout.
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J34_Second.ToString("F0")
                End With
                lst.Add(m)
            End If

            ' Returns exactly six or two rows when nothing throws.
            Return lst.ToArray

        Catch ex As Exception

            If Debugger.IsAttached Then
                ' Same message format as the distributed builder: label, newline, "Err:" with the
                ' message, newline, "Stack:" with the trace.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSHECNonDistributableCredits ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSHECNonDistributableCredits " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns whatever rows were added before the failure.
            Return lst.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Same layout, filled from the J35 values. This row type has no Description, so only
    ''' DurationSpecified is set.
    ''' </summary>
    Private Function V5_getSHECClosingBalance() As V5.T_GENERAL_DATA_FOUR()
        ' The list holds T_GENERAL_DATA_FOUR rows, a different element type from the two credit
        ' builders above. Its Duration values come from T_GENERAL_DATA_FOURDuration, not
        ' T_GENERAL_DATA_TWODuration.
        Dim lst As New List(Of V5.T_GENERAL_DATA_FOUR)

        Try
            Dim m As V5.T_GENERAL_DATA_FOUR = Nothing
            ' Same period selection as the other builders. Monthly returns get six rows from
            ' J35_First to J35_Sixth, and anything else gets two.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' No Description flag is touched in any block of this method, because the row type
                ' is set only through Duration, DurationSpecified and Value.
                m = New V5.T_GENERAL_DATA_FOUR
                With m
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    ' DurationSpecified must be True or XmlSerializer leaves Duration out of the
                    ' row.
                    .Value = J35_First.ToString("F0")
                End With
                lst.Add(m)

                m = New V5.T_GENERAL_DATA_FOUR
                With m
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = J35_Second.ToString("F0")
                End With
                lst.Add(m)

                m = New V5.T_GENERAL_DATA_FOUR
                With m
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = J35_Third.ToString("F0")
                End With
                lst.Add(m)

                m = New V5.T_GENERAL_DATA_FOUR
                With m
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = J35_Fourth.ToString("F0")
                End With
                lst.Add(m)

                m = New V5.T_GENERAL_DATA_FOUR
                With m
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = J35_Fifth.ToString("F0")
                End With
                lst.Add(m)

                m = New V5.T_GENERAL_DATA_FOUR
                With m
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = J35_Sixth.ToString("F0")
                End With
                lst.Add(m)

            Else
                ' For non-monthly returns only J35_First and J35_Second are read. J35_Third
                ' through J35_Sixth do not appear in the result.
                m = New V5.T_GENERAL_DATA_FOUR
                With m
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = J35_First.ToString("F0")
                End With
                lst.Add(m)

                m = New V5.T_GENERAL_DATA_FOUR
                With m
                    ' The second value goes under JulJan here too, matching the other two-row
                    ' builders.
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = J35_Second.ToString("F0")
                End With
                lst.Add(m)
            End If

            ' Returns exactly six or two rows when no exception occurs.
            Return lst.ToArray

        Catch ex As Exception

            If Debugger.IsAttached Then
                ' Debugger-only message with the stack trace, in the same layout as the other V5
                ' builders.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getSHECClosingBalance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getSHECClosingBalance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns whatever rows were added before the failure.
            Return lst.ToArray
        End Try

    End Function

#End Region
#End Region

#Region "V4 XML"
    ''' <summary>
    ''' Assembles the credit section from five row builders in this order. Each result is assigned
    ''' as soon as its call returns.
    ''' </summary>
    Public Function V4_getServiceTaxDistributed() As V4.STCECENVATCRS
        ' The container is created before the Try, so the Catch always has a non-null object to
        ' return.
        Dim cecs As New V4.STCECENVATCRS
        Try
            ' The five fields are filled strictly top to bottom. If one of these calls throws,
            ' every field after it keeps whatever the new STCECENVATCRS instance starts with,
            ' while earlier fields keep their arrays.
            With cecs
                ' V4_getOpeningBalance catches its own errors, so a failure there gives a short or
                ' empty array rather than stopping the later assignments.
                .OPBALCENVATCRS = V4_getOpeningBalance()
                ' V4_getInputServices, shown below, also catches its own exceptions, so it returns
                ' a possibly short array rather than stopping this sequence.
                .INPUTSERVICECRS = V4_getInputServices()
                ' If this call or either of the two after it throws, control jumps to the Catch,
                ' and the remaining assignments in this With block are skipped.
                .DITRIBUTEDCREDITS = V4_getDistributedCredits()
                .CREDITNOTELIGIBLEDISTRIBUTIONS = V4_getNonDistributableCredits()
                .CLOSINGBALANCES = V4_getClosingBalance()
            End With

            ' On success, all five fields have been assigned from their builders.
            Return cecs

        Catch ex As Exception
            ' The V4 path has no debugger branch and never shows a stack trace. The caption is
            ' "eMsg" and the label carries no "V4." prefix, so its message is worded differently
            ' from the V5 ones.
            MessageBox.Show("getServiceTaxDistributed " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return cecs
        End Try
    End Function

    ''' <summary>
    ''' Opening-balance rows from the J11 values: six rows for monthly returns, and only AprOct and
    ''' JulJan otherwise.
    ''' </summary>
    Private Function V4_getOpeningBalance() As V4.T_GENERAL_DATA_TWO()
        ' Created outside the Try so the partial list can be returned from the Catch.
        Dim lst As New List(Of V4.T_GENERAL_DATA_TWO)

        Try
            Dim m As V4.T_GENERAL_DATA_TWO = Nothing
            ' Same selection rule as the V5 builders. Only Monthly gives six rows, and every other
            ' period value gives the two-row layout.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                m = New V4.T_GENERAL_DATA_TWO
                With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    ' Duration is written only because DurationSpecified is True. Description
                    ' stays out of the output.
                    .DescriptionSpecified = False
                    ' With "F0", J11 values are written as whole numbers without a decimal point,
                    ' so 1234.4 becomes "1234". The conversion is culture-sensitive only in the
                    ' negative sign, since no separators appear with this format.
                    .Value = J11_First.ToString("F0")
                End With
                ' Row order in the list is the order of the periods, and it carries through to the
                ' returned array.
                lst.Add(m)

                m = New V4.T_GENERAL_DATA_TWO
                With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J11_Second.ToString("F0")
                End With
                lst.Add(m)

                m = New V4.T_GENERAL_DATA_TWO
                With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J11_Third.ToString("F0")
                End With
                lst.Add(m)

                m = New V4.T_GENERAL_DATA_TWO
                With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J11_Fourth.ToString("F0")
                End With
                lst.Add(m)

                m = New V4.T_GENERAL_DATA_TWO
                With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J11_Fifth.ToString("F0")
                End With
                lst.Add(m)

                m = New V4.T_GENERAL_DATA_TWO
                With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J11_Sixth.ToString("F0")
                End With
                lst.Add(m)

            Else
                ' Two-row branch: J11_Third through J11_Sixth are not read here, so they have no
                ' effect on non-monthly output.
                m = New V4.T_GENERAL_DATA_TWO
                With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J11_First.ToString("F0")
                End With
                lst.Add(m)

                m = New V4.T_GENERAL_DATA_TWO
                With m
                    ' J11_Second is filed under JulJan in the two-row layout, the slot J11_Fourth
                    ' fills for monthly returns.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J11_Second.ToString("F0")
                End With
                lst.Add(m)
            End If

            ' Six or two rows on success, in period order.
            Return lst.ToArray

        Catch ex As Exception
            ' Same V4 message style: "eMsg" caption, no stack trace, and no distinction between a
            ' debugger session and a normal run.
            MessageBox.Show("getOpeningBalance " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Returns whatever rows were added before the failure.
            Return lst.ToArray
        End Try

    End Function

    ''' <summary>
    ''' Input-service credit rows from the J12 values, in the same six-row or two-row layout as the
    ''' opening balance.
    ''' </summary>
    Private Function V4_getInputServices() As V4.T_GENERAL_DATA_TWO()
        ' Created before the Try so the Catch can return the rows built so far.
        Dim lst As New List(Of V4.T_GENERAL_DATA_TWO)

        Try
            Dim m As V4.T_GENERAL_DATA_TWO = Nothing
            ' The monthly test and the period order match V4_getOpeningBalance, which keeps the
            ' opening-balance and input-service sections aligned row for row.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' The six monthly rows take J12_First through J12_Sixth in period order, AprOct to
                ' SepMar.
                m = New V4.T_GENERAL_DATA_TWO
                With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J12_First.ToString("F0")
                End With
                lst.Add(m)

                m = New V4.T_GENERAL_DATA_TWO
                With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J12_Second.ToString("F0")
                End With
                lst.Add(m)

                m = New V4.T_GENERAL_DATA_TWO
                With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J12_Third.ToString("F0")
                End With
                lst.Add(m)

                m = New V4.T_GENERAL_DATA_TWO
                With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J12_Fourth.ToString("F0")
                End With
                lst.Add(m)

                m = New V4.T_GENERAL_DATA_TWO
                With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J12_Fifth.ToString("F0")
                End With
                lst.Add(m)

                m = New V4.T_GENERAL_DATA_TWO
                With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J12_Sixth.ToString("F0")
                End With
                lst.Add(m)

            Else
                ' Only J12_First and J12_Second are used for non-monthly returns, and the other
                ' four J12 values are skipped.
                m = New V4.T_GENERAL_DATA_TWO
                With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J12_First.ToString("F0")
                End With
                lst.Add(m)

                m = New V4.T_GENERAL_DATA_TWO
                With m
                    ' J12_Second is filed under JulJan in the two-row layout, as in the other
                    ' builders.
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J12_Second.ToString("F0")
                End With
                lst.Add(m)
            End If

            ' Returns six or two rows when nothing throws. The caller,
            ' V4_getServiceTaxDistributed, assigns the array straight to INPUTSERVICECRS.
            Return lst.ToArray

        Catch ex As Exception
            ' Reports the failure with the same "eMsg" caption as the other V4 methods, then falls
            ' through to return the partial list instead of rethrowing.
            MessageBox.Show("getInputServices " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Returns whatever rows were added before the failure.
            Return lst.ToArray
        End Try

    End Function

#End Region
End Class

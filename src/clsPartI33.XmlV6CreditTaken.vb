' Builds the credit-taken arrays and the credit-utilized object that go into the version-6 XML
' return, using numeric fields held on this class. Each array builder checks m_ReturnUnitPeriod.
' Monthly returns get six records, one for each Duration slot from AprOct to SepMar, filled from
' the First to Sixth fields in that order. Any other period gets two records: AprOct from First
' and JulJan from Second. Amounts are written as whole-number strings, and a builder that fails
' shows a message box and returns only the records it had already added instead of throwing.
#Region "Imports"

Imports System.ComponentModel
Imports System.IO

#End Region

Partial Public Class clsPartI33
    Implements INotifyPropertyChanged
   
#Region "Fields"
#End Region

#Region " Mapping "
    ''' <summary>
    ''' Maps the I3_2_4 field group into Duration-tagged records. A monthly return yields six
    ''' records and any other period yields two, so callers must not expect a fixed array length.
    ''' </summary>
    Friend Function V6_getInputServiceDistributor() As V6.T_GENERAL_DATA_TWO()
        ' The list lives outside the Try, so the Catch path can still return whatever was added
        ' before the failure.
        Dim values As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim value As V6.T_GENERAL_DATA_TWO = Nothing
            ' The period is compared only against Monthly, so every other enReturnUnitPeriod value
            ' falls into the two-record branch.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' DurationSpecified = True makes the Duration value count as present.
                ' DescriptionSpecified = False leaves Description out, following the XmlSerializer
                ' "Specified" convention. "F0" formats the amount with no decimal places, so
                ' 1234.6 becomes "1235" and 1234.4 becomes "1234".
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                  .Value = I3_2_4_First.ToString("F0")}
                values.Add(value)
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                   .Value = I3_2_4_Second.ToString("F0")}
                values.Add(value)
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                   .Value = I3_2_4_Third.ToString("F0")}
                values.Add(value)
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                   .Value = I3_2_4_Fourth.ToString("F0")}
                values.Add(value)
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                   .Value = I3_2_4_Fifth.ToString("F0")}
                values.Add(value)
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                   .Value = I3_2_4_Sixth.ToString("F0")}
                ' After this Add the monthly list holds six records, in the order AprOct, MayNov,
                ' JunDec, JulJan, AugFeb, SepMar. That order is the order they appear in the
                ' array.
                values.Add(value)
            Else
                ' Outside monthly mode only AprOct and JulJan are emitted. The Third to Sixth
                ' fields are not read at all.
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                   .Value = I3_2_4_First.ToString("F0")}
                values.Add(value)
                ' The Second field fills the JulJan slot here, while in monthly mode it fills
                ' MayNov. Changing the field-to-slot pairing in one branch does not change it in
                ' the other.
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                  .Value = I3_2_4_Second.ToString("F0")}
                values.Add(value)
            End If

        Catch ex As Exception
            ' With a debugger attached, the message includes the stack trace. The OKCancel result
            ' is not read, so both buttons just dismiss the box.
            If Debugger.IsAttached Then
                ' In the format string, {0} is the line break, {1} the method label, {2} the
                ' exception message and {3} the stack trace.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getInputServiceDistributor ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger, the user sees only the method label and the exception
                ' message, under the application caption.
                MessageBox.Show("V6.getInputServiceDistributor " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End Try
        ' Reached after success and after a caught exception alike. After a failure the array can
        ' be shorter than the usual six or two, or empty if nothing was added.
        Return values.ToArray
    End Function

    ''' <summary>
    ''' Same shape as V6_getInputServiceDistributor but reads the I3_2_5 fields. It returns six
    ''' records for monthly returns and two otherwise.
    ''' </summary>
    Friend Function V6_getPaymentLtuInterUnitTransfer() As V6.T_GENERAL_DATA_TWO()
        Dim values As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim value As V6.T_GENERAL_DATA_TWO = Nothing
            ' Monthly mode pairs the First to Sixth fields with AprOct to SepMar, one record each.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                  .Value = I3_2_5_First.ToString("F0")}
                values.Add(value)
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                   .Value = I3_2_5_Second.ToString("F0")}
                values.Add(value)
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                   .Value = I3_2_5_Third.ToString("F0")}
                values.Add(value)
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                   .Value = I3_2_5_Fourth.ToString("F0")}
                values.Add(value)
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                   .Value = I3_2_5_Fifth.ToString("F0")}
                values.Add(value)
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                   .Value = I3_2_5_Sixth.ToString("F0")}
                values.Add(value)
            Else
                ' The non-monthly branch again uses only AprOct (from First) and JulJan (from
                ' Second).
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                   .Value = I3_2_5_First.ToString("F0")}
                values.Add(value)
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                  .Value = I3_2_5_Second.ToString("F0")}
                values.Add(value)
            End If

        Catch ex As Exception
            ' This error reporting matches the other builders. Only the method label in the text
            ' differs, so the message shows which builder failed.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getPaymentLtuInterUnitTransfer ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getPaymentLtuInterUnitTransfer " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End Try
        ' After an exception this can be a partial array. A caller that needs every period present
        ' has to check the length itself.
        Return values.ToArray
    End Function

    ''' <summary>
    ''' Same shape again, reading the I3_2_6 fields. Each amount is rounded to a whole number by
    ''' "F0" before it is stored as text.
    ''' </summary>
    Friend Function V6_getOtherCreditTaken() As V6.T_GENERAL_DATA_TWO()
        Dim values As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim value As V6.T_GENERAL_DATA_TWO = Nothing
            ' Monthly returns add six records; any other period adds two.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                  .Value = I3_2_6_First.ToString("F0")}
                values.Add(value)
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                   .Value = I3_2_6_Second.ToString("F0")}
                values.Add(value)
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                   .Value = I3_2_6_Third.ToString("F0")}
                values.Add(value)
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                   .Value = I3_2_6_Fourth.ToString("F0")}
                values.Add(value)
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                   .Value = I3_2_6_Fifth.ToString("F0")}
                values.Add(value)
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                   .Value = I3_2_6_Sixth.ToString("F0")}
                values.Add(value)
            Else
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                   .Value = I3_2_6_First.ToString("F0")}
                values.Add(value)
                ' Second feeds JulJan here, matching the other two-record branches in this region.
                value = New V6.T_GENERAL_DATA_TWO() With {
                                   .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan,
                                   .DurationSpecified = True,
                                   .DescriptionSpecified = False,
                                  .Value = I3_2_6_Second.ToString("F0")}
                values.Add(value)
            End If

        Catch ex As Exception
            ' The label in the message identifies this builder. The handling is otherwise the same
            ' as in the other methods.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getOtherCreditTaken ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getOtherCreditTaken " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End Try
        ' Returns the collected records. If an exception occurred, this is only the records added
        ' before it.
        Return values.ToArray
    End Function

    ''' <summary>
    ''' Unlike the amount builders, this one ignores m_ReturnUnitPeriod. It always tries to emit a
    ''' single AprOct record holding the free-text details.
    ''' </summary>
    Friend Function V6_getTakenSpecifys() As V6.T_GENERAL_DATA_SPEC()
        Dim values As New List(Of V6.T_GENERAL_DATA_SPEC)
        Try
            ' The spec record type has its own Duration enumeration, so the AprOct used here is a
            ' different enum member from the amount builders' AprOct.
            Dim value As V6.T_GENERAL_DATA_SPEC = Nothing
            ' Trim strips leading and trailing whitespace only; an empty or all-space text still
            ' produces a record with an empty Value.
            value = New V6.T_GENERAL_DATA_SPEC() With {
                               .Duration = V6.T_GENERAL_DATA_SPECDuration.AprOct,
                               .DurationSpecified = True,
                               .DescriptionSpecified = False,
                               .Value = OtherCreditTakenDetails.Trim}
            ' If OtherCreditTakenDetails is Nothing, the Trim call before this Add raises a
            ' NullReferenceException. The handler then returns an empty array instead of a
            ' one-element one.
            values.Add(value)

        Catch ex As Exception
            ' Failures are reported the same way as in the amount builders, labelled with this
            ' method's name.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getTakenSpecifys ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getTakenSpecifys " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End Try
        ' Yields either one record or, after a caught exception, none.
        Return values.ToArray
    End Function

    ''' <summary>
    ''' Builds the total row from the I3_2_7 fields. It uses the FOUR record type, which is not
    ''' given any DescriptionSpecified flag.
    ''' </summary>
    Friend Function V6_getTotalCreditTaken() As V6.T_GENERAL_DATA_FOUR()
        Dim values As New List(Of V6.T_GENERAL_DATA_FOUR)
        Try
            Dim value As V6.T_GENERAL_DATA_FOUR = Nothing
            ' The branch rule is the same as in the other amount builders: six Duration slots for
            ' monthly returns, two for any other period.
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                ' Only Duration, DurationSpecified and Value are set on these records. Each Value
                ' is the field rounded to a whole-number string, for example 250.7 becomes "251".
                value = New V6.T_GENERAL_DATA_FOUR() With {
                                   .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct,
                                   .DurationSpecified = True,
                                  .Value = I3_2_7_First.ToString("F0")}
                values.Add(value)
                value = New V6.T_GENERAL_DATA_FOUR() With {
                                   .Duration = V6.T_GENERAL_DATA_FOURDuration.MayNov,
                                   .DurationSpecified = True,
                                   .Value = I3_2_7_Second.ToString("F0")}
                values.Add(value)
                value = New V6.T_GENERAL_DATA_FOUR() With {
                                   .Duration = V6.T_GENERAL_DATA_FOURDuration.JunDec,
                                   .DurationSpecified = True,
                                   .Value = I3_2_7_Third.ToString("F0")}
                values.Add(value)
                value = New V6.T_GENERAL_DATA_FOUR() With {
                                   .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan,
                                   .DurationSpecified = True,
                                   .Value = I3_2_7_Fourth.ToString("F0")}
                values.Add(value)
                value = New V6.T_GENERAL_DATA_FOUR() With {
                                   .Duration = V6.T_GENERAL_DATA_FOURDuration.AugFeb,
                                   .DurationSpecified = True,
                                   .Value = I3_2_7_Fifth.ToString("F0")}
                values.Add(value)
                value = New V6.T_GENERAL_DATA_FOUR() With {
                                   .Duration = V6.T_GENERAL_DATA_FOURDuration.SepMar,
                                   .DurationSpecified = True,
                                   .Value = I3_2_7_Sixth.ToString("F0")}
                values.Add(value)
            Else
                ' For non-monthly returns the total carries just AprOct from First and JulJan from
                ' Second.
                value = New V6.T_GENERAL_DATA_FOUR() With {
                                   .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct,
                                   .DurationSpecified = True,
                                  .Value = I3_2_7_First.ToString("F0")}
                values.Add(value)
                ' This is the last of the two non-monthly records, after which the Try block ends.
                value = New V6.T_GENERAL_DATA_FOUR() With {
                                   .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan,
                                   .DurationSpecified = True,
                                  .Value = I3_2_7_Second.ToString("F0")}
                values.Add(value)
            End If

        Catch ex As Exception
            ' The error reporting is the same as in the other builders; the label names this
            ' method.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getTotalCreditTaken ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getTotalCreditTaken " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End Try
        ' May return fewer records than expected if any step raised an exception.
        Return values.ToArray
    End Function

    ''' <summary>
    ''' Assembles the credit-utilized object from six sibling builders. They are called in a fixed
    ''' order and each result goes into its own property.
    ''' </summary>
    Friend Function V6_getCenvatCreditUtilized() As V6.SHECCREDITUTILIZED
        ' The object is created before the Try, so both the normal path and the Catch path return
        ' the same instance.
        Dim value As New V6.SHECCREDITUTILIZED
        Try
            With value
                ' The assignments run top to bottom. If one builder throws, the properties after
                ' it keep whatever the new object started with.
                .PYMNTSHECCESSGOODSSERVICES = V6_getEduCessGoodsServicePayments()
                .SHECIPCAPITALGOODSREMCLEARANCES = V6_getInputCapitalGoodsPayments()
                .SHECINTERUNITTRANSFERLTUS = V6_getInterUnitTransferLtu()
                .PLEASESPECIFYS = V6_getUtilizedSpecifys()
                .SHECCENVATUTILISEDOTHERS = V6_getOtherCreditUtilized()
                ' The total is set last, after the component parts have been filled in.
                .SHECTOTALUTCRS = V6_getTotalCreditUtilized()
            End With
            ' On success, every one of the six properties has been set from its builder.
            Return value
        Catch ex As Exception
            ' Failures are reported the same way as in the array builders, labelled with this
            ' method's name.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getCenvatCreditUtilized ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getCenvatCreditUtilized " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' Returns the partly filled object rather than Nothing, so callers always receive an
            ' instance. Some of its properties may be unset after an error.
            Return value
        End Try
    End Function

#End Region

End Class

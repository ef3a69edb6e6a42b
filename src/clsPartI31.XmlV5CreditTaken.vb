Imports System.IO
Imports System.Xml.Serialization
Imports System.Linq

Imports EvsaTia.V5
Imports System.ComponentModel


Partial Public Class clsPartI31
    Implements INotifyPropertyChanged

#Region "Part 1 : 2.7 Details of input tax credit availed on other supplies :1 "

    ''' <summary>
    ''' Exported trimmed by the V4/V5/V6 getTakenSpecifys; a new part starts with "".
    ''' </summary>
    Public Property OtherCreditTakenDetails As String = ""

    ''' <summary>
    ''' Always builds exactly one AprOct entry holding the trimmed details text, whatever
    ''' m_ReturnUnitPeriod is. Leading and trailing spaces are dropped from the stored text.
    ''' </summary>
    Private Function V5_getTakenSpecifys() As V5.T_GENERAL_DATA_SPEC()
        ' The list is declared outside the Try so that the Catch can still turn it into an array.
        ' If anything fails before the Add below, that array comes back empty.
        Dim o_List_V5_Data As New List(Of V5.T_GENERAL_DATA_SPEC)
        Try
            ' The variable starts as Nothing and is given a fresh instance on the next line, the
            ' same two-step pattern the period builders use for each record.
            Dim O_V5_Data As V5.T_GENERAL_DATA_SPEC = Nothing
            O_V5_Data = New V5.T_GENERAL_DATA_SPEC
            With O_V5_Data
                ' AprOct is the only Duration set here, so the free-text record is filed under
                ' that period for monthly and non-monthly returns alike.
                .Duration = V5.T_GENERAL_DATA_SPECDuration.AprOct
                .DurationSpecified = True
                ' Under XmlSerializer, a false Specified flag leaves that member out of the
                ' output, so this record carries no description. DurationSpecified must stay True
                ' or the duration is dropped too.
                .DescriptionSpecified = False
                ' Trim also turns a value made only of spaces into an empty string. If
                ' OtherCreditTakenDetails has been set to Nothing, Trim throws a
                ' NullReferenceException. The Catch then shows the message and the method returns
                ' an empty array.
                .Value = OtherCreditTakenDetails.Trim
            End With
            ' The record is added only after all of its fields are set, and this is the method's
            ' only Add, so a successful call yields an array of length one.
            o_List_V5_Data.Add(O_V5_Data)

            Return o_List_V5_Data.ToArray

        Catch ex As Exception
            ' On failure the caller gets whatever entries were added before the exception, which
            ' may be none. The record count can then be shorter than the layout expects. The
            ' debugger branch only adds the stack trace to the message, and the button pressed is
            ' not read.
            If Debugger.IsAttached Then
                ' The format string puts the line break in {0}, the method label in {1}, the
                ' exception message in {2} and the stack trace in {3}. The dialog therefore shows
                ' the label and a colon, then "Err:" and "Stack:" each on its own line.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getTakenSpecifys ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' This is plain concatenation. The trailing space inside the label keeps it apart
                ' from the exception message, as in "V5.getTakenSpecifys Object reference not
                ' set".
                MessageBox.Show("V5.getTakenSpecifys " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return o_List_V5_Data.ToArray
        End Try
    End Function


#End Region
#Region "Part 2 Section 3.2 Taxable turnover "
    '3.2.3
    Public Property I3_2_3_First As Double
    ''' <summary>
    ''' Like I3_2_3_First, each First value feeds the AprOct record of its builder. I3_2_4 goes to
    ''' V5_getInputServiceDistributor and I3_2_5 to V5_getPaymentLtuInterUnitTransfer.
    ''' </summary>
    Public Property I3_2_4_First As Double
    Public Property I3_2_5_First As Double
    ''' <summary>
    ''' I3_2_6_First is read both by V5_getOtherCreditTaken and by V6_getOtherCreditTaken. A value
    ''' entered here therefore appears under AprOct in both outputs.
    ''' </summary>
    Public Property I3_2_6_First As Double

    ''' <summary>
    ''' Second fills MayNov in the monthly layout but JulJan in the two-entry layout. The same
    ''' property therefore stands for a different period depending on m_ReturnUnitPeriod.
    ''' </summary>
    Public Property I3_2_3_Second As Double
    ''' <summary>
    ''' The Second values follow the same rule as I3_2_3_Second: MayNov in the monthly branch of
    ''' their builder and JulJan in the two-entry branch.
    ''' </summary>
    Public Property I3_2_4_Second As Double
    Public Property I3_2_5_Second As Double
    ''' <summary>
    ''' V6_getOtherCreditTaken also reads I3_2_6_Second and files it in the same two slots as the V5
    ''' builder.
    ''' </summary>
    Public Property I3_2_6_Second As Double

    ''' <summary>
    ''' Third to Sixth are read only when m_ReturnUnitPeriod is Monthly. In the two-entry layout
    ''' their values are never written to any record.
    ''' </summary>
    Public Property I3_2_3_Third As Double
    ''' <summary>
    ''' The Third values become the JunDec record, and that record exists only in the monthly
    ''' branch.
    ''' </summary>
    Public Property I3_2_4_Third As Double
    Public Property I3_2_5_Third As Double
    Public Property I3_2_6_Third As Double

    ''' <summary>
    ''' The Fourth values fill JulJan only in the monthly branch. In the two-entry branch JulJan
    ''' takes Second, so a Fourth value has no effect there.
    ''' </summary>
    Public Property I3_2_3_Fourth As Double
    Public Property I3_2_4_Fourth As Double

    ''' <summary>
    ''' Section 3.2.3 figures, one entry per period, added in a fixed order: six for Monthly, two
    ''' otherwise. The property suffix picks the period slot and the Duration value names it.
    ''' </summary>
    Private Function V5_getDirectInputServices() As V5.T_GENERAL_DATA_TWO()

        ' The list is created before the Try so that the Catch can still return the records added
        ' before a failure.
        Dim o_List_V5_Data As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            ' One variable is reused for all periods. Each period starts with a New instance, so
            ' every list element is a separate record with its own Duration and Value.
            Dim O_V5_Data As V5.T_GENERAL_DATA_TWO = Nothing
            ' Each branch must stay in step with the Duration values it uses. Moving a property to
            ' another slot changes which period the figure is filed under.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                ' In the monthly path six records come out in a fixed order, AprOct, MayNov,
                ' JunDec, JulJan, AugFeb, SepMar, read from First through Sixth. For example,
                ' First = 1200.4 and Sixth = 99.6 give AprOct "1200" and SepMar "100".
                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    ' The description is left out for every period record, as in the other three
                    ' period methods.
                    .DescriptionSpecified = False

                    ' F0 rounds to a whole number with no decimal point and no group separators.
                    ' For example, 1234.6 gives "1235" and 0 gives "0", so fractions never reach
                    ' the return.
                    .Value = I3_2_3_First.ToString("F0")
                End With
                ' Each Add follows its With block. The list order is the order of these Add calls,
                ' and callers receive the records in that period order.
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    ' A negative figure keeps its sign after rounding, so -40.3 is written as
                    ' "-40". F0 performs no range or sign check.
                    .Value = I3_2_3_Second.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_3_Third.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    ' Here Fourth lands in JulJan. That is the same Duration that Second fills in
                    ' the non-monthly branch.
                    .Value = I3_2_3_Fourth.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_3_Fifth.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_3_Sixth.ToString("F0")
                End With
                ' After this Add the monthly list holds six records.
                o_List_V5_Data.Add(O_V5_Data)

            Else
                ' Non-monthly layout: AprOct takes First and JulJan takes Second. MayNov, JunDec,
                ' AugFeb and SepMar are never produced here.
                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_3_First.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    ' JulJan takes Second here, whereas the monthly branch puts Fourth into
                    ' JulJan.
                    .Value = I3_2_3_Second.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

            End If

            ' On success the array holds six records for Monthly and two for any other value of
            ' m_ReturnUnitPeriod.
            Return o_List_V5_Data.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                ' The label passed as {1} names this method, so the dialog shows which section
                ' failed.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getDirectInputServices ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getDirectInputServices " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the partial list built before the failure, so fewer entries than the layout
            ' needs can come back without an exception reaching the caller.
            Return o_List_V5_Data.ToArray
        End Try
    End Function
    '3.2.4
    Private Function V5_getInputServiceDistributor() As V5.T_GENERAL_DATA_TWO()

        ' Section 3.2.4 has the same structure as V5_getDirectInputServices but reads I3_2_4_*. It
        ' returns six records for Monthly, and otherwise AprOct from First and JulJan from Second.
        Dim o_List_V5_Data As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim O_V5_Data As V5.T_GENERAL_DATA_TWO = Nothing
            ' Only Monthly takes the six-record path. Every other value of m_ReturnUnitPeriod
            ' falls through to the Else branch.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_4_First.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_4_Second.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_4_Third.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    ' In the monthly layout Fourth fills JulJan, which matches the period slot
                    ' used for I3_2_3_Fourth.
                    .Value = I3_2_4_Fourth.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_4_Fifth.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_4_Sixth.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

            Else
                ' In the two-entry layout I3_2_4_Third to Sixth are not read, so figures stored in
                ' them do not reach the output.
                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_4_First.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_4_Second.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

            End If

            ' This is the normal exit, with six or two records.
            Return o_List_V5_Data.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getInputServiceDistributor ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getInputServiceDistributor " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' After an exception the partial list comes back. A failure while building the third
            ' monthly record, for instance, leaves an array of two.
            Return o_List_V5_Data.ToArray
        End Try
    End Function
    '3.2.5
    Private Function V5_getPaymentLtuInterUnitTransfer() As V5.T_GENERAL_DATA_TWO()

        ' Section 3.2.5 follows the same pattern and reads I3_2_5_*. Its Duration order and
        ' property-to-period mapping match the two methods above, so the arrays of sections 3.2.3
        ' to 3.2.6 line up record by record.
        Dim o_List_V5_Data As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim O_V5_Data As V5.T_GENERAL_DATA_TWO = Nothing
            ' The branch test is the same as in the other period builders. When the period is
            ' changed, every section switches between six and two records together.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_5_First.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_5_Second.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_5_Third.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_5_Fourth.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_5_Fifth.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_5_Sixth.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

            Else
                ' Non-monthly path: only I3_2_5_First and I3_2_5_Second are read. They are filed
                ' as AprOct and JulJan.
                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_5_First.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_5_Second.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

            End If

            ' Normal exit, with the records in period order.
            Return o_List_V5_Data.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getPaymentLtuInterUnitTransfer ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getPaymentLtuInterUnitTransfer " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The Catch returns what was built so far. No exception reaches the caller, which must
            ' cope with a short array.
            Return o_List_V5_Data.ToArray
        End Try
    End Function
    '3.2.6
    Private Function V5_getOtherCreditTaken() As V5.T_GENERAL_DATA_TWO()

        ' Section 3.2.6 reads I3_2_6_* with the same properties and period mapping as
        ' V6_getOtherCreditTaken, so both versions file equal figures. Changing the mapping in
        ' only one of them makes the two outputs differ.
        Dim o_List_V5_Data As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim O_V5_Data As V5.T_GENERAL_DATA_TWO = Nothing
            ' Monthly gives six records from First to Sixth; any other period gives two.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_6_First.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_6_Second.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_6_Third.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    ' The Fourth figure goes to JulJan here, as it does in the V6 monthly branch
                    ' for this section.
                    .Value = I3_2_6_Fourth.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_6_Fifth.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_6_Sixth.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

            Else
                ' Non-monthly path: AprOct from I3_2_6_First. The JulJan record below takes
                ' Second, and I3_2_6_Third to Sixth are not read.
                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_6_First.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

                O_V5_Data = New V5.T_GENERAL_DATA_TWO
                With O_V5_Data
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False

                    .Value = I3_2_6_Second.ToString("F0")
                End With
                o_List_V5_Data.Add(O_V5_Data)

            End If

            ' On success the array length is six for Monthly and two otherwise, in the same order
            ' as the V6 builder for this section.
            Return o_List_V5_Data.ToArray

        Catch ex As Exception
            If Debugger.IsAttached Then
                ' This is the same message pattern as the other builders, with this method's label
                ' in {1}.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getOtherCreditTaken ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getOtherCreditTaken " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' On failure the records added before the exception are returned. If the first record
            ' fails, the array is empty.
            Return o_List_V5_Data.ToArray
        End Try
    End Function
#End Region
End Class

' Turns the numeric properties of clsPartI33 into arrays of period-tagged entries for the V5 and
' V4 schema types, with one builder per figure. Every array builder here follows one pattern. When
' m_ReturnUnitPeriod is Monthly it emits six entries in the fixed order AprOct, MayNov, JunDec,
' JulJan, AugFeb, SepMar, fed from the First through Sixth properties. For any other period it
' emits two entries, AprOct and JulJan, fed from First and Second. Each value is written as a
' whole-number string, and each builder catches its own exceptions, shows a message box and
' returns whatever it had built so far. V4_getSHECessTakenAndUtilised is the public V4 entry
' point; it fills a CENVATCRSHEEDUCESS by calling further builders in a fixed order.
Imports System.Xml.Serialization
Partial Public Class clsPartI33
    Implements ComponentModel.INotifyPropertyChanged

#Region "version 4.1"
#Region "version 5"
    ''' <summary>
    ''' Builds the V5 entries from the I3_3_4_First to I3_3_4_Sixth properties, one
    ''' T_GENERAL_DATA_TWO per period, in the order the periods are listed.
    ''' </summary>
    Private Function V5_getOtherCreditUtilized() As V5.T_GENERAL_DATA_TWO()
        Dim ret As New List(Of V5.T_GENERAL_DATA_TWO)
        Try
            Dim m As V5.T_GENERAL_DATA_TWO = Nothing
            ' Only the Monthly value takes the six-entry branch; every other enReturnUnitPeriod
            ' value falls to the Else branch and yields just two entries.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                m = New V5.T_GENERAL_DATA_TWO : With m
                    ' Under the XmlSerializer xxxSpecified convention, DurationSpecified = True
                    ' makes Duration appear in the output, while DescriptionSpecified = False
                    ' keeps Description out, since no description is ever set here.
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    ' "F0" formats with no decimal places, rounding rather than truncating; for
                    ' example, 1234.56 becomes "1235", so fractional amounts never reach the
                    ' output.
                    .Value = Me.I3_3_4_First.ToString("F0") : End With
                ' Clearing m does not touch the entry already held by the list. Each period must
                ' get its own New instance, because changing a reused instance would also change
                ' the entry already added.
                ret.Add(m) : m = Nothing
                m = New V5.T_GENERAL_DATA_TWO : With m
                    .Duration = V5.T_GENERAL_DATA_TWODuration.MayNov : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_4_Second.ToString("F0") : End With
                ret.Add(m) : m = Nothing
                m = New V5.T_GENERAL_DATA_TWO : With m
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JunDec : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_4_Third.ToString("F0") : End With
                ret.Add(m) : m = Nothing
                m = New V5.T_GENERAL_DATA_TWO : With m
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_4_Fourth.ToString("F0") : End With
                ret.Add(m) : m = Nothing
                m = New V5.T_GENERAL_DATA_TWO : With m
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_4_Fifth.ToString("F0") : End With
                ret.Add(m) : m = Nothing
                m = New V5.T_GENERAL_DATA_TWO : With m
                    .Duration = V5.T_GENERAL_DATA_TWODuration.SepMar : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_4_Sixth.ToString("F0") : End With
                ret.Add(m) : m = Nothing
            Else
                ' In the non-monthly branch the Second property goes to JulJan, not MayNov, and
                ' the Third to Sixth properties are not read at all.
                m = New V5.T_GENERAL_DATA_TWO : With m
                    .Duration = V5.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_4_First.ToString("F0") : End With
                ret.Add(m) : m = Nothing
                m = New V5.T_GENERAL_DATA_TWO : With m
                    .Duration = V5.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = Me.I3_3_4_Second.ToString("F0") : End With
                ret.Add(m) : m = Nothing
            End If
        Catch ex As Exception
            ' With a debugger attached the box also shows the stack trace and offers OK/Cancel;
            ' the button pressed is not checked, and the method goes on either way.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getOtherCreditUtilized ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getOtherCreditUtilized " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        ' Reached after both success and failure. After an exception the array holds only the
        ' entries added before the throw, possibly none, but it is never Nothing.
        Return ret.ToArray
    End Function
    ''' <summary>
    ''' Same layout as V5_getOtherCreditUtilized, but it reads the I3_3_5 properties and fills
    ''' T_GENERAL_DATA_FOUR, which has no Description flag to clear, so only DurationSpecified is
    ''' set.
    ''' </summary>
    Private Function V5_getTotalCreditUtilized() As V5.T_GENERAL_DATA_FOUR()
        Dim ret As New List(Of V5.T_GENERAL_DATA_FOUR)
        Try
            Dim m As V5.T_GENERAL_DATA_FOUR = Nothing
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                m = New V5.T_GENERAL_DATA_FOUR : With m
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct : .DurationSpecified = True
                    .Value = Me.I3_3_5_First.ToString("F0") : End With
                ret.Add(m) : m = Nothing
                m = New V5.T_GENERAL_DATA_FOUR : With m
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.MayNov : .DurationSpecified = True
                    .Value = Me.I3_3_5_Second.ToString("F0") : End With
                ret.Add(m) : m = Nothing
                m = New V5.T_GENERAL_DATA_FOUR : With m
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JunDec : .DurationSpecified = True
                    .Value = Me.I3_3_5_Third.ToString("F0") : End With
                ret.Add(m) : m = Nothing
                m = New V5.T_GENERAL_DATA_FOUR : With m
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan : .DurationSpecified = True
                    .Value = Me.I3_3_5_Fourth.ToString("F0") : End With
                ret.Add(m) : m = Nothing
                m = New V5.T_GENERAL_DATA_FOUR : With m
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AugFeb : .DurationSpecified = True
                    .Value = Me.I3_3_5_Fifth.ToString("F0") : End With
                ret.Add(m) : m = Nothing
                m = New V5.T_GENERAL_DATA_FOUR : With m
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.SepMar : .DurationSpecified = True
                    .Value = Me.I3_3_5_Sixth.ToString("F0") : End With
                ret.Add(m) : m = Nothing
            Else
                ' Two-entry case: I3_3_5_First maps to AprOct and I3_3_5_Second maps to JulJan.
                m = New V5.T_GENERAL_DATA_FOUR : With m
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct : .DurationSpecified = True
                    .Value = Me.I3_3_5_First.ToString("F0") : End With
                ret.Add(m) : m = Nothing
                m = New V5.T_GENERAL_DATA_FOUR : With m
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan : .DurationSpecified = True
                    .Value = Me.I3_3_5_Second.ToString("F0") : End With
                ret.Add(m) : m = Nothing
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getTotalCreditUtilized ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getTotalCreditUtilized " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        Return ret.ToArray
    End Function
    ''' <summary>
    ''' Same six-or-two layout, filled from the I3_4 properties into T_GENERAL_DATA_FOUR entries.
    ''' </summary>
    Private Function V5_getClosingBalance() As V5.T_GENERAL_DATA_FOUR()
        Dim ret As New List(Of V5.T_GENERAL_DATA_FOUR)
        Try
            Dim m As V5.T_GENERAL_DATA_FOUR = Nothing
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                m = New V5.T_GENERAL_DATA_FOUR : With m
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct : .DurationSpecified = True
                    .Value = Me.I3_4_First.ToString("F0") : End With
                ret.Add(m) : m = Nothing
                m = New V5.T_GENERAL_DATA_FOUR : With m
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.MayNov : .DurationSpecified = True
                    .Value = Me.I3_4_Second.ToString("F0") : End With
                ret.Add(m) : m = Nothing
                m = New V5.T_GENERAL_DATA_FOUR : With m
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JunDec : .DurationSpecified = True
                    .Value = Me.I3_4_Third.ToString("F0") : End With
                ret.Add(m) : m = Nothing
                m = New V5.T_GENERAL_DATA_FOUR : With m
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan : .DurationSpecified = True
                    .Value = Me.I3_4_Fourth.ToString("F0") : End With
                ret.Add(m) : m = Nothing
                m = New V5.T_GENERAL_DATA_FOUR : With m
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AugFeb : .DurationSpecified = True
                    .Value = Me.I3_4_Fifth.ToString("F0") : End With
                ret.Add(m) : m = Nothing
                m = New V5.T_GENERAL_DATA_FOUR : With m
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.SepMar : .DurationSpecified = True
                    .Value = Me.I3_4_Sixth.ToString("F0") : End With
                ret.Add(m) : m = Nothing
            Else
                ' As in the other builders, a non-monthly period reads only I3_4_First and
                ' I3_4_Second.
                m = New V5.T_GENERAL_DATA_FOUR : With m
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.AprOct : .DurationSpecified = True
                    .Value = Me.I3_4_First.ToString("F0") : End With
                ret.Add(m) : m = Nothing
                m = New V5.T_GENERAL_DATA_FOUR : With m
                    .Duration = V5.T_GENERAL_DATA_FOURDuration.JulJan : .DurationSpecified = True
                    .Value = Me.I3_4_Second.ToString("F0") : End With
                ret.Add(m) : m = Nothing
            End If
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getClosingBalance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getClosingBalance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try
        Return ret.ToArray
    End Function
#End Region

    ''' <summary>
    ''' Fills the four parts in the order opening balance, credit taken, credit utilized, closing
    ''' balance, each from its own builder. If a builder throws here, the parts already assigned
    ''' stay set and the later ones keep whatever New left in them.
    ''' </summary>
    Public Function V4_getSHECessTakenAndUtilised() As V4.CENVATCRSHEEDUCESS
        Dim ret As New V4.CENVATCRSHEEDUCESS
        Try
            With ret
                .SHECOPENINGBALANCES = V4_getOpeningBalance()
                .SHECCREDITTAKENON = V4_getCenvatCreditTaken()
                .SHECCREDITUTILIZED = V4_getCenvatCreditUtilized()
                .SHECCENVATCLOBALS = V4_getClosingBalance()
            End With
            ' On success the fully filled object is returned from inside the Try.
            Return ret
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V4_getSHECessTakenAndUtilised ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V4_getSHECessTakenAndUtilised " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The catch path still returns the same object rather than Nothing, so callers must
            ' cope with a partly filled result.
            Return ret
        End Try
    End Function
    ''' <summary>
    ''' Opening balances come from the I3_1 properties, using the same six-or-two period layout as
    ''' the V5 builders.
    ''' </summary>
    Private Function V4_getOpeningBalance() As V4.T_GENERAL_DATA_TWO()
        Dim ret As New List(Of V4.T_GENERAL_DATA_TWO)
        ' The entry variable is declared on the Try line, so it is visible only inside the Try
        ' block.
        Try : Dim m As V4.T_GENERAL_DATA_TWO = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                m = New V4.T_GENERAL_DATA_TWO : With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    ' End With, the Add and the reset to Nothing are chained with colons, so each
                    ' entry is completed and stored on this one line.
                    .Value = I3_1_First.ToString("F0") : End With : ret.Add(m) : m = Nothing
                m = New V4.T_GENERAL_DATA_TWO : With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = I3_1_Second.ToString("F0") : End With : ret.Add(m) : m = Nothing
                m = New V4.T_GENERAL_DATA_TWO : With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = I3_1_Third.ToString("F0") : End With : ret.Add(m) : m = Nothing
                m = New V4.T_GENERAL_DATA_TWO : With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = I3_1_Fourth.ToString("F0") : End With : ret.Add(m) : m = Nothing
                m = New V4.T_GENERAL_DATA_TWO : With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = I3_1_Fifth.ToString("F0") : End With : ret.Add(m) : m = Nothing
                m = New V4.T_GENERAL_DATA_TWO : With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = I3_1_Sixth.ToString("F0") : End With : ret.Add(m) : m = Nothing
            Else
                ' Non-monthly: I3_1_First goes to AprOct and I3_1_Second goes to JulJan; the
                ' remaining I3_1 properties are ignored.
                m = New V4.T_GENERAL_DATA_TWO : With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = I3_1_First.ToString("F0") : End With : ret.Add(m) : m = Nothing
                m = New V4.T_GENERAL_DATA_TWO : With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = I3_1_Second.ToString("F0") : End With : ret.Add(m) : m = Nothing
            End If : Return ret.ToArray
        Catch ex As Exception
            ' Unlike the V5 builders there is no debugger branch; only the message is shown, under
            ' the fixed caption "eMsg".
            MessageBox.Show("getOpeningBalance " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Returns the entries added before the exception, so a failure partway through a
            ' monthly run gives fewer than six entries.
            Return ret.ToArray : End Try
    End Function
    ''' <summary>
    ''' Fills all eight members of SHECCREDITTAKENON, one builder call each, in the order of the
    ''' assignments below.
    ''' </summary>
    Private Function V4_getCenvatCreditTaken() As V4.SHECCREDITTAKENON
        Dim ret As New V4.SHECCREDITTAKENON
        Try
            With ret
                .SHECINPUTS = V4_getInputs()
                .SHECCAPITALGOODS = V4_getCapitalGoods()
                .SHECDIRECTINPUTSERVICESRECDS = V4_getDirectInputServices()
                .SHECINPUTSERVICEDISTRIBUTORRECDS = V4_getInputServiceDistributor()
                .SHECLTUINTERUNITTRANSFERS = V4_getPaymentLtuInterUnitTransfer()
                .SHECCREDITTAKENOTHERS = V4_getOtherCreditTaken()
                ' PLEASESPECIFYS is assigned from its own builder, independently of the entries in
                ' the other members.
                .PLEASESPECIFYS = V4_getTakenSpecifys()
                ' The totals member is filled last, by its own builder. Nothing in this method
                ' adds up the seven members above, so any agreement between them depends on that
                ' builder.
                .SHECTOTALS = V4_getTotalCreditTaken()
            End With
            Return ret
        Catch ex As Exception
            ' A throw from any of the calls above leaves the members after it unset, and the
            ' partly filled object is still returned.
            MessageBox.Show("getCenvatCreditTaken " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return ret
        End Try
    End Function
    ''' <summary>
    ''' Input entries come from the I3_2_1 properties, using the same Monthly six-entry and
    ''' otherwise two-entry layout.
    ''' </summary>
    Private Function V4_getInputs() As V4.T_GENERAL_DATA_TWO()
        Dim ret As New List(Of V4.T_GENERAL_DATA_TWO)
        Try : Dim m As V4.T_GENERAL_DATA_TWO = Nothing
            If m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then
                m = New V4.T_GENERAL_DATA_TWO : With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = I3_2_1_First.ToString("F0") : End With : ret.Add(m) : m = Nothing
                m = New V4.T_GENERAL_DATA_TWO : With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.MayNov : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = I3_2_1_Second.ToString("F0") : End With : ret.Add(m) : m = Nothing
                m = New V4.T_GENERAL_DATA_TWO : With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JunDec : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = I3_2_1_Third.ToString("F0") : End With : ret.Add(m) : m = Nothing
                m = New V4.T_GENERAL_DATA_TWO : With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = I3_2_1_Fourth.ToString("F0") : End With : ret.Add(m) : m = Nothing
                m = New V4.T_GENERAL_DATA_TWO : With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AugFeb : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = I3_2_1_Fifth.ToString("F0") : End With : ret.Add(m) : m = Nothing
                m = New V4.T_GENERAL_DATA_TWO : With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.SepMar : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = I3_2_1_Sixth.ToString("F0") : End With : ret.Add(m) : m = Nothing
            Else
                ' For the non-monthly case only I3_2_1_First (AprOct) and I3_2_1_Second (JulJan)
                ' are emitted.
                m = New V4.T_GENERAL_DATA_TWO : With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.AprOct : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = I3_2_1_First.ToString("F0") : End With : ret.Add(m) : m = Nothing
                m = New V4.T_GENERAL_DATA_TWO : With m
                    .Duration = V4.T_GENERAL_DATA_TWODuration.JulJan : .DurationSpecified = True : .DescriptionSpecified = False
                    .Value = I3_2_1_Second.ToString("F0") : End With : ret.Add(m) : m = Nothing
            End If : Return ret.ToArray
        Catch ex As Exception
            ' The message, the partial array return and the end of the Try are chained on one
            ' line; the array may be empty if the first entry failed.
            MessageBox.Show("getInputs " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information) : Return ret.ToArray() : End Try
    End Function
#End Region

End Class

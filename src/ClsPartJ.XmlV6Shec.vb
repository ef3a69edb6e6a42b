' Builds the period-by-period value arrays and the SHEC cess container that an XML serializer
' turns into the Part J section of an e-filing return. Each array builder reads m_ReturnUnitPeriod
' and emits six duration-tagged nodes for monthly filing, or two for any other period. It takes
' the amounts from the numbered J-row properties and writes them as whole-number strings.
' V6_getSHECDistributed calls the SHEC builders in turn and attaches their arrays to one object.
' Each method here traps its own exceptions, shows a message box and still returns whatever it had
' built, so a caller can get a short array instead of an exception.
Option Strict On
Option Explicit On


Imports System.Data.SqlServerCe
Imports VB = Microsoft.VisualBasic
Imports System.ComponentModel

Partial Public Class clsPartJ
    Implements INotifyPropertyChanged

#Region " Non Public Properties & Methods "

#Region "Part J"

#Region "Education Cess"
    ''' <summary>
    ''' Returns the non-distributable education cess credit amounts from the J24 row, one node per
    ''' reporting window. A monthly return produces six nodes in the order AprOct, MayNov, JunDec,
    ''' JulJan, AugFeb, SepMar, fed by J24_First to J24_Sixth. Any other period produces only AprOct
    ''' and JulJan, fed by J24_First and J24_Second.
    ''' </summary>
    Friend Function V6_getEduCessNonDistributableCredits() As V6.T_GENERAL_DATA_TWO()
        ' The list is created outside the Try so the Catch can still return the nodes added before
        ' a failure.
        Dim list As New List(Of V6.T_GENERAL_DATA_TWO)
        Try

            Dim node As V6.T_GENERAL_DATA_TWO = Nothing

            ' Only the Monthly value selects six windows; every other enum value, not just
            ' quarterly, falls to the two-window Else branch.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                '(i) For monthly filing
                node = New V6.T_GENERAL_DATA_TWO
                ' DurationSpecified = True makes the serializer emit the optional Duration, and
                ' DescriptionSpecified = False leaves Description out, so dropping either flag
                ' changes the XML written. F0 formats with no decimal places, so an amount of
                ' 1234.4 is written as 1234.
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J24_First.ToString("F0")
                End With
                list.Add(node)

                ' A fresh node is created for each window, because adding the same instance twice
                ' would leave both entries holding the last value set.
                node = New V6.T_GENERAL_DATA_TWO
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J24_Second.ToString("F0")
                End With
                list.Add(node)

                node = New V6.T_GENERAL_DATA_TWO
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J24_Third.ToString("F0")
                End With
                list.Add(node)

                node = New V6.T_GENERAL_DATA_TWO
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J24_Fourth.ToString("F0")
                End With
                list.Add(node)

                node = New V6.T_GENERAL_DATA_TWO
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J24_Fifth.ToString("F0")
                End With
                list.Add(node)

                node = New V6.T_GENERAL_DATA_TWO
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J24_Sixth.ToString("F0")
                End With
                list.Add(node)

            Else
                '(ii) For quarterly filing
                node = New V6.T_GENERAL_DATA_TWO
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J24_First.ToString("F0")
                End With
                list.Add(node)

                ' In the two-window case J24_Second is tagged JulJan, whereas in the monthly case
                ' JulJan carries J24_Fourth, so the meaning of each numbered property depends on
                ' the filing period.
                node = New V6.T_GENERAL_DATA_TWO
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J24_Second.ToString("F0")
                End With
                list.Add(node)

            End If

            ' Array order is the order the nodes were added, and that sequence is what appears in
            ' the serialized output.
            Return list.ToArray

        Catch ex As System.Exception
            ' With a debugger attached the message includes the stack trace: {0} is the newline,
            ' {1} the method label, {2} the message and {3} the trace. The button chosen in either
            ' box is ignored.
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getEduCessNonDistributableCredits ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                ' Without a debugger only the label and message are shown, with an OK button and
                ' an information icon.
                MessageBox.Show("V6.getEduCessNonDistributableCredits " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the nodes added before the exception, so a failure on the third monthly node
            ' yields a two-element array rather than Nothing.
            Return list.ToArray
        End Try
    End Function
    ''' <summary>
    ''' Uses the same window layout as the education cess credits but reads the J25 closing balances
    ''' and builds T_GENERAL_DATA_FOUR nodes, which get no Description flag here.
    ''' </summary>
    Friend Function V6_getEduCessClosingBalance() As V6.T_GENERAL_DATA_FOUR()
        Dim list As New List(Of V6.T_GENERAL_DATA_FOUR)
        Try

            Dim node As V6.T_GENERAL_DATA_FOUR = Nothing

            ' Monthly returns take J25_First through J25_Sixth, one per window, in the same
            ' six-window order.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                '(i) For monthly filing
                node = New V6.T_GENERAL_DATA_FOUR
                With node
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = Me.J25_First.ToString("F0")
                End With
                list.Add(node)

                node = New V6.T_GENERAL_DATA_FOUR
                With node
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = Me.J25_Second.ToString("F0")
                End With
                list.Add(node)

                node = New V6.T_GENERAL_DATA_FOUR
                With node
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = Me.J25_Third.ToString("F0")
                End With
                list.Add(node)

                node = New V6.T_GENERAL_DATA_FOUR
                With node
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = Me.J25_Fourth.ToString("F0")
                End With
                list.Add(node)

                node = New V6.T_GENERAL_DATA_FOUR
                With node
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = Me.J25_Fifth.ToString("F0")
                End With
                list.Add(node)

                node = New V6.T_GENERAL_DATA_FOUR
                With node
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = Me.J25_Sixth.ToString("F0")
                End With
                list.Add(node)

            Else
                '(ii) For quarterly filing
                node = New V6.T_GENERAL_DATA_FOUR
                With node
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = Me.J25_First.ToString("F0")
                End With
                list.Add(node)

                node = New V6.T_GENERAL_DATA_FOUR
                With node
                    ' As with J24, J25_Second lands on JulJan for non-monthly returns.
                    .Duration = V6.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = Me.J25_Second.ToString("F0")
                End With
                list.Add(node)

            End If

            Return list.ToArray

        Catch ex As System.Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getEduCessClosingBalance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getEduCessClosingBalance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' On failure the partial list is returned, matching the other builders.
            Return list.ToArray
        End Try
    End Function
#End Region

#Region "SHEC Cess"
    ''' <summary>
    ''' Assembles the SHEC cess CENVAT credit block by calling five array builders and assigning
    ''' each result to its element: opening balance, input services, distributed credits,
    ''' non-distributable credits and closing balance.
    ''' </summary>
    Friend Function V6_getSHECDistributed() As V6.SHECESSCENVATCRS
        Dim Part As New V6.SHECESSCENVATCRS
        Try
            ' The calls run in that order; if one throws, the assignments already made stay on
            ' Part and the later properties are left unset, because the Catch returns the same
            ' object.
            With Part
                ' The opening balance and input services builders below catch their own errors, so
                ' a failure inside them returns a possibly short array rather than reaching this
                ' Catch.
                .OPBALSHECESSCRS = Me.V6_getSHECOpeningBalance

                .INPUTSERVICESHECESSCRS = Me.V6_getSHECInputServices

                .SHECESSDSTRBTDCRS = Me.V6_getSHECDistributedCredits

                .SHECESSNODSTRBTDCRS = Me.V6_getSHECNonDistributableCredits

                .SHECLOSINGBALANCES = Me.V6_getSHECClosingBalance

            End With

            Return Part
        Catch ex As System.Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSHECDistributed ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getSHECDistributed " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Part is never Nothing here, but a caller must not assume every property has been
            ' filled.
            Return Part
        End Try
    End Function

    ''' <summary>
    ''' Builds the SHEC opening balances from the J31 row, using the same six or two windows and the
    ''' same order as the education cess arrays.
    ''' </summary>
    Friend Function V6_getSHECOpeningBalance() As V6.T_GENERAL_DATA_TWO()
        Dim list As New List(Of V6.T_GENERAL_DATA_TWO)
        Try

            Dim node As V6.T_GENERAL_DATA_TWO = Nothing

            ' Monthly selects six nodes fed by J31_First to J31_Sixth.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                '(i) For monthly filing
                node = New V6.T_GENERAL_DATA_TWO
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J31_First.ToString("F0")
                End With
                list.Add(node)

                node = New V6.T_GENERAL_DATA_TWO
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J31_Second.ToString("F0")
                End With
                list.Add(node)

                node = New V6.T_GENERAL_DATA_TWO
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J31_Third.ToString("F0")
                End With
                list.Add(node)

                node = New V6.T_GENERAL_DATA_TWO
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J31_Fourth.ToString("F0")
                End With
                list.Add(node)

                node = New V6.T_GENERAL_DATA_TWO
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J31_Fifth.ToString("F0")
                End With
                list.Add(node)

                node = New V6.T_GENERAL_DATA_TWO
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J31_Sixth.ToString("F0")
                End With
                list.Add(node)

            Else
                '(ii) For quarterly filing
                node = New V6.T_GENERAL_DATA_TWO
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J31_First.ToString("F0")
                End With
                list.Add(node)

                ' Non-monthly returns map J31_Second to JulJan, not to MayNov.
                node = New V6.T_GENERAL_DATA_TWO
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J31_Second.ToString("F0")
                End With
                list.Add(node)
            End If

            Return list.ToArray

        Catch ex As System.Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSHECOpeningBalance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getSHECOpeningBalance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The partial list is returned again after the message box.
            Return list.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Builds the SHEC credit taken on input services from the J32 row, with the same window
    ''' layout; its result feeds INPUTSERVICESHECESSCRS in V6_getSHECDistributed.
    ''' </summary>
    Friend Function V6_getSHECInputServices() As V6.T_GENERAL_DATA_TWO()
        Dim list As New List(Of V6.T_GENERAL_DATA_TWO)
        Try

            Dim node As V6.T_GENERAL_DATA_TWO = Nothing

            ' Any period other than Monthly yields just two nodes: AprOct from J32_First and
            ' JulJan from J32_Second.
            If Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly Then

                '(i) For monthly filing
                node = New V6.T_GENERAL_DATA_TWO
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J32_First.ToString("F0")
                End With
                list.Add(node)

                node = New V6.T_GENERAL_DATA_TWO
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J32_Second.ToString("F0")
                End With
                list.Add(node)

                node = New V6.T_GENERAL_DATA_TWO
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J32_Third.ToString("F0")
                End With
                list.Add(node)

                node = New V6.T_GENERAL_DATA_TWO
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J32_Fourth.ToString("F0")
                End With
                list.Add(node)

                node = New V6.T_GENERAL_DATA_TWO
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J32_Fifth.ToString("F0")
                End With
                list.Add(node)

                ' SepMar closes the monthly sequence with J32_Sixth; adding or reordering windows
                ' shifts every later element in the output.
                node = New V6.T_GENERAL_DATA_TWO
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J32_Sixth.ToString("F0")
                End With
                list.Add(node)

            Else
                '(ii) For quarterly filing
                node = New V6.T_GENERAL_DATA_TWO
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J32_First.ToString("F0")
                End With
                list.Add(node)

                node = New V6.T_GENERAL_DATA_TWO
                With node
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = Me.J32_Second.ToString("F0")
                End With
                list.Add(node)

            End If

            Return list.ToArray

        Catch ex As System.Exception
            If System.Diagnostics.Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getSHECInputServices ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getSHECInputServices " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Whatever was added before a failure is returned after the message box, the same as
            ' in the other builders.
            Return list.ToArray
        End Try
    End Function
#End Region

#End Region

#End Region

End Class

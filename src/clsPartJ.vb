' Builds the V5 service-tax credit structure (V5.STCECENVATCRS) from the numeric grid held by this
' partial class, with one array of V5.T_GENERAL_DATA_TWO per credit row.
' V5_getServiceTaxDistributed is the entry point. It calls one helper per row in a fixed order and
' assigns each result to a property of a new object. Each row helper reads the period-slot
' properties of one row (J11_, J12_, J13_ or J14_), and m_ReturnUnitPeriod decides whether six
' slots or only the first two are emitted. Values become whole-number strings through the "F0"
' format. The entry point and the row helpers catch their own exceptions, show a message box and
' return whatever they had built up to that point.
Imports System.ComponentModel
Imports System.Data.SqlServerCe
Imports EvsaTia.clsGlobal
Imports System.Windows.Forms


<Serializable()>
Partial Public Class clsPartJ
    Implements INotifyPropertyChanged

#Region "PropertiesDeclarations"

    Private m_SchemaVersion As enmSchemaVersions

    Private m_OldJ4RowVisible As Boolean
    Private m_J1J2J3FourthRowVisible As Boolean
    Private m_J15RowLabel As String
    Private m_J25RowLabel As String
    Private m_J35RowLabel As String

    ''' <summary>
    ''' Grid values indexed by row and column digits, then by period slot First to Sixth. The
    ''' helpers below read rows J11 to J14 through their properties. With a Monthly unit period all
    ''' six slots are exported; otherwise only First and Second are.
    ''' </summary>
    Private m_J11_First As Double
    Private m_J12_First As Double
    Private m_J13_First As Double
    Private m_J14_First As Double
    Private m_J15_First As Double
    Private m_J21_First As Double
    Private m_J22_First As Double
    Private m_J23_First As Double
    Private m_J24_First As Double
    Private m_J25_First As Double
    Private m_J31_First As Double
    Private m_J32_First As Double
    Private m_J33_First As Double
    Private m_J34_First As Double
    Private m_J35_First As Double
    Private m_J11_Second As Double
    Private m_J12_Second As Double
    Private m_J13_Second As Double
    Private m_J14_Second As Double
    Private m_J15_Second As Double
    Private m_J21_Second As Double
    Private m_J22_Second As Double
    Private m_J23_Second As Double
    Private m_J24_Second As Double
    Private m_J25_Second As Double
    Private m_J31_Second As Double
    Private m_J32_Second As Double
    Private m_J33_Second As Double
    Private m_J34_Second As Double
    Private m_J35_Second As Double
    Private m_J11_Third As Double
    Private m_J12_Third As Double
    Private m_J13_Third As Double
    Private m_J14_Third As Double
    Private m_J15_Third As Double
    Private m_J21_Third As Double
    Private m_J22_Third As Double
    Private m_J23_Third As Double
    Private m_J24_Third As Double
    Private m_J25_Third As Double
    Private m_J31_Third As Double
    Private m_J32_Third As Double
    Private m_J33_Third As Double
    Private m_J34_Third As Double
    Private m_J35_Third As Double
    Private m_J11_Fourth As Double
    Private m_J12_Fourth As Double
    Private m_J13_Fourth As Double
    Private m_J14_Fourth As Double
    Private m_J15_Fourth As Double
    Private m_J21_Fourth As Double
    Private m_J22_Fourth As Double
    Private m_J23_Fourth As Double
    Private m_J24_Fourth As Double
    Private m_J25_Fourth As Double
    Private m_J31_Fourth As Double
    Private m_J32_Fourth As Double
    Private m_J33_Fourth As Double
    Private m_J34_Fourth As Double
    Private m_J35_Fourth As Double
    Private m_J11_Fifth As Double
    Private m_J12_Fifth As Double
    Private m_J13_Fifth As Double
    Private m_J14_Fifth As Double
    Private m_J15_Fifth As Double
    Private m_J21_Fifth As Double
    Private m_J22_Fifth As Double
    Private m_J23_Fifth As Double
    Private m_J24_Fifth As Double
    Private m_J25_Fifth As Double
    Private m_J31_Fifth As Double
    Private m_J32_Fifth As Double
    Private m_J33_Fifth As Double
    Private m_J34_Fifth As Double
    Private m_J35_Fifth As Double
    Private m_J11_Sixth As Double
    Private m_J12_Sixth As Double
    Private m_J13_Sixth As Double
    Private m_J14_Sixth As Double
    Private m_J15_Sixth As Double
    Private m_J21_Sixth As Double
    Private m_J22_Sixth As Double
    Private m_J23_Sixth As Double
    Private m_J24_Sixth As Double
    Private m_J25_Sixth As Double
    Private m_J31_Sixth As Double
    Private m_J32_Sixth As Double
    Private m_J33_Sixth As Double
    Private m_J34_Sixth As Double
    Private m_J35_Sixth As Double

    ''' <summary>
    ''' A separate block of grid values for J41 to J44, each with the same six period slots as the
    ''' rows above.
    ''' </summary>
    Private m_J41_First As Double
    Private m_J41_Second As Double
    Private m_J41_Third As Double
    Private m_J41_Fourth As Double
    Private m_J41_Fifth As Double
    Private m_J41_Sixth As Double
    Private m_J42_First As Double
    Private m_J42_Second As Double
    Private m_J42_Third As Double
    Private m_J42_Fourth As Double
    Private m_J42_Fifth As Double
    Private m_J42_Sixth As Double
    Private m_J43_First As Double
    Private m_J43_Second As Double
    Private m_J43_Third As Double
    Private m_J43_Fourth As Double
    Private m_J43_Fifth As Double
    Private m_J43_Sixth As Double
    Private m_J44_First As Double
    Private m_J44_Second As Double
    Private m_J44_Third As Double
    Private m_J44_Fourth As Double
    Private m_J44_Fifth As Double
    Private m_J44_Sixth As Double


    Private IsBusyInCalculating As Boolean

    Private m_Changed As Boolean

    ''' <summary>
    ''' m_ReturnUnitPeriod is the only switch the export helpers test. The value Monthly yields six
    ''' entries per row, and any other value yields two.
    ''' </summary>
    Private m_ReturnPeriod As enmST_Return_Period
    Private m_ReturnUnitPeriod As enReturnUnitPeriod

    Private m_ErrorMessages As BindingList(Of clsValidateInfo)
    Private m_WarningMessages As BindingList(Of clsValidateInfo)

#End Region

    ''' <summary>
    ''' Assembles the complete V5 credit structure by filling each of its five row arrays from a
    ''' dedicated helper.
    ''' </summary>
    Public Function V5_getServiceTaxDistributed() As V5.STCECENVATCRS

        ' The object is created outside the Try so the Catch block can still return it, even when
        ' it is only partly filled.
        Dim oSTCECENVATCRS As New V5.STCECENVATCRS

        Try

            With oSTCECENVATCRS

                ' Assignments run top to bottom. An exception that reaches this method's Catch
                ' leaves every later property unassigned. The row helpers shown catch their own
                ' errors, so a failure inside one of them yields a short array rather than an
                ' exception here.
                .OPBALCENVATCRS = V5_getOpeningBalance()
                .INPUTSERVICECRS = V5_getInputServices()
                .DITRIBUTEDCREDITS = V5_getDistributedCredits()
                .CREDITNOTELIGIBLEDISTRIBUTIONS = V5_getNonDistributableCredits()
                .CLOSINGBALANCES = V5_getClosingBalance()

            End With

            Return oSTCECENVATCRS

        Catch ex As Exception
            ' With a debugger attached, the message shows the method tag, the error text and the
            ' stack trace on separate lines, because {0} is Environment.NewLine. Outside the
            ' debugger, users see only the tag and the message.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getServiceTaxDistributed ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getServiceTaxDistributed " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' Returned even after a failure, so callers receive an object whose unassigned
            ' properties keep their defaults instead of receiving an exception.
            Return oSTCECENVATCRS
        End Try


    End Function

    'Ver0.9.4 added
    Private Function V5_getOpeningBalance() As V5.T_GENERAL_DATA_TWO()

        ' The list is declared outside the Try so the Catch can return the entries added before a
        ' failure.
        Dim oU As New List(Of V5.T_GENERAL_DATA_TWO)
        Try

            Dim oT As V5.T_GENERAL_DATA_TWO = Nothing

            ' Monthly emits six entries, pairing slots First to Sixth with durations AprOct,
            ' MayNov, JunDec, JulJan, AugFeb and SepMar in that order. For example, J11_First =
            ' 1500.7 becomes Value "1501" under AprOct.
            If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                ' The Specified flags mark Duration as present and Description as absent, so each
                ' entry carries only a duration and a value.
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J11_First.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J11_Second.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J11_Third.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J11_Fourth.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J11_Fifth.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J11_Sixth.ToString("F0")}
                oU.Add(oT)

            Else

                ' In the non-monthly case only two entries are built. Slot First maps to AprOct
                ' and slot Second maps to JulJan, not MayNov, so the Second slot changes meaning
                ' with the unit period.
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J11_First.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J11_Second.ToString("F0")}
                oU.Add(oT)

            End If

            ' The array length is 6 for Monthly and 2 otherwise, with entries in the order they
            ' were added.
            Return oU.ToArray()

        Catch ex As Exception
            ' Same reporting as the entry point, using this method's tag so the failing row can be
            ' identified.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getOpeningBalance ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getOpeningBalance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' Returns only the entries added before the failure. If building the third Monthly
            ' entry throws, for example, the array holds the first two.
            Return oU.ToArray()
        End Try
    
    End Function

    'Ver0.9.4 added
    Private Function V5_getInputServices() As V5.T_GENERAL_DATA_TWO()

        Dim oU As New List(Of V5.T_GENERAL_DATA_TWO)
        Try

            Dim oT As V5.T_GENERAL_DATA_TWO = Nothing
            ' Monthly gives six entries from J12_First to J12_Sixth. The durations run from AprOct
            ' to SepMar in the same order as the other rows, so the arrays line up slot for slot.
            If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J12_First.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J12_Second.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J12_Third.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J12_Fourth.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J12_Fifth.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J12_Sixth.ToString("F0")}
                oU.Add(oT)

            Else
                ' Non-monthly gives two entries: J12_First under AprOct and J12_Second under
                ' JulJan.
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J12_First.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J12_Second.ToString("F0")}
                oU.Add(oT)

            End If


            ' "F0" rounds to zero decimals, so fractional amounts such as 99.4 are exported as
            ' "99".
            Return oU.ToArray()

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getInputServices ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getInputServices " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' On failure the partial list is returned, so the caller gets fewer than the expected
            ' six or two entries.
            Return oU.ToArray()
        End Try


    End Function
    'Ver0.9.4 added
    Private Function V5_getDistributedCredits() As V5.T_GENERAL_DATA_TWO()

        Dim oU As New List(Of V5.T_GENERAL_DATA_TWO)
        Try

            Dim oT As V5.T_GENERAL_DATA_TWO = Nothing

            ' The branch test is an exact match on Monthly; every other unit period falls through
            ' to the two-entry layout.
            If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J13_First.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J13_Second.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J13_Third.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J13_Fourth.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J13_Fifth.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J13_Sixth.ToString("F0")}
                oU.Add(oT)

            Else

                ' Two-entry layout: J13_First goes under AprOct and J13_Second under JulJan, while
                ' the remaining J13 slots are ignored.
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J13_First.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J13_Second.ToString("F0")}
                oU.Add(oT)


            End If

            ' Returned array order matches the order of the Add calls, which follows the duration
            ' sequence.
            Return oU.ToArray()

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getDistributedCredits ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getDistributedCredits " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' A partial list is returned here too, so a failure inside this row never stops the
            ' entry point from filling the later rows.
            Return oU.ToArray()
        End Try

    End Function

    'Ver0.9.4 added
    Private Function V5_getNonDistributableCredits() As V5.T_GENERAL_DATA_TWO()

        Dim oU As New List(Of V5.T_GENERAL_DATA_TWO)
        Try

            Dim oT As V5.T_GENERAL_DATA_TWO = Nothing
            ' Monthly: six entries from J14_First to J14_Sixth under AprOct, MayNov, JunDec,
            ' JulJan, AugFeb and SepMar.
            If (Me.m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then

                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J14_First.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.MayNov, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J14_Second.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.JunDec, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J14_Third.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J14_Fourth.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.AugFeb, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J14_Fifth.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.SepMar, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J14_Sixth.ToString("F0")}
                oU.Add(oT)

            Else

                ' Non-monthly: J14_First under AprOct and J14_Second under JulJan; Third to Sixth
                ' are not exported.
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.AprOct, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J14_First.ToString("F0")}
                oU.Add(oT)
                oT = New V5.T_GENERAL_DATA_TWO With {.Duration = V5.T_GENERAL_DATA_TWODuration.JulJan, .DurationSpecified = True, .DescriptionSpecified = False, .Value = J14_Second.ToString("F0")}
                oU.Add(oT)

            End If

            ' Values are formatted with the current culture, and "F0" uses no group separators, so
            ' 12345.0 becomes "12345".
            Return oU.ToArray()

        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V5.getNonDistributableCredits ", ex.Message, ex.StackTrace), "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V5.getNonDistributableCredits " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' As in the other helpers, the entries built before the exception are returned rather
            ' than Nothing, so the caller always receives an array.
            Return oU.ToArray()
        End Try

    End Function

End Class

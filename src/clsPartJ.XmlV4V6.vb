' Builds the Part J arrays of period-tagged amounts that the V4 and V6 XML schema classes expect,
' by reading the class's J-numbered values and the return period setting. Each builder checks
' m_ReturnUnitPeriod: the Monthly case emits six entries tagged AprOct through SepMar, and every
' other case emits two, tagged AprOct and JulJan. V6_getServiceTaxDistributed calls the row
' builders in a fixed order and puts each result into one property of a V6.STCECENVATCRS object.
' Each function catches its own exceptions, shows a message box and returns what it had built so
' far, so callers get a shorter array or a partly filled object instead of an exception.
Imports System.ComponentModel
Imports System.Xml.Serialization

Partial Public Class clsPartJ
    Implements INotifyPropertyChanged


#Region "Local Properties"
#End Region

#Region "V4 - Functions"

    ''' <summary>
    ''' Builds the row 35 closing-balance entries for the V4 schema from J35_First through
    ''' J35_Sixth. The array keeps the order of the Add calls, so AprOct always comes first. Being
    ''' Private, it is reachable only from other members of clsPartJ.
    ''' </summary>
    Private Function V4_getSHECClosingBalance() As V4.T_GENERAL_DATA_FOUR()

        ' The list is declared outside the Try so that the Catch block can still return the
        ' entries added before a failure.
        Dim lst As New List(Of V4.T_GENERAL_DATA_FOUR)
        Try
            Dim eF As V4.T_GENERAL_DATA_FOUR = Nothing


            ' Only the Monthly value selects the six-row layout; every other enReturnUnitPeriod
            ' value falls through to the two-row Else branch.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then 'Monthly
                eF = New V4.T_GENERAL_DATA_FOUR
                With eF
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    ' XmlSerializer treats a matching ...Specified Boolean as the switch for
                    ' writing that member, so without True here the Duration would be left out of
                    ' the XML.
                    .DurationSpecified = True
                    ' F0 formats with no decimal places and no group separators, so an amount of
                    ' 1234.6 is written as 1235.
                    .Value = J35_First.ToString("F0")
                End With
                ' eF is reassigned to a New instance before every row, so each Add receives its
                ' own object rather than the one just filled.
                lst.Add(eF)
                eF = New V4.T_GENERAL_DATA_FOUR
                With eF
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.MayNov
                    .DurationSpecified = True
                    .Value = J35_Second.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V4.T_GENERAL_DATA_FOUR
                With eF
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JunDec
                    .DurationSpecified = True
                    .Value = J35_Third.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V4.T_GENERAL_DATA_FOUR
                With eF
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = J35_Fourth.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V4.T_GENERAL_DATA_FOUR
                With eF
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AugFeb
                    .DurationSpecified = True
                    .Value = J35_Fifth.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V4.T_GENERAL_DATA_FOUR
                With eF
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.SepMar
                    .DurationSpecified = True
                    .Value = J35_Sixth.ToString("F0")
                End With
                lst.Add(eF)
            Else
                ' The two-row layout reads only J35_First and J35_Second; J35_Third through
                ' J35_Sixth are ignored here, whatever they hold.
                eF = New V4.T_GENERAL_DATA_FOUR
                With eF
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.AprOct
                    .DurationSpecified = True
                    .Value = J35_First.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V4.T_GENERAL_DATA_FOUR
                With eF
                    ' In this branch J35_Second is tagged JulJan, not MayNov as in the Monthly
                    ' branch, so the same field lands in a different slot depending on the period
                    ' setting.
                    .Duration = V4.T_GENERAL_DATA_FOURDuration.JulJan
                    .DurationSpecified = True
                    .Value = J35_Second.ToString("F0")
                End With
                lst.Add(eF)
            End If
            ' The result holds six or two elements and is never Nothing, even after an error.
            Return lst.ToArray
        Catch ex As Exception
            ' Any exception while reading or formatting an amount is shown to the user only. The
            ' caller still gets the rows finished before it, for example three rows if reading
            ' J35_Fourth threw in the Monthly branch.
            MessageBox.Show("getSHECClosingBalance " & ex.Message, "eMsg", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return lst.ToArray
        End Try
    End Function

#End Region

#Region "V6 - Functions"
    'STCECENVATCRS -> E-file ST3 SchemaV6

    Friend Function V6_getServiceTaxDistributed() As V6.STCECENVATCRS
        ' st is created before the Try so that the Catch can return it. Properties assigned before
        ' a failure keep their arrays, and later ones keep whatever the constructor left.
        Dim st As New V6.STCECENVATCRS
        Try
            ' V6_getOpeningBalance, V6_getInputServices, V6_getDistributedCredits and
            ' V6_getNonDistributableCredits each catch their own exceptions and still return an
            ' array. A failure inside one of them therefore shows that builder's message, and
            ' assignment goes on with the next property.
            With st
                .OPBALCENVATCRS = V6_getOpeningBalance() 'Part J: 11. Opening balance as on 1st April/ 1st July of current financial year
                .INPUTSERVICECRS = V6_getInputServices() 'Part J: 12. Credit of service tax / education cess/ SHE cess for input services received from other service providers
                .DITRIBUTEDCREDITS = V6_getDistributedCredits() 'Part J: 13. Credit of service tax / education cess / SHE cess distributed from input service distributor
                .CREDITNOTELIGIBLEDISTRIBUTIONS = V6_getNonDistributableCredits() 'Part J: 14. Credit of service tax / education cess / SHE cess not eligible for distribution due to rejection by input service receiver or otherwise
                .CLOSINGBALANCES = V6_getClosingBalance() 'Part J: 35. Balance at the end of period
            End With
            Return st
        Catch ex As Exception
            ' With a debugger attached, the message adds the stack trace and offers OKCancel. The
            ' button pressed is not read, so OK and Cancel lead to the same return.
            If Debugger.IsAttached Then
                ' In the format, {1} is the method label, {0} the newline, {2} the exception
                ' message and {3} the stack, giving three lines: the label, then Err, then Stack.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getServiceTaxDistributed ", ex.Message, ex.StackTrace), _
                                "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getServiceTaxDistributed " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The partly filled st is returned rather than Nothing, so the caller always receives
            ' an object.
            Return st
        End Try
    End Function
    'Note :Write down the opening balance of current year as on 01st April or 01st July for distribution of shared credit in current year. 
    Friend Function V6_getOpeningBalance() As V6.T_GENERAL_DATA_TWO()
        ' Kept outside the Try so that rows built before an exception can be returned from the
        ' Catch.
        Dim lst As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim eF As V6.T_GENERAL_DATA_TWO = Nothing
            ' Monthly returns six entries, AprOct, MayNov, JunDec, JulJan, AugFeb and SepMar in
            ' that order; any other period returns two.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then 'Monthly
                ' 11, A+B 
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    ' DescriptionSpecified = False stops XmlSerializer from writing a Description
                    ' for these rows, whatever Description holds, so only Duration and Value reach
                    ' the XML.
                    .DescriptionSpecified = False
                    .Value = J11_First.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J11_Second.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J11_Third.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J11_Fourth.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J11_Fifth.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J11_Sixth.ToString("F0")
                End With
                lst.Add(eF)
            Else
                ' Non-monthly layout: J11_First goes to AprOct and J11_Second to JulJan; J11_Third
                ' onward are not read.
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J11_First.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J11_Second.ToString("F0")
                End With
                lst.Add(eF)
            End If
            Return lst.ToArray
        Catch ex As Exception
            ' The same two-way report as in V6_getServiceTaxDistributed: full stack under a
            ' debugger, a short message otherwise.
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getOpeningBalance ", ex.Message, ex.StackTrace), _
                                "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getOpeningBalance " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Rows added before the exception are returned, so the array may hold fewer than the
            ' six or two entries its layout calls for.
            Return lst.ToArray
        End Try
    End Function
    'Note : Write down total Cess credited to cenvatcredit ledger during each month of the current financial year
    Friend Function V6_getInputServices() As V6.T_GENERAL_DATA_TWO()
        Dim lst As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim eF As V6.T_GENERAL_DATA_TWO = Nothing
            ' Monthly gives six entries from J12_First to J12_Sixth in month-pair order; any other
            ' period gives two.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then 'Monthly
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    ' Rounded to a whole number by F0 before it is stored as text.
                    .Value = J12_First.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J12_Second.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J12_Third.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J12_Fourth.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J12_Fifth.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J12_Sixth.ToString("F0")
                End With
                lst.Add(eF)
            Else
                ' Only J12_First and J12_Second are read here, tagged AprOct and JulJan.
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J12_First.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J12_Second.ToString("F0")
                End With
                lst.Add(eF)
            End If
            ' The caller receives an array of six or two entries, or fewer if an exception cut the
            ' build short.
            Return lst.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getInputServices ", ex.Message, ex.StackTrace), _
                                "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getInputServices " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Returns the rows completed before the failure instead of rethrowing, so
            ' V6_getServiceTaxDistributed keeps going.
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Row 13 builder for credits received from a distributor, reading J13_First through J13_Sixth.
    ''' Its result is stored in DITRIBUTEDCREDITS by V6_getServiceTaxDistributed.
    ''' </summary>
    Friend Function V6_getDistributedCredits() As V6.T_GENERAL_DATA_TWO()

        Dim lst As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim eF As V6.T_GENERAL_DATA_TWO = Nothing
            ' Same split as the other builders: six month-pair entries for Monthly, two for any
            ' other period.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then 'Monthly
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J13_First.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J13_Second.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J13_Third.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J13_Fourth.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J13_Fifth.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J13_Sixth.ToString("F0")
                End With
                lst.Add(eF)
            Else
                ' Two-row layout: J13_First is tagged AprOct and J13_Second JulJan, the same slot
                ' mapping the other builders use.
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J13_First.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J13_Second.ToString("F0")
                End With
                lst.Add(eF)
            End If
            ' The array order follows the Add calls and decides the order of the serialized
            ' entries.
            Return lst.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getDistributedCredits ", ex.Message, ex.StackTrace), _
                                "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getDistributedCredits " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' A partial array is returned after the message, possibly empty if the first amount
            ' could not be read.
            Return lst.ToArray
        End Try
    End Function

    ''' <summary>
    ''' Row 14 builder for credit not eligible for distribution, reading J14_First through
    ''' J14_Sixth. Its result is stored in CREDITNOTELIGIBLEDISTRIBUTIONS.
    ''' </summary>
    Friend Function V6_getNonDistributableCredits() As V6.T_GENERAL_DATA_TWO()

        Dim lst As New List(Of V6.T_GENERAL_DATA_TWO)
        Try
            Dim eF As V6.T_GENERAL_DATA_TWO = Nothing
            ' Only the Monthly value selects six rows; every other period value produces the
            ' two-row layout.
            If (m_ReturnUnitPeriod = enReturnUnitPeriod.Monthly) Then 'Monthly
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J14_First.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.MayNov
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J14_Second.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JunDec
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J14_Third.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J14_Fourth.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AugFeb
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J14_Fifth.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.SepMar
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J14_Sixth.ToString("F0")
                End With
                lst.Add(eF)
            Else
                ' J14_First is tagged AprOct and J14_Second JulJan; J14_Third through J14_Sixth
                ' are ignored for non-monthly returns.
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.AprOct
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J14_First.ToString("F0")
                End With
                lst.Add(eF)
                eF = New V6.T_GENERAL_DATA_TWO
                With eF
                    .Duration = V6.T_GENERAL_DATA_TWODuration.JulJan
                    .DurationSpecified = True
                    .DescriptionSpecified = False
                    .Value = J14_Second.ToString("F0")
                End With
                lst.Add(eF)
            End If
            ' Six or two entries, each with Duration set, Description suppressed and a
            ' whole-number Value.
            Return lst.ToArray
        Catch ex As Exception
            If Debugger.IsAttached Then
                ' The label passed as {1} names this builder, so the dialog shows which Part J row
                ' failed.
                MessageBox.Show(String.Format("{1}: {0}Err: {2}{0}Stack: {3}", Environment.NewLine, "V6.getNonDistributableCredits ", ex.Message, ex.StackTrace), _
                                "Dortaza easy to e-file ST3", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Else
                MessageBox.Show("V6.getNonDistributableCredits " & ex.Message, "Dortaza easy to e-file ST3", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Like the other builders, this one returns the rows built before the error rather
            ' than Nothing.
            Return lst.ToArray
        End Try
    End Function

#End Region

End Class
